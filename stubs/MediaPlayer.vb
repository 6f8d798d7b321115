' Stand-in for the Windows Media Player ActiveX control (a COM renderer, which Mono does not have):
' a plain control that keeps the address, the volume and the play state and says on screen what it plays.
Namespace AxWMPLib

    Public Class PlayerSettings
        Public Property volume As Integer = 50
    End Class

    Public Class PlayerControls
        Private ReadOnly owner As AxWindowsMediaPlayer
        Friend Sub New(player As AxWindowsMediaPlayer)
            owner = player
        End Sub
        ''' <summary>
        ''' Only sets the play flag and repaints. The Windows Media Player control plays the media
        ''' here, but this stub neither decodes nor sounds anything.
        ''' </summary>
        Public Sub play()
            owner.Playing = True
        End Sub
        Public Sub [stop]()
            owner.Playing = False
        End Sub
    End Class

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Private _playing As Boolean
        Private _url As String = ""
        Public ReadOnly Property settings As New PlayerSettings
        Public ReadOnly Property Ctlcontrols As PlayerControls
        Public Sub New()
            Ctlcontrols = New PlayerControls(Me)
            BackColor = Color.Black
            ForeColor = Color.White
        End Sub
        Public Property URL As String
            Get
                Return _url
            End Get
            Set(value As String)
                _url = value
                Invalidate()
            End Set
        End Property
        Public Property Playing As Boolean
            Get
                Return _playing
            End Get
            Friend Set(value As Boolean)
                _playing = value
                Invalidate()
            End Set
        End Property
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim text = If(_playing, "▶ 재생 중: ", "■ 정지: ") & _url & " (볼륨 " & settings.volume & ")"
            TextRenderer.DrawText(e.Graphics, text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub
    End Class

End Namespace
