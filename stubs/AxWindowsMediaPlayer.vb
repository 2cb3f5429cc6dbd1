' Stand-in for AxWMPLib.AxWindowsMediaPlayer, the Windows Media Player ActiveX control: a renderer,
' and there is no COM or ActiveX here. It keeps only the members frmFullPlayer calls. Setting URL
' loads that media and starts it; the position advances with the clock and holds at the end of the
' media, whose length TagLibSharp reads from a local file (a stream has 0). It plays no sound or
' picture and opens no connection: its face shows the URL and the position.
Namespace Global.AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private m_URL As String = ""
        Private WithEvents Repaint As New Timer With {.Interval = 250, .Enabled = True}

        Public ReadOnly Property Ctlcontrols As New WMPControls(Me)
        Public ReadOnly Property currentMedia As New WMPMedia
        Public ReadOnly Property settings As New WMPSettings
        Public ReadOnly Property playlistCollection As New WMPPlaylistCollection
        Public Property stretchToFit As Boolean
        Public Property Ctlenabled As Boolean
        Public Property OcxState As AxHost.State

        Public Sub New()
            BackColor = Color.Black
        End Sub

        Public Property URL As String
            Get
                Return m_URL
            End Get
            Set(ByVal value As String)
                m_URL = If(value, "")
                currentMedia.duration = LengthOf(value)
                Ctlcontrols.stop()
                Ctlcontrols.play()
            End Set
        End Property

        Private Shared Function LengthOf(ByVal path As String) As Double
            If Not IO.File.Exists(path) Then Return 0
            Try
                Using media As TagLib.File = TagLib.File.Create(path)
                    Return media.Properties.Duration.TotalSeconds
                End Using
            Catch ex As TagLib.UnsupportedFormatException
                Return 0
            Catch ex As TagLib.CorruptFileException
                Return 0
            End Try
        End Function

        Private Sub Repaint_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Repaint.Tick
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim position As TimeSpan = TimeSpan.FromSeconds(Math.Floor(Ctlcontrols.currentPosition))
            e.Graphics.DrawString(m_URL & vbCrLf & position.ToString(), Font, Brushes.White, ClientRectangle)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class WMPControls
        Private ReadOnly Player As AxWindowsMediaPlayer
        Private ReadOnly Clock As New Stopwatch
        Private StartPosition As Double

        Public Sub New(ByVal player As AxWindowsMediaPlayer)
            Me.Player = player
        End Sub

        ''' <summary>Seconds from the start of the media; seeks when set.</summary>
        Public Property currentPosition As Double
            Get
                Dim position As Double = StartPosition + Clock.Elapsed.TotalSeconds
                If Player.currentMedia.duration > 0 Then Return Math.Min(position, Player.currentMedia.duration)
                Return position
            End Get
            Set(ByVal value As Double)
                StartPosition = value
                If Clock.IsRunning Then Clock.Restart() Else Clock.Reset()
            End Set
        End Property

        Public Sub play()
            If Player.URL <> "" Then Clock.Start()
        End Sub

        Public Sub [stop]()
            Clock.Reset()
            StartPosition = 0
        End Sub
    End Class

    Public Class WMPMedia
        ''' <summary>Length in seconds; 0 for a stream.</summary>
        Public Property duration As Double
    End Class

    Public Class WMPSettings
        Public Property volume As Integer
    End Class

    Public Class WMPPlaylistCollection
        ''' <summary>The stored playlists: this stand-in stores none.</summary>
        Public Function getAll() As Object()
            Return New Object() {}
        End Function
    End Class
End Namespace
