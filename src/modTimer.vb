Module modTimer
    Public WithEvents myTimer As Timer
    Friend lblResetTime As System.Windows.Forms.Label
    Public Count As Integer
    Friend NowFormIndex As Integer = 0
    Private Sub myTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles myTimer.Tick
        ' Finds the open form named "FF" plus NowFormIndex.
        Dim myForm As Form = Application.OpenForms("FF" & NowFormIndex)
        If Not (myForm Is Nothing) Then
            Dim objForm As garroNo.ITimer
            ' Throws unless that form implements ITimer.
            objForm = myForm
            objForm.FormTimerEvent(Count)
        End If
        ' Count keeps falling below zero.
        Count = Count - 1
        If Count = -2 Then
            Count = Count
        End If
    End Sub

End Module
