' Stand-in for the Windows Media Player control (AxWMPLib), which this machine lacks. It shows no
' picture and plays no sound: it keeps the playlist of its URL, a play state and a position that
' runs with play time, and reads each file's title and length with TagLibSharp.
Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Public Event ClickEvent(ByVal sender As Object, ByVal e As _WMPOCXEvents_ClickEvent)
        Public Event PlayStateChange(ByVal sender As Object, ByVal e As _WMPOCXEvents_PlayStateChangeEvent)

        Public Property OcxState As AxHost.State
        Public Property fullScreen As Boolean
        Public ReadOnly Property Ctlcontrols As New WMPControls(Me)
        Public ReadOnly Property currentMedia As New WMPMedia("")

        Private media_url As String = ""
        Private playlist As New List(Of String)
        Friend item As Integer
        Private position As Double
        Private rate As Double
        Private since As Date

        ''' <summary>
        ''' An .m3u playlist, whose entries are relative to its folder, or one media file. Setting it
        ''' stops at the start of the first entry.
        ''' </summary>
        Public Property URL As String
            Get
                Return media_url
            End Get
            Set(ByVal value As String)
                media_url = value
                Dim file = value.Replace("\"c, Path.DirectorySeparatorChar)
                playlist.Clear()
                If file.EndsWith(".m3u", StringComparison.OrdinalIgnoreCase) Then
                    For Each line In IO.File.ReadAllLines(file)
                        If line.Trim() <> "" AndAlso Not line.StartsWith("#") Then
                            playlist.Add(Path.Combine(Path.GetDirectoryName(file), line.Trim().Replace("\"c, Path.DirectorySeparatorChar)))
                        End If
                    Next
                Else
                    playlist.Add(file)
                End If
                rate = 0
                load(0)
            End Set
        End Property

        ''' <summary>
        ''' The position in seconds: what has played since the last change at the current rate,
        ''' within the length of the media.
        ''' </summary>
        Friend ReadOnly Property seconds As Double
            Get
                Dim now = position + rate * (Date.Now - since).TotalSeconds
                Return Math.Max(0, If(_currentMedia.length > 0, Math.Min(now, _currentMedia.length), now))
            End Get
        End Property

        ''' <summary>
        ''' Goes to the start of a playlist entry, kept within the list.
        ''' </summary>
        Friend Sub load(ByVal entry As Integer)
            item = Math.Max(0, Math.Min(entry, playlist.Count - 1))
            _currentMedia = New WMPMedia(If(playlist.Count = 0, "", playlist(item)))
            position = 0
            since = Date.Now
        End Sub

        ''' <summary>
        ''' Goes on at another rate in another state, and raises PlayStateChange with the state.
        ''' </summary>
        Friend Sub change(ByVal new_rate As Double, ByVal state As Integer)
            position = seconds
            rate = new_rate
            since = Date.Now
            RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent(state))
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ClickEvent(Me, New _WMPOCXEvents_ClickEvent())
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class WMPControls
        Private ReadOnly player As AxWindowsMediaPlayer

        Friend Sub New(ByVal player As AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        Public Sub play()
            player.change(1, 3)
        End Sub

        Public Sub pause()
            player.change(0, 2)
        End Sub

        Public Sub fastForward()
            player.change(5, 4)
        End Sub

        Public Sub fastReverse()
            player.change(-5, 5)
        End Sub

        Public Sub previous()
            player.load(player.item - 1)
            player.change(1, 3)
        End Sub

        Public Sub [next]()
            player.load(player.item + 1)
            player.change(1, 3)
        End Sub

        Public ReadOnly Property currentPositionString As String
            Get
                Return WMPMedia.minutes(player.seconds)
            End Get
        End Property
    End Class

    Public Class WMPMedia
        Friend ReadOnly length As Double
        Private ReadOnly title As String

        Friend Sub New(ByVal path As String)
            title = IO.Path.GetFileNameWithoutExtension(path)
            If File.Exists(path) Then
                Try
                    Using tags = TagLib.File.Create(path)
                        length = tags.Properties.Duration.TotalSeconds
                        If tags.Tag.Title <> "" Then title = tags.Tag.Title
                    End Using
                Catch unreadable As TagLib.UnsupportedFormatException
                Catch unreadable As TagLib.CorruptFileException
                End Try
            End If
        End Sub

        ''' <summary>
        ''' The title tag, else the file name without its extension.
        ''' </summary>
        Public ReadOnly Property name As String
            Get
                Return title
            End Get
        End Property

        Public ReadOnly Property durationString As String
            Get
                Return minutes(length)
            End Get
        End Property

        Friend Shared Function minutes(ByVal seconds As Double) As String
            Return String.Format("{0:00}:{1:00}", Math.Floor(seconds / 60), Math.Floor(seconds) Mod 60)
        End Function
    End Class

    Public Class _WMPOCXEvents_ClickEvent
    End Class

    Public Class _WMPOCXEvents_PlayStateChangeEvent
        Public newState As Integer

        Public Sub New(ByVal newState As Integer)
            Me.newState = newState
        End Sub
    End Class
End Namespace
