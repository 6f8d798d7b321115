' Takes payments on the kiosk for care, hygiene-goods and other outstanding amounts. A keypad
' fills the amount box, and three checkboxes pick which outstanding columns of the sprCareList
' grid count. SpreadCalculate spreads the entered amount over the grid rows, writing it into their
' card-amount cells. Changing a checkbox or pressing reset rebuilds the outstanding totals from
' the grid, so the amount must be spread again afterwards. On payment, paymentChartCareAdd turns
' each row that received an amount into a record through spreadToSnblCare and passes them all to
' snblCareAdd.
Option Explicit On

Imports cspModCommon

Partial Public Class KioskHomeForm
    Inherits System.Windows.Forms.Form
    Implements ITimer

    Private Sub KeypadInputButton_Click(sender As Object, e As EventArgs) Handles KeypadInputButton.Click
        ' Val stops at the first non-numeric character, so commas are stripped first, and an empty
        ' box yields 0 and is shown as "0"; for example "1234567" becomes "1,234,567".
        Dim i As Integer = Val(Replace(txtKumak.Text, ",", ""))
        txtKumak.Text = Format(i, "#,##0")
        txtKumak.SelectionStart = Len(txtKumak.Text)

        ' The label shows the countdown as it was before this press, and Count is then set back to
        ' the main form's value, so each confirmed entry restarts the countdown to the standby
        ' screen.
        lblResetTime.Text = CStr(Count) + "초 후 대기화면"
        Count = Public_Main.Count

        Dim care As Integer
        Dim daiper As Integer
        Dim etc As Integer

        ' The three checkboxes become 0/1 flags, because SpreadCalculate takes numbers, not
        ' controls.
        If chkCare01.Checked = True Then
            care = 1
        Else
            care = 0
        End If

        If chkCare02.Checked = True Then
            daiper = 1
        Else
            daiper = 0
        End If

        If chkCare03.Checked = True Then
            etc = 1
        Else
            etc = 0
        End If


        Dim sbr As Boolean = SpreadCalculate(care, daiper, etc)

        ' A rejected amount is cleared, so no partly spread amount stays in the box.
        If sbr = False Then
            txtKumak.Text = ""
            txtKumak.Focus()
        End If

    End Sub

    ''' <summary>
    ''' A digit key appends its digit (the last character of its name, btnkp0 .. btnkp9) and the delete key
    ''' takes the last one off; every keypad button gives focus back to the amount box.
    ''' </summary>
    Private Sub KeypadButton_Click(sender As Object, e As EventArgs) Handles KeypadButton0.Click, KeypadDeleteButton.Click, KeypadButton9.Click, KeypadButton8.Click, KeypadButton7.Click, _
                KeypadButton5.Click, KeypadButton6.Click, KeypadButton4.Click, KeypadButton3.Click, KeypadButton2.Click, KeypadButton1.Click
        If sender Is KeypadDeleteButton Then
            ' The empty check keeps Strings.Left from being asked for a length of -1, which it
            ' rejects.
            If txtKumak.Text <> "" Then txtKumak.Text = Strings.Left(txtKumak.Text, Len(txtKumak.Text) - 1)
        Else
            ' sender.Name is resolved at run time, and the digit is its last character.
            txtKumak.Text = txtKumak.Text & Strings.Right(sender.Name, 1)
        End If
        txtKumak.Focus()
    End Sub


    ''' <summary>
    ''' The parameters hide the checkbox controls of the same names inside this function, so here
    ''' they are only the 0/1 flags.
    ''' </summary>
    Private Function SpreadCalculate(ByVal chkCare01 As Integer, ByVal chkCare02 As Integer, ByVal chkCare03 As Integer) As Boolean
        Dim MinapChong As Integer = Val(Replace(lblMinapChong.Text, ",", ""))
        Dim sunapChong As Integer = Val(Replace(txtKumak.Text, ",", ""))
        ' The entered amount may not exceed the outstanding total shown for the checked
        ' categories; nothing is spread when it does.
        If sunapChong > MinapChong Then
            modCommon.Msg("수납금액이 미납금액보다 더 큽니다.!!", MessageBoxButtons.OK, 1, "")
            Return False
        End If

        Dim carePrice As Integer
        Dim daiperPrice As Integer
        Dim etcPrice As Integer
        Dim careCardPrice As Integer
        Dim daiperCardPrice As Integer
        Dim etcCardPrice As Integer

        With sprCareList.Sheets(0)
            Dim Row As Integer

            ' Rows are filled from the last one up, so the bottom rows are paid first. For
            ' example, 50,000 over a last row of 30,000 + 10,000 pays that row in full and leaves
            ' 10,000. On a row above of 20,000 + 5,000, that 10,000 all goes to its care cell and
            ' its hygiene cell stays empty.
            For Row = (.RowCount - 1) To 0 Step -1
                ' A new spread starts from empty card amounts, so nothing of an earlier one remains.
                .Cells(Row, .Columns("간병비카드금액").Index).Value = ""
                .Cells(Row, .Columns("위생품카드금액").Index).Value = ""
                .Cells(Row, .Columns("기타카드금액").Index).Value = ""
                ' An unchecked category counts as 0 on every row, so it never takes any of the
                ' amount.
                If chkCare01 = 1 Then
                    carePrice = Val(Replace(.Cells(Row, .Columns("간병비미납금액").Index).Value, ",", ""))
                Else
                    carePrice = 0
                End If

                If chkCare02 = 1 Then
                    daiperPrice = Val(Replace(.Cells(Row, .Columns("위생품미납금액").Index).Value, ",", ""))
                Else
                    daiperPrice = 0
                End If
                If chkCare03 = 1 Then
                    etcPrice = Val(Replace(.Cells(Row, .Columns("기타미납금액").Index).Value, ",", ""))
                Else
                    etcPrice = 0
                End If


                ' This branch runs when the remaining amount covers more than the row's whole
                ' checked total. Each checked category is then paid in full and subtracted. Rows
                ' with nothing outstanding, or reached after the amount is used up, fall through
                ' both branches and keep empty card cells.
                If sunapChong > 0 And sunapChong > (carePrice + daiperPrice + etcPrice) And (carePrice > 0 Or daiperPrice > 0 Or etcPrice > 0) Then
                    If sunapChong >= carePrice Then careCardPrice = carePrice
                    If sunapChong >= daiperPrice Then daiperCardPrice = daiperPrice
                    If sunapChong >= etcPrice Then etcCardPrice = etcPrice

                    If chkCare01 = 1 Then
                        sunapChong = sunapChong - carePrice
                        .Cells(Row, .Columns("간병비카드금액").Index).Value = Format(careCardPrice, "#,##0")
                    End If
                    If chkCare02 = 1 Then
                        sunapChong = sunapChong - daiperPrice
                        .Cells(Row, .Columns("위생품카드금액").Index).Value = Format(daiperCardPrice, "#,##0")
                    End If
                    If chkCare03 = 1 Then
                        sunapChong = sunapChong - etcPrice
                        .Cells(Row, .Columns("기타카드금액").Index).Value = Format(etcCardPrice, "#,##0")
                    End If

                ElseIf sunapChong > 0 And sunapChong <= (carePrice + daiperPrice + etcPrice) And (carePrice > 0 Or daiperPrice > 0 Or etcPrice > 0) Then

                    If chkCare01 = 1 Then
                        If sunapChong > carePrice Then
                            sunapChong = sunapChong - carePrice
                            .Cells(Row, .Columns("간병비카드금액").Index).Value = Format(carePrice, "#,##0")
                        Else
                            .Cells(Row, .Columns("간병비카드금액").Index).Value = Format(sunapChong, "#,##0")
                            sunapChong = 0
                        End If
                    End If

                    ' Unlike the care step, the hygiene and other steps don't test their flags,
                    ' but an unchecked category has a price of 0 and takes nothing.
                    If sunapChong > 0 Then
                        If sunapChong > daiperPrice Then
                            sunapChong = sunapChong - daiperPrice
                            .Cells(Row, .Columns("위생품카드금액").Index).Value = Format(daiperPrice, "#,##0")
                        Else
                            .Cells(Row, .Columns("위생품카드금액").Index).Value = Format(sunapChong, "#,##0")
                            sunapChong = 0
                        End If
                    End If

                    If sunapChong > 0 Then
                        If sunapChong > etcPrice Then
                            sunapChong = sunapChong - etcPrice
                            .Cells(Row, .Columns("기타카드금액").Index).Value = Format(etcPrice, "#,##0")
                        Else
                            .Cells(Row, .Columns("기타카드금액").Index).Value = Format(sunapChong, "#,##0")
                            sunapChong = 0
                        End If
                    End If

                End If

            Next
        End With

        ' The remaining outstanding amount is worked out again from the two texts, because
        ' sunapChong has been used up by the loop.
        lblMiRestChong.Text = Format(Val(Replace(lblMinapChong.Text, ",", "")) - Val(Replace(txtKumak.Text, ",", "")), "#,##0")

        Return True

    End Function


    Private Sub btnBefore_Click(sender As Object, e As EventArgs) Handles btnBefore.Click
        ' The shared form index is stepped back by 6 before this form is disposed.
        NowFormIndex = NowFormIndex - 6
        Count = Public_Main.count
        Me.Dispose()
    End Sub

    Private Sub btnHome_Click(sender As Object, e As EventArgs) Handles btnHome.Click
        Me.Dispose()
        ' Open forms named "FF" plus the index are disposed from NowFormIndex down to 1. The loop
        ' runs at least once and stops only when the index is exactly zero, so it expects a
        ' positive index on entry.
        Do
            Dim frm As Form = Application.OpenForms(String.Format("FF{0}", NowFormIndex))

            If frm IsNot Nothing Then
                frm.Dispose()
            End If
            NowFormIndex = NowFormIndex - 1
        Loop Until NowFormIndex = 0

        Public_Main.pnl_kioskMain.show()

        ' AD_ok picks which advertising display the main screen restarts, and values other than 1
        ' to 3 start none.
        If Public_Main.AD_ok = 1 Then          'AD TV 동영상 
            Public_Main.MainADShow()
        ElseIf Public_Main.AD_ok = 2 Then
            Public_Main.MainADShow2()
        ElseIf Public_Main.AD_ok = 3 Then
            Public_Main.MainADShow2(True)    '최초접속전 화면 영상
        End If

        ' videoAD 1 resumes the media player control and 2 loads the web video, and any other
        ' value starts no video.
        If Public_Main.videoAD = 1 Then
            Public_Main.amp_ad.Ctlcontrols.play()
        ElseIf Public_Main.videoAD = 2 Then
            Public_Main.ShowYouTubeVideo(Public_Main.WB1, Public_Main.WebPath)        'web 동영상
        End If

    End Sub


    Private Sub chkCare01_CheckedChanged(sender As Object, e As EventArgs) Handles chkCare01.CheckedChanged, chkCare02.CheckedChanged, chkCare03.CheckedChanged
        ' Any checkbox change drops the entered amount and earlier spread, because the totals it
        ' was checked against no longer apply.
        txtKumak.Text = ""
        lblMinapChong.Text = ""
        lblMiRestChong.Text = ""

        init()

        Dim Row As Integer
        Dim minapChong As Integer

        With sprCareList.Sheets(0)
            ' The outstanding total is the sum, over every row, of the checked categories'
            ' outstanding columns. It is written to both labels because nothing has been paid yet.
            For Row = 0 To (.RowCount - 1)
                If chkCare01.Checked = True Then
                    minapChong = minapChong + Val(Replace(.Cells(Row, .Columns("간병비미납금액").Index).Value, ",", ""))
                End If
                If chkCare02.Checked = True Then
                    minapChong = minapChong + Val(Replace(.Cells(Row, .Columns("위생품미납금액").Index).Value, ",", ""))
                End If
                If chkCare03.Checked = True Then
                    minapChong = minapChong + Val(Replace(.Cells(Row, .Columns("기타미납금액").Index).Value, ",", ""))
                End If
            Next
        End With

        lblMinapChong.Text = Format(minapChong, "#,##0")
        lblMiRestChong.Text = Format(minapChong, "#,##0")

    End Sub

    Private Sub init()
        ' CareSunapList runs with patnChart before the amount box is cleared, and the callers then
        ' rebuild the totals from the grid.
        CareSunapList(patnChart)
        txtKumak.Text = ""
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click

        ' Same total as a checkbox change, but the labels are left as they are until the new sums
        ' overwrite them.
        init()

        Dim Row As Integer
        Dim minapChong As Integer

        With sprCareList.Sheets(0)
            For Row = 0 To (.RowCount - 1)
                If chkCare01.Checked = True Then
                    minapChong = minapChong + Val(Replace(.Cells(Row, .Columns("간병비미납금액").Index).Value, ",", ""))
                End If
                If chkCare02.Checked = True Then
                    minapChong = minapChong + Val(Replace(.Cells(Row, .Columns("위생품미납금액").Index).Value, ",", ""))
                End If
                If chkCare03.Checked = True Then
                    minapChong = minapChong + Val(Replace(.Cells(Row, .Columns("기타미납금액").Index).Value, ",", ""))
                End If

            Next
        End With

        lblMinapChong.Text = Format(minapChong, "#,##0")
        lblMiRestChong.Text = Format(minapChong, "#,##0")
    End Sub

    Private Sub btnSunap_Click(sender As Object, e As EventArgs) Handles btnSunap.Click

        ' An amount that parses to 0, such as "0", is rejected like an empty box.
        If txtKumak.Text = "" Or Val(Replace(txtKumak.Text, ",", "")) = 0 Then
            modCommon.Msg("수납할 금액을 입력해 주세요!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        Dim PrintCheck As String = modCommon.WSREC.Setup251         '차팅관련 수납취소 setup
        ' With setup value "Y" every paid row must share one vendor, and any other value skips
        ' that check.
        If PrintCheck = "Y" Then     'Y 이면 미출력이 "카운터전달" or '미발행' 인 경우  수납불가
            If paymentChartCareAdd(True) Then Call CareResultShow()
        Else
            If paymentChartCareAdd(False) Then Call CareResultShow() '무조건 수납가능
        End If

    End Sub

    Private Function paymentChartCareAdd(ByVal clickcare As Boolean) As Boolean

        ' Slot 0 is never filled, because nn is raised before each ReDim Preserve, so built
        ' records sit at index 1 to nn.
        Dim osnblR(0) As modkioskQuarevik.snblRecord
        Dim vender As String = ""
        Dim Row As Integer
        Dim nn As Integer = 0
        Dim prtCount As Integer = 0

        ' The print record's three arrays are reset to a single element for this payment.
        ReDim _printRecordCare.Kind(prtCount)
        ReDim _printRecordCare.Gigan(prtCount)
        ReDim _printRecordCare.Kumak(prtCount)

        Dim Snymd As String = Now.ToString("yyyyMMdd")

        With sprCareList.Sheets(0)
            For Row = (.RowCount - 1) To 0 Step -1
                Dim objSnbR = New modkioskQuarevik.snbRecord
                ' A row whose Tag is not such a record keeps a freshly created one instead.
                If TypeOf .Cells(Row, 0).Tag Is modkioskQuarevik.snbRecord Then
                    objSnbR = DirectCast(.Cells(Row, 0).Tag, modkioskQuarevik.snbRecord)
                End If

                ' A record with Auto 0 makes the whole payment return False with no message,
                ' before anything is written.
                If objSnbR.Auto = 0 Then
                    Return False
                Else
                    ' Rows whose record can't be read back by its Auto value are skipped without
                    ' stopping the payment.
                    If Not modkioskQuarevik.snbReadFromAuto(objSnbR, objSnbR.Auto) Then Continue For
                    ' Rows the amount was not spread on are not paid: they are neither checked nor written.
                    If tVal(.Cells(Row, .Columns("간병비카드금액").Index).Value) + tVal(.Cells(Row, .Columns("위생품카드금액").Index).Value) + tVal(.Cells(Row, .Columns("기타카드금액").Index).Value) = 0 Then Continue For
                    If clickcare = True Then
                        ' The first non-empty vendor becomes the reference, compared after
                        ' trimming. A blank vendor on either side passes the check.
                        If vender = "" Then vender = objSnbR.Vender
                        If Trim(vender) <> "" And Trim(vender) <> Trim(objSnbR.Vender) Then
                            modCommon.Msg("수납하실 환자의 거래처의 정보가 2개 이상 선택되었습니다. 하나의 거래처만 선택해 주세요.", MessageBoxButtons.OK, 1, "")
                            Return False
                        End If
                    End If
                    nn = nn + 1
                    ReDim Preserve osnblR(nn)

                    Call spreadToSnblCare(Row, osnblR(nn), objSnbR, Snymd)
                End If
            Next
        End With

        ' Nothing is written when no row received an amount, for example when every row was
        ' skipped.
        If nn <= 0 Then
            modCommon.Msg("수납할 금액이 없습니다.!!", MessageBoxButtons.OK, 1, "")
            Return False
        End If

        ' The built records are written as PaymentForm.paymentChartAdd writes its own.
        Call snblCareAdd(osnblR)
        Return True
    End Function

    Private Sub spreadToSnblCare(ByVal Row As Integer, ByRef osnblR As modkioskQuarevik.snblRecord, ByVal snbR As modkioskQuarevik.snbRecord, ByVal Snymd As String, Optional ByRef advanceRest As Double = 0, Optional ByVal depositMinusTrue As Boolean = False)

        ' A new record is made each time, so nothing from another row's record carries over.
        osnblR = New modkioskQuarevik.snblRecord

        With sprCareList.Sheets(0)
            ' Only card amounts are written, and cash and discount stay 0. Each category's rest is
            ' its outstanding amount minus its card amount, so 30,000 outstanding with 10,000 paid
            ' leaves 20,000.
            osnblR.careCashKumak = 0
            osnblR.careCardKumak = tVal(.Cells(Row, .Columns("간병비카드금액").Index).Value)
            osnblR.careDcKumak = 0
            osnblR.careSDcKumak = 0
            osnblR.careRest = tVal(.Cells(Row, .Columns("간병비미납금액").Index).Value) - tVal(.Cells(Row, .Columns("간병비카드금액").Index).Value)

            osnblR.daiperCashKumak = 0
            osnblR.daiperCardKumak = tVal(.Cells(Row, .Columns("위생품카드금액").Index).Value)
            osnblR.daiperDcKumak = 0
            osnblR.daiperSDcKumak = 0
            osnblR.daiperRest = tVal(.Cells(Row, .Columns("위생품미납금액").Index).Value) - tVal(.Cells(Row, .Columns("위생품카드금액").Index).Value)

            osnblR.etcCashKumak = 0
            osnblR.etcCardKumak = tVal(.Cells(Row, .Columns("기타카드금액").Index).Value)
            osnblR.etcDcKumak = 0
            osnblR.etcSDcKumak = 0
            osnblR.etcRest = tVal(.Cells(Row, .Columns("기타미납금액").Index).Value) - tVal(.Cells(Row, .Columns("기타카드금액").Index).Value)
        End With

        Dim R02Rest As Double = osnblR.careRest + osnblR.daiperRest + osnblR.etcRest

        osnblR.snbAuto = snbR.Auto
        osnblR.Section = "1"
        ' The sequence number is looked up for this row's Auto value under section "1".
        osnblR.Seq = modkioskQuarevik.snblSeqSeek(snbR.Auto, osnblR.Section)
        osnblR.snAuto = 0
        osnblR.Snymd = Snymd
        osnblR.Tongyn = ""

        ' careCheck is "2" only when all three rests are 0, meaning the row is fully paid, and "1"
        ' otherwise.
        If R02Rest = 0 Then
            osnblR.careCheck = "2"
        Else
            osnblR.careCheck = "1"
        End If

        osnblR.cashKumak = 0
        osnblR.cardKumak = 0
        osnblR.cashYongKumak = 0

        osnblR.dcKumak = 0
        osnblR.misuKumak = 0
        osnblR.restKumak = 0

        osnblR.inUser = _currentUser.ID            '입력자ID

        ' Each category amount is cash plus card, which here equals its card amount, and careTotal
        ' is their sum.
        osnblR.careKumak = osnblR.careCashKumak + osnblR.careCardKumak
        osnblR.daiperKumak = osnblR.daiperCashKumak + osnblR.daiperCardKumak
        osnblR.etcKumak = osnblR.etcCashKumak + osnblR.etcCardKumak
        osnblR.careTotal = osnblR.careKumak + osnblR.daiperKumak + osnblR.etcKumak

        ' Runs only when a positive advance and the flag are passed, and paymentChartCareAdd
        ' passes neither. The advance covers up to careTotal and the leftover is returned through
        ' advanceRest for the next call. For example, an advance of 30,000 against 20,000 gives a
        ' deposit of 20,000 and leaves 10,000.
        If advanceRest > 0 And depositMinusTrue = True Then
            If osnblR.careTotal >= advanceRest Then
                osnblR.depositKumak = advanceRest : osnblR.depositRest = 0
            Else
                osnblR.depositKumak = osnblR.careTotal : osnblR.depositRest = advanceRest - osnblR.careTotal
            End If
            advanceRest = osnblR.depositRest
        End If

    End Sub

End Class
