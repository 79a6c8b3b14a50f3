' Stand-in for the Windows Media Player ActiveX control (AxWMPLib and WMPLib), which needs COM
' and Windows. It keeps the playlist, the current item and the play state for real, with no sound.
Namespace WMPLib
    ''' <summary>
    ''' Only three states here, counted from 0 with stopped first; the WMPLib enum also has
    ''' undefined, transitioning, buffering and others, and there wmppsStopped is 1.
    ''' </summary>
    Public Enum WMPPlayState
        wmppsStopped
        wmppsPaused
        wmppsPlaying
    End Enum

    Public Class IWMPMedia
        Public ReadOnly sourceURL As String
        Friend Sub New(ByVal url As String)
            sourceURL = url
        End Sub
    End Class

    Public Class IWMPPlaylist
        Private ReadOnly elementi As New List(Of IWMPMedia)
        Friend Event Aggiunto()
        Public ReadOnly Property count() As Integer
            Get
                Return elementi.Count
            End Get
        End Property
        Public ReadOnly Property Item(ByVal index As Integer) As IWMPMedia
            Get
                Return elementi(index)
            End Get
        End Property
        Public Sub clear()
            elementi.Clear()
        End Sub
        Public Sub appendItem(ByVal media As IWMPMedia)
            elementi.Add(media)
            RaiseEvent Aggiunto()
        End Sub
    End Class

    Public Class IWMPPlaylistCollection
        ''' <summary>
        ''' The name argument is ignored and the new playlist is nameless, whereas WMPLib gives the
        ''' playlist that name.
        ''' </summary>
        Public Function newPlaylist(ByVal name As String) As IWMPPlaylist
            Return New IWMPPlaylist
        End Function
    End Class

    Public Class IWMPSettings
        Public autoStart As Boolean
        Public volume As Integer
        Private ReadOnly modi As New HashSet(Of String)
        Public Function getMode(ByVal modeName As String) As Boolean
            Return modi.Contains(modeName)
        End Function
        Public Sub setMode(ByVal modeName As String, ByVal value As Boolean)
            If value Then modi.Add(modeName) Else modi.Remove(modeName)
        End Sub
    End Class

    Public Class IWMPControls
        Private ReadOnly player As AxWMPLib.AxWindowsMediaPlayer
        Friend Sub New(ByVal owner As AxWMPLib.AxWindowsMediaPlayer)
            player = owner
        End Sub
        Public Sub play()
            If player.currentPlaylist.count = 0 Then Return
            If player.corrente >= player.currentPlaylist.count Then player.corrente = 0
            player.stato = WMPPlayState.wmppsPlaying
        End Sub
        Public Sub pause()
            If player.stato = WMPPlayState.wmppsPlaying Then player.stato = WMPPlayState.wmppsPaused
        End Sub
        Public Sub [stop]()
            player.stato = WMPPlayState.wmppsStopped
        End Sub
        Public Sub [next]()
            If player.corrente + 1 < player.currentPlaylist.count Then
                player.corrente += 1
            ElseIf player.settings.getMode("Loop") AndAlso player.currentPlaylist.count > 0 Then
                player.corrente = 0
            Else
                player.stato = WMPPlayState.wmppsStopped
            End If
        End Sub
    End Class
End Namespace

Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Ctlcontrols As WMPLib.IWMPControls
        Public ReadOnly settings As New WMPLib.IWMPSettings
        Public ReadOnly playlistCollection As New WMPLib.IWMPPlaylistCollection
        Public OcxState As System.Windows.Forms.AxHost.State
        Friend stato As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsStopped
        Friend corrente As Integer
        Private WithEvents lista As New WMPLib.IWMPPlaylist

        Public Sub New()
            Ctlcontrols = New WMPLib.IWMPControls(Me)
        End Sub

        Public ReadOnly Property playState() As WMPLib.WMPPlayState
            Get
                Return stato
            End Get
        End Property

        Public Property currentPlaylist() As WMPLib.IWMPPlaylist
            Get
                Return lista
            End Get
            Set(ByVal value As WMPLib.IWMPPlaylist)
                lista = value
                corrente = 0
            End Set
        End Property

        Public ReadOnly Property currentMedia() As WMPLib.IWMPMedia
            Get
                If corrente < lista.count Then Return lista.Item(corrente)
                Return Nothing
            End Get
        End Property

        Public Function newMedia(ByVal url As String) As WMPLib.IWMPMedia
            Return New WMPLib.IWMPMedia(url)
        End Function

        ' With autoStart on, what is added while nothing plays starts playing at once.
        Private Sub lista_Aggiunto() Handles lista.Aggiunto
            If settings.autoStart AndAlso stato <> WMPLib.WMPPlayState.wmppsPlaying Then
                corrente = lista.count - 1
                stato = WMPLib.WMPPlayState.wmppsPlaying
            End If
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
