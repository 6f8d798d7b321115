''' <summary>
''' The start screen with the ad at the top (kib_mainad 2, 4 and 6): VideoAd 0 turns the pictures
''' with Timer_AdChg, 1 plays VideoPath in amp_ad at VideoVol, 2 shows WebPath (a YouTube link) in WB1.
''' btnExit2 is the exit of the picture and video layouts, btnExit3 of the web layout.
''' </summary>
Public Class frmKibMain2
    Inherits frmKIbMain0

    Public WithEvents Timer_AdChg As New Timer
    Public WithEvents btnExit2 As New Button
    Public WithEvents btnExit3 As New Button

    Public Sub New()
        adTimer = Timer_AdChg
        btnExit.Visible = False
        For Each btn As Button In New Button() {btnExit2, btnExit3}
            btn.SetBounds(1040, 0, 40, 40)
            btn.Text = "종료"
            pnl_kioskMain.Controls.Add(btn)
            btn.BringToFront()
        Next
    End Sub

    Protected Overrides Sub AdStart()
        btnExit2.Visible = (VideoAd <> 2)
        btnExit3.Visible = (VideoAd = 2)
        Select Case VideoAd
            Case 0
                MainADShow()
            Case 1
                amp_ad.BringToFront()
                If VideoVol > 0 Then amp_ad.settings.volume = VideoVol
                amp_ad.URL = VideoPath
                amp_ad.Ctlcontrols.play()
            Case 2
                ShowYouTubeVideo(WB1, WebPath)
        End Select
    End Sub

    Private Sub Timer_AdChg_Tick(sender As Object, e As EventArgs) Handles Timer_AdChg.Tick
        Timer_Ad_Turn()
    End Sub

    Private Sub btnExit2_Click(sender As Object, e As EventArgs) Handles btnExit2.Click, btnExit3.Click
        Call ExitAsk()
    End Sub

End Class
