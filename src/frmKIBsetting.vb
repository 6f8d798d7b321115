' Edits the kiosk settings stored in the MySQL table kioskQuarevik, where rows are looked up by
' kib_com. Load first runs EnvironmentSetting, which creates the table and fills the option lists.
' It then lists the computer names and preselects this machine's name when a saved row exists for
' it. Choosing a kiosk runs init and then KioskSearch, which passes the matching row to
' kioskSetting. btnSave_Click checks the controls and maps them to codes in a KioskQuarevikSet. It
' merges the logo and ten advertising images with the stored row, guided by the form-level
' LogoExist and AdAllimgExist/AdHalfimgExist flags, which it reads and then clears, and writes
' everything with one REPLACE INTO.
Imports cspCalculateStructure.clsCalculateStructure
Imports System.Net.Mail
Imports cspModCommon.modCommon
Imports System.IO
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmKIBsetting
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When this option is checked at save time, after the web-path check may have switched it,
    ''' mainAdForm becomes 6.
    ''' </summary>
    Friend WithEvents rb_AD07 As System.Windows.Forms.RadioButton
    Friend WithEvents lblYoutube As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Filled in EnvironmentSetting with USB and COM1 to COM7; the selected item is saved unchanged
    ''' into kib_etc1.
    ''' </summary>
    Friend WithEvents cmbPort As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    ''' <summary>
    ''' btnSave_Click combines the three chkSearch boxes into a comma-separated flag string, such as
    ''' "1,0,1", stored in kib_etc2; at least two must be checked for a save to go ahead.
    ''' </summary>
    Friend WithEvents chkSearch03 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkSearch02 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkSearch01 As DevComponents.DotNetBar.Controls.CheckBoxX
    ''' <summary>
    ''' Saved as the text "1" or "0" in kib_etc3.
    ''' </summary>
    Friend WithEvents chkJinDetailPrint As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents btnCardCancel As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' The selected rate from EnvironmentSetting is saved in kib_etc4.
    ''' </summary>
    Friend WithEvents cmbBaudrate As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX

    ''' <summary>
    ''' Called from the Load handler before any database read on the form. Only cmbVideoVol is
    ''' cleared before filling, so a second call would append duplicate items to every other list.
    ''' </summary>
    Public Sub EnvironmentSetting()
        ' Ensures the kioskQuarevik table exists before any query on this form.
        Call modkioskQuarevik.kibTableCreate()

        ' The labels are added in the order btnSave_Click maps to anneSpeed 50, 40, 30, 20 and 10;
        ' index 2 preselects the middle label, which is saved as 30.
        cmbAnneSpeed.Items.Add("느림")
        cmbAnneSpeed.Items.Add("약간느림")
        cmbAnneSpeed.Items.Add("보통")
        cmbAnneSpeed.Items.Add("약간빠름")
        cmbAnneSpeed.Items.Add("빠름")
        cmbAnneSpeed.SelectedIndex = 2

        ' Items are boxed Integers, so SelectedItem = 10 below finds the matching item by value;
        ' the save later reads the shown text, e.g. "10".
        For index = 1 To 60 Step 1
            cmbAdChgTime.Items.Add(index)
        Next
        cmbAdChgTime.SelectedItem = 10

        ' Adds 50, 60, 70, 80 and 90; 60 is the default, and the text is saved to kib_resettime.
        For index = 50 To 90 Step 10
            cmbDaegiTime.Items.Add(index)
        Next
        cmbDaegiTime.SelectedItem = 60

        ' Input is limited to six masked characters; an empty value is replaced by a fixed default
        ' code at save time.
        txtMCode.MaxLength = 6
        txtMCode.PasswordChar = "*"

        cmbVideoVol.Items.Clear()

        ' Steps of 25 give 0, 25, 50, 75 and 100, with 50 preselected.
        For index = 0 To 100 Step 25
            cmbVideoVol.Items.Add(index)
        Next
        cmbVideoVol.SelectedItem = 50

        cmbPort.Items.Add("USB")
        cmbPort.Items.Add("COM1")
        cmbPort.Items.Add("COM2")
        cmbPort.Items.Add("COM3")
        cmbPort.Items.Add("COM4")
        cmbPort.Items.Add("COM5")
        cmbPort.Items.Add("COM6")
        cmbPort.Items.Add("COM7")
        ' Index 3 preselects COM3; index 0 would be USB.
        cmbPort.SelectedIndex = 3

        cmbBaudrate.Items.Add("9600")
        cmbBaudrate.Items.Add("19200")
        cmbBaudrate.Items.Add("38400")
        cmbBaudrate.Items.Add("115200")
        ' Index 0 preselects 9600.
        cmbBaudrate.SelectedIndex = 0

    End Sub


    ''' <summary>
    ''' Fills the kiosk list with every computer_name, sorted ascending. It then preselects this
    ''' machine's name only when kioskCOMLoad finds a saved row for it; that selection raises
    ''' SelectedIndexChanged, which loads the stored settings.
    ''' </summary>
    Private Sub frmKIBsetting_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        Dim strSql As String
        Dim SelectDt As DataTable
        Dim ComputerName() As String = Nothing
        Dim num As Integer
        Dim PC_Name As String = ""

        ' Must run first, because it creates kioskQuarevik, which kioskCOMLoad queries below.
        Call EnvironmentSetting()

        PC_Name = My.Computer.Name

        cmbKiosk.Items.Clear()

        strSql = " SELECT computer_name FROM computer "
        strSql = strSql & " ORDER BY computer_name ASC "

        SelectDt = My_SELECT(myCon, strSql, WSREC.DBDir)

        If SelectDt.Rows.Count <> 0 Then

            ReDim ComputerName(SelectDt.Rows.Count - 1)

            For Each ROWS As DataRow In SelectDt.Rows

                ' Concatenating with "" turns a DBNull name into an empty string before trimming.
                ' kioskCOMLoad's result must equal one of these trimmed strings for the
                ' preselection to take effect.
                cmbKiosk.Items.Add(Trim(ROWS("computer_name") & ""))
                ComputerName(num) = ROWS("computer_name")
                num += 1
            Next

            ' When kioskCOMLoad returns Nothing, no item is selected and no settings load until
            ' the user picks a kiosk.
            cmbKiosk.SelectedItem = kioskCOMLoad(PC_Name)

        End If

    End Sub


    ''' <summary>
    ''' Checks the controls in order and stops with a message at the first failure: no kiosk, an
    ''' empty web path, no advertising image for the chosen layout, or fewer than two identity
    ''' checks. Nothing is written unless every check passes; only then are the stored images read,
    ''' merged with new ones and written back.
    ''' </summary>
    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click

        Dim KIBstr As KioskQuarevikSet = Nothing

        Dim strSQL As String
        Dim selectDt As DataTable

        KIBstr.kioskCom = cmbKiosk.SelectedItem
        If KIBstr.kioskCom Is Nothing Then
            Call Msg("설정 키오스크를 선택한 후 저장해 주세요!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        KIBstr.hpName = txtHpName.Text
        KIBstr.mPhone = txtMphone.Text
        KIBstr.mTime = txtMTime.Text
        KIBstr.anneMent = txtAnneMent.Text

        ' An empty entry falls back to a fixed code instead of being stored empty.
        If txtMCode.Text = "" Then
            KIBstr.MCode = "1234"
        Else
            KIBstr.MCode = txtMCode.Text
        End If

        KIBstr.VideoAddress = SqlStrMore(txtVideoAddress.Text, 0)
        KIBstr.VideoVol = cmbVideoVol.SelectedItem

        If rb_AD06.Checked Then
            If txtWebPath.Text = "" Then
                Call Msg("경로를 입력한 후 저장해 주세요!!", MessageBoxButtons.OK, 1, "")
                Exit Sub
            Else
                If Trim(Strings.Left(txtWebPath.Text, 23)) = "https://www.youtube.com" Then
                    rb_AD07.Checked = True
                End If
            End If
        ElseIf rb_AD07.Checked Then
            If txtWebPath.Text = "" Then
                Call Msg("경로를 입력한 후 저장해 주세요!!", MessageBoxButtons.OK, 1, "")
                Exit Sub
            Else
                If Trim(Strings.Left(txtWebPath.Text, 23)) = "https://www.youtube.com" Then
                Else
                    rb_AD06.Checked = True
                End If
            End If
        End If

        KIBstr.WebPath = txtWebPath.Text

        ' Later items give smaller values, from 50 for the first to 10 for the last; with no item
        ' selected, anneSpeed keeps its default value.
        Select Case cmbAnneSpeed.SelectedItem

            Case "느림"
                KIBstr.anneSpeed = 50
            Case "약간느림"
                KIBstr.anneSpeed = 40
            Case "보통"
                KIBstr.anneSpeed = 30
            Case "약간빠름"
                KIBstr.anneSpeed = 20
            Case "빠름"
                KIBstr.anneSpeed = 10
        End Select

        ' Stored as 0 when rb_P01 is checked and 1 otherwise.
        If rb_P01.Checked Then
            KIBstr.patientNameProtect = 0
        Else
            KIBstr.patientNameProtect = 1
        End If

        KIBstr.daegiTime = cmbDaegiTime.Text
        ' The layout code, 0 to 6, comes from the first checked option in this chain; if none is
        ' checked, mainAdForm keeps its default. Code 1 needs the full-size boxes and codes 2 and
        ' 3 the half-size boxes. Convert.ToString returns "" for a box with no Image, so the save
        ' stops only when all five boxes of that set are empty.
        If AdOption01Radio.Checked Then
            KIBstr.mainAdForm = 0
        Else
            If AdOption02Radio.Checked Then
                KIBstr.mainAdForm = 1
                If Convert.ToString(pb_all01.Image) = "" And Convert.ToString(pb_all02.Image) = "" And
                   Convert.ToString(pb_all03.Image) = "" And Convert.ToString(pb_all04.Image) = "" And
                   Convert.ToString(pb_all05.Image) = "" Then
                    Call Msg("광고이미지가 없습니다. 광고이미지 경로를 설정한 후 저장해 주세요.", MessageBoxButtons.OK, 1, "")
                    Exit Sub
                End If
            Else
                If AdOption03Radio.Checked Then
                    KIBstr.mainAdForm = 2
                    If Convert.ToString(pb_half01.Image) = "" And Convert.ToString(pb_half02.Image) = "" And
                       Convert.ToString(pb_half03.Image) = "" And Convert.ToString(pb_half04.Image) = "" And
                       Convert.ToString(pb_half05.Image) = "" Then
                        Call Msg("광고이미지가 없습니다. 광고이미지 경로를 설정한 후 저장해 주세요.", MessageBoxButtons.OK, 1, "")
                        Exit Sub
                    End If
                Else
                    If AdOption04Radio.Checked Then
                        KIBstr.mainAdForm = 3
                        If Convert.ToString(pb_half01.Image) = "" And Convert.ToString(pb_half02.Image) = "" And
                           Convert.ToString(pb_half03.Image) = "" And Convert.ToString(pb_half04.Image) = "" And
                           Convert.ToString(pb_half05.Image) = "" Then
                            Call Msg("광고이미지가 없습니다. 광고이미지 경로를 설정한 후 저장해 주세요.", MessageBoxButtons.OK, 1, "")
                            Exit Sub
                        End If
                    Else
                        If rb_AD05.Checked Then
                            KIBstr.mainAdForm = 4
                        Else
                            If rb_AD06.Checked Then
                                KIBstr.mainAdForm = 5
                            Else
                                If rb_AD07.Checked Then
                                    KIBstr.mainAdForm = 6
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

        KIBstr.adChgTime = cmbAdChgTime.Text

        If chkPrint02.Checked Then
            KIBstr.PrintSet = 1
        Else
            KIBstr.PrintSet = 0
        End If

        KIBstr.YongsuPort = cmbPort.SelectedItem

        ' Each position is 1 or 0 for chkSearch01, 02 and 03, and only two or three checks are
        ' accepted. E.g. 01 off with 02 and 03 on gives "0,1,1"; one or no check shows a message
        ' and aborts.
        If chkSearch01.Checked = True And chkSearch02.Checked = True And chkSearch03.Checked = True Then
            KIBstr.Bonin = "1,1,1"
        ElseIf chkSearch01.Checked = False And chkSearch02.Checked = True And chkSearch03.Checked = True Then
            KIBstr.Bonin = "0,1,1"
        ElseIf chkSearch01.Checked = True And chkSearch02.Checked = False And chkSearch03.Checked = True Then
            KIBstr.Bonin = "1,0,1"
        ElseIf chkSearch01.Checked = True And chkSearch02.Checked = True And chkSearch03.Checked = False Then
            KIBstr.Bonin = "1,1,0"
        Else
            Call Msg("본인확인방법은 2개 이상 선택이 되어야 합니다!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        If chkJinDetailPrint.Checked Then
            KIBstr.JinDetailPrt = "1"
        Else
            KIBstr.JinDetailPrt = "0"
        End If

        KIBstr.BaudRate = cmbBaudrate.SelectedItem

        ' Reads the stored logo and ten image blobs for this kiosk, so slots not replaced in this
        ' session are written back unchanged by the REPLACE below.
        strSQL = String.Format(" SELECT kib_hplogo, kib_adall_img01, kib_adall_img02, kib_adall_img03, kib_adall_img04, kib_adall_img05, 
                     kib_adhalf_img01, kib_adhalf_img02, kib_adhalf_img03, kib_adhalf_img04, kib_adhalf_img05 
                     FROM kioskQuarevik 
                     WHERE kib_com = '{0}' ", MySqlHelper.EscapeString(KIBstr.kioskCom))
        selectDt = My_SELECT(myCon, strSQL, WSREC.DBDir)

        ' These arrays are filled with copies of the flags, byte arrays and strings. The loops
        ' below change only the array elements, and the INSERT reads AdAllPic and adHalfPic, not
        ' the KIBstr fields. The form's own flags are reset once the row is written.
        Dim AdAllimgExist() As Boolean = {AdAllimgExist1, AdAllimgExist2, AdAllimgExist3, AdAllimgExist4, AdAllimgExist5}
        Dim AdAllPicByte()() As Byte = {KIBstr.adAllPic01byte, KIBstr.adAllPic02byte, KIBstr.adAllPic03byte, KIBstr.adAllPic04byte, KIBstr.adAllPic05byte}

        Dim AdAllPic() As String = {KIBstr.adAllPic01, KIBstr.adAllPic02, KIBstr.adAllPic03, KIBstr.adAllPic04, KIBstr.adAllPic05}

        Dim AdAllBmp(4) As Bitmap
        Dim PB_ADall() As PictureBox = {pb_all01, pb_all02, pb_all03, pb_all04, pb_all05}

        Dim AdHalfimgExist() As Boolean = {AdHalfimgExist1, AdHalfimgExist2, AdHalfimgExist3, AdHalfimgExist4, AdHalfimgExist5}
        Dim adHalfPicByte()() As Byte = {KIBstr.adHalfPic01byte, KIBstr.adHalfPic02byte, KIBstr.adHalfPic03byte, KIBstr.adHalfPic04byte, KIBstr.adHalfPic05byte}

        Dim adHalfPic() As String = {KIBstr.adHalfPic01, KIBstr.adHalfPic02, KIBstr.adHalfPic03, KIBstr.adHalfPic04, KIBstr.adHalfPic05}

        Dim AdHalfBmp(4) As Bitmap
        Dim PB_ADhalf() As PictureBox = {pb_half01, pb_half02, pb_half03, pb_half04, pb_half05}

        ' With a stored row and LogoExist False, the stored logo is kept, or the built-in hplogo1
        ' resource is PNG-encoded when Blob_To_Str gives " NULL ". With LogoExist True, the user
        ' is asked: Yes encodes pb_HpLogo's image, No keeps the stored logo.
        If selectDt.Rows.Count <> 0 Then

            If LogoExist = False Then
                KIBstr.hpLogoByte = selectDt.Rows(0)("kib_hplogo")
                KIBstr.hpLogo = Blob_To_Str(KIBstr.hpLogoByte)
                If KIBstr.hpLogo = " NULL " Then
                    Dim bmpHp As Bitmap = New Bitmap(My.Resources.hplogo1)
                    KIBstr.hpLogoByte = ImageToBytes(bmpHp, Imaging.ImageFormat.Png)
                    KIBstr.hpLogo = Blob_To_Str(KIBstr.hpLogoByte)
                    LogoExist = False
                End If
            Else
                If Msg("병원 로고이미지를 변경하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = Windows.Forms.DialogResult.Yes Then
                    Dim bmpHp As Bitmap = New Bitmap(pb_HpLogo.Image)
                    KIBstr.hpLogoByte = ImageToBytes(bmpHp, Imaging.ImageFormat.Png)
                    KIBstr.hpLogo = Blob_To_Str(KIBstr.hpLogoByte)
                    LogoExist = False
                Else
                    KIBstr.hpLogoByte = selectDt.Rows(0)("kib_hplogo")
                    KIBstr.hpLogo = Blob_To_Str(KIBstr.hpLogoByte)
                End If
            End If

            ' For index 3, the columns read are "kib_adall_img03" and "kib_adhalf_img03". An
            ' unflagged slot keeps its stored blob, with " NULL " turned into '' (an empty SQL
            ' string literal). A flagged slot re-encodes its picture box image as PNG.
            For index = 1 To 5
                If AdAllimgExist(index - 1) = False Then
                    AdAllPicByte(index - 1) = selectDt.Rows(0)("kib_adall_img0" & index)
                    AdAllPic(index - 1) = Blob_To_Str(AdAllPicByte(index - 1))
                    If AdAllPic(index - 1) = " NULL " Then
                        AdAllPic(index - 1) = "''"
                    End If
                Else
                    AdAllBmp(index - 1) = New Bitmap(PB_ADall(index - 1).Image)
                    AdAllPicByte(index - 1) = ImageToBytes(AdAllBmp(index - 1), Imaging.ImageFormat.Png)
                    AdAllPic(index - 1) = Blob_To_Str(AdAllPicByte(index - 1))
                    AdAllimgExist(index - 1) = False
                End If

                If AdHalfimgExist(index - 1) = False Then
                    adHalfPicByte(index - 1) = selectDt.Rows(0)("kib_adhalf_img0" & index)
                    adHalfPic(index - 1) = Blob_To_Str(adHalfPicByte(index - 1))
                    If adHalfPic(index - 1) = " NULL " Then
                        adHalfPic(index - 1) = "''"
                    End If
                Else
                    AdHalfBmp(index - 1) = New Bitmap(PB_ADhalf(index - 1).Image)
                    adHalfPicByte(index - 1) = ImageToBytes(AdHalfBmp(index - 1), Imaging.ImageFormat.Png)
                    adHalfPic(index - 1) = Blob_To_Str(adHalfPicByte(index - 1))
                    AdHalfimgExist(index - 1) = False
                End If

            Next

        Else
            ' With no stored row, the logo comes from pb_HpLogo when LogoExist is True and
            ' otherwise from the hplogo1 resource. Each image slot is encoded from its picture box
            ' only when flagged; otherwise it is written as ''.
            If LogoExist = True Then
                Dim bmpHp As Bitmap = New Bitmap(pb_HpLogo.Image)
                KIBstr.hpLogoByte = ImageToBytes(bmpHp, Imaging.ImageFormat.Png)
                KIBstr.hpLogo = Blob_To_Str(KIBstr.hpLogoByte)
                LogoExist = False
            Else
                Dim bmpHp As Bitmap = New Bitmap(My.Resources.hplogo1)
                KIBstr.hpLogoByte = ImageToBytes(bmpHp, Imaging.ImageFormat.Png)
                KIBstr.hpLogo = Blob_To_Str(KIBstr.hpLogoByte)
            End If

            For index = 1 To 5

                If AdAllimgExist(index - 1) = True Then
                    AdAllBmp(index - 1) = New Bitmap(PB_ADall(index - 1).Image)
                    AdAllPicByte(index - 1) = ImageToBytes(AdAllBmp(index - 1), Imaging.ImageFormat.Png)
                    AdAllPic(index - 1) = Blob_To_Str(AdAllPicByte(index - 1))
                    AdAllimgExist(index - 1) = False
                Else
                    AdAllPic(index - 1) = "''"
                End If

                If AdHalfimgExist(index - 1) = True Then
                    AdHalfBmp(index - 1) = New Bitmap(PB_ADhalf(index - 1).Image)
                    adHalfPicByte(index - 1) = ImageToBytes(AdHalfBmp(index - 1), Imaging.ImageFormat.Png)
                    adHalfPic(index - 1) = Blob_To_Str(adHalfPicByte(index - 1))
                    AdHalfimgExist(index - 1) = False
                Else
                    adHalfPic(index - 1) = "''"
                End If

            Next

        End If

        ' Placeholders 2 and 11 to 21 are unquoted, so the logo and image strings, such as "''",
        ' go into the statement as finished SQL literals, and PrintSet goes in as a bare number.
        ' mTime goes to kib_jtime, daegiTime to kib_resettime and adChgTime to kib_adtime; port,
        ' identity flags, detail print and baud rate go to kib_etc1 to kib_etc4. kib_etc5 is
        ' always empty. REPLACE INTO removes any row that collides on a primary or unique key
        ' before it inserts.
        strSQL = String.Format(" REPLACE INTO kioskQuarevik(
                     kib_com, kib_hpname, kib_hplogo, kib_phone, kib_jtime, kib_annement, kib_annespeed, kib_pnameboho, 
                     kib_resettime, kib_mainad, kib_adtime, kib_adall_img01, kib_adall_img02, kib_adall_img03, kib_adall_img04, kib_adall_img05, 
                     kib_adhalf_img01, kib_adhalf_img02, kib_adhalf_img03, kib_adhalf_img04, kib_adhalf_img05, kib_printset,
                     kib_mcode, kib_videopath, kib_videovol, kib_webpath,
                     kib_etc1, kib_etc2, kib_etc3, kib_etc4, kib_etc5) VALUES ( 
                     '{0}', '{1}', {2}, '{3}', '{4}', '{5}', '{6}', '{7}',
                     '{8}', '{9}', '{10}', {11}, {12}, {13}, {14}, {15},
                     {16}, {17}, {18}, {19}, {20}, {21}, '{22}', '{23}', '{24}', '{25}',
                     '{26}', '{27}', '{28}', '{29}', '' ) ",
                        MySqlHelper.EscapeString(KIBstr.kioskCom), MySqlHelper.EscapeString(KIBstr.hpName), KIBstr.hpLogo, MySqlHelper.EscapeString(KIBstr.mPhone), MySqlHelper.EscapeString(KIBstr.mTime), MySqlHelper.EscapeString(KIBstr.anneMent), KIBstr.anneSpeed, KIBstr.patientNameProtect,
                        MySqlHelper.EscapeString(Convert.ToString(KIBstr.daegiTime)), KIBstr.mainAdForm, MySqlHelper.EscapeString(Convert.ToString(KIBstr.adChgTime)), AdAllPic(0), AdAllPic(1), AdAllPic(2), AdAllPic(3), AdAllPic(4),
                        adHalfPic(0), adHalfPic(1), adHalfPic(2), adHalfPic(3), adHalfPic(4), KIBstr.PrintSet, MySqlHelper.EscapeString(KIBstr.MCode), KIBstr.VideoAddress, KIBstr.VideoVol, MySqlHelper.EscapeString(KIBstr.WebPath),
                        MySqlHelper.EscapeString(Convert.ToString(KIBstr.YongsuPort)), MySqlHelper.EscapeString(Convert.ToString(KIBstr.Bonin)), MySqlHelper.EscapeString(Convert.ToString(KIBstr.JinDetailPrt)), MySqlHelper.EscapeString(Convert.ToString(KIBstr.BaudRate)))

        My_EXECUTE(myCon, strSQL, WSREC.DBDir)
        ' The local array copies were already cleared in the loops, but the form fields must also
        ' be reset so the next save reuses the stored blobs instead of re-encoding the picture
        ' boxes.
        AdAllimgExist1 = False : AdAllimgExist2 = False : AdAllimgExist3 = False : AdAllimgExist4 = False : AdAllimgExist5 = False
        AdHalfimgExist1 = False : AdHalfimgExist2 = False : AdHalfimgExist3 = False : AdHalfimgExist4 = False : AdHalfimgExist5 = False
        Call Msg("키오스크 설정이 저장되었습니다.", MessageBoxButtons.OK, 1, "")

        ' After the save, every process named osk (the Windows on-screen keyboard) is killed; an
        ' exception from Kill is not caught here.
        Dim Osk() As Process = Process.GetProcessesByName("osk")

        For Each px As Process In Osk
            px.Kill()
        Next


    End Sub

    ''' <summary>
    ''' Saves the bitmap into an in-memory stream in the given format and returns the bytes from
    ''' ToArray before Using disposes the stream. The callers here pass PNG and then hand the bytes
    ''' to Blob_To_Str.
    ''' </summary>
    Private Shared Function ImageToBytes(ByVal bmp As Bitmap, ByVal imgFormat As System.Drawing.Imaging.ImageFormat) As Byte()
        Using ms As New System.IO.MemoryStream()
            bmp.Save(ms, imgFormat)
            Return ms.ToArray()
        End Using
    End Function


    ''' <summary>
    ''' Returns the given name only if a kioskQuarevik row has exactly that kib_com. Otherwise it
    ''' returns Nothing, including when rows exist but none match.
    ''' </summary>
    Private Function kioskCOMLoad(kioskComName As String) As String

        Dim strSql As String
        Dim SelectDt As DataTable

        ' Reads every kib_com and compares them in memory; since the Load handler passes
        ' My.Computer.Name, a match needs a stored kib_com equal to the machine name.
        strSql = " SELECT kib_com FROM kioskQuarevik"

        SelectDt = My_SELECT(myCon, strSql, WSREC.DBDir)

        If SelectDt.Rows.Count <> 0 Then
            For Each ROWS As DataRow In SelectDt.Rows
                If kioskComName = ROWS("kib_com") Then
                    kioskCOMLoad = ROWS("kib_com")
                    Exit Function
                End If
            Next
        Else
            kioskCOMLoad = Nothing
        End If

    End Function

    ''' <summary>
    ''' Stores the selection in the form-level KioskCom field and runs init before KioskSearch. So
    ''' when no row exists, the controls stay in whatever state init leaves them.
    ''' </summary>
    Private Sub cmbKiosk_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbKiosk.SelectedIndexChanged

        KioskCom = cmbKiosk.SelectedItem
        Call init()
        Call KioskSearch(KioskCom)

    End Sub

    ''' <summary>
    ''' Passes the DataTable to kioskSetting only when at least one row matches the escaped name;
    ''' otherwise it shows a message and calls nothing else.
    ''' </summary>
    Private Sub KioskSearch(KioskCom As String)

        Dim strSql As String
        Dim SelectDt As DataTable

        strSql = String.Format(" SELECT * FROM kioskQuarevik
                 WHERE kib_com = '{0}' ", MySqlHelper.EscapeString(KioskCom))


        SelectDt = My_SELECT(myCon, strSql, WSREC.DBDir)

        If SelectDt.Rows.Count <> 0 Then

            Call kioskSetting(SelectDt)

        Else

            Call Msg("저장된 설정값이 없습니다.", MessageBoxButtons.OK, 1, "")

        End If

    End Sub

End Class
