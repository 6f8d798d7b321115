''' <summary>Bill payment (PaymentForm "FF6").</summary>
Public Class PaymentTests
    Inherits KioskTest

    ''' <summary>홍길동's payment screen (open bills of 10,000, 20,000 and 30,000) as a search slot opens it.</summary>
    Private Function OpenPayment() As PaymentForm
        ' Builds the payment screen for chart 00000007 directly, setting the masked name, the ward
        ' and the bills from SunapList before Show. The three open bills of 10,000, 20,000 and
        ' 30,000 total 60,000.
        Dim pay As New PaymentForm
        With pay
            .Public_Main = StartKiosk()
            .BeforeInfo = 5
            .patnChart = "00000007"
            .Pname = "홍*동"
            .Pbscode = "3병동 501호실"
            .SunapList("00000007", False)
            .Show()
        End With
        Return pay
    End Function

    Private Shared Function Amounts(pay As PaymentForm) As String
        ' Gives the amount being paid and the amount left unpaid, as the two boxes show them.
        Return pay.txtKumak.Text & "/" & pay.lblMiRestChong.Text
    End Function

    <Fact>
    Public Sub AGoodPaymentIsSavedAndShown()
        Dim result As New List(Of String)
        ' The slot, the bill screen, the cash choice and the card screen each get a handler before
        ' the search, which runs through them in turn.
        WhenShown(Function(f) f.Name = "FF5", Sub(f) CType(f, ChartPageForm).ButtonSlot1.PerformClick())
        WhenShown(Function(f) f.Name = "FF6", Sub(f)
                                                   Dim pay = CType(f, PaymentForm)
                                                   ' A click on the header row (-1) ticks every bill,
                                                   ' so all 60,000 is paid.
                                                   pay.spr_IbList.ClickCell(-1, 0)
                                                   pay.btnPay01.PerformClick()
                                                   pay.btnSunap.PerformClick()
                                               End Sub)
        ' The cash screen's btnHalbu2 is reached by name, and the saved payment row then carries
        ' sn_hbymd "03".
        WhenShown(Function(f) TypeOf f Is CashPaymentForm, Sub(f) CType(f.Controls("btnHalbu2"), Button).PerformClick())
        WhenShown(Function(f) TypeOf f Is CardPaymentForm, Sub(f)
                                                               Dim card = CType(f, CardPaymentForm)
                                                               result.Add(card.lblName.Text & " " & card.lblBs.Text & " " & card.lblSunap.Text & " " & card.lblMiRestChong.Text)
                                                               card.btnOK.PerformClick()
                                                           End Sub)
        Dim main = StartKiosk()
        main.PatientSearch("00000007", 0, 0)

        Assert.Equal({"홍*동 3병동 501호실 60,000 0"}, result)
        Assert.True(main.pnl_kioskMain.Visible)
        Dim snAuto = Scalar("SELECT sn_auto FROM sunap WHERE sn_chart = '00000007' AND sn_card = 60000 AND sn_hbymd = '03' AND sn_user = 'KIOSK'")
        Assert.NotNull(snAuto)
        ' Each of the three bills gets one line on the saved payment, marked check 2, and the
        ' lines' card amounts sum to the 60,000. No bill of the chart is left unpaid afterwards.
        Assert.Equal(3L, CLng(Scalar("SELECT COUNT(*) FROM snbatchlist WHERE snbl_snauto = @p0 AND snbl_section = '0' AND snbl_check = '2' AND snbl_inuser = 'KIOSK'", snAuto)))
        Assert.Equal(60000.0, CDbl(Scalar("SELECT SUM(snbl_cardkumak) FROM snbatchlist")))
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM snbatch WHERE snb_chart = '00000007' AND (snb_check <> '2' OR snb_restkumak <> 0)")))
    End Sub

    <Fact>
    Public Sub ChoosingRowsSumsWhatIsPaid()
        Dim pay = OpenPayment()
        Assert.Equal("0/60,000", Amounts(pay))
        ' Ticking the middle row also ticks the row below it: 20,000 + 30,000 = 50,000 paid and
        ' 10,000 left.
        pay.spr_IbList.ClickCell(1, 0)
        Assert.Equal("50,000/10,000", Amounts(pay))
        Assert.True(CBool(pay.spr_IbList_Sheet1.Cells(2, 0).Value))
        ' A second click on the same row clears both rows again.
        pay.spr_IbList.ClickCell(1, 0)
        Assert.Equal("0/60,000", Amounts(pay))
        ' The header click toggles all rows: the first click gives 60,000/0 and the second gives
        ' 0/60,000.
        pay.spr_IbList.ClickCell(-1, 0)
        Assert.Equal("60,000/0", Amounts(pay))
        pay.spr_IbList.ClickCell(-1, 0)
        Assert.Equal("0/60,000", Amounts(pay))
        pay.spr_IbList.ClickCell(0, 0)
        ' Reset empties the paid box instead of writing 0, and the full 60,000 is left.
        pay.btnReset.PerformClick()
        Assert.Equal("/60,000", Amounts(pay))
    End Sub

    <Fact>
    Public Sub TheKeypadAmountIsSpreadFromTheBottomBill()
        Dim pay = OpenPayment()
        ' With chkCal01 ticked, the row boxes are locked and the amount is typed instead.
        pay.chkCal01.Checked = True
        Assert.True(pay.spr_IbList_Sheet1.Cells(0, 0).Locked)
        ' 2, 5 and four zeros make 250,000, and the delete key drops the last digit, leaving
        ' 25,000.
        For Each key In {pay.KeypadTwoButton, pay.KeypadFiveButton, pay.KeypadZeroButton, pay.KeypadZeroButton, pay.KeypadZeroButton, pay.KeypadZeroButton, pay.DeleteButton}
            key.PerformClick()
        Next
        Assert.Equal("25,000", pay.txtKumak.Text)
        pay.EnterButton.PerformClick()
        With pay.spr_IbList_Sheet1
            ' Enter spreads the amount from the bottom bill. The 30,000 bill takes all 25,000 and
            ' keeps 5,000, so only it is ticked and the two bills above pay nothing.
            Assert.Equal({"0 0 10,000", "0 0 20,000", "1 25,000 5,000"}, Enumerable.Range(0, 3).Select(Function(r) If(CBool(.Cells(r, 0).Value), "1", "0") & " " & .Cells(r, 2).Value & " " & .Cells(r, 3).Value).ToArray())
        End With
        Assert.Equal("25,000/35,000", Amounts(pay))

        WhenShown(Function(f) TypeOf f Is CardPaymentForm, Sub(f) f.Dispose())
        pay.btnSunap.PerformClick()
        ' Bill 9, the bottom row, is saved part-paid (check 1) with 5,000 left, and the card total
        ' is 25,000.
        Assert.Equal("1 5000", Scalar("SELECT CONCAT(snb_check, ' ', snb_restkumak) FROM snbatch WHERE snb_auto = 9"))
        Assert.Equal(25000.0, CDbl(Scalar("SELECT sn_card FROM sunap")))

        pay = OpenPayment()
        pay.chkCal01.Checked = True
        ' 70,000 is more than the 60,000 open, so it is refused and the box is cleared.
        pay.txtKumak.Text = "70,000"
        pay.EnterButton.PerformClick()
        Assert.Equal("수납금액이 미납금액보다 더 큽니다.!!", LastMsg)
        Assert.Equal("", pay.txtKumak.Text)
    End Sub

    <Fact>
    Public Sub APaymentIsRefusedWithTheReasonShown()
        ' Popups collects each warning's key as it closes the warning. failed collects the message
        ' that is current when each failure screen appears.
        Dim warnings = Popups()
        Dim failed As New List(Of String)
        WhenShown(Function(f) TypeOf f Is FailedPaymentForm, Sub(f)
                                                                 failed.Add(LastMsg)
                                                                 CType(f, FailedPaymentForm).btnOK.PerformClick()
                                                             End Sub)
        Dim pay = OpenPayment()
        pay.btnSunap.PerformClick()
        pay.chkCal01.Checked = True
        pay.KeypadFiveButton.PerformClick()
        pay.btnSunap.PerformClick()
        pay.btnPay01.PerformClick()
        ' After paying with nothing chosen, paying with a digit typed but not entered, and
        ' pressing btnPay01, the warnings seen are these three, in this order.
        Assert.Equal({"CCpopPayChk", "CCpopInput", "CCPOPHalbu"}, warnings)

        pay.chkCal02.Checked = True
        ' Raising bill 8's unpaid amount behind the screen's back makes the shown amounts stale,
        ' and paying then warns CCpopAnother.
        Exec("UPDATE snbatch SET snb_restkumak = 15000 WHERE snb_auto = 8")
        pay.btnSunap.PerformClick()
        Assert.Equal("CCpopAnother", warnings.Last())

        ' A third character other than "Y" turns card receipts off, so paying all bills reaches
        ' the failure screen with that reason.
        WSREC.Setup99 = "NNN"
        pay.btnReset.PerformClick()
        pay.spr_IbList.ClickCell(-1, 0)
        pay.btnSunap.PerformClick()
        ' The first failure screen appears before any message is recorded, and the second one
        ' carries the receipt reason. None of these attempts writes to sunap or snbatchlist.
        Assert.Equal({"", "카드영수증 설정이 체크되어 있지 않습니다."}, failed)
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM sunap")) + CLng(Scalar("SELECT COUNT(*) FROM snbatchlist")))
    End Sub

    <Fact>
    Public Sub CardCancelMarksTheKiosksLatestCardPayment()
        ' Sets up two card payments from KIOSK01 and one from KIOSK02, all uncancelled.
        Exec("INSERT INTO sunap (sn_chart, sn_card, sn_computer, sn_dc) VALUES ('00000007', 10000, 'KIOSK01', '0'), ('00000007', 20000, 'KIOSK01', '0'), ('00000008', 30000, 'KIOSK02', '0')")
        Call New clsKioskQuarevik().Mainshow(User)
        Dim frm = OpenForm(Of frmKIBsetting)()
        ' The settings screen cancels for the computer chosen in this list.
        frm.cmbKiosk.SelectedItem = "KIOSK01"
        WhenShown(Function(f) TypeOf f Is frmCCpopup, Sub(f) CType(f, frmCCpopup).btnCancelYes.PerformClick())
        frm.btnCardCancel.PerformClick()
        Assert.Equal("카드 결제가 취소되었습니다.", LastMsg)
        ' Only the later KIOSK01 card row, the 20,000 one, is marked cancelled, because cardCancel
        ' orders by sn_auto descending with LIMIT 1. The earlier KIOSK01 row and the KIOSK02 row
        ' stay as they were.
        Assert.Equal("10000:0 20000:1 30000:0", Scalar("SELECT GROUP_CONCAT(CONCAT(sn_card, ':', sn_dc) ORDER BY sn_auto SEPARATOR ' ') FROM sunap"))
    End Sub

End Class
