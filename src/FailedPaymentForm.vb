''' <summary>The failure screen of a payment: failPicture shows why; its confirm returns to the payment screen.</summary>
Public Class FailedPaymentForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public_Main is typed Object, so its Count is read late-bound when OK is clicked; it must be
    ''' set before then.
    ''' </summary>
    Public Public_Main As Object
    Public BeforeInfo As Integer
    Friend pbFail As New PictureBox
    Friend WithEvents btnOK As New myButton

    Public Sub New()
        With Me
            .FormBorderStyle = FormBorderStyle.None
            .ClientSize = New Size(1080, 1780)
            .BackColor = Color.White
        End With
        Dim lblFail As New Label With {.Text = "수납이 완료되지 않았습니다. 창구에 문의해 주세요.", .Bounds = New Rectangle(0, 200, 1080, 120),
                                       .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("malgungothic", 30, FontStyle.Bold)}
        pbFail.Bounds = New Rectangle(0, 340, 1080, 560)
        pbFail.SizeMode = PictureBoxSizeMode.Zoom
        With btnOK
            ' The button is centred: 382 plus half of 316 is 540, the middle of the 1080-wide
            ' client area.
            .Bounds = New Rectangle(382, 1000, 316, 100)
            .Image = My.Resources.btnOK
            .PressedImage = My.Resources.btnOKp
            .Text = "확인"
            .ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        End With
        Controls.AddRange(New Control() {lblFail, pbFail, btnOK})
    End Sub

    ''' <summary>
    ''' pbFail stays blank until this is called; Zoom scales the image to fit 1080 by 560 without
    ''' distortion.
    ''' </summary>
    Public Sub failPicture()
        pbFail.Image = My.Resources.failAnne
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' The idle countdown restarts from the main form's value before the screen closes.
        Count = Public_Main.Count
        Me.Close()
    End Sub

End Class
