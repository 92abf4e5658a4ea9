' Stand-in for Windows Media Player's ActiveX control (AxWMPLib) and its type library (WMPLib),
' which this platform lacks. It holds only the members that Player1 uses: it keeps the playlist
' and steps through it on a timer, raising MediaChange and PlayStateChange. It plays no sound.
Imports System.Collections.Generic
Imports System.Windows.Forms

Namespace WMPLib
    Public Enum WMPPlayState
        wmppsStopped = 1
        wmppsPlaying = 3
        wmppsMediaEnded = 8
    End Enum

    Public Interface IWMPMedia3
        ReadOnly Property name() As String
    End Interface

    Public Interface IWMPPlaylist
        Sub appendItem(ByVal newItem As IWMPMedia3)
    End Interface
End Namespace

Namespace AxWMPLib
    Public Class _WMPOCXEvents_MediaChangeEvent
    End Class

    Public Class _WMPOCXEvents_PlayStateChangeEvent
    End Class

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        ' How long each track "plays", in milliseconds.
        Private Const TrackLength As Integer = 2000
        Private WithEvents clock As New Timer With {.Interval = TrackLength}
        Private list As New Playlist
        Private position As Integer
        Private state As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsStopped

        Public Event MediaChange(ByVal sender As Object, ByVal e As _WMPOCXEvents_MediaChangeEvent)
        Public Event PlayStateChange(ByVal sender As Object, ByVal e As _WMPOCXEvents_PlayStateChangeEvent)

        Public Property OcxState As AxHost.State
        Public ReadOnly Property playlistCollection As New WMPPlaylistCollection
        Public ReadOnly Property Ctlcontrols As New WMPControls(Me)

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Function newMedia(ByVal url As String) As WMPLib.IWMPMedia3
            Return New Media(url)
        End Function

        ' Opening one file makes it the whole current playlist.
        Public WriteOnly Property URL As String
            Set(ByVal value As String)
                Dim one As New Playlist
                one.appendItem(New Media(value))
                currentPlaylist = one
            End Set
        End Property

        Public Property currentPlaylist As WMPLib.IWMPPlaylist
            Get
                Return list
            End Get
            Set(ByVal value As WMPLib.IWMPPlaylist)
                clock.Stop()
                list = DirectCast(value, Playlist)
                position = 0
                state = WMPLib.WMPPlayState.wmppsStopped
            End Set
        End Property

        Public ReadOnly Property currentMedia As WMPLib.IWMPMedia3
            Get
                If position < list.Items.Count Then Return list.Items(position)
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property playState As WMPLib.WMPPlayState
            Get
                Return state
            End Get
        End Property

        ' Plays from the current item; after the last one has ended, from the first.
        Private Sub Play()
            If state = WMPLib.WMPPlayState.wmppsPlaying OrElse list.Items.Count = 0 Then Exit Sub
            If state = WMPLib.WMPPlayState.wmppsMediaEnded OrElse position >= list.Items.Count Then position = 0
            PlayCurrent()
        End Sub

        Private Sub PlayCurrent()
            RaiseEvent MediaChange(Me, New _WMPOCXEvents_MediaChangeEvent)
            SetState(WMPLib.WMPPlayState.wmppsPlaying)
            clock.Start()
        End Sub

        Private Sub clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles clock.Tick
            clock.Stop()
            SetState(WMPLib.WMPPlayState.wmppsMediaEnded)
            ' A PlayStateChange handler may have started the list again.
            If state = WMPLib.WMPPlayState.wmppsPlaying Then Exit Sub
            position += 1
            If position < list.Items.Count Then
                PlayCurrent()
            Else
                SetState(WMPLib.WMPPlayState.wmppsStopped)
            End If
        End Sub

        Private Sub SetState(ByVal value As WMPLib.WMPPlayState)
            state = value
            RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent)
        End Sub

        Public Class WMPPlaylistCollection
            Public Function newPlaylist(ByVal name As String) As WMPLib.IWMPPlaylist
                Return New Playlist
            End Function
        End Class

        Public Class WMPControls
            Private ReadOnly player As AxWindowsMediaPlayer

            Friend Sub New(ByVal owner As AxWindowsMediaPlayer)
                player = owner
            End Sub

            Public Sub play()
                player.Play()
            End Sub
        End Class

        Private Class Playlist
            Implements WMPLib.IWMPPlaylist
            Public ReadOnly Items As New List(Of WMPLib.IWMPMedia3)

            Public Sub appendItem(ByVal newItem As WMPLib.IWMPMedia3) Implements WMPLib.IWMPPlaylist.appendItem
                Items.Add(newItem)
            End Sub
        End Class

        ' The real player names a file's media after the file, without its extension.
        Private Class Media
            Implements WMPLib.IWMPMedia3
            Private ReadOnly url As String

            Public Sub New(ByVal fileUrl As String)
                url = fileUrl
            End Sub

            Public ReadOnly Property name As String Implements WMPLib.IWMPMedia3.name
                Get
                    Return System.IO.Path.GetFileNameWithoutExtension(url)
                End Get
            End Property
        End Class
    End Class
End Namespace
