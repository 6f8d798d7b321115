Imports cspVarSetup.clsVarSetup
Imports cspControls
Imports cspModCommon
Imports cspModCommon.modCommon
Imports cspVarSetup

Partial Public Class PaymentForm
    Inherits System.Windows.Forms.Form
    Implements ITimer

    Private Shared Function snMakingLine(ByVal snR As snRecord) As String
        Dim vArr(79) As String
        Dim index As Integer = 0
        Dim sCount As String
        ' Each field takes one slot and index then moves to the next one. The order of the slots
        ' is the layout the accounting component reads, so moving or adding a field shifts every
        ' later column.
        vArr(index) = snR.JobGubun : index += 1
        vArr(index) = snR.btnGubun : index += 1
        vArr(index) = snR.Saup : index += 1
        vArr(index) = snR.Weibgu : index += 1
        vArr(index) = snR.Chart : index += 1
        vArr(index) = snR.Suname : index += 1
        vArr(index) = snR.Yuhyung : index += 1
        vArr(index) = snR.Jinchal : index += 1
        vArr(index) = snR.drgCode : index += 1
        vArr(index) = snR.bsCode : index += 1
        vArr(index) = snR.jongbl : index += 1
        vArr(index) = snR.Snymd : index += 1
        vArr(index) = snR.Symd : index += 1
        vArr(index) = snR.Eymd : index += 1
        vArr(index) = snR.Ilsu : index += 1
        vArr(index) = snR.Gonghyu : index += 1
        ' Sunapgu is slot 16. Its index step is kept apart so that a value of "7" can be rewritten
        ' in that slot as "4" before the index moves on.
        vArr(index) = snR.Sunapgu
        If Trim(snR.Sunapgu) = "7" Then vArr(16) = "4" '후불
        index += 1
        vArr(index) = snR.Magamgu : index += 1
        vArr(index) = snR.Jymd : index += 1
        vArr(index) = (snR.JAuto) : index += 1
        vArr(index) = (snR.chongKumak) : index += 1
        vArr(index) = (snR.chungKumak) : index += 1
        vArr(index) = (snR.BoninKumak) : index += 1
        vArr(index) = (snR.bigupKumak) : index += 1
        vArr(index) = (snR.WonsunapKumak) : index += 1
        ' When a deposit deduction is present, the cash column holds cash minus that deduction.
        ' For example, Cash 50000 with advanceMinusKumak 20000 is written as 30000. The building
        ' code in this form sets both to 0, so it writes 0.
        If snR.advanceMinusKumak > 0 Then
            vArr(index) = (snR.Cash - snR.advanceMinusKumak) : index += 1
        Else
            vArr(index) = (snR.Cash) : index += 1
        End If
        vArr(index) = (snR.Card) : index += 1
        vArr(index) = (snR.misuKumak) : index += 1
        vArr(index) = snR.misuSayu : index += 1
        vArr(index) = (snR.dcKumak) : index += 1
        vArr(index) = snR.dcSayu : index += 1
        vArr(index) = snR.Hbymd : index += 1
        vArr(index) = (snR.hbkumak) : index += 1
        vArr(index) = snR.hbSayu : index += 1
        vArr(index) = snR.DutyYn : index += 1
        vArr(index) = (snR.GongAmt) : index += 1
        vArr(index) = (snR.Vat) : index += 1
        vArr(index) = (snR.MisuTot) : index += 1
        vArr(index) = (snR.cashYongKumak) : index += 1
        vArr(index) = (snR.cashYongGubun) : index += 1
        vArr(index) = snR.sPinYn : index += 1
        vArr(index) = snR.sinbunNum : index += 1
        vArr(index) = snR.NotNapbu : index += 1

        vArr(index) = snR.Tongyn : index += 1
        vArr(index) = snR.TongJangNum : index += 1
        vArr(index) = snR.TongInname : index += 1
        vArr(index) = snR.TongInymd : index += 1
        vArr(index) = snR.TongBank : index += 1
        vArr(index) = snR.TongAccount : index += 1
        vArr(index) = snR.TongAcctName : index += 1
        vArr(index) = snR.TongKumak : index += 1
        vArr(index) = snR.KiCash : index += 1
        vArr(index) = snR.KiCard : index += 1
        vArr(index) = snR.kiMisu : index += 1
        vArr(index) = snR.KiDc : index += 1
        vArr(index) = snR.kiHb : index += 1
        vArr(index) = snR.KiCashYong : index += 1
        vArr(index) = snR.jangKumak : index += 1
        vArr(index) = snR.daebulKumak : index += 1
        vArr(index) = snR.SanghanKumak : index += 1
        vArr(index) = snR.all100 : index += 1
        vArr(index) = snR.Chong : index += 1
        vArr(index) = snR.bChung : index += 1
        vArr(index) = snR.aChong : index += 1
        vArr(index) = snR.bChong : index += 1
        vArr(index) = snR.jiwonKumak : index += 1
        vArr(index) = snR.pregKumak : index += 1
        vArr(index) = snR.pregBigup : index += 1
        vArr(index) = snR.drugMargin : index += 1
        vArr(index) = snR.sChong : index += 1
        vArr(index) = snR.User : index += 1
        ' Chamgo lands in slot 71, and the index is not advanced here. This lets the note below be
        ' appended to vArr(71) before the index moves on.
        vArr(index) = snR.Chamgo

        ' Each note goes on its own line below any existing Chamgo text. For Sunapgu "7" a fixed
        ' note is added. Otherwise a positive deduction is added with thousands separators, so
        ' 20000 appears as "20,000".
        If Trim(snR.Sunapgu) = "7" Then '후불일경우 비고에 선납금입금을 데이터 아래줄로 추가한다
            If Trim(vArr(71)) = "" Then vArr(71) = "선납금입금" Else vArr(71) = vArr(71) & vbCrLf & "선납금입금"
        Else
            If snR.advanceMinusKumak > 0 Then
                If Trim(vArr(71)) = "" Then
                    vArr(71) = "선납금차감금액:" & Format(snR.advanceMinusKumak, "#,##0")
                Else
                    vArr(71) = vArr(71) & vbCrLf & "선납금차감금액:" & Format(snR.advanceMinusKumak, "#,##0")
                End If
            End If
        End If

        ' This moves the index past the Chamgo slot, so CashAuth lands in slot 72 and notPayKumak
        ' in slot 79.
        index += 1

        vArr(index) = (snR.CashAuth) : index += 1
        vArr(index) = (snR.CardAuth) : index += 1
        vArr(index) = snR.AuthMsg : index += 1
        vArr(index) = snR.AuthPrint : index += 1
        vArr(index) = snR.ComputerName : index += 1
        vArr(index) = (snR.RePrint) : index += 1
        vArr(index) = (snR.CashYongNum) : index += 1
        vArr(index) = (snR.notPayKumak)
        sCount = ""
        ' All 80 slots, 0 to 79, are joined with tabs and no trailing tab. A slot that was never
        ' assigned adds only its separator.
        For index = 0 To 79
            If index = 0 Then
                sCount = vArr(index)
            Else
                sCount = sCount & vbTab & vArr(index)
            End If
        Next
        Return sCount
    End Function
    ''' <summary>
    ''' Builds one header line of 20 tab-separated totals, then one line per breakdown slot, 1 to
    ''' 34. Every line ends with CrLf.
    ''' </summary>
    Private Shared Function stMakingLine(ByVal stbR As stbRecord) As String
        Dim stLine As String = ""
        ' The second field and the last field of the header are always the literal 0.
        stLine = stbR.bonIndex & vbTab & 0 & vbTab & stbR.drugMargin & vbTab & stbR.sChong & vbTab &
                 stbR.chongKumak & vbTab & stbR.bonKumak & vbTab & stbR.chungKumak & vbTab & stbR.jangKumak & vbTab
        stLine = stLine & stbR.jiwonKumak & vbTab & stbR.allKumak & vbTab & stbR.bigupKumak & vbTab &
                 stbR.allChongKumak & vbTab & stbR.aChongKumak & vbTab & stbR.bChongKumak & vbTab & stbR.bChungKumak & vbTab
        stLine = stLine & stbR.pregKumak & vbTab & stbR.pregBigup & vbTab & stbR.daebulKumak & vbTab &
                stbR.sangKumak & vbTab & 0 & vbCrLf
        ' hkR must have an element 34, or this loop fails. paymentChartAdd dimensions it to 34,
        ' and slot 0 is never written.
        For i As Integer = 1 To 34
            stLine = stLine & stbR.hkR(i).Bon & vbTab & stbR.hkR(i).Chung & vbTab &
                      stbR.hkR(i).All100 & vbTab & stbR.hkR(i).Bigup & vbCrLf
        Next

        Return stLine
    End Function
    ''' <summary>
    ''' Writes one tab-separated line per item, in array order, from slot 1 up. The lines are joined
    ''' with CrLf and no trailing CrLf, so a list with only slot 0 gives an empty string.
    ''' </summary>
    Private Shared Function slMakingLine(ByVal slbR() As slbRecord) As String
        Dim slLine As String = ""
        Dim listLine As String = ""
        Dim iSeq As Integer = 0
        For i As Integer = 1 To UBound(slbR)
            iSeq += 1
            ' Seq is renumbered 1, 2, 3 in the sorted order. The array is shared with the caller,
            ' so the caller's elements carry the new numbers as well.
            slbR(i).Seq = iSeq
            slLine = slbR(i).ysCode & vbTab & slbR(i).yCode & vbTab & slbR(i).ysMyung & vbTab & slbR(i).Yakgu & vbTab &
                      slbR(i).hCode & vbTab & slbR(i).mCode & vbTab & slbR(i).Gasan & vbTab & slbR(i).ysGu & vbTab
            slLine = slLine & slbR(i).Gu & vbTab & slbR(i).Wecode & vbTab & slbR(i).Ilto & vbTab &
                      slbR(i).Haesu & vbTab & slbR(i).Chongto & vbTab & slbR(i).hToyak & vbTab &
                      slbR(i).Danga & vbTab & slbR(i).Kumak & vbTab & slbR(i).mDanga & vbTab
            slLine = slLine & slbR(i).cDanga & vbTab & slbR(i).drugMargin & vbTab & slbR(i).addCode & vbTab &
                      (slbR(i).bonKumak) & vbTab & (slbR(i).chungKumak) & vbTab & (slbR(i).allKumak) & vbTab &
                      (slbR(i).selectKumak) & vbTab _
                      & (slbR(i).bigupKumak) & vbTab & slbR(i).Fymd & vbTab &
                      slbR(i).Lymd & vbTab & slbR(i).dpGubun & vbTab & slbR(i).dpCode & vbTab & slbR(i).dpYoyangkiho & vbTab &
                      slbR(i).ohCode & vbTab & slbR(i).omCode & vbTab & slbR(i).Saup & vbTab & slbR(i).Hanbang

            ' The first line starts the list and each later line is appended after a CrLf.
            If Trim(listLine) = "" Then
                listLine = slLine
            Else
                listLine = listLine & vbCrLf & slLine
            End If
        Next
        Return listLine
    End Function
    ''' <summary>
    ''' Writes each history entry from slot 1 to UBound, linked to the saved payment key. It then
    ''' updates the bill's status and draws any deposit used. Slot 0 is skipped, which matches how
    ''' paymentChartAdd fills the array.
    ''' </summary>
    Private Sub snblAdd(ByVal snblR() As snblRecord, ByVal snAuto As Double)
        Dim sQuery As String
        For i As Integer = 1 To UBound(snblR)
            With snblR(i)
                .snAuto = snAuto
                sQuery = " REPLACE INTO snbatchlist "
                sQuery = sQuery & " ( snbl_auto, snbl_snbauto, snbl_section, snbl_seq, snbl_snauto, snbl_snymd, snbl_check, snbl_sunapgu, snbl_tongyn, snbl_cashkumak, snbl_cardkumak, "
                sQuery = sQuery & " snbl_cashyongkumak, snbl_dckumak, snbl_misukumak, snbl_restkumak, snbl_depositkumak, snbl_depositrest, snbl_sdckumak, snbl_dc, snbl_inuser, snbl_dcuser, snbl_indate, "
                sQuery = sQuery & " snbl_dcdate, snbl_etc1, snbl_etc2, snbl_etc3, snbl_etc4, snbl_etc5 ) "
                sQuery = sQuery & " VALUES ( "
                ' snbl_dc is written as '0', so the bill-total query in spreadToSnbl counts this
                ' row the next time the bill is paid.
                sQuery = sQuery & " " & .Auto & ", " & .snbAuto & ", '" & .Section & "', " & .Seq & ", " & .snAuto & ", '" & .Snymd & "', '" & .Check & "', '" & .Sunapgu & "', '" & .Tongyn & "', "
                sQuery = sQuery & " " & .cashKumak & ", " & .cardKumak & ", " & .cashYongKumak & ", " & .dcKumak & ", " & .misuKumak & ", " & .restKumak & ", " & .depositKumak & ", "
                sQuery = sQuery & " " & .depositRest & ", " & .sdcKumak & ", '0', '" & CurrentUser.ID & "', '', DATE_FORMAT(now(),'%Y%m%d%H%i%s'), '', '', '', '', '', '' ) "
                My_EXECUTE(myCon, sQuery, WSREC.DBDir)

                ' The bill takes the check state and remaining amount of this history entry. Check
                ' "2" means nothing is left to pay.
                sQuery = " UPDATE snbatch SET "
                sQuery = sQuery & " snb_check = '" & .Check & "', "
                sQuery = sQuery & " snb_restkumak = " & .restKumak & " "
                sQuery = sQuery & " WHERE snb_auto = " & .snbAuto & " "
                My_EXECUTE(myCon, sQuery, WSREC.DBDir)
                ' The last payment date only moves forward. The yyyyMMdd strings compare in date
                ' order, so an older date never overwrites a newer one.
                sQuery = " UPDATE snbatch SET "
                sQuery = sQuery & " snb_lastymd = '" & .Snymd & "' "
                sQuery = sQuery & " WHERE snb_auto = " & .snbAuto & " "
                sQuery = sQuery & " AND snb_lastymd < '" & .Snymd & "' "
                My_EXECUTE(myCon, sQuery, WSREC.DBDir)
                ' The key of the row just written is looked up by bill, section and sequence. That
                ' key is passed to the deposit draw, so each deposit row points back to this
                ' history entry.
                If .depositKumak > 0 Then
                    .Auto = snblAutoSeek(.snbAuto, .Section, .Seq)
                    snbmOutAdd(.Snymd, .depositKumak, .Auto, "1")
                End If
            End With
        Next i
    End Sub
    ''' <summary>
    ''' Takes depositKumak from the chart's open deposits, oldest first. It closes each deposit row
    ''' it empties. Each draw is written as a new section "1" row linked to the source deposit and
    ''' to the history entry. With hwanbool True, the new rows get kind "3" instead of the source's
    ''' kind.
    ''' </summary>
    Private Sub snbmOutAdd(ByVal Ymd As String, ByVal depositKumak As Double, ByVal snblAuto As Double,
                           ByVal snbmKind As String, Optional ByVal hwanbool As Boolean = False)
        Dim snbmR As snbmRecord = New snbmRecord
        Dim dt As DataTable
        Dim sQuery As String
        Dim xKumak As Double = depositKumak


        ' Only open section '0' deposits of the requested kind for the current chart are read.
        ' Rows with check '2', a zero remainder or dc '1' are left out. If there are none, nothing
        ' is written.
        sQuery = " SELECT * FROM snbatchmoney "
        sQuery = sQuery & " WHERE snbm_section = '0' "
        sQuery = sQuery & " AND snbm_kind = '" & snbmKind & "' "
        sQuery = sQuery & " AND snbm_chart = '" & ChartInfo.Chart & "' "
        sQuery = sQuery & " AND snbm_check <> '2' "
        sQuery = sQuery & " AND snbm_depositrest <> 0 "
        sQuery = sQuery & " AND snbm_dc <> '1' "
        ' Sorting by itAuto, then date, then key sets the order in which the deposits are used up.
        sQuery = sQuery & " ORDER BY snbm_itauto ASC, snbm_ymd ASC, snbm_auto ASC "
        dt = My_SELECT(myCon, sQuery, WSREC.DBDir)
        If dt.Rows.Count = 0 Then
            dt = Nothing
            Exit Sub
        End If
        For Each Dr As DataRow In dt.Rows
            Dim snbmR01 As snbmRecord = snbmReadFromRs(Dr)
            snbmR.Section = "1"
            snbmR.Kind = IIf(hwanbool, "3", snbmR01.Kind) 'hwanbool True일 경우 Kind 3
            snbmR.itAuto = snbmR01.itAuto
            snbmR.Chart = snbmR01.Chart
            snbmR.snbmAuto = snbmR01.Auto
            snbmR.Seq = snbmMaxSeqSeek(snbmR01.Auto, "1", snbmR01.itAuto, snbmR01.Chart)
            snbmR.snblAuto = snblAuto
            snbmR.Ymd = Ymd
            ' A deposit that covers what is still needed keeps the difference and ends the loop.
            ' For example, a need of 20000 against a remainder of 50000 leaves 30000 with check 1.
            If (snbmR01.depositRest >= xKumak) Then
                snbmR.depositKumak = xKumak
                snbmR.depositRest = snbmR01.depositRest - xKumak
                xKumak = 0
                If snbmR.depositRest = 0 Then
                    snbmR.Check = 2
                Else
                    snbmR.Check = 1
                End If
            Else
                ' A smaller deposit is emptied and closed with check 2, and the shortfall carries
                ' over to the next row. For example, a need of 30000 against 10000 leaves 20000
                ' still to find.
                snbmR.depositKumak = snbmR01.depositRest
                snbmR.depositRest = 0
                xKumak = xKumak - snbmR01.depositRest
                snbmR.Check = 2
            End If
            snbmR.inUser = CurrentUser.ID
            sQuery = " UPDATE snbatchmoney SET "
            sQuery = sQuery & " snbm_check = " & snbmR.Check & ", "
            sQuery = sQuery & " snbm_depositrest = " & snbmR.depositRest & " "
            sQuery = sQuery & " WHERE snbm_auto = " & snbmR01.Auto & " "
            My_EXECUTE(myCon, sQuery, WSREC.DBDir)
            snbmTableAdd(snbmR)
            ' The loop stops as soon as the full amount is covered, so later deposits are left
            ' untouched.
            If xKumak = 0 Then dt = Nothing : Exit Sub
        Next
        dt = Nothing
    End Sub
    ''' <summary>
    ''' Inserts or overwrites one snbatchmoney row from the record. snbm_dc is written as '0' and
    ''' the insert time comes from the database clock.
    ''' </summary>
    Private Shared Sub snbmTableAdd(ByVal snbmR As snbmRecord)
        Dim sQuery As String
        sQuery = " REPLACE INTO snbatchmoney "
        sQuery = sQuery & " ( snbm_auto, snbm_section, snbm_kind, snbm_itauto, snbm_chart, snbm_snbmauto, snbm_seq, snbm_snblauto, snbm_ymd, snbm_check, snbm_depositkumak, snbm_depositrest, "
        sQuery = sQuery & " snbm_name, snbm_dc, snbm_inuser, snbm_dcuser, snbm_indate, snbm_dcdate, snbm_etc1, snbm_etc2, snbm_etc3, snbm_etc4, snbm_etc5 ) "
        sQuery = sQuery & " VALUES ( "
        sQuery = sQuery & " " & snbmR.Auto & ", '" & snbmR.Section & "', '" & snbmR.Kind & "', " & snbmR.itAuto & ", '" & snbmR.Chart & "', " & snbmR.snbmAuto & ", " & snbmR.Seq & ", " & snbmR.snblAuto & ", '" & snbmR.Ymd & "', "
        sQuery = sQuery & " '" & snbmR.Check & "', " & snbmR.depositKumak & ", " & snbmR.depositRest & ", '" & snbmR.Name & "', '0', '" & snbmR.inUser & "', '', DATE_FORMAT(now(),'%Y%m%d%H%i%s'), '', '', '', '', '', '' ) "
        My_EXECUTE(myCon, sQuery, WSREC.DBDir)
    End Sub
    ''' <summary>
    ''' Compares the remaining amount shown on the grid with the bill's stored snb_restkumak.
    ''' minapKumakDb starts at -1, so a bill that cannot be found counts as unchanged.
    ''' </summary>
    Friend Function minapKumakChanged(restKumak As Double, snbAuto As Double) As Boolean
        Dim minapKumakDb As Double = -1
        Dim jSql = $"
        SELECT snb_restkumak FROM snbatch WHERE snb_auto = {snbAuto}"
        Dim dt As DataTable = modCommon.My_SELECT(modCommon.myCon, jSql, modCommon.WSREC.DBDir)
        If dt.Rows.Count > 0 Then minapKumakDb = CDbl(dt.Rows(0).Item("snb_restkumak"))
        dt.Dispose()
        ' The result is True only when the bill was found and its stored amount differs from the
        ' one given. In that case a warning popup is shown, and paymentChartAdd drops the whole
        ' payment.
        Dim bl As Boolean = minapKumakDb > -1 AndAlso restKumak <> minapKumakDb
        If bl Then WarningPop("CCpopAnother")
        Return bl
    End Function
    Private Sub chkCal02_CheckedChanging(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.Controls.CheckBoxXChangeEventArgs) Handles chkCal02.CheckedChanging, chkCal01.CheckedChanging
        ' The first change after firstOpen is set is ignored and clears the flag, so every later
        ' change reaches countCheck.
        If firstOpen Then
            firstOpen = False
            Exit Sub
        End If
        countCheck()
    End Sub

    Private Sub pbcalCheck02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbcalCheck02.Click
        ' Setting Checked on the checkbox raises its CheckedChanging event, so the picture behaves
        ' like a click on the box.
        chkCal02.Checked = True
    End Sub

    Private Sub pbcalCheck01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbcalCheck01.Click
        chkCal01.Checked = True
    End Sub


    Private Sub txtKumak_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKumak.KeyPress
        ' '/' and ':' sit just below and above the digits, so only '0' to '9' and Backspace get
        ' through. Every other typed character is discarded.
        If Not ((e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ControlChars.Back) Then
            e.Handled = True
        End If
    End Sub
End Class
