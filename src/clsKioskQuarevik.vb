' Reads one computer's kiosk settings from the kioskQuarevik table and opens a kiosk main form
' laid out to match those settings. KioskShow calls KioskSet first, which fills the shared KS
' structure from the row for that computer name. KioskShow then uses KS.mainAdForm to pick one of
' three form types and copies the KS fields that layout needs onto it. Images are stored as bytes
' in the database, turned into hex strings in KioskSet, and turned back into bytes and then images
' in KioskShow. Mainshow is a separate entry point that runs the table check and opens the
' settings form.
Option Explicit On

Imports System.Drawing.Imaging
Imports System.Drawing
Imports cspModCommon.modCommon
Imports cspCalculateStructure.clsCalculateStructure
Imports cspVarSetup.clsVarSetup

Public Class clsKioskQuarevik
    ''' <summary>
    ''' Holds the layout value last copied from KS.mainAdForm by KioskShow. Only the values 0 to 6
    ''' open a form; any other value opens nothing.
    ''' </summary>
    Public MainAD As Integer
    ''' <summary>
    ''' KS is filled by KioskSet and read by KioskShow. It lives as long as this object, and
    ''' each load sets every field that KioskShow reads.
    ''' </summary>
    Dim KS As KioskQuarevikSet
    ''' <summary>
    ''' Runs kibTableCreate before the settings form is created, then hands the user record to the
    ''' form. Show is modeless, so Mainshow returns as soon as the form appears.
    ''' </summary>
    Public Sub Mainshow(tusrR As userRecord)
        kibTableCreate() '테이블 체크로직 실행
        Dim nFrm As frmKIBsetting = New frmKIBsetting
        nFrm.cUsrR = tusrR
        nFrm.Show()
    End Sub
    ''' <summary>
    ''' Stops early if no computer name is given or no settings row exists for it; otherwise it
    ''' opens exactly one form for MainAD values 0 through 6.
    ''' </summary>
    Public Sub KioskShow(tUsrR As userRecord, myComName As String)

        ' In VB a Nothing string compares equal to "", so a missing name also stops here before
        ' any query runs.
        If myComName = "" Then
            Msg("저장된 컴퓨터가 없습니다. 설정 저장 후 열어주세요", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        '연결된 컴퓨터의 셋팅값 KS에 전달
        If KioskSet(myComName) = False Then
            ' Reached when KioskSet finds no row. KS is left as it was, and no form is opened.
            Msg("설정 저장 후 열어주세요", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If


        ' Cases 0, 1 and 5 use frmKIbMain0 with AD_ok set to 0, 1 or 2. Cases 2, 4 and 6 use
        ' frmKibMain2 with VideoAd set to 0, 1 or 2. Case 3 uses frmKibMain3.
        MainAD = KS.mainAdForm '화면 설정에따라 실행일 변경
        Select Case MainAD
            Case 0
                Dim nfrm As frmKIbMain0 = New frmKIbMain0
                nfrm.cUsrR = tUsrR

                '듀얼모니터 사용시 스크린 위치 초기화
                Dim sc() As Screen = Screen.AllScreens
                ' The form moves only when exactly two screens exist. It is placed at the top-left
                ' corner of the second entry in AllScreens; for example, a second screen whose
                ' Bounds.Left is 1920 puts the form at x = 1920. StartPosition must be Manual, or
                ' the form would ignore Left and Top.
                If sc.Length = 2 Then
                    nfrm.Left = sc(1).Bounds.Left
                    nfrm.Top = sc(1).Bounds.Top
                    nfrm.StartPosition = FormStartPosition.Manual
                End If

                nfrm.stringAnement = KS.anneMent
                nfrm.AnneSpeed = KS.anneSpeed
                nfrm.HospitalName = KS.hpName
                '-------- 바이트어레이 변환
                nfrm.pbHospitalLogo.Image = ImgLoad(Hex_To_Bytes(KS.hpLogo))
                nfrm.Count = KS.daegiTime
                nfrm.JinryoPhone = KS.mPhone
                nfrm.JinryoTime = KS.mTime
                nfrm.ADtime = KS.adChgTime
                nfrm.pboho = KS.patientNameProtect
                ' In case 0 no advertisement images, timer scale or web path are set, in line with
                ' AD_ok 0.
                nfrm.AD_ok = 0
                nfrm.PrintSet = KS.PrintSet
                nfrm.MCode = KS.MCode
                nfrm.Bonin = KS.Bonin
                nfrm.JinDetailPrt = KS.JinDetailPrt '상세진료내용 출력 0 : 미출력 , 1: 출력

                nfrm.Show()
                nfrm = Nothing
            Case 1
                Dim nFrm As frmKIbMain0 = New frmKIbMain0
                nFrm.cUsrR = tUsrR
                '듀얼모니터 사용시 스크린 위치 초기화
                Dim sc() As Screen = Screen.AllScreens
                If sc.Length = 2 Then
                    nFrm.Left = sc(1).Bounds.Left
                    nFrm.Top = sc(1).Bounds.Top
                    nFrm.StartPosition = FormStartPosition.Manual
                End If

                nFrm.stringAnement = KS.anneMent
                nFrm.AnneSpeed = KS.anneSpeed
                nFrm.HospitalName = KS.hpName

                '-------- 바이트어레이 변환
                nFrm.pbHospitalLogo.Image = ImgLoad(Hex_To_Bytes(KS.hpLogo))

                nFrm.Count = KS.daegiTime

                nFrm.JinryoPhone = KS.mPhone
                nFrm.JinryoTime = KS.mTime
                nFrm.ADtime = KS.adChgTime
                nFrm.pboho = KS.patientNameProtect

                nFrm.AD_ok = 1
                nFrm.PrintSet = KS.PrintSet
                ' Scales ADtime by 1000, so an ADtime of 5 gives 5000.
                nFrm.adTimeChg = nFrm.ADtime * 1000

                ' Case 1 loads the five full-size advertisement pictures (adAll). Cases 2 and 3
                ' load the half-size set (adHalf) instead.
                nFrm.pb_adimg01 = ImgLoad(Hex_To_Bytes(KS.adAllPic01))
                nFrm.pb_adimg02 = ImgLoad(Hex_To_Bytes(KS.adAllPic02))
                nFrm.pb_adimg03 = ImgLoad(Hex_To_Bytes(KS.adAllPic03))
                nFrm.pb_adimg04 = ImgLoad(Hex_To_Bytes(KS.adAllPic04))
                nFrm.pb_adimg05 = ImgLoad(Hex_To_Bytes(KS.adAllPic05))
                nFrm.MCode = KS.MCode
                nFrm.Bonin = KS.Bonin
                nFrm.JinDetailPrt = KS.JinDetailPrt '상세진료내용 출력 0 : 미출력 , 1: 출력

                nFrm.Show()
                nFrm = Nothing

            Case 2
                ' Cases 2, 4 and 6 all reuse frmKibMain2. They differ in VideoAd and in the fields
                ' set for it, and none of them sets the hospital logo.
                Dim nFrm As frmKibMain2 = New frmKibMain2
                nFrm.cUsrR = tUsrR

                '듀얼모니터 사용시 스크린 위치 초기화
                Dim sc() As Screen = Screen.AllScreens
                If sc.Length = 2 Then
                    nFrm.Left = sc(1).Bounds.Left
                    nFrm.Top = sc(1).Bounds.Top
                    nFrm.StartPosition = FormStartPosition.Manual
                End If

                nFrm.stringAnement = KS.anneMent
                nFrm.AnneSpeed = KS.anneSpeed
                nFrm.HospitalName = KS.hpName
                '-------- 바이트어레이 변환

                nFrm.Count = KS.daegiTime
                nFrm.JinryoPhone = KS.mPhone
                nFrm.JinryoTime = KS.mTime
                nFrm.ADtime = KS.adChgTime
                nFrm.pboho = KS.patientNameProtect

                nFrm.PrintSet = KS.PrintSet
                nFrm.VideoAd = 0

                ' Timer.Interval is in milliseconds, so ADtime acts as seconds here. For example,
                ' 5 gives 5000 ms between advertisement changes.
                nFrm.Timer_AdChg.Interval = nFrm.ADtime * 1000

                nFrm.pb_adimg01 = ImgLoad(Hex_To_Bytes(KS.adHalfPic01))
                nFrm.pb_adimg02 = ImgLoad(Hex_To_Bytes(KS.adHalfPic02))
                nFrm.pb_adimg03 = ImgLoad(Hex_To_Bytes(KS.adHalfPic03))
                nFrm.pb_adimg04 = ImgLoad(Hex_To_Bytes(KS.adHalfPic04))
                nFrm.pb_adimg05 = ImgLoad(Hex_To_Bytes(KS.adHalfPic05))
                nFrm.MCode = KS.MCode
                nFrm.Bonin = KS.Bonin
                nFrm.JinDetailPrt = KS.JinDetailPrt '상세진료내용 출력 0 : 미출력 , 1: 출력

                nFrm.Show()
                nFrm = Nothing


            Case 3

                ' frmKibMain3 takes the same half-size pictures as case 2, but switches them with
                ' its own Timer_Ad2Chg.
                Dim nFrm As frmKibMain3 = New frmKibMain3
                nFrm.cUsrR = tUsrR
                '듀얼모니터 사용시 스크린 위치 초기화
                Dim sc() As Screen = Screen.AllScreens
                If sc.Length = 2 Then
                    nFrm.Left = sc(1).Bounds.Left
                    nFrm.Top = sc(1).Bounds.Top
                    nFrm.StartPosition = FormStartPosition.Manual
                End If

                nFrm.stringAnement = KS.anneMent
                nFrm.AnneSpeed = KS.anneSpeed
                nFrm.HospitalName = KS.hpName
                '-------- 바이트어레이 변환

                nFrm.Count = KS.daegiTime
                nFrm.JinryoPhone = KS.mPhone
                nFrm.JinryoTime = KS.mTime
                nFrm.ADtime = KS.adChgTime
                nFrm.pboho = KS.patientNameProtect
                nFrm.PrintSet = KS.PrintSet
                nFrm.Timer_Ad2Chg.Interval = nFrm.ADtime * 1000
                nFrm.pb_adimg01 = ImgLoad(Hex_To_Bytes(KS.adHalfPic01))
                nFrm.pb_adimg02 = ImgLoad(Hex_To_Bytes(KS.adHalfPic02))
                nFrm.pb_adimg03 = ImgLoad(Hex_To_Bytes(KS.adHalfPic03))
                nFrm.pb_adimg04 = ImgLoad(Hex_To_Bytes(KS.adHalfPic04))
                nFrm.pb_adimg05 = ImgLoad(Hex_To_Bytes(KS.adHalfPic05))
                nFrm.MCode = KS.MCode
                nFrm.Bonin = KS.Bonin
                nFrm.JinDetailPrt = KS.JinDetailPrt '상세진료내용 출력 0 : 미출력 , 1: 출력

                nFrm.Show()
                nFrm = Nothing
            Case 4
                Dim nFrm As frmKibMain2 = New frmKibMain2
                nFrm.cUsrR = tUsrR
                '듀얼모니터 사용시 스크린 위치 초기화
                Dim sc() As Screen = Screen.AllScreens
                If sc.Length = 2 Then
                    nFrm.Left = sc(1).Bounds.Left
                    nFrm.Top = sc(1).Bounds.Top
                    nFrm.StartPosition = FormStartPosition.Manual
                End If
                nFrm.stringAnement = KS.anneMent
                nFrm.AnneSpeed = KS.anneSpeed
                nFrm.HospitalName = KS.hpName
                '-------- 바이트어레이 변환

                nFrm.Count = KS.daegiTime
                nFrm.JinryoPhone = KS.mPhone
                nFrm.JinryoTime = KS.mTime
                nFrm.ADtime = KS.adChgTime
                nFrm.pboho = KS.patientNameProtect
                nFrm.PrintSet = KS.PrintSet

                ' Case 4 passes the video path and sets the volume directly on the player's
                ' settings, rather than through a form property as case 6 does.
                nFrm.VideoPath = KS.VideoAddress
                nFrm.MCode = KS.MCode
                nFrm.Bonin = KS.Bonin
                nFrm.JinDetailPrt = KS.JinDetailPrt '상세진료내용 출력 0 : 미출력 , 1: 출력

                nFrm.VideoAd = 1
                nFrm.amp_ad.settings.volume = KS.VideoVol
                ' Moves the exit button to a fixed spot for the video layout. Case 6 does the same
                ' with btnExit3 at a slightly different height.
                nFrm.btnExit2.Location = New Point(1040, 12)
                nFrm.Show()
                nFrm = Nothing

            Case 5
                Dim nfrm As frmKIbMain0 = New frmKIbMain0
                nfrm.cUsrR = tUsrR


                '듀얼모니터 사용시 스크린 위치 초기화
                Dim sc() As Screen = Screen.AllScreens
                If sc.Length = 2 Then
                    nfrm.Left = sc(1).Bounds.Left
                    nfrm.Top = sc(1).Bounds.Top
                    nfrm.StartPosition = FormStartPosition.Manual
                End If

                nfrm.stringAnement = KS.anneMent
                nfrm.AnneSpeed = KS.anneSpeed
                nfrm.HospitalName = KS.hpName
                '-------- 바이트어레이 변환
                nfrm.pbHospitalLogo.Image = ImgLoad(Hex_To_Bytes(KS.hpLogo))
                nfrm.Count = KS.daegiTime
                nfrm.JinryoPhone = KS.mPhone
                nfrm.JinryoTime = KS.mTime
                nfrm.pboho = KS.patientNameProtect
                ' Case 5 shows a web page (WebPath) in place of pictures, so ADtime is not passed.
                nfrm.AD_ok = 2
                nfrm.WebPath = KS.WebPath
                nfrm.PrintSet = KS.PrintSet
                nfrm.MCode = KS.MCode
                nfrm.Bonin = KS.Bonin
                nfrm.JinDetailPrt = KS.JinDetailPrt '상세진료내용 출력 0 : 미출력 , 1: 출력
                nfrm.Show()
                nfrm = Nothing
            Case 6
                Dim nFrm As frmKibMain2 = New frmKibMain2
                nFrm.cUsrR = tUsrR
                '듀얼모니터 사용시 스크린 위치 초기화
                Dim sc() As Screen = Screen.AllScreens
                If sc.Length = 2 Then
                    nFrm.Left = sc(1).Bounds.Left
                    nFrm.Top = sc(1).Bounds.Top
                    nFrm.StartPosition = FormStartPosition.Manual
                End If
                nFrm.stringAnement = KS.anneMent
                nFrm.AnneSpeed = KS.anneSpeed
                nFrm.HospitalName = KS.hpName
                '-------- 바이트어레이 변환

                nFrm.Count = KS.daegiTime
                nFrm.JinryoPhone = KS.mPhone
                nFrm.JinryoTime = KS.mTime
                nFrm.ADtime = KS.adChgTime
                nFrm.pboho = KS.patientNameProtect
                nFrm.PrintSet = KS.PrintSet
                nFrm.MCode = KS.MCode
                nFrm.Bonin = KS.Bonin
                nFrm.JinDetailPrt = KS.JinDetailPrt '상세진료내용 출력 0 : 미출력 , 1: 출력
                nFrm.VideoVol = KS.VideoVol
                ' VideoAd 2 pairs a web path with the video volume; no video path or pictures are
                ' set.
                nFrm.VideoAd = 2
                nFrm.WebPath = KS.WebPath
                nFrm.btnExit3.Location = New Point(1040, 10)
                nFrm.Show()
                nFrm = Nothing
        End Select

    End Sub

    ''' <summary>
    ''' Reads the kioskQuarevik row for this computer into KS. It returns True only when a row
    ''' exists.
    ''' </summary>
    Private Function KioskSet(myComName As String) As Boolean
        ' Backslashes are doubled and single quotes are doubled before the name goes into the
        ' literal. For example, O'Neil becomes 'O''Neil', so the quote does not end the string
        ' early.
        Dim mySql As String = _
            String.Format(" SELECT * FROM kioskQuarevik WHERE kib_com = '{0}' ", myComName.Replace("\", "\\").Replace("'", "''"))
        ' Runs the query on the shared myCon connection, with WSREC.DBDir passed along.
        Dim dt As DataTable = My_SELECT(myCon, mySql, WSREC.DBDir)
        ' Only row 0 is read, so if several rows share one kib_com, the others are ignored.
        If dt.Rows.Count <> 0 Then
            With KS
                ' Item returns Object, and each value is converted implicitly on assignment. A
                ' column that holds DBNull would fail that conversion for a String field.
                .anneMent = dt.Rows(0).Item("kib_annement")
                .anneSpeed = dt.Rows(0).Item("kib_annespeed")
                .hpName = dt.Rows(0).Item("kib_hpname")
                '-------- 바이트어레이 변환
                .hpLogoByte = dt.Rows(0).Item("kib_hplogo")
                ' Both the raw bytes and the hex text are kept in KS; KioskShow reads only the hex
                ' text.
                .hpLogo = Bytes_To_Hex(.hpLogoByte)
                .mPhone = dt.Rows(0).Item("kib_phone")
                .mTime = dt.Rows(0).Item("kib_jtime")
                .daegiTime = dt.Rows(0).Item("kib_resettime")

                .patientNameProtect = dt.Rows(0).Item("kib_pnameboho")

                ' This value alone decides which form KioskShow opens and which of the fields
                ' below it uses.
                .mainAdForm = dt.Rows(0).Item("kib_mainad")
                .adChgTime = dt.Rows(0).Item("kib_adtime")

                .adAllPic01byte = dt.Rows(0).Item("kib_adall_img01")
                .adAllPic02byte = dt.Rows(0).Item("kib_adall_img02")
                .adAllPic03byte = dt.Rows(0).Item("kib_adall_img03")
                .adAllPic04byte = dt.Rows(0).Item("kib_adall_img04")
                .adAllPic05byte = dt.Rows(0).Item("kib_adall_img05")

                .adHalfPic01byte = dt.Rows(0).Item("kib_adhalf_img01")
                .adHalfPic02byte = dt.Rows(0).Item("kib_adhalf_img02")
                .adHalfPic03byte = dt.Rows(0).Item("kib_adhalf_img03")
                .adHalfPic04byte = dt.Rows(0).Item("kib_adhalf_img04")
                .adHalfPic05byte = dt.Rows(0).Item("kib_adhalf_img05")

                ' The hex versions are built after all ten byte fields are read. KioskShow passes
                ' these strings through Hex_To_Bytes before ImgLoad.
                .adAllPic01 = Bytes_To_Hex(.adAllPic01byte)
                .adAllPic02 = Bytes_To_Hex(.adAllPic02byte)
                .adAllPic03 = Bytes_To_Hex(.adAllPic03byte)
                .adAllPic04 = Bytes_To_Hex(.adAllPic04byte)
                .adAllPic05 = Bytes_To_Hex(.adAllPic05byte)

                .adHalfPic01 = Bytes_To_Hex(.adHalfPic01byte)
                .adHalfPic02 = Bytes_To_Hex(.adHalfPic02byte)
                .adHalfPic03 = Bytes_To_Hex(.adHalfPic03byte)
                .adHalfPic04 = Bytes_To_Hex(.adHalfPic04byte)
                .adHalfPic05 = Bytes_To_Hex(.adHalfPic05byte)

                .PrintSet = dt.Rows(0).Item("kib_printset")
                .MCode = dt.Rows(0).Item("kib_mcode")
                .VideoAddress = dt.Rows(0).Item("kib_videopath")
                .VideoVol = dt.Rows(0).Item("kib_videovol")
                .WebPath = dt.Rows(0).Item("kib_webpath")

                ' kib_etc2 holds three comma-separated 0/1 flags, mapped to a code from 1 to 4.
                ' For example, "0,1,1" gives Bonin "2", and "1,1,0" gives "4".
                Dim boninValue = dt.Rows(0).Item("kib_etc2")
                ' When kib_etc2 matches none of these four patterns, Bonin is empty, so no
                ' value from an earlier load is kept.
                If boninValue = "1,1,1" Then
                    .Bonin = "1"
                ElseIf boninValue = "0,1,1" Then
                    .Bonin = "2"
                ElseIf boninValue = "1,0,1" Then
                    .Bonin = "3"
                ElseIf boninValue = "1,1,0" Then
                    .Bonin = "4"
                Else
                    .Bonin = ""
                End If
                ' Appending "" turns a DBNull column into an empty string before Trim, so a
                ' missing kib_etc3 does not stop the load as it would for the fields assigned
                ' directly.
                .JinDetailPrt = Trim(dt.Rows(0).Item("kib_etc3") & "") '상세진료내용 출력 0 : 미출력 , 1: 출력

            End With
            ' True means every field KioskShow reads has just been set from this row.
            Return True
        Else
            Return False
        End If
    End Function
End Class
