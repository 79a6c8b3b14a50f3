' The jobs of juke and songs, through the real forms as the program joins them: a small albums
' folder of the test's own, the globals pointed at it, juke shown, keys raised on the ListBoxes.
Public Class JukeTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh random folder under the temp directory for each test instance, so tests never see
    ''' each other's files; Dispose deletes it with everything inside.
    ''' </summary>
    Private ReadOnly cartella As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName())
    Private ReadOnly j As DeckBoxApp.juke

    Public Sub New()
        ' Three albums: one with its own cover and two tracks, one with a track but no cover, and
        ' one empty folder.
        Directory.CreateDirectory(Combina("Pink - Wall"))
        ' The two pictures differ only in size, 4 and 8 pixels wide, which is how the assertions
        ' tell the default cover from the album's own.
        Immagine(Combina("NoCover.Jpg"), 4)
        Immagine(Combina("Pink - Wall", "cover.jpg"), 8)
        ' Empty files are enough because the player in stubs only keeps the URL it is given and
        ' reads nothing.
        File.WriteAllBytes(Combina("Pink - Wall", "One.mp3"), New Byte() {})
        File.WriteAllBytes(Combina("Pink - Wall", "Two.mp3"), New Byte() {})
        Directory.CreateDirectory(Combina("Beck - Odelay"))
        File.WriteAllBytes(Combina("Beck - Odelay", "Devils.mp3"), New Byte() {})
        Directory.CreateDirectory(Combina("Jay-Z - Blueprint"))
        ' The globals are pointed at the test folder before My.Forms builds and shows juke, so the
        ' album list is read from here.
        DeckBoxApp.variabili_globali.path = cartella
        DeckBoxApp.variabili_globali.nocoverp = Combina("NoCover.Jpg")
        j = DeckBoxApp.My.Forms.juke
        j.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Touching My.Forms.songs creates the form if this test never opened it; disposing it
        ' makes the next access build a new default instance.
        DeckBoxApp.My.Forms.songs.Dispose()
        j.Dispose()
        Directory.Delete(cartella, True)
    End Sub

    Private Function Combina(ByVal ParamArray parti() As String) As String
        Return System.IO.Path.Combine(cartella, System.IO.Path.Combine(parti))
    End Function

    Private Shared Sub Immagine(ByVal file As String, ByVal lato As Integer)
        Using bmp As New System.Drawing.Bitmap(lato, lato)
            bmp.Save(file, System.Drawing.Imaging.ImageFormat.Jpeg)
        End Using
    End Sub

    Private Shared Sub Premi(ByVal box As ListBox, ByVal tasto As Keys)
        ' OnKeyDown is protected, so it is called by reflection to raise KeyDown without keyboard
        ' focus; the Keys value carries any modifier, as with Keys.Shift Or Keys.N.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyEventArgs(tasto)})
    End Sub

    ' The placeholder pictures are blank, each of its own width.
    Private Shared Sub Mostra(ByVal atteso As System.Drawing.Image, ByVal box As PictureBox)
        ' Only the widths are compared, and the second argument must have an image set, or
        ' box.Image is Nothing and the call throws.
        Assert.Equal(atteso.Width, box.Image.Width)
    End Sub

    Private Sub Scegli(ByVal album As String)
        ' An album name not in the list gives index -1, which clears the selection instead of
        ' choosing one.
        j.ListBox.SelectedIndex = j.ListBox.Items.IndexOf(album)
    End Sub

    ' Opens the songs form on an album and presses Enter on one of its entries.
    Private Sub Accoda(ByVal album As String, ByVal voce As String)
        Scegli(album)
        ' Ctrl on the album list opens the songs form of the selected album, as
        ' CtrlOpensTheSongsOfTheAlbum checks.
        Premi(j.ListBox, Keys.ControlKey)
        Dim s = DeckBoxApp.My.Forms.songs
        s.SongBox.SelectedItem = voce
        Premi(s.SongBox, Keys.Enter)
    End Sub

    <Fact>
    Public Sub AlbumListShowsFoldersAndFollowsTheSelection()
        ' Sorted before comparing, because the order in which folders are listed is not fixed.
        Assert.Equal({"Beck - Odelay", "Jay-Z - Blueprint", "Pink - Wall"}, j.ListBox.Items.Cast(Of String).OrderBy(Function(x) x))
        Assert.Equal(0, j.ListBox.SelectedIndex)
        Scegli("Pink - Wall")
        Assert.Equal(8, j.CoverBox.Image.Width)
        Assert.Equal("Pink", DeckBoxApp.variabili_globali.artistname)
        Assert.Equal("Wall", DeckBoxApp.variabili_globali.albumname)
        Scegli("Beck - Odelay")
        ' Width 4 is NoCover.Jpg, shown because this album folder has no cover.jpg.
        Assert.Equal(4, j.CoverBox.Image.Width)
        Assert.Equal("Beck", DeckBoxApp.variabili_globali.artistname)
        Assert.Equal("Odelay", DeckBoxApp.variabili_globali.albumname)
        Scegli("Jay-Z - Blueprint")
        ' The artist keeps its own hyphen, so the folder name is split on " - " and not on a bare
        ' "-".
        Assert.Equal("Jay-Z", DeckBoxApp.variabili_globali.artistname)
        Assert.Equal("Blueprint", DeckBoxApp.variabili_globali.albumname)
    End Sub

    <Fact>
    Public Sub CtrlOpensTheSongsOfTheAlbum()
        Scegli("Pink - Wall")
        Premi(j.ListBox, Keys.ControlKey)
        Dim s = DeckBoxApp.My.Forms.songs
        Assert.True(s.Visible)
        Assert.Equal("Pink", s.TxtArtist.Text)
        Assert.Equal("Wall", s.TxtAlbum.Text)
        Assert.Equal(8, s.CoverBox2.Image.Width)
        ' The two tracks may come in any order, so they are sorted; the entry that queues the
        ' whole album must come last.
        Assert.Equal({"One", "Two"}, s.SongBox.Items.Cast(Of String).Take(2).OrderBy(Function(x) x))
        Assert.Equal({DeckBoxApp.variabili_globali.allalbum}, s.SongBox.Items.Cast(Of String).Skip(2))
        Assert.Equal(0, s.SongBox.SelectedIndex)
    End Sub

    <Fact>
    Public Sub EnterQueuesTheTrackAndStartsPlaying()
        Accoda("Pink - Wall", "Two")
        Dim player = j.AxWindowsMediaPlayer1
        Assert.Equal(1, player.currentPlaylist.count)
        Assert.Equal(Combina("Pink - Wall", "Two.mp3"), player.currentPlaylist.Item(0).sourceURL)
        ' No play call is made: the state turns to playing only because the stub's lista_Aggiunto
        ' starts playback on an append when settings.autoStart is on.
        Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.playState)
        Assert.Equal("Two", j.plitem.Text)
        Assert.Equal("Two", DeckBoxApp.My.Forms.songs.plitem.Text)
        Mostra(DeckBoxApp.My.Resources.tapeanim, j.PicTape)
        Mostra(DeckBoxApp.My.Resources.Play, j.PicPlay)
        Mostra(DeckBoxApp.My.Resources.Stop_no, j.PicStop)
    End Sub

    <Fact>
    Public Sub EnterOnTheLastEntryQueuesTheWholeAlbumInOrder()
        Accoda("Pink - Wall", DeckBoxApp.variabili_globali.allalbum)
        Dim s = DeckBoxApp.My.Forms.songs
        Dim playlist = j.AxWindowsMediaPlayer1.currentPlaylist
        ' Two items, not three: the loop in songs stops before the last entry, the whole-album
        ' one.
        Assert.Equal(2, playlist.count)
        For i As Integer = 0 To 1
            Assert.Equal(Combina("Pink - Wall", CStr(s.SongBox.Items(i)) & ".mp3"), playlist.Item(i).sourceURL)
        Next
        ' plitem keeps the name of the last track queued.
        Assert.Equal(CStr(s.SongBox.Items(1)), j.plitem.Text)
    End Sub

    <Fact>
    Public Sub EscapeClosesTheSongsFormSoTheNextAlbumStartsAfresh()
        Scegli("Pink - Wall")
        Premi(j.ListBox, Keys.ControlKey)
        Dim primo = DeckBoxApp.My.Forms.songs
        Premi(primo.SongBox, Keys.Escape)
        ' Close on a form shown without ShowDialog also disposes it, so My.Forms hands out a new
        ' songs form next time.
        Assert.True(primo.IsDisposed)
        Scegli("Beck - Odelay")
        Premi(j.ListBox, Keys.ControlKey)
        ' The new form holds only this album's track and the whole-album entry, nothing left from
        ' the first album.
        Assert.Equal({"Devils", DeckBoxApp.variabili_globali.allalbum}, DeckBoxApp.My.Forms.songs.SongBox.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub SpaceStopsAndEmptiesThePlaylist()
        Accoda("Pink - Wall", "One")
        Premi(j.ListBox, Keys.Space)
        Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, j.AxWindowsMediaPlayer1.playState)
        Assert.Equal(0, j.AxWindowsMediaPlayer1.currentPlaylist.count)
        Mostra(DeckBoxApp.My.Resources.tape, j.PicTape)
        Mostra(DeckBoxApp.My.Resources.Play_no, j.PicPlay)
        Mostra(DeckBoxApp.My.Resources._Stop, j.PicStop)
        ' The message is expected with its leading space.
        Assert.Equal(" Playlist cancellata!", j.plitem.Text)
        Assert.Equal(" Playlist cancellata!", DeckBoxApp.My.Forms.songs.plitem.Text)
    End Sub

    <Fact>
    Public Sub ShiftPlaysTheNextTrack()
        Accoda("Pink - Wall", DeckBoxApp.variabili_globali.allalbum)
        Dim player = j.AxWindowsMediaPlayer1
        Premi(j.ListBox, Keys.Shift Or Keys.N)
        ' With autoStart the first append sets the current index to 0 and starts playing; the
        ' second append leaves it there, so one next step moves it to 1, the second track.
        Assert.Same(player.currentPlaylist.Item(1), player.currentMedia)
        Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.playState)
    End Sub

    <Fact>
    Public Sub ZPausesResumesAndPlays()
        Accoda("Pink - Wall", "One")
        Dim player = j.AxWindowsMediaPlayer1
        Premi(j.ListBox, Keys.Z)
        Assert.Equal(WMPLib.WMPPlayState.wmppsPaused, player.playState)
        Mostra(DeckBoxApp.My.Resources.tape, j.PicTape)
        Mostra(DeckBoxApp.My.Resources.Pause, j.PicPausa)
        Premi(j.ListBox, Keys.Z)
        Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.playState)
        Mostra(DeckBoxApp.My.Resources.tapeanim, j.PicTape)
        Mostra(DeckBoxApp.My.Resources.Pause_no, j.PicPausa)
        ' Shift past the only track stops the player and leaves the pictures; Z then plays and sets them.
        Premi(j.ListBox, Keys.Shift Or Keys.N)
        ' With one track, next finds index 0 + 1 not below count 1 and Loop off, so the player
        ' stops.
        Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, player.playState)
        ' The pictures are cleared so the checks below prove that Z sets them again.
        j.PicPlay.Image = Nothing
        j.PicStop.Image = Nothing
        Premi(j.ListBox, Keys.Z)
        Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.playState)
        Mostra(DeckBoxApp.My.Resources.Play, j.PicPlay)
        Mostra(DeckBoxApp.My.Resources.Stop_no, j.PicStop)
    End Sub

    <Fact>
    Public Sub XTurnsLoopOnAndOff()
        Dim settings = j.AxWindowsMediaPlayer1.settings
        ' Each X flips the Loop mode in the player settings and changes PicLoop to match.
        Premi(j.ListBox, Keys.X)
        Assert.True(settings.getMode("Loop"))
        Mostra(DeckBoxApp.My.Resources._Loop, j.PicLoop)
        Premi(j.ListBox, Keys.X)
        Assert.False(settings.getMode("Loop"))
        Mostra(DeckBoxApp.My.Resources.Loop_no, j.PicLoop)
    End Sub
End Class
