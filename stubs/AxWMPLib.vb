' Stand-in for the Windows Media Player ActiveX control. There is no COM and no sound device
' here, so it renders nothing: it opens the file, reads its length, keeps the play position by the
' clock times the rate, and paints the file's name, position, length, state, rate and volume.

Namespace Global.AxWMPLib

    Public Class _WMPOCXEvents_CurrentMediaItemAvailableEvent
    End Class

    Public Class WMPMedia
        ' The length of the file in seconds.
        Public Property duration As Double
    End Class

    Public Class WMPSettings
        Private ReadOnly player As AxWindowsMediaPlayer
        Private rateValue As Double = 1

        Public Property volume As Integer = 100

        Public Sub New(ByVal player As AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        ' 1 is normal speed.
        Public Property rate As Double
            Get
                Return rateValue
            End Get
            Set(ByVal value As Double)
                player.Ctlcontrols.currentPosition = player.Ctlcontrols.currentPosition
                rateValue = value
            End Set
        End Property
    End Class

    Public Class WMPControls
        Private ReadOnly player As AxWindowsMediaPlayer

        Public Sub New(ByVal player As AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        ' The play position in seconds.
        Public Property currentPosition As Double
            Get
                Return player.Position
            End Get
            Set(ByVal value As Double)
                player.Position = value
            End Set
        End Property

        Public Sub play()
            player.SetState(3)
        End Sub

        Public Sub pause()
            player.SetState(2)
        End Sub
    End Class

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Public Event CurrentMediaItemAvailable(ByVal sender As Object, ByVal e As _WMPOCXEvents_CurrentMediaItemAvailableEvent)

        Public Property OcxState As AxHost.State
        Public ReadOnly currentMedia As New WMPMedia
        Public ReadOnly settings As New WMPSettings(Me)
        Public ReadOnly Ctlcontrols As New WMPControls(Me)
        Private fileName As String
        Private state As Integer
        Private startPosition As Double
        Private startTime As Date
        Private WithEvents PaintTimer As New Timer With {.Interval = 250}

        Public Sub New()
            BackColor = Color.Black
            ForeColor = Color.White
        End Sub

        ' Opens the file and starts playing it.
        Public Property URL As String
            Get
                Return fileName
            End Get
            Set(ByVal value As String)
                ' Only WAV files open here, because the length is read with NAudio's WAV reader,
                ' which throws on any other format before the file name, length or state change;
                ' the real control plays many formats.
                Using reader As New NAudio.Wave.WaveFileReader(value)
                    currentMedia.duration = reader.TotalTime.TotalSeconds
                End Using
                fileName = value
                Position = 0
                RaiseEvent CurrentMediaItemAvailable(Me, New _WMPOCXEvents_CurrentMediaItemAvailableEvent)
                Ctlcontrols.play()
            End Set
        End Property

        ' 1 stopped, 2 paused, 3 playing.
        Public ReadOnly Property playState As Integer
            Get
                StopAtEnd()
                Return state
            End Get
        End Property

        Friend Property Position As Double
            Get
                StopAtEnd()
                Return Clock()
            End Get
            Set(ByVal value As Double)
                startPosition = value
                startTime = Date.UtcNow
                Invalidate()
            End Set
        End Property

        ' While playing, the position moves on with the clock times the rate.
        Private Function Clock() As Double
            If state <> 3 Then Return startPosition
            Return startPosition + (Date.UtcNow - startTime).TotalSeconds * settings.rate
        End Function

        Private Sub StopAtEnd()
            If state = 3 AndAlso Clock() >= currentMedia.duration Then
                SetState(1)
                startPosition = 0
            End If
        End Sub

        Friend Sub SetState(ByVal value As Integer)
            Position = Clock()
            state = value
            PaintTimer.Enabled = (value = 3)
        End Sub

        Private Sub PaintTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles PaintTimer.Tick
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim states() As String = {"No file", "Stopped", "Paused", "Playing"}
            Dim text As String = String.Format("{0}{1}{2:0.0} of {3:0.0} s{1}{4}{1}Rate {5}{1}Volume {6}", _
                IO.Path.GetFileName(fileName), vbCrLf, Ctlcontrols.currentPosition, currentMedia.duration, _
                states(playState), settings.rate, settings.volume)
            Using brush As New SolidBrush(ForeColor)
                e.Graphics.DrawString(text, Font, brush, 10, 10)
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
