Public Class songs
    'All'apertura selezioniamo il primo brano, come juke fa con il primo album
    Private Sub songs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SongBox.Select()
        SongBox.SelectedIndex = 0
    End Sub
    'Verifica se una Chiave è stata premuta per accodare i brani o tornare agli album
    Private Sub SongBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SongBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            'L'ultima voce accoda tutti i brani dell'album, nell'ordine della lista
            If CStr(SongBox.SelectedItem) = allalbum Then
                For i As Integer = 0 To SongBox.Items.Count - 2
                    Call Accoda(CStr(SongBox.Items.Item(i)))
                Next
            Else
                Call Accoda(CStr(SongBox.SelectedItem))
            End If
            'Con autoStart il player suona: le immagini di juke passano a play
            juke.PicTape.Image = My.Resources.tapeanim
            juke.PicPlay.Image = My.Resources.Play
            juke.PicPausa.Image = My.Resources.Pause_no
            juke.PicStop.Image = My.Resources.Stop_no
        ElseIf e.KeyCode = Keys.Escape Then
            'Chiudendo la Form la prossima apertura riparte da una lista vuota
            'La copertina non si libera con la Form: la rilasciamo perché il file non resti aperto
            CoverBox2.Image.Dispose()
            Me.Close()
        End If
    End Sub
    'Aggiunge il brano alla playlist del player e ne mostra il nome
    Private Sub Accoda(ByVal nomecanzone As String)
        Dim filemp3 As String = path & IO.Path.DirectorySeparatorChar & artistname & " - " & albumname & IO.Path.DirectorySeparatorChar & nomecanzone & ".mp3"
        juke.AxWindowsMediaPlayer1.currentPlaylist.appendItem(juke.AxWindowsMediaPlayer1.newMedia(filemp3))
        plitem.Text = nomecanzone
        juke.plitem.Text = nomecanzone
    End Sub
End Class
