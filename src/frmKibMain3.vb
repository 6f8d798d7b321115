''' <summary>The start screen with the ad pictures on the lower half turned by Timer_Ad2Chg (kib_mainad 3).</summary>
Public Class frmKibMain3
    Inherits frmKIbMain0

    Public WithEvents Timer_Ad2Chg As New Timer

    Public Sub New()
        adTimer = Timer_Ad2Chg
    End Sub

    Protected Overrides Sub AdStart()
        MainADShow()
    End Sub

    Private Sub Timer_Ad2Chg_Tick(sender As Object, e As EventArgs) Handles Timer_Ad2Chg.Tick
        Timer_Ad_Turn()
    End Sub

End Class
