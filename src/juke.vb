Imports System.IO

Public Class juke
    'Apro una Form annessa per consentire l'organizzazione dei dati da inserire
    'Nella variabili globali
    Private Sub FillSongForm()
        songs.TxtArtist.Text = artistname
        songs.TxtAlbum.Text = albumname
        ' The trailing separator is needed because EsaminaAlbum appends "cover.jpg" straight onto this
        ' path.
        Call EsaminaAlbum(path & IO.Path.DirectorySeparatorChar & artistname & " - " & albumname & IO.Path.DirectorySeparatorChar)
    End Sub
    'Verifica se una Chiave è stata premuta per eseguire un operazione
    Private Sub Listbox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox.KeyDown
        If e.KeyCode = Keys.ControlKey Then
            Call FillSongForm()
            songs.Show()
        ElseIf e.KeyCode = Keys.Escape Then
            End
        ElseIf e.KeyCode = Keys.Space Then
            'Svuoto la playlist e riselziono dall'inizio
            AxWindowsMediaPlayer1.Ctlcontrols.stop()
            ' The icons below go back to the stopped look because the list is now empty.
            AxWindowsMediaPlayer1.currentPlaylist.clear()
            PicTape.Image = My.Resources.tape
            PicPausa.Image = My.Resources.Pause_no
            PicPlay.Image = My.Resources.Play_no
            PicStop.Image = My.Resources._Stop
            plitem.Text = " Playlist cancellata!"
            songs.plitem.Text = " Playlist cancellata!"
            'Quando leggiamo shift andiamo alla traccia successiva
        ElseIf e.Shift Then
            ' Any key pressed with Shift held comes here, unless it is Ctrl, Escape or Space,
            ' which are tested first.
            AxWindowsMediaPlayer1.Ctlcontrols.next()
            'Verifichiamo lo stato del player , se è in pausa lo mettiamo in play
            'Altrimenti mettiamo in pausa
        ElseIf e.KeyCode = Keys.Z Then
            ' Only the playing, paused and stopped states are handled, so Z does nothing in any
            ' other player state.
            If AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsPlaying Then
                AxWindowsMediaPlayer1.Ctlcontrols.pause()
                PicTape.Image = My.Resources.tape
                PicPausa.Image = My.Resources.Pause
            ElseIf AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsPaused Then
                AxWindowsMediaPlayer1.Ctlcontrols.play()
                PicTape.Image = My.Resources.tapeanim
                PicPausa.Image = My.Resources.Pause_no
            ElseIf AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                AxWindowsMediaPlayer1.Ctlcontrols.play()
                PicTape.Image = My.Resources.tapeanim
                PicPlay.Image = My.Resources.Play
                PicStop.Image = My.Resources.Stop_no
            End If
        ElseIf e.KeyCode = Keys.X Then
            ' The loop icon follows the mode, so the two are always changed together.
            If AxWindowsMediaPlayer1.settings.getMode("Loop") = True Then
                AxWindowsMediaPlayer1.settings.setMode("Loop", False)
                PicLoop.Image = My.Resources.Loop_no
            Else
                AxWindowsMediaPlayer1.settings.setMode("Loop", True)
                PicLoop.Image = My.Resources._Loop
            End If
        End If
    End Sub
    'La funzione individua le cartelle nella root e le usa per popolare la ListBox
    Private Sub EsaminaDirectory(ByVal radice As String)
        Dim percorso As String
        Dim risultato As String
        Dim Cartelle() As String
        Cartelle = Directory.GetDirectories(radice)
        For Each percorso In Cartelle
            ' GetDirectories returns full paths, so removing the root leaves only the "Artist -
            ' Album" folder name.
            risultato = Replace(percorso, path & IO.Path.DirectorySeparatorChar, "")
            ListBox.Items.Add(risultato)
        Next
    End Sub

    'Funzione individua le canzoni nella cartella e le aggiunge alla listbox
    'AD UN LIVELLO VIENE ESAMINATO CIO CHE è NELLA CARTELLA ALBUM DEFINITA NELLE VARIABILI GLOBALI
    Private Sub EsaminaAlbum(ByVal albumroot As String)
        'Verifichiamo la presenza della cover nella cartella principale dell'album-
        'Se la cover non è presente carichiamo l'immagine che indica l'assenza della cover
        ' The cover shown so far is released first, so its file is not held open.
        songs.CoverBox2.Image?.Dispose()
        If File.Exists(albumroot & "cover.jpg") Then
            ' Image.FromFile keeps the file open while the image is in use.
            songs.CoverBox2.Image = System.Drawing.Image.FromFile(albumroot & "cover.jpg")
        Else
            songs.CoverBox2.Image = System.Drawing.Image.FromFile(nocoverp)
        End If
        'Individuo i files .mp3 contenuti nella cartella Album
        'Li uso per popolare la ListBox della Form Songs
        Dim filemp3 As String
        Dim Files() As String
        Dim nomecanzone As String
        Dim risultatomp3 As String
        Dim lunghezza As Integer
        Files = Directory.GetFiles(albumroot, "*.mp3")

        For Each filemp3 In Files
            ' This prefix must match the albumroot built in FillSongForm exactly, or it stays in
            ' the track name.
            risultatomp3 = Replace(filemp3, path & IO.Path.DirectorySeparatorChar & artistname & " - " & albumname & IO.Path.DirectorySeparatorChar, "")
            lunghezza = risultatomp3.Length
            ' Drops the last four characters, the ".mp3" extension, so "Song.mp3" becomes "Song".
            nomecanzone = risultatomp3.Remove(lunghezza - 4, 4)
            songs.SongBox.Items.Add(nomecanzone)
        Next
        ' The allalbum entry always goes after the tracks, even when the folder holds no mp3
        ' files.
        songs.SongBox.Items.Add(allalbum)
    End Sub

    Private Sub juke_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Controlliamo l'esistenza delle variabili Path e NoCoverp
        'La root principale è definita dalla variabile globale path
        If Not Directory.Exists(path) Then
            ' End stops the program at once without closing forms.
            MsgBox("Attenzione, la Directory '" & path & "' è necessaria per l'avvio del programma. Creare e organizzare la Directory e riprovare.")
            End
        End If
        'Controlliamo eventuale presenza e percorso della sopracitata immagine
        'La variabili globale NoCoverp la individua
        If Not File.Exists(nocoverp) Then
            MsgBox("Attenzione, manca il file 'NoCover.Jpg' nella direcotry '" & path & "'. Il programma non può essere eseguito.")
            End
        End If
        'Definiamo la nostra playlist
        Dim plist As WMPLib.IWMPPlaylist = AxWindowsMediaPlayer1.playlistCollection.newPlaylist("theplaylist")
        'Pulizia della txtbox che si popola di perCorso quando il Player comincia a leggere
        plitem.Text = ""
        'Anche della TextBox della Form Songs
        songs.plitem.Text = ""
        ListBox.Items.Clear()
        'Individuiamo nella root le cartelle di nostro interesse-
        Call EsaminaDirectory(path)
        'Inseriamo il paramtro 'SELECT' in sicurezza perchè ci da le prorpietà corrette del font
        ListBox.Select()
        'Selezioniamo il primo elemento
        If ListBox.Items.Count > 0 Then
            ' Setting the index raises SelectedIndexChanged, which loads the first cover and sets
            ' artistname and albumname before any key is pressed.
            ListBox.SelectedIndex = 0
        End If
        ' With autoStart on, media placed in the current playlist begins playing without a
        ' separate play call.
        AxWindowsMediaPlayer1.settings.autoStart = True
        'Il loop è settato inizialmete su false
        AxWindowsMediaPlayer1.settings.setMode("Loop", False)
        'Associo la playlist
        AxWindowsMediaPlayer1.currentPlaylist = plist
        'Settaggio del volume iniziale
        AxWindowsMediaPlayer1.settings.volume = 100
        'Il Player per la prima volta è in stop
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        'Le immagini sono definite dall'inizio
        'Il tape è in stop
        PicTape.Image = My.Resources.tape
        'Il play è spento
        PicPlay.Image = My.Resources.Play_no
        'Il pausa è spento
        PicPausa.Image = My.Resources.Pause_no
        'Lo stp è in stop
        PicStop.Image = My.Resources._Stop
        'Il loop in off
        PicLoop.Image = My.Resources.Loop_no
    End Sub

    Private Sub ListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox.SelectedIndexChanged
        Dim stringa As String = CStr(ListBox.Items.Item(ListBox.SelectedIndex))
        Dim coverdefinitiva As String = path & IO.Path.DirectorySeparatorChar & stringa & IO.Path.DirectorySeparatorChar & "cover.jpg"
        Dim posizionetrattino, lunghezza, lunghezzaalbum As Integer
        'Verifichiamo se esiste un cover.jpg per cambiare la visualizzazione
        'Quando vengono saltate con la tastiera le cartelle
        ' The cover shown so far is released first, so its file is not held open.
        CoverBox.Image?.Dispose()
        If System.IO.File.Exists(coverdefinitiva) Then
            CoverBox.Image = System.Drawing.Image.FromFile(coverdefinitiva)
        Else
            CoverBox.Image = System.Drawing.Image.FromFile(nocoverp)
        End If
        'Individiamo le posizioni del trattino che ci separa Artist e Album
        posizionetrattino = stringa.IndexOf("-", stringa.IndexOf(" - ") + 1)
        lunghezza = stringa.Length
        lunghezzaalbum = lunghezza - posizionetrattino - 2
        ' The split uses the "-" of the first " - ", so a "-" inside the artist's name is passed over.
        ' For "Pink - Wall": length 11, "-" at 5, artist = Substring(0, 4) = "Pink", album =
        ' Substring(7, 11 - 5 - 2 = 4) = "Wall". A name with no " - " falls back to its first "-";
        ' one with no "-" gives -1 here and Substring throws.
        artistname = stringa.Substring(0, posizionetrattino - 1)
        albumname = stringa.Substring(posizionetrattino + 2, lunghezzaalbum)
    End Sub

End Class
