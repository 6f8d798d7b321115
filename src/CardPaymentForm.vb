''' <summary>
''' The result of a good payment: the patient's name, ward, the amount paid and what is left. Its confirm
''' button, and the idle timeout, return to the start screen through the payment screen that opened it
''' ("FF" and BeforeInfo), as that screen's Home does.
''' </summary>
Public Class CardPaymentForm
    Inherits System.Windows.Forms.Form
    Implements ITimer

    Public Public_Main As Object
    Public BeforeInfo As Integer
    Public lblName As New Label
    Public lblBs As New Label
    Public lblSunap As New Label
    Public lblMiRestChong As New Label
    Public lblResetTime As New Label
    Public WithEvents btnOK As New myButton

    Public Sub New()
        With Me
            .FormBorderStyle = FormBorderStyle.None
            .ClientSize = New Size(1080, 1780)
            .BackColor = Color.White
        End With
        Dim lblTitle As New Label With {.Text = "수납이 완료되었습니다.", .Bounds = New Rectangle(0, 200, 1080, 120), .TextAlign = ContentAlignment.MiddleCenter}
        Dim captions() As String = {"환자명", "병실", "수납금액", "잔액"}
        Dim values() As Label = {lblName, lblBs, lblSunap, lblMiRestChong}
        For i As Integer = 0 To 3
            Controls.Add(New Label With {.Text = captions(i), .Bounds = New Rectangle(120, 420 + i * 130, 300, 100), .Font = New Font("malgungothic", 32, FontStyle.Bold)})
            values(i).Bounds = New Rectangle(440, 420 + i * 130, 560, 100)
            values(i).Font = New Font("malgungothic", 32, FontStyle.Bold)
            values(i).ForeColor = Color.FromArgb(44, 77, 128)
        Next
        lblTitle.Font = New Font("malgungothic", 44, FontStyle.Bold)
        lblResetTime.Bounds = New Rectangle(700, 20, 360, 60)
        With btnOK
            .Bounds = New Rectangle(382, 1100, 316, 100)
            .Image = My.Resources.btnOK
            .PressedImage = My.Resources.btnOKp
            .Text = "확인"
            .ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        End With
        Controls.AddRange(New Control() {lblTitle, lblName, lblBs, lblSunap, lblMiRestChong, lblResetTime, btnOK})
    End Sub

    ''' <summary>While shown, the idle countdown is this screen's ("FF" and BeforeInfo + 1).</summary>
    Private Sub CardPaymentForm_Load(sender As Object, e As EventArgs) Handles Me.Load, Me.Activated
        Me.Name = "FF" & (BeforeInfo + 1)
        modTimer.NowFormIndex = BeforeInfo + 1
    End Sub

    Sub FormTimerEvent(int As Integer) Implements ITimer.FormTimerEvent
        lblResetTime.Text = CStr(int) & "초 후 대기화면"
        If int = -1 Then btnOK_Click(btnOK, EventArgs.Empty)
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim payForm As ITimer = TryCast(Application.OpenForms("FF" & BeforeInfo), ITimer)
        If payForm IsNot Nothing Then
            payForm.FormTimerEvent(-1)
        Else
            Me.Dispose()
        End If
    End Sub

End Class
