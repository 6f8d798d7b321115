' Turns the rows ticked in the spr_IbList grid into one combined payment record and hands it to an
' external accounting component to save and print. paymentChartAdd starts newSnR from ChartInfo,
' then for each ticked row reads that row's stored records by Auto key and adds them into newSnR,
' newStbR and newSlbR. It also builds one nsnblR entry per row. The accumulated records go to
' youngsuCall, which must succeed before snblAdd stores the row entries under the snAuto it
' filled. Index 0 of both newSlbR and nsnblR is left empty, and the helpers work from index 1.
Imports cspModCommon.modCommon
Imports cspVarSetup.clsVarSetup

Partial Public Class PaymentForm
    Inherits System.Windows.Forms.Form

    Function paymentChartAdd(ByVal btnGubun As Integer, ByVal halbu As String) As Boolean
        Dim Row As Integer
        Dim nnCardauth As Boolean
        Dim nn As Integer
        Dim snAuto As Double

        Dim newSnR As New modkioskQuarevik.snRecord
        newSnR.JobGubun = 22
        newSnR.btnGubun = btnGubun

        newSnR.Saup = ChartInfo.Saup
        newSnR.Weibgu = ChartInfo.Weibgu
        newSnR.Chart = ChartInfo.Chart
        newSnR.Suname = ChartInfo.Suname
        newSnR.Yuhyung = ChartInfo.Yuhyung
        newSnR.Jinchal = ChartInfo.Jinchal
        newSnR.bsCode = ChartInfo.bsCode

        newSnR.Snymd = Date.Now.ToString("yyyyMMdd")
        newSnR.Gonghyu = ""
        newSnR.Sunapgu = "3"
        ' Only the first character of the setting returned for this Saup and today's Snymd is
        ' kept.
        newSnR.Magamgu = Strings.Left(modkioskQuarevik.magamGubunSetting(newSnR.Saup, newSnR.Snymd), 1)
        newSnR.Jymd = ChartInfo.Ibymd
        newSnR.JAuto = ChartInfo.itAuto
        newSnR.Cash = 0
        newSnR.cashYongKumak = 0
        newSnR.Card = ChartInfo.Card
        newSnR.dcKumak = 0
        newSnR.dcSayu = ""
        newSnR.GongAmt = 0
        newSnR.Vat = 0
        newSnR.advanceMinusKumak = 0
        newSnR.CashAuth = 0

        ' Hbymd is left unset when halbu trims to "00" or is empty.
        If Trim(halbu) <> "00" And halbu <> "" Then newSnR.Hbymd = halbu

        ' A card amount needs the third character of WSREC.Setup99 to be "Y" (any case). Otherwise
        ' a message is shown and nothing is saved.
        If newSnR.Card > 0 Then
            newSnR.CardAuth = False
            If UCase(Mid(WSREC.Setup99, 3, 1)) = "Y" Then
                newSnR.CardAuth = True
            Else
                Msg("카드영수증 설정이 체크되어 있지 않습니다.", MessageBoxButtons.OK, 1, "")
                Return False
            End If
        End If
        newSnR.User = CurrentUser.ID
        newSnR.Chamgo = ""
        newSnR.ComputerName = COMNAME
        newSnR.NotNapbu = 0
        'stb 변수,배열 변수 NEW
        Dim Depositrest As Double = 0
        ' The remaining deposit is read once before the loop and passed ByRef to spreadToSnbl, so
        ' each row sees what the rows before it left.
        Depositrest = modkioskQuarevik.depositRestSeek("1", newSnR.Chart, 0, "", False)

        Dim newStbR As New modkioskQuarevik.stbRecord
        ' Elements 0 to 34 are allocated, and AddStbToBalance fills 1 to 34.
        ReDim newStbR.hkR(34)
        Dim newSlbR(0) As modkioskQuarevik.slbRecord
        Dim nsnblR() As modkioskQuarevik.snblRecord = Nothing
        ReDim nsnblR(0)
        With spr_IbList.Sheets(0)
            ' Rows are walked from the bottom up, so nsnblR holds them in reverse grid order.
            For Row = .RowCount - 1 To 0 Step -1
                ' A row is taken whenever its first cell is anything other than False.
                If Not .Cells(Row, 0).Value = False Then
                    Dim nsnbR As New modkioskQuarevik.snbRecord
                    ' If the Tag is not an snbRecord, nsnbR keeps Auto 0 and the next test aborts
                    ' the whole payment before youngsuCall is reached.
                    If TypeOf (.Cells(Row, 0).Tag) Is modkioskQuarevik.snbRecord Then nsnbR = CType(.Cells(Row, 0).Tag, modkioskQuarevik.snbRecord)
                    If nsnbR.Auto = 0 Then
                        Return False
                    Else

                        ' A True result from minapKumakChanged for this row's restKumak abandons
                        ' the whole payment.
                        If minapKumakChanged(nsnbR.restKumak, nsnbR.Auto) Then Return False
                        newSnR.NotNapbu += modkioskQuarevik.tVal(.Cells(Row, .Columns("수납차액").Index).Value)
                        ' A row whose record cannot be read by Auto is skipped silently and gets
                        ' no nsnblR entry.
                        If AddSnbToPayment(newSnR, nsnbR.Auto) Then
                            ' Index "2" rows add no balance or line items. Kind "1" rows add line
                            ' items but no balance.
                            If nsnbR.Index <> "2" Then
                                If nsnbR.Kind <> "1" Then
                                    Call AddStbToBalance(newStbR, nsnbR.Auto)
                                End If
                                Call LoadSlbBatches(newSlbR, nsnbR.Auto)
                            End If
                            ' nn starts at 0, so the first entry lands at index 1.
                            nn = nn + 1
                            ReDim Preserve nsnblR(nn)
                            spreadToSnbl(Row, nsnblR(nn), newSnR, nsnbR.Auto, Depositrest, nnCardauth)
                            ' The Ki totals add up what earlier batch-list entries already
                            ' recorded for each row, as spreadToSnbl queried them.
                            newSnR.KiCash = newSnR.KiCash + nsnblR(nn).prevCashKumak
                            newSnR.KiCashYong = newSnR.KiCashYong + nsnblR(nn).prevCashYongKumak
                            newSnR.KiCard = newSnR.KiCard + nsnblR(nn).prevCardKumak
                            newSnR.KiDc = newSnR.KiDc + nsnblR(nn).prevDcKumak
                        End If
                    End If
                End If
            Next Row
        End With

        ' If no row set a date range, the range falls back to today.
        If Trim(newSnR.Symd) = "" Then newSnR.Symd = newSnR.Snymd
        If Trim(newSnR.Eymd) = "" Then newSnR.Eymd = newSnR.Snymd

        Call slSort(newSlbR)
        Dim A4YongsuPrt As Boolean
        ' PrintSet 1 selects the A4 flag for youngsuCall.
        If Public_Main.PrintSet = 1 Then
            A4YongsuPrt = True
        Else
            A4YongsuPrt = False
        End If
        ' Both branches differ only in the detail-print flag taken from chksebuPrt, and either one
        ' stops on failure.
        If chksebuPrt.Checked = True Then
            If youngsuCall(newSnR, newStbR, newSlbR, CurrentUser, snAuto, True, A4YongsuPrt, My.Computer.Name) = True Then
            Else
                Return False
            End If
        Else
            If youngsuCall(newSnR, newStbR, newSlbR, CurrentUser, snAuto, False, A4YongsuPrt, My.Computer.Name) = False Then Return False
        End If
        ' Runs only after a successful save, using the snAuto that youngsuCall left.
        Call snblAdd(nsnblR, snAuto)
        Return True
    End Function
    ''' <summary>
    ''' Converts the three records to lines, loads clsBill from pelnodexAccounting.dll by reflection
    ''' and returns whatever saveStart returns. The call is late-bound, so argument mistakes surface
    ''' only at run time. snAuto is passed on to saveStart.
    ''' </summary>
    Private Shared Function youngsuCall(ByVal snR As modkioskQuarevik.snRecord, ByVal stbR As modkioskQuarevik.stbRecord, ByVal slbR() As modkioskQuarevik.slbRecord, ByVal pUsrR As userRecord, Optional ByRef snAuto As Double = 0, Optional detailPrint As Boolean = False, Optional A4YongsuPrt As Boolean = False, Optional ComName As String = "") As Boolean
        Dim snStr As String = snMakingLine(snR)
        Dim stStr As String = stMakingLine(stbR)
        Dim slStr As String = slMakingLine(slbR)
        Dim cls As Object = DllReflection("pelnodexAccounting.dll", "clsBill")
        If detailPrint = True Then
            ' The two calls differ only in the twelfth argument, which carries detailPrint.
            youngsuCall = cls.saveStart(myCon, WSREC, WKSREC, snStr, stStr, slStr, snAuto, pUsrR, , BasePath, True, True, A4YongsuPrt, ComName)
        Else
            youngsuCall = cls.saveStart(myCon, WSREC, WKSREC, snStr, stStr, slStr, snAuto, pUsrR, , BasePath, True, False, A4YongsuPrt, ComName)
        End If

        cls = Nothing
    End Function

    ''' <summary>
    ''' Reads one record by snbAuto and adds it into snR. It returns False and leaves snR unchanged
    ''' when the read fails.
    ''' </summary>
    Private Function AddSnbToPayment(ByRef snR As modkioskQuarevik.snRecord, ByVal snbAuto As Double) As Boolean
        Dim snbR As New modkioskQuarevik.snbRecord
        If modkioskQuarevik.snbReadFromAuto(snbR, snbAuto) = False Then
            AddSnbToPayment = False
            Exit Function
        End If
        ' Dates are compared as strings, so the lowest Fymd and highest Lymd across all rows
        ' define the range.
        If Trim(snR.Symd) = "" Then
            snR.Symd = snbR.Fymd
        Else
            If Trim(snR.Symd) > Trim(snbR.Fymd) Then
                snR.Symd = snbR.Fymd
            End If
        End If
        If Trim(snR.Eymd) = "" Then
            snR.Eymd = snbR.Lymd
        Else
            If Trim(snR.Eymd) < Trim(snbR.Lymd) Then
                snR.Eymd = snbR.Lymd
            End If
        End If
        ' Jongbl is overwritten, so the last row processed wins.
        snR.Jongbl = snbR.Jongbl
        ' Index "2" records add only restKumak, through the line after this block.
        Select Case Trim(snbR.Index)
            Case "2"
            Case Else
                snR.Ilsu = Val(snR.Ilsu) + snbR.Ilsu
                snR.chongKumak = snR.chongKumak + snbR.chongKumak

                snR.chungKumak = snR.chungKumak + snbR.chungKumak
                snR.BoninKumak = snR.BoninKumak + snbR.bonKumak
                snR.bigupKumak = snR.bigupKumak + snbR.bigupKumak
                snR.jangKumak = snR.jangKumak + snbR.jangKumak
                snR.daebulKumak = snR.daebulKumak + snbR.daebulKumak
                snR.SanghanKumak = snR.SanghanKumak + snbR.sangKumak
                snR.all100 = snR.all100 + snbR.all100
                snR.Chong = snR.Chong + snbR.Chong
                snR.bChung = snR.bChung + snbR.bChung
                snR.aChong = snR.aChong + snbR.aChong
                snR.bChong = snR.bChong + snbR.bChong

                snR.jiwonKumak = snR.jiwonKumak + snbR.jiwonKumak
                snR.pregKumak = snR.pregKumak + snbR.pregKumak
                snR.pregBigup = snR.pregBigup + snbR.pregBigup
                snR.drugMargin = snR.drugMargin + snbR.drugMargin
                snR.sChong = snR.sChong + snbR.sChong
                ' addBigup is added only for Kind "1", converted with Val.
                If Trim(snbR.Kind) = "1" Then
                    snR.addBigup = snR.addBigup + Val(snbR.addBigup)
                End If
                snR.notPayKumak += snbR.notPayKumak
        End Select
        ' Applied for every Index, including "2".
        snR.WonsunapKumak = snR.WonsunapKumak + snbR.restKumak

        Return True
    End Function

    ''' <summary>
    ''' Reads the record by snbAuto and adds it into stbR, returning False without changes when none
    ''' is found. bonIndex is overwritten, so the last row processed wins.
    ''' </summary>
    Private Function AddStbToBalance(ByRef stbR As modkioskQuarevik.stbRecord, ByVal snbAuto As Double) As Boolean
        Dim nstbR As New modkioskQuarevik.stbRecord
        If modkioskQuarevik.stbReadFromAuto(nstbR, snbAuto) = False Then
            AddStbToBalance = False
            Exit Function
        End If
        Dim i As Integer
        ' Slot 0 of hkR is never summed.
        For i = 1 To 34
            stbR.hkR(i).Bon = stbR.hkR(i).Bon + nstbR.hkR(i).Bon
            stbR.hkR(i).Chung = stbR.hkR(i).Chung + nstbR.hkR(i).Chung
            stbR.hkR(i).All100 = stbR.hkR(i).All100 + nstbR.hkR(i).All100
            stbR.hkR(i).Bigup = stbR.hkR(i).Bigup + nstbR.hkR(i).Bigup
        Next i
        stbR.bonIndex = nstbR.bonIndex
        stbR.Ilsu = stbR.Ilsu + nstbR.Ilsu
        stbR.sChong = stbR.sChong + nstbR.sChong

        stbR.chongKumak = stbR.chongKumak + nstbR.chongKumak
        stbR.bonKumak = stbR.bonKumak + nstbR.bonKumak
        stbR.chungKumak = stbR.chungKumak + nstbR.chungKumak
        stbR.bigupKumak = stbR.bigupKumak + nstbR.bigupKumak
        stbR.jangKumak = stbR.jangKumak + nstbR.jangKumak
        stbR.jiwonKumak = stbR.jiwonKumak + nstbR.jiwonKumak
        stbR.allKumak = stbR.allKumak + nstbR.allKumak
        stbR.allChongKumak = stbR.allChongKumak + nstbR.allChongKumak
        stbR.aChongKumak = stbR.aChongKumak + nstbR.aChongKumak
        stbR.bChongKumak = stbR.bChongKumak + nstbR.bChongKumak
        stbR.bChungKumak = stbR.bChungKumak + nstbR.bChungKumak
        stbR.pregKumak = stbR.pregKumak + nstbR.pregKumak
        stbR.pregBigup = stbR.pregBigup + nstbR.pregBigup

        stbR.daebulKumak = stbR.daebulKumak + nstbR.daebulKumak
        stbR.sangKumak = stbR.sangKumak + nstbR.sangKumak
        stbR.drugMargin = stbR.drugMargin + nstbR.drugMargin
        Return True
    End Function
    ''' <summary>
    ''' Loads all line items for one snbAuto in slb_seq order and merges each into slR through
    ''' slAdd. With no rows it returns False, and paymentChartAdd ignores that result.
    ''' </summary>
    Private Function LoadSlbBatches(ByRef slR() As modkioskQuarevik.slbRecord, ByVal snbAuto As Double) As Boolean
        Dim rs As DataTable
        Dim strQuery As String
        strQuery = " SELECT * FROM slbatch "
        strQuery = strQuery & " WHERE slb_snbauto = " & snbAuto & " "
        strQuery = strQuery & " ORDER BY slb_seq ASC "

        rs = My_SELECT(myCon, strQuery, WSREC.DBDir)

        If rs.Rows.Count = 0 Then
            rs = Nothing
            Return False
        End If

        For Each row As DataRow In rs.Rows
            Dim slbR As New modkioskQuarevik.slbRecord
            slbR = modkioskQuarevik.slbReadFromRs(row)
            Call slAdd(slR, slbR)
        Next
        rs = Nothing
        Return True
    End Function

    ''' <summary>
    ''' Merges one line item into slR, searching from index 1. A match sums Chongto and Kumak, and
    ''' anything else is appended at UBound + 1.
    ''' </summary>
    Private Sub slAdd(ByRef slR() As modkioskQuarevik.slbRecord, ByVal slbR As modkioskQuarevik.slbRecord)
        Dim i, j As Integer
        Dim sKey As String
        Dim tKey As String
        Dim gFind As Boolean
        gFind = False
        ' The key concatenates the fields as text without separators, so two different field
        ' splits that join to the same text are treated as one item.
        sKey = slbR.ysCode & slbR.Yakgu & slbR.hCode & slbR.mCode & slbR.Gasan & slbR.Gu & slbR.Wecode _
                    & CStr(slbR.Ilto) & CStr(slbR.Haesu) & CStr(slbR.hToyak) & CStr(slbR.Danga)
        For i = 1 To UBound(slR)
            With slR(i)
                tKey = .ysCode & .Yakgu & .hCode & .mCode & .Gasan & .Gu & .Wecode _
                    & CStr(.Ilto) & CStr(.Haesu) & CStr(.hToyak) & CStr(.Danga)
            End With
            If Trim(sKey) = Trim(tKey) Then
                ' Example: an existing entry with Chongto 3 and Kumak 1500 receiving Chongto 2 and
                ' Kumak 1000 becomes 5 and 2500.
                slR(i).Chongto = slR(i).Chongto + slbR.Chongto
                slR(i).Kumak = slR(i).Kumak + slbR.Kumak
                gFind = True
                Exit For
            End If

        Next i

        If gFind = False Then
            j = UBound(slR) + 1
            ReDim Preserve slR(j)
            slR(j) = slbR
        End If
    End Sub

    ''' <summary>
    ''' Fills one batch-list entry from grid row Row. The card amount comes from the 기납금액 column and
    ''' the rest from 수납차액, and cash and discounts stay 0.
    ''' </summary>
    Private Sub spreadToSnbl(ByVal Row As Integer, ByRef osnblR As modkioskQuarevik.snblRecord, ByVal snR As modkioskQuarevik.snRecord, ByVal snbAuto As Double, Optional ByRef advanceRest As Double = 0, Optional depositMinusTrue As Boolean = False)
        With spr_IbList.Sheets(0)
            osnblR.cashKumak = 0
            osnblR.cashYongKumak = 0
            osnblR.cardKumak = tVal(.Cells(Row, .Columns("기납금액").Index).Value)
            osnblR.dcKumak = 0
            osnblR.restKumak = tVal(.Cells(Row, .Columns("수납차액").Index).Value)
            osnblR.sdcKumak = 0
        End With
        osnblR.snbAuto = snbAuto
        osnblR.Section = "0"

        osnblR.Seq = modkioskQuarevik.snblSeqSeek(snbAuto, osnblR.Section)
        osnblR.Snymd = snR.Snymd
        osnblR.Sunapgu = snR.Sunapgu
        osnblR.Tongyn = snR.Tongyn
        ' Check is "2" when nothing remains to pay and "1" otherwise.
        If osnblR.restKumak = 0 Then
            osnblR.Check = "2"
        Else
            osnblR.Check = "1"
        End If
        Dim advanceMinus As Double = snR.advanceMinusKumak
        ' With cash at 0 here, the amount the deposit can cover is the card amount.
        Dim ksub As Double = osnblR.cashKumak + osnblR.cashYongKumak + osnblR.cardKumak
        If advanceMinus > ksub Then advanceMinus = ksub
        ' The deposit takes the smaller of advanceMinus and advanceRest. For example, a rest of
        ' 5000 and advanceMinus of 3000 give depositKumak 3000 and a rest of 2000, and the next
        ' row then starts from 2000.
        If advanceRest >= 0 And depositMinusTrue = True Then
            If advanceMinus > advanceRest Then
                osnblR.depositKumak = advanceRest
                osnblR.depositRest = 0
            Else
                osnblR.depositKumak = advanceMinus
                osnblR.depositRest = advanceRest - advanceMinus
            End If
            advanceRest = osnblR.depositRest
        End If

        Dim swQuery As String
        ' IFNULL makes the sums 0 when no earlier entries exist. The discount total combines
        ' snbl_dckumak and snbl_sdckumak.
        swQuery = " SELECT IFNULL(SUM(snbl_cashkumak), 0) AS cashkumak, IFNULL(SUM(snbl_cashyongkumak), 0) AS cashyongkumak, IFNULL(SUM(snbl_cardkumak), 0) AS cardkumak, IFNULL(SUM(snbl_dckumak + snbl_sdckumak), 0) AS dckumak FROM snbatchlist "
        swQuery = swQuery & " WHERE snbl_snbauto = " & osnblR.snbAuto & " "
        swQuery = swQuery & " AND snbl_section = '0' "
        swQuery = swQuery & " AND snbl_dc <> '1' "

        Dim swTable As DataTable = My_SELECT(myCon, swQuery, WSREC.DBDir)

        If swTable.Rows.Count > 0 Then
            ' The column names differ in case from the query aliases. DataTable lookup falls back
            ' to a case-insensitive match.
            osnblR.prevCashKumak = CDbl(swTable.Rows(0).Item("cashKumak"))
            osnblR.prevCashYongKumak = CDbl(swTable.Rows(0).Item("cashYongKumak"))
            osnblR.prevCardKumak = CDbl(swTable.Rows(0).Item("cardKumak"))
            osnblR.prevDcKumak = CDbl(swTable.Rows(0).Item("dcKumak"))
        End If
        swTable = Nothing
    End Sub

    ''' <summary>
    ''' Sorts elements 1 to UBound in place by hCode, mCode, Yakgu and yCode joined as text. The
    ''' array object is shared with the caller, so the caller sees the swaps.
    ''' </summary>
    Private Sub slSort(ByVal slbR() As modkioskQuarevik.slbRecord)
        Dim tmpslbR As modkioskQuarevik.slbRecord
        Dim sKey As String
        Dim tKey As String
        Dim n As Integer

        n = UBound(slbR)

        ' With UBound of 0 or 1, neither loop runs.
        For i As Integer = 1 To n - 1

            With slbR(i)
                sKey = .hCode & .mCode & .Yakgu & .yCode
            End With

            For j As Integer = i + 1 To n

                With slbR(j)
                    tKey = .hCode & .mCode & .Yakgu & .yCode
                End With

                If Trim(sKey) > Trim(tKey) Then
                    tmpslbR = slbR(j)
                    slbR(j) = slbR(i)
                    slbR(i) = tmpslbR
                    ' After a swap, slot i holds the item with key tKey, so later comparisons use
                    ' that key.
                    sKey = tKey
                End If
            Next j
        Next i
    End Sub
End Class
