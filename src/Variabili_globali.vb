Module variabili_globali
    '---variabili 
    Public artistname, albumname As String
    Public path As String = "C:\Mp3albums"   '<--- PERCORSO DELLA CARTELLA DOVE è CONTENUTO CIASCUN ALBUM MP3 --->
    ''' <summary>
    ''' Same folder as path, since Windows ignores case, so the default image sits beside album
    ''' subfolders.
    ''' </summary>
    Public nocoverp As String = "C:\Mp3Albums\NoCover.Jpg"  '<--- PERCORSO DELL'IMMAGINE DI DEFAULT ---> 
    Public allalbum As String = "---> ASCOLTA TUTTO L'ALBUM <---"
    '----End of global variables-------------------------------------------------------------
End Module
