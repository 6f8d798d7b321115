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
    End Sub

    ''' <summary>
    ''' Called where a dialog that frm opened has returned. Under Mono a dialog that ends by Hide or
    ''' Dispose leaves the form below it disabled, so frm is enabled again; and a dialog disposed while a
    ''' dialog it opened was running keeps its own loop waiting for a quit message, which the dialog above
    ''' took, so a disposed frm's loop gets the quit message again.
    ''' </summary>
    Friend Sub DialogLoopEnd(ByVal frm As Form)
        Dim xplat As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUI")
        Dim msgType As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.Msg")
        If Not frm.IsDisposed Then frm.Enabled = True
        If Not frm.IsDisposed Or xplat Is Nothing Then Exit Sub
        For Each openForm As Form In Application.OpenForms
            If openForm.IsHandleCreated Then
                xplat.GetMethod("PostMessage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static, Nothing, {GetType(IntPtr), msgType, GetType(IntPtr), GetType(IntPtr)}, Nothing) _
                     .Invoke(Nothing, {openForm.Handle, [Enum].ToObject(msgType, &H12), IntPtr.Zero, IntPtr.Zero})
                Exit Sub
            End If
        Next
    End Sub

End Module
