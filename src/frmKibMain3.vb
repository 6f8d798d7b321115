''' <summary>The start screen with the ad pictures on the lower half turned by Timer_Ad2Chg (kib_mainad 3).</summary>
Public Class frmKibMain3
    Inherits frmKIbMain0

    Public WithEvents Timer_Ad2Chg As New Timer

    Public Sub New()
        adTimer = Timer_Ad2Chg
        ' The way in moves up into the ad's place above, and the ad to the bottom of the screen.
        For Each c As Control In pnl_kioskMain.Controls
            If c.Top > pnlAd.Bottom Then c.Top -= pnlAd.Bottom - pnlAd.Top
        Next
        pnlAd.Top = ClientSize.Height - pnlAd.Height
    End Sub

    Protected Overrides Sub AdStart()
        MainADShow()
    End Sub

    Private Sub Timer_Ad2Chg_Tick(sender As Object, e As EventArgs) Handles Timer_Ad2Chg.Tick
        Timer_Ad_Turn()
    End Sub

End Class
