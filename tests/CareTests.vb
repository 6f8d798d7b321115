''' <summary>Care-fee payment (KioskHomeForm "FF10"); 박간병's care charges are 40,000 / 15,000 / 5,000, 20,000 / 10,000 / 0 and 20,000 / 0 / 0.</summary>
Public Class CareTests
    Inherits KioskTest

    ''' <summary>
    ''' Builds the care screen for chart 00000009 directly, loading its charges with CareSunapList
    ''' and setting its fields before Show, with a fresh start screen from StartKiosk as
    ''' Public_Main.
    ''' </summary>
    Private Function OpenCare() As KioskHomeForm
        Dim care As New KioskHomeForm
        With care
            .Public_Main = StartKiosk()
            .BeforeInfo = 5
            .patnChart = "00000009"
            .CareSunapList("00000009")
            .ServiceType = 1
            .Show()
        End With
        Return care
    End Function

    ''' <summary>Deletes what the amount box holds, types the digits on the keypad and, unless input is False, presses the input key.</summary>
    Private Shared Sub Type(care As KioskHomeForm, digits As String, Optional input As Boolean = True)
        ' Presses delete until the box is empty, so each call starts from nothing instead of
        ' adding to the digits already typed.
        While care.txtKumak.Text <> ""
            care.KeypadDeleteButton.PerformClick()
        End While
        Dim keys = {care.KeypadButton0, care.KeypadButton1, care.KeypadButton2, care.KeypadButton3, care.KeypadButton4, care.KeypadButton5,
                    care.KeypadButton6, care.KeypadButton7, care.KeypadButton8, care.KeypadButton9}
        For Each c As Char In digits
            ' Each digit character picks its keypad button by its offset from "0", so "7" presses
            ' KeypadButton7; any other character falls outside the array.
            keys(AscW(c) - AscW("0"c)).PerformClick()
        Next
        ' With input False the amount is typed but not spread over the rows, which the refusal
        ' test relies on.
        If input Then care.KeypadInputButton.PerformClick()
    End Sub

    <Fact>
    Public Sub AGoodCarePaymentIsSavedAndShown()
        Dim result As New List(Of String)
        ' The handlers are registered before the search because PatientSearch runs the search
        ' page, the care screen and the card screen in turn, and the timers answer each one as it
        ' appears.
        WhenShown(Function(f) f.Name = "FF5", Sub(f) CType(f, ChartPageForm).ButtonSlot1.PerformClick())
        WhenShown(Function(f) f.Name = "FF10", Sub(f)
                                                    Dim care = CType(f, KioskHomeForm)
                                                    Type(care, "70000")
                                                    care.btnSunap.PerformClick()
                                                End Sub)
        WhenShown(Function(f) TypeOf f Is CardPaymentForm, Sub(f)
                                                               Dim card = CType(f, CardPaymentForm)
                                                               result.Add(card.lblName.Text & " " & card.lblSunap.Text & " " & card.lblMiRestChong.Text)
                                                               card.btnOK.PerformClick()
                                                           End Sub)
        Dim main = StartKiosk()
        main.PatientSearch("박간병", 0, 1)

        ' The card screen shows 70,000 paid and 40,000 left of the 110,000 owed.
        Assert.Equal({"박간병 70,000 40,000"}, result)
        Assert.True(main.pnl_kioskMain.Visible And main.Enabled)
        ' The 70,000 is spread from the bottom bill up. Bill 13 takes its 20,000, bill 12 its
        ' 30,000, and bill 11 takes 20,000 of its 40,000 care charge. That leaves 20,000 / 15,000
        ' / 5,000 open, so only bill 11 has carecheck 1.
        Assert.Equal("11:1:20000:20000:15000:5000 12:2:30000:0:0:0 13:2:20000:0:0:0",
                     Scalar("SELECT GROUP_CONCAT(CONCAT_WS(':', snb_auto, snb_carecheck, l.snbl_caretotal, snb_carerest, snb_daiperrest, snb_etcrest) ORDER BY snb_auto SEPARATOR ' ') " &
                            "FROM snbatch JOIN snbatchlist l ON l.snbl_snbauto = snb_auto WHERE l.snbl_section = '1' AND l.snbl_inuser = 'KIOSK'"))
    End Sub

    <Fact>
    Public Sub TheTypedAmountIsSpreadFromTheBottomRowWithinTheChosenTypes()
        Dim care = OpenCare()
        ' Unticking the second type drops 15,000 + 10,000 + 0 from the 110,000, which leaves
        ' 85,000.
        care.chkCare02.Checked = False
        Assert.Equal("85,000", care.lblMinapChong.Text)
        Type(care, "35000")
        With care.sprCareList_Sheet1
            ' The 35,000 fills the bottom row's 20,000 care charge and 15,000 of the middle row's,
            ' and the unticked column stays blank. 85,000 − 35,000 leaves 50,000.
            Assert.Equal({"|||", "15,000|||", "20,000||0|"}, Enumerable.Range(0, 3).Select(Function(r) .Cells(r, 1).Value & "|" & .Cells(r, 3).Value & "|" & .Cells(r, 5).Value & "|").ToArray())
        End With
        Assert.Equal("50,000", care.lblMiRestChong.Text)

        Type(care, "90000")
        ' 90,000 is more than the 85,000 open, so it is refused and the box is emptied.
        Assert.Equal("수납금액이 미납금액보다 더 큽니다.!!", LastMsg)
        Assert.Equal("", care.txtKumak.Text)
    End Sub

    <Fact>
    Public Sub ASecondAmountIsPaidInPlaceOfTheFirst()
        Dim care = OpenCare()
        WhenShown(Function(f) TypeOf f Is CardPaymentForm, Sub(f) f.Dispose())
        ' Typing 10,000 after 40,000 replaces the first spread, so only bill 13, the bottom row,
        ' gets a line, and that line is 10,000.
        Type(care, "40000")
        Type(care, "10000")
        care.btnSunap.PerformClick()
        Assert.Equal("13:10000", Scalar("SELECT GROUP_CONCAT(CONCAT_WS(':', snbl_snbauto, snbl_caretotal)) FROM snbatchlist WHERE snbl_section = '1'"))
    End Sub

    <Fact>
    Public Sub OnlyTheRowsAnAmountIsSpreadOnArePaidOrRefused()
        Dim care = OpenCare()
        WhenShown(Function(f) TypeOf f Is CardPaymentForm, Sub(f) f.Dispose())
        ' With nothing typed, paying is refused with a request for an amount.
        care.btnSunap.PerformClick()
        Assert.Equal("수납할 금액을 입력해 주세요!!", LastMsg)
        ' 5,000 typed but not entered is spread on no row, so there is nothing to pay.
        Type(care, "5000", False)
        care.btnSunap.PerformClick()
        Assert.Equal("수납할 금액이 없습니다.!!", LastMsg)

        ' Bills 11 and 12 are vendor A's, bill 13 (the bottom row) vendor B's.
        WSREC.Setup251 = "Y"
        ' 30,000 covers bill 13's 20,000 and 10,000 of bill 12, which belong to two vendors, so it
        ' is refused and no line is saved. 10,000 stays on bill 13 alone and is saved.
        Type(care, "30000")
        care.btnSunap.PerformClick()
        Assert.Equal("수납하실 환자의 거래처의 정보가 2개 이상 선택되었습니다. 하나의 거래처만 선택해 주세요.", LastMsg)
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM snbatchlist")))
        Type(care, "10000")
        care.btnSunap.PerformClick()
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM snbatchlist")))
    End Sub

End Class
