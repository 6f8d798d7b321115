''' <summary>The kiosk's start screens as KioskShow opens them.</summary>
Public Class StartScreenTests
    Inherits KioskTest

    <Fact>
    Public Sub KioskShowOpensTheScreenOfTheSavedModeWithItsValues()
        ' The second argument picks the start mode: 1, 2 and 3 open frmKIbMain0, frmKibMain2 and
        ' frmKibMain3, and 4 (video) and 6 (web) both open frmKibMain2.
        SaveKiosk("KIOSK01", 1)
        SaveKiosk("KIOSK02", 2)
        SaveKiosk("KIOSK03", 3)
        SaveKiosk("VIDEO", 4, videoPath:="/srv/ad.mp4")
        SaveKiosk("YOUTUBE", 6, webPath:="https://www.youtube.com/watch?v=abc123")
        Dim kiosk As New clsKioskQuarevik

        kiosk.KioskShow(User, "KIOSK01")
        Dim main0 = OpenForm(Of frmKIbMain0)()
        Assert.IsType(Of frmKIbMain0)(main0)
        Assert.Equal("가로병원", main0.lblHospitalName.Text)
        Assert.Equal("입원비 수납 안내", main0.lblAnne.Text)
        Assert.Contains("02-123-4567", main0.lblJinryo.Text)
        Assert.True(main0.Timer_Anne.Enabled And main0.Timer_Anne.Interval = 20)
        Assert.Equal(50, main0.Count)
        Assert.NotNull(main0.pbHospitalLogo.Image)
        Assert.NotNull(main0.pbAd.Image)
        Assert.Equal(5000, main0.adTimeChg)
        main0.Dispose()

        kiosk.KioskShow(User, "KIOSK02")
        Dim main2 = OpenForm(Of frmKibMain2)()
        Assert.True(main2.Timer_AdChg.Enabled And main2.Timer_AdChg.Interval = 5000)
        Assert.NotNull(main2.pbAd.Image)
        main2.Dispose()

        kiosk.KioskShow(User, "KIOSK03")
        Dim main3 = OpenForm(Of frmKibMain3)()
        Assert.True(main3.Timer_Ad2Chg.Enabled And main3.Timer_Ad2Chg.Interval = 5000)
        main3.Dispose()

        kiosk.KioskShow(User, "VIDEO")
        main2 = OpenForm(Of frmKibMain2)()
        Assert.Equal("/srv/ad.mp4", main2.amp_ad.URL)
        Assert.True(main2.amp_ad.Playing)
        Assert.Equal(75, main2.amp_ad.settings.volume)
        Assert.True(main2.btnExit2.Visible)
        main2.Dispose()

        kiosk.KioskShow(User, "YOUTUBE")
        main2 = OpenForm(Of frmKibMain2)()
        ' The web mode sets VideoAd to 2 and shows btnExit3 instead of the video mode's btnExit2.
        Assert.Equal(2, main2.VideoAd)
        Assert.True(main2.btnExit3.Visible)
        Assert.False(main2.btnExit2.Visible)
    End Sub

    <Fact>
    Public Sub KioskShowRefusesAnEmptyOrUnknownComputer()
        ' A saved row exists, so the first message depends on the empty name, not on an empty
        ' table.
        SaveKiosk("KIOSK01", 0)
        Call New clsKioskQuarevik().KioskShow(User, "")
        Assert.Equal("저장된 컴퓨터가 없습니다. 설정 저장 후 열어주세요", LastMsg)
        Call New clsKioskQuarevik().KioskShow(User, "KIOSK09")
        Assert.Equal("설정 저장 후 열어주세요", LastMsg)
        ' Neither refusal opens a start screen.
        Assert.Null(OpenForm(Of frmKIbMain0)())
    End Sub

    <Fact>
    Public Sub ExitClosesTheKioskOnlyOnTheAdministratorCode()
        Dim main0 = StartKiosk()
        ' A wrong code shows a message and leaves the form open, while 4321 closes and disposes
        ' it.
        main0.ExitCheck("1234")
        Assert.Equal("관리자 코드가 일치하지 않습니다.", LastMsg)
        Assert.False(main0.IsDisposed)
        main0.ExitCheck("4321")
        Assert.True(main0.IsDisposed)
    End Sub

End Class
