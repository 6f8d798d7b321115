' Loads one stored kiosk configuration into a settings form, resets the form to defaults, and lets
' the user pick or remove the hospital logo and up to ten advertising images. kioskSetting copies
' the columns of each DataTable row into controls. It turns image blobs into pictures through a
' bytes-to-hex-to-bytes round trip and treats the string " NULL " as no image. The Exist flags are
' shared state: init clears them, and a pick handler sets one to True only after an image has
' loaded into its box. The shared ad click handler maps each button to a two-digit slot code, 01
' to 05 for full-screen slots and 06 to 10 for bottom slots, and passes that code on. Removing the
' logo writes to the database at once.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports cspVarSetup.VarSetup
Imports cspModCommon
Imports cspModCommon.modCommon


Partial Public Class frmKIBsetting
    Inherits Form

    ''' <summary>
    ''' Each row of DT overwrites the same controls, so with several rows the last one wins, and an
    ''' empty table leaves the form as it was. The row must carry every kib_ column read below,
    ''' because columns are looked up by name.
    ''' </summary>
    Private Sub kioskSetting(ByVal DT As DataTable)
        Dim Drow As DataRow
        For Each Drow In DT.Rows
            txtHpName.Text = Drow("kib_hpname") '병원이름
            '--------------------------------------------------------------------
            Dim bytesHpImage As Byte() = Drow("kib_hplogo")
            ' The string form is used only to test for the " NULL " marker, while the hex form is
            ' turned back into bytes for ImgLoad.
            Dim hpstring As String = modCommon.Blob_To_Str(bytesHpImage)
            Dim hplogo As String = modCommon.Bytes_To_Hex(bytesHpImage)

            ' A logo that reads as " NULL " falls back to the bundled hplogo1 resource, the same
            ' image init shows.
            If hpstring = " NULL " Then
                pb_HpLogo.Image = My.Resources.hplogo1
            Else
                pb_HpLogo.Image = modCommon.ImgLoad(modCommon.Hex_To_Bytes(hplogo))
            End If
            '-----------------------------------------------------------------------
            txtMphone.Text = Drow("kib_phone") '병원전화번호 
            txtMTime.Text = Drow("kib_jtime") '진료시간
            txtAnneMent.Text = Drow("kib_annement") '공지사항
            txtMCode.Text = Drow("kib_mcode") ''공단코드
            txtVideoAddress.Text = Drow("kib_videopath") '홍보영상
            cmbVideoVol.SelectedItem = Drow("kib_videovol") '홍보볼륨
            txtWebPath.Text = Drow("kib_webpath") '웹주소
            ' Stored speeds step by 10 from 10 to 50 and map onto the five labels in order; any
            ' other value leaves cmbAnneSpeed.Text unchanged.
            Select Case Drow("kib_annespeed")
                Case 10
                    cmbAnneSpeed.Text = "빠름"
                Case 20
                    cmbAnneSpeed.Text = "약간빠름"
                Case 30
                    cmbAnneSpeed.Text = "보통"
                Case 40
                    cmbAnneSpeed.Text = "약간느림"
                Case 50
                    cmbAnneSpeed.Text = "느림"
            End Select
            ' Only the value "0" selects rb_P01; anything else selects rb_P02.
            If Drow("kib_pnameboho") = "0" Then rb_P01.Checked = True Else rb_P02.Checked = True
            cmbDaegiTime.Text = Drow("kib_resettime") 'Reset 타임

            '
            '광고이미지 경로------------------------------------------------------------------------------------------------------
            '
            '-----------------------------------------------바이너리 파일 바이트형 + 문자열-----------------------------------
            '
            Dim bytesAdAll01 As Byte() = Drow("kib_adall_img01")
            ' Each of the ten ad columns gets the same two conversions as the logo: a string used
            ' to test for " NULL " and a hex string used to rebuild the image.
            Dim adall_path01 As String = modCommon.Blob_To_Str(bytesAdAll01)
            Dim adallpath01 As String = modCommon.Bytes_To_Hex(bytesAdAll01)
            '
            Dim bytesAdAll02 As Byte() = Drow("kib_adall_img02")
            Dim adall_path02 As String = modCommon.Blob_To_Str(bytesAdAll02)
            Dim adallpath02 As String = modCommon.Bytes_To_Hex(bytesAdAll02)
            '
            Dim bytesAdAll03 As Byte() = Drow("kib_adall_img03")
            Dim adall_path03 As String = modCommon.Blob_To_Str(bytesAdAll03)
            Dim adallpath03 As String = modCommon.Bytes_To_Hex(bytesAdAll03)
            '
            Dim bytesAdAll04 As Byte() = Drow("kib_adall_img04")
            Dim adall_path04 As String = modCommon.Blob_To_Str(bytesAdAll04)
            Dim adallpath04 As String = modCommon.Bytes_To_Hex(bytesAdAll04)
            '
            Dim bytesAdAll05 As Byte() = Drow("kib_adall_img05")
            Dim adall_path05 As String = modCommon.Blob_To_Str(bytesAdAll05)
            Dim adallpath05 As String = modCommon.Bytes_To_Hex(bytesAdAll05)
            '
            '------------------------------------------------------------------바이너리 파일 바이트형 + 문자열----------------------------------------------------------------------------
            '
            Dim bytesAdHalf01 As Byte() = Drow("kib_adhalf_img01")
            Dim adhalf_path01 As String = modCommon.Blob_To_Str(bytesAdHalf01)
            Dim adhalfpath01 As String = modCommon.Bytes_To_Hex(bytesAdHalf01)
            '
            Dim bytesAdHalf02 As Byte() = Drow("kib_adhalf_img02")
            Dim adhalf_path02 As String = modCommon.Blob_To_Str(bytesAdHalf02)
            Dim adhalfpath02 As String = modCommon.Bytes_To_Hex(bytesAdHalf02)
            '
            Dim bytesAdHalf03 As Byte() = Drow("kib_adhalf_img03")
            Dim adhalf_path03 As String = modCommon.Blob_To_Str(bytesAdHalf03)
            Dim adhalfpath03 As String = modCommon.Bytes_To_Hex(bytesAdHalf03)
            '
            Dim bytesAdHalf04 As Byte() = Drow("kib_adhalf_img04")
            Dim adhalf_path04 As String = modCommon.Blob_To_Str(bytesAdHalf04)
            Dim adhalfpath04 As String = modCommon.Bytes_To_Hex(bytesAdHalf04)
            '
            Dim bytesAdHalf05 As Byte() = Drow("kib_adhalf_img05")
            Dim adhalf_path05 As String = modCommon.Blob_To_Str(bytesAdHalf05)
            Dim adhalfpath05 As String = modCommon.Bytes_To_Hex(bytesAdHalf05)

            ''전체화면AD------------------------------------------------------------------------------------------------------------------------------------
            Dim AdAllimgPath As String() = {adall_path01, adall_path02, adall_path03, adall_path04, adall_path05}
            ' The path, hex and picture box arrays are index-aligned, so element i of each refers
            ' to the same slot. Reordering one array without the others would put images in the
            ' wrong boxes.
            Dim AdAllHexPath As String() = {adallpath01, adallpath02, adallpath03, adallpath04, adallpath05}
            Dim pb_AdAllimg As PictureBox() = {pb_all01, pb_all02, pb_all03, pb_all04, pb_all05}
            '하단AD----------------------------------------------------------------------------------------------------------------------------------------
            Dim AdHalfimgPath As String() = {adhalf_path01, adhalf_path02, adhalf_path03, adhalf_path04, adhalf_path05}
            Dim AdHalfHexPath As String() = {adhalfpath01, adhalfpath02, adhalfpath03, adhalfpath04, adhalfpath05}
            Dim pb_AdHalfimg As PictureBox() = {pb_half01, pb_half02, pb_half03, pb_half04, pb_half05}
            '메인화면광고셋팅-------------------------------------------------------------------------------------------------------------------------------
            Select Case Drow("kib_mainad")
                ' kib_mainad selects one of seven layout radios. Only values 1, 2 and 3 load the
                ' ad pictures; 0, 4, 5 and 6 leave the ten picture boxes as they were.
                Case 0
                    AdOption01Radio.Checked = True

                Case 1
                    AdOption02Radio.Checked = True
                    ' For each of the five slot pairs, a " NULL " marker empties the box and any
                    ' other value is decoded into an image. For example, if every ad column but
                    ' kib_adhalf_img02 reads " NULL ", only pb_half02 shows a picture and the
                    ' other nine boxes are set to Nothing.
                    For i As Integer = 0 To 4
                        If AdAllimgPath(i) = " NULL " Then
                            pb_AdAllimg(i).Image = Nothing
                        Else
                            pb_AdAllimg(i).Image = modCommon.ImgLoad(modCommon.Hex_To_Bytes(AdAllHexPath(i)))
                        End If
                        If AdHalfimgPath(i) = " NULL " Then
                            pb_AdHalfimg(i).Image = Nothing
                        Else
                            pb_AdHalfimg(i).Image = modCommon.ImgLoad(modCommon.Hex_To_Bytes(AdHalfHexPath(i)))
                        End If
                    Next
                Case 2
                    AdOption03Radio.Checked = True
                    ' Loads the pictures exactly as case 1 does; only the selected radio differs.
                    For i As Integer = 0 To 4
                        If AdAllimgPath(i) = " NULL " Then
                            pb_AdAllimg(i).Image = Nothing
                        Else
                            pb_AdAllimg(i).Image = modCommon.ImgLoad(modCommon.Hex_To_Bytes(AdAllHexPath(i)))
                        End If
                        If AdHalfimgPath(i) = " NULL " Then
                            pb_AdHalfimg(i).Image = Nothing
                        Else
                            pb_AdHalfimg(i).Image = modCommon.ImgLoad(modCommon.Hex_To_Bytes(AdHalfHexPath(i)))
                        End If
                    Next
                Case 3
                    AdOption04Radio.Checked = True
                    ' Same loading again, this time with AdOption04Radio selected.
                    For i As Integer = 0 To 4
                        If AdAllimgPath(i) = " NULL " Then
                            pb_AdAllimg(i).Image = Nothing
                        Else
                            pb_AdAllimg(i).Image = modCommon.ImgLoad(modCommon.Hex_To_Bytes(AdAllHexPath(i)))
                        End If
                        If AdHalfimgPath(i) = " NULL " Then
                            pb_AdHalfimg(i).Image = Nothing
                        Else
                            pb_AdHalfimg(i).Image = modCommon.ImgLoad(modCommon.Hex_To_Bytes(AdHalfHexPath(i)))
                        End If
                    Next
                Case 4
                    rb_AD05.Checked = True
                Case 5
                    rb_AD06.Checked = True
                Case 6
                    rb_AD07.Checked = True
            End Select

            '
            '------------------------------------------------------------------------------------------------------------------------------------
            '
            If Drow("kib_printset") = 0 Then chkPrint01.Checked = True Else chkPrint02.Checked = True
            cmbAdChgTime.Text = Drow("kib_adtime") '광고교체시간
            cmbPort.SelectedItem = Drow("kib_etc1") '포트번호
            If Drow("kib_etc2") <> "" Then
                ' kib_etc2 holds comma-separated flags for the three search checkboxes, where "1"
                ' checks a box and any other value clears it. For example, "1,0,1" checks
                ' chkSearch01 and chkSearch03 and clears chkSearch02. An empty field skips this
                ' block and keeps the current checks.
                Dim searchdisp() As String = Split(Drow("kib_etc2"), ",")
                If searchdisp(0) = "1" Then chkSearch01.Checked = True Else chkSearch01.Checked = False
                If searchdisp(1) = "1" Then chkSearch02.Checked = True Else chkSearch02.Checked = False
                If searchdisp(2) = "1" Then chkSearch03.Checked = True Else chkSearch03.Checked = False
            End If
            ' Appending "" turns the field into a string before Trim, so the box is checked only
            ' when the value trims to "1".
            If Trim(Drow("kib_etc3") & "") = "1" Then chkJinDetailPrint.Checked = True Else chkJinDetailPrint.Checked = False
            ' An empty kib_etc4 falls back to selecting "9600" as the baud rate.
            If Trim(Drow("kib_etc4") & "") <> "" Then cmbBaudrate.SelectedItem = Drow("kib_etc4") Else cmbBaudrate.SelectedItem = "9600"
        Next
    End Sub
    '
    Private Sub init()
        ' Puts every control back to its default: empty texts, the bundled logo, the third speed
        ' item, 60 for the wait time, 10 for the ad change time, 100 for video volume, the first
        ' baud item and the fourth port item.
        txtHpName.Text = ""
        txtHpLogo.Text = ""
        pb_HpLogo.Image = My.Resources.hplogo1
        txtMphone.Text = ""
        txtMTime.Text = ""
        txtAnneMent.Text = ""
        cmbAnneSpeed.SelectedIndex = 2
        rb_P01.Checked = True
        cmbDaegiTime.SelectedItem = 60
        AdOption01Radio.Checked = True
        '------------------------------------------------------------------------------------------------------------------------------------------------------------
        txtAdAll_path01.Text = ""
        txtAdAll_path02.Text = ""
        txtAdAll_path03.Text = ""
        txtAdAll_path04.Text = ""
        txtAdAll_path05.Text = ""
        '------------------------------------------------------------------------------------------------------------------------------------------------------------
        pb_all01.Image = Nothing
        pb_all02.Image = Nothing
        pb_all03.Image = Nothing
        pb_all04.Image = Nothing
        pb_all05.Image = Nothing
        '-------------------------------------------------------------------------------------------------------------------------------------------------------------
        txtAdHalf_path01.Text = ""
        txtAdHalf_path02.Text = ""
        txtAdHalf_path03.Text = ""
        txtAdHalf_path04.Text = ""
        txtAdHalf_path05.Text = ""
        '------------------------------------------------------------------------------------------------------------------------------------------------------------
        pb_half01.Image = Nothing
        pb_half02.Image = Nothing
        pb_half03.Image = Nothing
        pb_half04.Image = Nothing
        pb_half05.Image = Nothing
        chkPrint02.Checked = True
        cmbAdChgTime.SelectedItem = 10
        txtVideoAddress.Text = ""
        txtWebPath.Text = ""
        cmbVideoVol.SelectedItem = 100
        chkJinDetailPrint.Checked = False
        chkSearch01.Checked = False
        chkSearch02.Checked = False
        chkSearch03.Checked = False
        cmbBaudrate.SelectedIndex = 0
        txtMCode.Text = ""
        cmbPort.SelectedIndex = 3
        ' Clearing the Exist flags means no logo or ad image counts as newly picked until a pick
        ' handler loads one.
        LogoExist = False
        AdAllimgExist1 = False : AdAllimgExist2 = False : AdAllimgExist3 = False : AdAllimgExist4 = False : AdAllimgExist5 = False
        AdHalfimgExist1 = False : AdHalfimgExist2 = False : AdHalfimgExist3 = False : AdHalfimgExist4 = False : AdHalfimgExist5 = False
    End Sub
    '
    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit.Click
        Dim procs() As Process
        Dim Proc As Process
        ' Every running process named osk, the Windows on-screen keyboard, is killed before the
        ' application exits, so it does not stay on screen afterwards. Matching is by name only,
        ' so all such processes are ended.
        procs = Process.GetProcessesByName("osk")
        For Each Proc In procs
            Proc.Kill()
        Next
        Application.Exit()
    End Sub
    '
    Private Sub btnHpLogo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHpLogo.Click
        Dim fd As OpenFileDialog = New OpenFileDialog
        fd.Filter = "PNG|*.png|JPG|*.jpg|BMP|*.bmp"
        ' The dialog result is ignored. On cancel FileName is empty, FromFile fails inside the
        ' Try, the previous image stays in the box and the logo is not marked as new.
        fd.ShowDialog()
        ' The path box takes fd.FileName even when the dialog is cancelled, so it is emptied in
        ' that case.
        txtHpLogo.Text = fd.FileName
        Try
            pb_HpLogo.Image = System.Drawing.Image.FromFile(fd.FileName)
            LogoExist = True
        Catch ex As Exception

        End Try
        ' img.bit receives whatever the box now holds: the new image if loading worked, otherwise
        ' the image that was already there.
        img.bit = pb_HpLogo.Image

    End Sub
    '
    Private Sub btnHpLogoDel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHpLogoDel.Click

        ' Clears the logo on screen and also in the stored row right away, without waiting for any
        ' later save step.
        pb_HpLogo.Image = Nothing
        txtHpLogo.Text = ""
        LogoExist = False
        Dim sSql As String
        ' KioskCom is escaped with MySqlHelper.EscapeString before it goes inside the quotes, and
        ' appending "" turns a Nothing value into an empty string. The UPDATE sets kib_hplogo to
        ' null on every row whose kib_com matches.
        sSql = String.Format(" UPDATE kioskQuarevik SET kib_hplogo = null 
                 WHERE kib_com = '{0}' ", MySqlHelper.EscapeString(KioskCom & ""))

        ' The statement runs through My_EXECUTE with the shared myCon connection and WSREC.DBDir,
        ' the same helpers the rest of the form relies on for database access.
        modCommon.My_EXECUTE(modCommon.myCon, sSql, modCommon.WSREC.DBDir)
    End Sub
    '
    Private Sub btnADA01_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnADA01.Click, btnADA02.Click, btnADA03.Click, btnADA04.Click, btnADA05.Click, btnADH01.Click,
    btnADH02.Click, btnADH03.Click, btnADH04.Click, btnADH05.Click, btnADAdel01.Click, btnADAdel02.Click, btnADAdel03.Click, btnADAdel04.Click, btnADAdel05.Click,
    btnADHdel01.Click, btnADHdel02.Click, btnADHdel03.Click, btnADHdel04.Click, btnADHdel05.Click
        ' Twenty buttons share this handler and are told apart by the sender's Name. Pick buttons
        ' go to btnADClickActive and delete buttons go to btnADDelClickActive with the same slot
        ' code. For example, btnADH03 and btnADHdel03 both pass "08", the third bottom slot.
        Select Case sender.name
            Case btnADA01.Name
                btnADClickActive("01")
            Case btnADA02.Name
                btnADClickActive("02")
            Case btnADA03.Name
                btnADClickActive("03")
            Case btnADA04.Name
                btnADClickActive("04")
            Case btnADA05.Name
                btnADClickActive("05")
            Case btnADH01.Name
                btnADClickActive("06")
            Case btnADH02.Name
                btnADClickActive("07")
            Case btnADH03.Name
                btnADClickActive("08")
            Case btnADH04.Name
                btnADClickActive("09")
            Case btnADH05.Name
                btnADClickActive("10")
            Case btnADAdel01.Name
                btnADDelClickActive("01")
            Case btnADAdel02.Name
                btnADDelClickActive("02")
            Case btnADAdel03.Name
                btnADDelClickActive("03")
            Case btnADAdel04.Name
                btnADDelClickActive("04")
            Case btnADAdel05.Name
                btnADDelClickActive("05")
            Case btnADHdel01.Name
                btnADDelClickActive("06")
            Case btnADHdel02.Name
                btnADDelClickActive("07")
            Case btnADHdel03.Name
                btnADDelClickActive("08")
            Case btnADHdel04.Name
                btnADDelClickActive("09")
            Case btnADHdel05.Name
                btnADDelClickActive("10")
        End Select

    End Sub

    ''' <summary>
    ''' Lets the user choose a PNG, JPG or BMP file for one ad slot, selected by the two-digit code
    ''' from the shared click handler, and shows the chosen image.
    ''' </summary>
    Private Sub btnADClickActive(ByVal gubun As String)
        Dim fd As OpenFileDialog = New OpenFileDialog
        fd.Filter = "PNG|*.png|JPG|*.jpg|BMP|*.bmp"

        fd.ShowDialog()
        ' A cancelled dialog leaves FileName empty, so the method returns before any box, path or
        ' flag changes.
        If fd.FileName = "" Then Exit Sub
        ' Codes 01 to 05 fill txtAdAll_path and pb_all slots 1 to 5, and codes 06 to 10 fill
        ' txtAdHalf_path and pb_half slots 1 to 5. Each case records the path, loads the file into
        ' the box, leaves img.bit on that image and sets the slot's Exist flag to True. An
        ' unmatched code changes nothing after the dialog closes.
        Select Case gubun
            Case "01"
                txtAdAll_path01.Text = fd.FileName
                pb_all01.Image = System.Drawing.Image.FromFile(fd.FileName)
                img.bit = pb_all01.Image
                AdAllimgExist1 = True
            Case "02"
                txtAdAll_path02.Text = fd.FileName
                pb_all02.Image = System.Drawing.Image.FromFile(fd.FileName)
                img.bit = pb_all02.Image
                AdAllimgExist2 = True
            Case "03"
                txtAdAll_path03.Text = fd.FileName
                pb_all03.Image = System.Drawing.Image.FromFile(fd.FileName)
                img.bit = pb_all03.Image
                AdAllimgExist3 = True
            Case "04"
                txtAdAll_path04.Text = fd.FileName
                pb_all04.Image = System.Drawing.Image.FromFile(fd.FileName)
                img.bit = pb_all04.Image
                AdAllimgExist4 = True
            Case "05"
                txtAdAll_path05.Text = fd.FileName
                pb_all05.Image = System.Drawing.Image.FromFile(fd.FileName)
                img.bit = pb_all05.Image
                AdAllimgExist5 = True
            Case "06"
                txtAdHalf_path01.Text = fd.FileName
                pb_half01.Image = System.Drawing.Image.FromFile(fd.FileName)
                img.bit = pb_half01.Image
                AdHalfimgExist1 = True
            Case "07"
                txtAdHalf_path02.Text = fd.FileName
                pb_half02.Image = System.Drawing.Image.FromFile(fd.FileName)
                img.bit = pb_half02.Image
                AdHalfimgExist2 = True
            Case "08"
                txtAdHalf_path03.Text = fd.FileName
                pb_half03.Image = System.Drawing.Image.FromFile(fd.FileName)
                img.bit = pb_half03.Image
                AdHalfimgExist3 = True
            Case "09"
                txtAdHalf_path04.Text = fd.FileName
                pb_half04.Image = System.Drawing.Image.FromFile(fd.FileName)
                img.bit = pb_half04.Image
                AdHalfimgExist4 = True
            Case "10"
                txtAdHalf_path05.Text = fd.FileName
                pb_half05.Image = System.Drawing.Image.FromFile(fd.FileName)
                img.bit = pb_half05.Image
                AdHalfimgExist5 = True
        End Select

    End Sub

End Class
