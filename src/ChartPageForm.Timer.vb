Partial Public Class ChartPageForm
    Inherits System.Windows.Forms.Form
    Implements ITimer

    Private Sub ChartPageForm_Activated(sender As Object, e As EventArgs) Handles Me.Load, Me.Activated
        NowFormIndex = 5
    End Sub

    ''' <summary>The seconds left before the start screen comes back; at -1 it comes back, as Home does.</summary>
    Sub FormTimerEvent(int As Integer) Implements ITimer.FormTimerEvent
        lblResetTime.Text = CStr(int) & "초 후 대기화면"
        If int = -1 Then
            Dim popup As Form = Application.OpenForms("frmCCpopup")
            If popup IsNot Nothing Then popup.Dispose()
            btnHome_Click(btnHome, EventArgs.Empty)
            Count = Public_Main.Count
        End If
    End Sub

End Class
