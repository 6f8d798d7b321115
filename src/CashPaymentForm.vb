''' <summary>The instalment choice of a card payment: sets parent_FF.lbl_Halbu to "일시불" or "N개월" and closes.</summary>
Public Class CashPaymentForm
    Inherits System.Windows.Forms.Form

    Public Public_Main As Object
    ''' <summary>
    ''' parent_FF and Public_Main are late-bound and must both be set before any button is clicked,
    ''' since the click handler reads them at run time.
    ''' </summary>
    Public parent_FF As Object

    Public Sub New()
        With Me
            .FormBorderStyle = FormBorderStyle.None
            .ClientSize = New Size(1080, 1780)
            .BackColor = Color.White
        End With
        Controls.Add(New Label With {.Text = "할부 개월을 선택해 주세요.", .Bounds = New Rectangle(0, 150, 1080, 120),
                                     .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("malgungothic", 36, FontStyle.Bold)})
        Dim choices() As String = {"일시불", "2개월", "3개월", "4개월", "5개월", "6개월", "7개월", "8개월", "9개월", "10개월", "11개월", "12개월"}
        For i As Integer = 0 To choices.Length - 1
            ' Buttons fill a 3-column grid: column i Mod 3, row i \ 3. For example, "5개월" (i = 4)
            ' sits at column 1, row 1, so at (400, 490).
            Dim btn As New Button With {.Text = choices(i), .Name = "btnHalbu" & i, .Bounds = New Rectangle(90 + (i Mod 3) * 310, 320 + (i \ 3) * 170, 280, 140),
                                        .Font = New Font("malgungothic", 30, FontStyle.Bold), .BackColor = Color.FromArgb(44, 77, 128), .ForeColor = Color.White}
            AddHandler btn.Click, AddressOf btnHalbu_Click
            Controls.Add(btn)
        Next
    End Sub

    Private Sub btnHalbu_Click(sender As Object, e As EventArgs)
        ' The clicked button's caption is copied exactly as shown.
        parent_FF.lbl_Halbu.Text = sender.Text
        Count = Public_Main.Count
        Me.Close()
    End Sub

End Class
