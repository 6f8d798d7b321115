Imports cspModCommon.modCommon
Imports MySql.Data.MySqlClient

''' <summary>
''' The kiosk's records and the reads of the HIS's bill tables (snbatch, stbatch, slbatch, snbatchlist,
''' snbatchmoney) that the payment screens rest on.
''' </summary>
Public Module modkioskQuarevik

    ''' <summary>Patients found by a search; count is the number of valid entries.</summary>
    Public Structure Injuk
        Dim Chart() As String
        Dim suName() As String
        Dim Birth() As String
        Dim BScode() As String
        Dim count As Integer
    End Structure

    Public Structure PrintRecord
        Dim Kind() As String
    End Structure

    Public Structure PrintRecordCare
        Dim Kind() As String
        Dim Gigan() As String
        Dim Kumak() As Double
    End Structure

    Public Structure snChartInfoRecord
        Dim Saup, Chart, Suname, Sex, Ibymd, Teymd, bsCode, Weibgu, Yuhyung, Jinchal, Jongbl, Jumin, itChamgo As String
        Dim Age As Integer
        Dim itAuto, restKumak, Card As Double
    End Structure

    ''' <summary>A payment (수납) as the accounting component takes it.</summary>
    Public Structure snRecord
        Dim JobGubun, btnGubun As Integer
        Dim Saup, Weibgu, Chart, Suname, Yuhyung, Jinchal, bsCode, Snymd, Symd, Eymd, Gonghyu, Sunapgu, Magamgu, Jymd, dcSayu, Hbymd, User, Chamgo, ComputerName, Jongbl, Tongyn, Ilsu As String
        Dim JAuto, Cash, cashYongKumak, Card, dcKumak, GongAmt, Vat, advanceMinusKumak, NotNapbu, KiCash, KiCashYong, KiCard, KiDc As Double
        Dim WonsunapKumak, notPayKumak, addBigup, chongKumak, chungKumak, BoninKumak, bigupKumak, jangKumak, daebulKumak, SanghanKumak As Double
        Dim all100, Chong, bChung, aChong, bChong, jiwonKumak, pregKumak, pregBigup, drugMargin, sChong As Double
        Dim CardAuth, CashAuth As Boolean
        Dim drgCode, misuKumak, misuSayu, hbkumak, hbSayu, DutyYn, MisuTot, cashYongGubun, sPinYn, sinbunNum As String
        Dim TongJangNum, TongInname, TongInymd, TongBank, TongAccount, TongAcctName, TongKumak, kiMisu, kiHb, AuthMsg, AuthPrint, RePrint, CashYongNum As String
    End Structure

    Public Structure hkRecord
        Dim Bon, Chung, All100, Bigup As Double
    End Structure

    ''' <summary>A bill's breakdown: hkR slots 1 to 34 by item group, and the totals.</summary>
    Public Structure stbRecord
        ''' <summary>
        ''' stbReadFromAuto makes it 0 to 34 so slot numbers index it directly; slot 0 stays zero
        ''' after that read.
        ''' </summary>
        Dim hkR() As hkRecord
        Dim bonIndex As String
        Dim Ilsu, sChong, chongKumak, bonKumak, chungKumak, bigupKumak, jangKumak, jiwonKumak, allKumak, allChongKumak, aChongKumak As Double
        Dim bChongKumak, bChungKumak, pregKumak, pregBigup, daebulKumak, sangKumak, drugMargin As Double
    End Structure

    ''' <summary>An item line of a bill (slbatch).</summary>
    Public Structure slbRecord
        Dim ysCode, yCode, ysMyung, Yakgu, hCode, mCode, Gasan, ysGu, Gu, Wecode, Fymd, Lymd, dpGubun, dpCode, dpYoyangkiho, ohCode, omCode, Saup, Hanbang, addCode As String
        Dim Ilto, Haesu, hToyak, Danga, Chongto, Kumak, mDanga, cDanga, drugMargin, bonKumak, chungKumak, allKumak, selectKumak, bigupKumak As Double
        Dim Seq As Integer
    End Structure

    ''' <summary>A payment line of a bill (snbatchlist); section "0" bills, "1" care.</summary>
    Public Structure snblRecord
        Dim Auto, snbAuto, snAuto, cashKumak, cashYongKumak, cardKumak, dcKumak, sdcKumak, misuKumak, restKumak, depositKumak, depositRest As Double
        Dim prevCashKumak, prevCashYongKumak, prevCardKumak, prevDcKumak As Double
        Dim Section, Snymd, Tongyn, Sunapgu, Check, careCheck, inUser As String
        Dim Seq As Integer
        Dim careCashKumak, careCardKumak, careDcKumak, careSDcKumak, careRest, careKumak, careTotal As Double
        Dim daiperCashKumak, daiperCardKumak, daiperDcKumak, daiperSDcKumak, daiperRest, daiperKumak As Double
        Dim etcCashKumak, etcCardKumak, etcDcKumak, etcSDcKumak, etcRest, etcKumak As Double
    End Structure

    ''' <summary>A bill (snbatch), kept in the Tag of its row's check cell.</summary>
    Public Structure snbRecord
        Dim Auto, restKumak, Ilsu, chongKumak, chungKumak, bonKumak, bigupKumak, jangKumak, daebulKumak, sangKumak, all100, Chong As Double
        Dim bChung, aChong, bChong, jiwonKumak, pregKumak, pregBigup, drugMargin, sChong, notPayKumak As Double
        Dim Vender, Fymd, Lymd, Jongbl, Index, Kind, addBigup As String
    End Structure

    ''' <summary>A deposit (section "0") or a draw on it (section "1") in snbatchmoney.</summary>
    Public Structure snbmRecord
        ''' <summary>
        ''' snbmAuto ties a row to its deposit; snbmMaxSeqSeek numbers the draws on one deposit
        ''' through Seq.
        ''' </summary>
        Dim Auto, itAuto, snbmAuto, snblAuto, depositKumak, depositRest As Double
        Dim Section, Kind, Chart, Ymd, inUser, Name As String
        Dim Seq, Check As Integer
    End Structure

    ''' <summary>The kiosk's saved settings for one computer (a kioskQuarevik row).</summary>
    Public Structure KioskQuarevikSet
        Dim kioskCom, anneMent, hpName, hpLogo, mPhone, mTime, MCode, VideoAddress, WebPath, Bonin, JinDetailPrt, YongsuPort, BaudRate As String
        Dim adAllPic01, adAllPic02, adAllPic03, adAllPic04, adAllPic05, adHalfPic01, adHalfPic02, adHalfPic03, adHalfPic04, adHalfPic05 As String
        Dim anneSpeed, daegiTime, patientNameProtect, mainAdForm, adChgTime, PrintSet, VideoVol As Integer
        Dim hpLogoByte, adAllPic01byte, adAllPic02byte, adAllPic03byte, adAllPic04byte, adAllPic05byte As Byte()
        Dim adHalfPic01byte, adHalfPic02byte, adHalfPic03byte, adHalfPic04byte, adHalfPic05byte As Byte()
    End Structure

    ''' <summary>Creates the kiosk settings table when it is missing.</summary>
    Public Sub kibTableCreate()
        ' IF NOT EXISTS makes this do nothing when the table is already there, so it can run at
        ' every start; it also leaves the columns of an existing table unchanged. There is one row
        ' per computer, keyed by kib_com, and unset columns take the defaults, such as ticker
        ' speed 30, reset time 60, ad time 10 and volume 50.
        Dim sSql As String = " CREATE TABLE IF NOT EXISTS kioskQuarevik ( kib_com VARCHAR(50) NOT NULL PRIMARY KEY, kib_hpname VARCHAR(100) NOT NULL DEFAULT '', " &
            " kib_hplogo LONGBLOB, kib_phone VARCHAR(50) NOT NULL DEFAULT '', kib_jtime VARCHAR(200) NOT NULL DEFAULT '', kib_annement TEXT, " &
            " kib_annespeed INT NOT NULL DEFAULT 30, kib_pnameboho INT NOT NULL DEFAULT 0, kib_resettime INT NOT NULL DEFAULT 60, kib_mainad INT NOT NULL DEFAULT 0, " &
            " kib_adtime INT NOT NULL DEFAULT 10, kib_adall_img01 LONGBLOB, kib_adall_img02 LONGBLOB, kib_adall_img03 LONGBLOB, kib_adall_img04 LONGBLOB, " &
            " kib_adall_img05 LONGBLOB, kib_adhalf_img01 LONGBLOB, kib_adhalf_img02 LONGBLOB, kib_adhalf_img03 LONGBLOB, kib_adhalf_img04 LONGBLOB, " &
            " kib_adhalf_img05 LONGBLOB, kib_printset INT NOT NULL DEFAULT 0, kib_mcode VARCHAR(10) NOT NULL DEFAULT '', kib_videopath VARCHAR(500) NOT NULL DEFAULT '', " &
            " kib_videovol INT NOT NULL DEFAULT 50, kib_webpath VARCHAR(500) NOT NULL DEFAULT '', kib_etc1 VARCHAR(50) NOT NULL DEFAULT '', " &
            " kib_etc2 VARCHAR(50) NOT NULL DEFAULT '', kib_etc3 VARCHAR(50) NOT NULL DEFAULT '', kib_etc4 VARCHAR(50) NOT NULL DEFAULT '', kib_etc5 VARCHAR(50) NOT NULL DEFAULT '' ) "
        My_EXECUTE(myCon, sSql, WSREC.DBDir)
    End Sub

    ''' <summary>The kiosk's own SQL on myCon, in the HIS database, with its values as the parameters @p0, @p1, ...</summary>
    Private Function kibCommand(ByVal sql As String, ByVal values() As Object) As MySqlCommand
        ' Switches only when needed, so every kiosk statement runs in WSREC.DBDir even when other
        ' code has left myCon on another database.
        If myCon.Database <> WSREC.DBDir Then myCon.ChangeDatabase(WSREC.DBDir)
        Dim cmd As New MySqlCommand(sql, myCon)
        ' Values bind by position: in kibQuery(sql, 5, "0"), 5 becomes @p0 and "0" becomes @p1, so
        ' the SQL text itself never holds the values.
        For i As Integer = 0 To values.Length - 1
            ' AddWithValue takes the parameter type from the .NET value, so a Double key binds as
            ' a number and a String section as text.
            cmd.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Returns an empty table, not Nothing, when no row matches, so callers test Rows.Count. The
    ''' Using block disposes the command and the adapter, while the filled DataTable outlives them.
    ''' </summary>
    Friend Function kibQuery(ByVal sql As String, ParamArray values() As Object) As DataTable
        Dim dt As New DataTable
        Using cmd As MySqlCommand = kibCommand(sql, values), da As New MySqlDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' Unlike the adapter Fill in kibQuery, ExecuteNonQuery does not open a closed connection, so
    ''' myCon has to be open already.
    ''' </summary>
    Friend Sub kibExecute(ByVal sql As String, ParamArray values() As Object)
        Using cmd As MySqlCommand = kibCommand(sql, values)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>A cell's amount: "12,345" reads 12345, an empty cell 0.</summary>
    Public Function tVal(ByVal value As Object) As Double
        ' & "" turns Nothing or DBNull into an empty string that Val reads as 0; once the commas
        ' are gone Val reads the leading number, so 1,234,567 gives 1234567 and 12,000원 gives
        ' 12000.
        Return Val(Replace(value & "", ",", ""))
    End Function

    Private Function sVal(ByVal row As DataRow, ByVal column As String) As String
        ' A NULL column becomes "" through the & before Trim.
        Return Trim(row(column) & "")
    End Function

    Private Function dVal(ByVal row As DataRow, ByVal column As String) As Double
        ' Unlike tVal no commas are removed, and Val stops at the first comma, so "1,234" reads 1;
        ' a NULL column reads 0.
        Return Val(row(column) & "")
    End Function

    ''' <summary>Reads bill auto into snbR; False when there is no such bill.</summary>
    Public Function snbReadFromAuto(ByRef snbR As snbRecord, ByVal auto As Double) As Boolean
        ' On False snbR is left as it was; on True every listed field is overwritten from the
        ' first matching row.
        Dim dt As DataTable = kibQuery(" SELECT * FROM snbatch WHERE snb_auto = @p0 ", auto)
        If dt.Rows.Count = 0 Then Return False
        Dim r As DataRow = dt.Rows(0)
        With snbR
            .Auto = dVal(r, "snb_auto") : .restKumak = dVal(r, "snb_restkumak") : .Ilsu = dVal(r, "snb_ilsu")
            .chongKumak = dVal(r, "snb_chongkumak") : .chungKumak = dVal(r, "snb_chungkumak") : .bonKumak = dVal(r, "snb_bonkumak")
            .bigupKumak = dVal(r, "snb_bigupkumak") : .jangKumak = dVal(r, "snb_jangkumak") : .daebulKumak = dVal(r, "snb_daebulkumak")
            .sangKumak = dVal(r, "snb_sangkumak") : .all100 = dVal(r, "snb_all100") : .Chong = dVal(r, "snb_chong")
            .bChung = dVal(r, "snb_bchung") : .aChong = dVal(r, "snb_achong") : .bChong = dVal(r, "snb_bchong")
            .jiwonKumak = dVal(r, "snb_jiwonkumak") : .pregKumak = dVal(r, "snb_pregkumak") : .pregBigup = dVal(r, "snb_pregbigup")
            .drugMargin = dVal(r, "snb_drugmargin") : .sChong = dVal(r, "snb_schong") : .notPayKumak = dVal(r, "snb_notpaykumak")
            .Vender = sVal(r, "snb_vender") : .Fymd = sVal(r, "snb_fymd") : .Lymd = sVal(r, "snb_lymd") : .Jongbl = sVal(r, "snb_jongbl")
            .Index = sVal(r, "snb_index") : .Kind = sVal(r, "snb_kind") : .addBigup = sVal(r, "snb_addbigup")
        End With
        Return True
    End Function

    ''' <summary>Reads the breakdown of bill snbAuto (stbatch and its slots 1 to 34 in stbatchhk); False when it has none.</summary>
    Public Function stbReadFromAuto(ByRef stbR As stbRecord, ByVal snbAuto As Double) As Boolean
        ' Only the stbatch row decides the result: a bill with a stbatch row but no stbatchhk rows
        ' returns True with every slot zero.
        Dim dt As DataTable = kibQuery(" SELECT * FROM stbatch WHERE stb_snbauto = @p0 ", snbAuto)
        If dt.Rows.Count = 0 Then Return False
        Dim r As DataRow = dt.Rows(0)
        ' A fresh array on each read, so slots without a stbatchhk row read zero instead of
        ' keeping values from an earlier bill; on False hkR is not touched.
        ReDim stbR.hkR(34)
        With stbR
            .bonIndex = sVal(r, "stb_bonindex") : .Ilsu = dVal(r, "stb_ilsu") : .sChong = dVal(r, "stb_schong")
            .chongKumak = dVal(r, "stb_chongkumak") : .bonKumak = dVal(r, "stb_bonkumak") : .chungKumak = dVal(r, "stb_chungkumak")
            .bigupKumak = dVal(r, "stb_bigupkumak") : .jangKumak = dVal(r, "stb_jangkumak") : .jiwonKumak = dVal(r, "stb_jiwonkumak")
            .allKumak = dVal(r, "stb_allkumak") : .allChongKumak = dVal(r, "stb_allchongkumak") : .aChongKumak = dVal(r, "stb_achongkumak")
            .bChongKumak = dVal(r, "stb_bchongkumak") : .bChungKumak = dVal(r, "stb_bchungkumak") : .pregKumak = dVal(r, "stb_pregkumak")
            .pregBigup = dVal(r, "stb_pregbigup") : .daebulKumak = dVal(r, "stb_daebulkumak") : .sangKumak = dVal(r, "stb_sangkumak")
            .drugMargin = dVal(r, "stb_drugmargin")
        End With
        ' BETWEEN 1 AND 34 keeps CInt(stbh_no) inside the 0 to 34 array; a slot number found twice
        ' keeps the values of whichever row comes last.
        For Each h As DataRow In kibQuery(" SELECT * FROM stbatchhk WHERE stbh_snbauto = @p0 AND stbh_no BETWEEN 1 AND 34 ", snbAuto).Rows
            ' hkR holds structures, and With on an array element writes into the element itself,
            ' not into a copy.
            With stbR.hkR(CInt(h("stbh_no")))
                .Bon = dVal(h, "stbh_bon") : .Chung = dVal(h, "stbh_chung") : .All100 = dVal(h, "stbh_all100") : .Bigup = dVal(h, "stbh_bigup")
            End With
        Next
        Return True
    End Function

    ''' <summary>
    ''' The caller passes a row from a query on slbatch; every column named here has to be in that
    ''' row, or the DataRow indexer throws.
    ''' </summary>
    Public Function slbReadFromRs(ByVal r As DataRow) As slbRecord
        Dim slbR As New slbRecord
        With slbR
            .ysCode = sVal(r, "slb_yscode") : .yCode = sVal(r, "slb_ycode") : .ysMyung = sVal(r, "slb_ysmyung") : .Yakgu = sVal(r, "slb_yakgu")
            .hCode = sVal(r, "slb_hcode") : .mCode = sVal(r, "slb_mcode") : .Gasan = sVal(r, "slb_gasan") : .ysGu = sVal(r, "slb_ysgu")
            .Gu = sVal(r, "slb_gu") : .Wecode = sVal(r, "slb_wecode") : .Fymd = sVal(r, "slb_fymd") : .Lymd = sVal(r, "slb_lymd")
            .dpGubun = sVal(r, "slb_dpgubun") : .dpCode = sVal(r, "slb_dpcode") : .dpYoyangkiho = sVal(r, "slb_dpyoyangkiho")
            .ohCode = sVal(r, "slb_ohcode") : .omCode = sVal(r, "slb_omcode") : .Saup = sVal(r, "slb_saup") : .Hanbang = sVal(r, "slb_hanbang")
            .addCode = sVal(r, "slb_addcode") : .Ilto = dVal(r, "slb_ilto") : .Haesu = dVal(r, "slb_haesu") : .hToyak = dVal(r, "slb_htoyak")
            .Danga = dVal(r, "slb_danga") : .Chongto = dVal(r, "slb_chongto") : .Kumak = dVal(r, "slb_kumak") : .mDanga = dVal(r, "slb_mdanga")
            .cDanga = dVal(r, "slb_cdanga") : .drugMargin = dVal(r, "slb_drugmargin") : .bonKumak = dVal(r, "slb_bonkumak")
            .chungKumak = dVal(r, "slb_chungkumak") : .allKumak = dVal(r, "slb_allkumak") : .selectKumak = dVal(r, "slb_selectkumak")
            ' Seq goes through Val first, so a NULL seq reads 0.
            .bigupKumak = dVal(r, "slb_bigupkumak") : .Seq = CInt(dVal(r, "slb_seq"))
        End With
        Return slbR
    End Function

    ''' <summary>
    ''' Same pattern as slbReadFromRs for a snbatchmoney row: NULL amounts read 0, NULL text reads
    ''' "", and Seq and Check go through Val to Integer.
    ''' </summary>
    Public Function snbmReadFromRs(ByVal r As DataRow) As snbmRecord
        Dim snbmR As New snbmRecord
        With snbmR
            .Auto = dVal(r, "snbm_auto") : .itAuto = dVal(r, "snbm_itauto") : .snbmAuto = dVal(r, "snbm_snbmauto") : .snblAuto = dVal(r, "snbm_snblauto")
            .depositKumak = dVal(r, "snbm_depositkumak") : .depositRest = dVal(r, "snbm_depositrest") : .Section = sVal(r, "snbm_section")
            .Kind = sVal(r, "snbm_kind") : .Chart = sVal(r, "snbm_chart") : .Ymd = sVal(r, "snbm_ymd") : .inUser = sVal(r, "snbm_inuser")
            .Name = sVal(r, "snbm_name") : .Seq = CInt(dVal(r, "snbm_seq")) : .Check = CInt(dVal(r, "snbm_check"))
        End With
        Return snbmR
    End Function

    ''' <summary>The next payment line number of bill snbAuto in the section.</summary>
    Public Function snblSeqSeek(ByVal snbAuto As Double, ByVal section As String) As Integer
        Return CInt(kibQuery(" SELECT IFNULL(MAX(snbl_seq), 0) + 1 AS seq FROM snbatchlist WHERE snbl_snbauto = @p0 AND snbl_section = @p1 ", snbAuto, section).Rows(0)("seq"))
    End Function

    ''' <summary>The key of payment line seq of bill snbAuto in the section; 0 when there is none.</summary>
    Public Function snblAutoSeek(ByVal snbAuto As Double, ByVal section As String, ByVal seq As Integer) As Double
        Dim dt As DataTable = kibQuery(" SELECT snbl_auto FROM snbatchlist WHERE snbl_snbauto = @p0 AND snbl_section = @p1 AND snbl_seq = @p2 ", snbAuto, section, seq)
        ' 0 marks a missing line, so callers test for 0 rather than Nothing.
        If dt.Rows.Count = 0 Then Return 0
        Return CDbl(dt.Rows(0)("snbl_auto"))
    End Function

    ''' <summary>The next draw number on deposit snbmAuto in the section.</summary>
    Public Function snbmMaxSeqSeek(ByVal snbmAuto As Double, ByVal section As String, ByVal itAuto As Double, ByVal chart As String) As Integer
        ' Numbered per deposit, section, admission and chart together: the first draw matching all
        ' four gets 1, and after draws 1 to 3 the next gets 4.
        Return CInt(kibQuery(" SELECT IFNULL(MAX(snbm_seq), 0) + 1 AS seq FROM snbatchmoney WHERE snbm_snbmauto = @p0 AND snbm_section = @p1 AND snbm_itauto = @p2 AND snbm_chart = @p3 ",
                             snbmAuto, section, itAuto, chart).Rows(0)("seq"))
    End Function

    ''' <summary>The ward and room code (it_bscode) of the chart's latest admission; "" when it has none.</summary>
    Public Function bsCodeSeek(ByVal chart As String) As String
        ' Admissions with it_gubun '2' are left out, and the highest it_auto counts as the latest.
        Dim dt As DataTable = kibQuery(" SELECT it_bscode FROM it WHERE it_chart = @p0 AND it_gubun <> '2' ORDER BY it_auto DESC LIMIT 1 ", chart)
        If dt.Rows.Count = 0 Then Return ""
        ' & "" turns a NULL code into "".
        Return dt.Rows(0)("it_bscode") & ""
    End Function

    ''' <summary>The closing group (마감구분) of a payment day: "1" for a weekday, "2" for a Saturday or Sunday.</summary>
    Public Function magamGubunSetting(ByVal saup As String, ByVal ymd As String) As String
        ' ymd must be exactly eight digits in year, month, day order; anything else makes
        ' ParseExact throw FormatException.
        Dim d As Date = Date.ParseExact(ymd, "yyyyMMdd", Nothing)
        ' Saturday and Sunday share group "2"; every other day is "1".
        If d.DayOfWeek = DayOfWeek.Saturday Or d.DayOfWeek = DayOfWeek.Sunday Then Return "2"
        Return "1"
    End Function

    ''' <summary>What is left of the chart's deposits of the kind (snbatchmoney section "0"); itAuto 0 takes every admission.</summary>
    Public Function depositRestSeek(ByVal kind As String, ByVal chart As String, ByVal itAuto As Double, ByVal ymd As String, ByVal hwanbool As Boolean) As Double
        ' Sums depositRest of the matching deposits, leaving out rows with snbm_check '2' or
        ' snbm_dc '1'. @p2 appears twice and binds the one itAuto to both places, so itAuto 0
        ' makes the test true for every row. IFNULL turns a sum over no rows into 0.
        Return CDbl(kibQuery(" SELECT IFNULL(SUM(snbm_depositrest), 0) AS rest FROM snbatchmoney WHERE snbm_section = '0' AND snbm_kind = @p0 AND snbm_chart = @p1 " &
                             " AND snbm_check <> '2' AND snbm_dc <> '1' AND (@p2 = 0 OR snbm_itauto = @p2) ", kind, chart, itAuto).Rows(0)("rest"))
    End Function

End Module
