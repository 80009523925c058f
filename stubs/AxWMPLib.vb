' Stand-in for AxWMPLib, the Windows Media Player ActiveX control (not served by any registry here): only the members this program's designer code and qoran_form use. It plays no sound; it shows the file it was given and whether it was told to play.

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Private _url As String = ""
        Private _playing As Boolean

        Public Event StatusChange(sender As Object, e As EventArgs)

        Public Sub New()
            Ctlcontrols = New PlayerControls(Me)
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Property OcxState As AxHost.State
        Public ReadOnly Property Ctlcontrols As PlayerControls

        Public Property URL As String
            Get
                Return _url
            End Get
            Set(value As String)
                _url = If(value, "")
                Invalidate()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Friend Sub SetPlaying(value As Boolean)
            If value = _playing Then Return
            _playing = value
            Invalidate()
            RaiseEvent StatusChange(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            Dim state As String = If(_playing, "Playing: ", "Stopped: ")
            Dim r As New Rectangle(6, 0, Width - 12, Height)
            TextRenderer.DrawText(e.Graphics, state & If(_url = "", "(no file)", _url), Font, r, ForeColor,
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.PathEllipsis)
        End Sub
    End Class

    ' What Ctlcontrols returns: play and stop the player.
    Public Class PlayerControls
        Private ReadOnly _player As AxWindowsMediaPlayer

        Friend Sub New(player As AxWindowsMediaPlayer)
            _player = player
        End Sub

        ' With no file given there is nothing to play.
        Public Sub play()
            If _player.URL <> "" Then _player.SetPlaying(True)
        End Sub

        Public Sub [stop]()
            _player.SetPlaying(False)
        End Sub
    End Class

End Namespace
