' Yes/no confirmation popup: the Yes button hides the form and sets CancelChk to True, while No
' only hides it; CancelChk is never reset here.
Imports System.Windows.Forms
Imports DevComponents.DotNetBar

Public Class frmCCpopup

    Public public_main As Object
    Public CancelChk As Boolean

    Public JinRyo As String
    Public sunapjoong As Boolean


    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim par = MyBase.CreateParams
            ' &H20000 is the Win32 CS_DROPSHADOW class style, so the popup draws a drop shadow.
            par.ClassStyle = par.ClassStyle Or &H20000
            Return par
        End Get
    End Property


    Private Sub pb_Main_Click(sender As Object, e As EventArgs) Handles pb_Main.Click

        ' While sunapjoong is True, clicking the picture leaves the popup open.
        If Not sunapjoong Then Me.Hide()

    End Sub

    Private Sub btnCancelNo_Click(sender As Object, e As EventArgs) Handles btnCancelNo.Click
        Me.Hide()
    End Sub

    Private Sub btnCancelYes_Click(sender As Object, e As EventArgs) Handles btnCancelYes.Click
        Me.Hide()
        CancelChk = True
    End Sub
End Class
