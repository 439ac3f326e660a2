' Stand-in for Windows Media Player's ActiveX control (AxWMPLib and WMPLib), which needs COM and
' Windows. It plays no sound: it keeps the URL and the play state that the bot reads and shows them
' as text. Setting URL to a file starts it playing, as the real control does with autoStart; URL ""
' stops it. A click on it (or Ctlcontrols.stop()) ends the song, as when a song comes to its end.
Namespace Global.WMPLib
    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPaused = 2
        wmppsPlaying = 3
    End Enum
End Namespace

Namespace Global.AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Private mURL As String = ""
        Private mPlayState As WMPLib.WMPPlayState
        Public ReadOnly Ctlcontrols As New PlayerControls(Me)
        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Property URL As String
            Get
                Return mURL
            End Get
            Set(ByVal value As String)
                mURL = If(value, "")
                SetPlayState(If(mURL = "", WMPLib.WMPPlayState.wmppsStopped, WMPLib.WMPPlayState.wmppsPlaying))
            End Set
        End Property

        Public ReadOnly Property playState As WMPLib.WMPPlayState
            Get
                Return mPlayState
            End Get
        End Property

        Friend Sub SetPlayState(ByVal state As WMPLib.WMPPlayState)
            mPlayState = state
            Text = state.ToString.Substring(5) & " " & System.IO.Path.GetFileName(mURL)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            System.Windows.Forms.TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor)
        End Sub

        Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
            MyBase.OnClick(e)
            Ctlcontrols.stop()
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PlayerControls
        Private ReadOnly player As AxWindowsMediaPlayer

        Friend Sub New(ByVal player As AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        Public Sub play()
            If player.URL <> "" Then player.SetPlayState(WMPLib.WMPPlayState.wmppsPlaying)
        End Sub

        Public Sub pause()
            If player.playState = WMPLib.WMPPlayState.wmppsPlaying Then player.SetPlayState(WMPLib.WMPPlayState.wmppsPaused)
        End Sub

        Public Sub [stop]()
            player.SetPlayState(WMPLib.WMPPlayState.wmppsStopped)
        End Sub
    End Class
End Namespace
