' Registers this form as screen 6 in the shared modTimer state and starts the shared one-second
' timer if none exists yet. FormTimerEvent shows the number it receives in the countdown label. At
' -1 it disposes this form, each open FF-numbered form from NowFormIndex down to 1 and any popup,
' then shows the kiosk main panel, resets the shared count and starts the advertisement selected
' by AD_ok and videoAD.
Partial Public Class PaymentForm
    Inherits System.Windows.Forms.Form
    Implements ITimer

    Public WithEvents txtKumak As DevComponents.DotNetBar.Controls.TextBoxX
    Public WithEvents lbl_Halbu As Label

    Dim firstOpen As Boolean = True

    Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        modTimer.NowFormIndex = 6

        If modTimer.myTimer Is Nothing Then
            modTimer.myTimer = New Timer With {
                .Interval = 1000
            }

            modTimer.myTimer.Start()
        End If

    End Sub

    Private Sub PaymentForm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Sets the shared index back to 6 whenever this form regains focus, so the timeout loop
        ' begins its teardown from FF6.
        modTimer.NowFormIndex = 6
    End Sub

    Sub FormTimerEvent(int As Integer) Implements ITimer.FormTimerEvent
        lblResetTime.Text = CStr(int) & "초 후 대기화면"
        If int = -1 Then
            MyBase.Dispose()
            ' With NowFormIndex at 6, the loop looks up FF6, FF5 and so on down to FF1, disposing
            ' whichever are open, and stops once the index reaches 0.
            Do
                Dim childForm As Form = Application.OpenForms(String.Format("FF{0}", modTimer.NowFormIndex))
                Dim popup As Form = Application.OpenForms("frmCCpopup")

                If childForm IsNot Nothing Then childForm.Dispose()
                If popup IsNot Nothing Then popup.Dispose()

                modTimer.NowFormIndex -= 1
            Loop While modTimer.NowFormIndex <> 0

            Public_Main.pnl_kioskMain.show()
            modTimer.Count = Public_Main.Count


            If Public_Main.AD_ok = 1 Then
                Public_Main.MainADShow()
            ElseIf Public_Main.AD_ok = 2 Then
                Public_Main.MainADShow2()
            ElseIf Public_Main.AD_ok = 3 Then
                Public_Main.MainADShow2(True)
            End If


            If Public_Main.videoAD = 1 Then
                Public_Main.amp_ad.Ctlcontrols.play()
                Return


            ElseIf Public_Main.videoAD = 2 Then
                Public_Main.ShowYouTubeVideo(Public_Main.WB1, Public_Main.WebPath)
            End If


        End If

    End Sub
End Class
