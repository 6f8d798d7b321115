''' <summary>The idle timeout: the start screen comes back by itself.</summary>
Public Class TimeoutTests
    Inherits KioskTest

    <Fact>
    Public Sub TimeoutOnThePaymentScreenBringsBackTheStartScreen()
        SaveKiosk("KIOSK01", 1)
        Call New clsKioskQuarevik().KioskShow(User, "KIOSK01")
        Dim main0 = OpenForm(Of frmKIbMain0)()
        Dim seen As New List(Of String)
        ' Handlers run as each form appears: FF5 picks the first entry, which opens the payment
        ' form FF6.
        WhenShown(Function(f) f.Name = "FF5", Sub(f) CType(f, ChartPageForm).ButtonSlot1.PerformClick())
        WhenShown(Function(f) f.Name = "FF6", Sub(f)
                                                   seen.Add(CType(f, PaymentForm).lblMinapChong.Text)
                                                   ' Setting the countdown to 1 makes the idle timeout
                                                   ' fire on its next tick while FF6 is open.
                                                   modTimer.Count = 1
                                               End Sub)
        main0.PatientSearch("00000007", 0, 0)
        ' The payment form was seen exactly once, showing this amount.
        Assert.Equal({"60,000"}, seen)
        Assert.True(main0.pnl_kioskMain.Visible)
        Assert.Empty(Application.OpenForms.Cast(Of Form).Where(Function(f) f.Name.StartsWith("FF")))
        ' After the timeout, the ad timer runs again and the main form is enabled.
        Assert.True(main0.Timer_Ad.Enabled And main0.Enabled)
    End Sub

    <Fact>
    Public Sub TimeoutOnThePatientListBringsBackTheStartScreen()
        Dim main0 = StartKiosk()
        ' The second handler disposes FF5 only after this 10-second deadline, so a timeout that
        ' never fires cannot hang the test.
        Dim deadline As Date = Now.AddSeconds(10)
        WhenShown(Function(f) f.Name = "FF5", Sub(f) modTimer.Count = 1)
        WhenShown(Function(f) f.Name = "FF5" AndAlso Now > deadline, Sub(f) f.Dispose())
        main0.PatientSearch("00000007", 0, 0)
        ' Finishing before the deadline shows that the countdown closed the list, not the
        ' fallback.
        Assert.True(Now < deadline)
        Assert.True(main0.pnl_kioskMain.Visible)
    End Sub

End Class
