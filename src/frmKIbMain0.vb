Imports cspModCommon.modCommon
Imports cspVarSetup.clsVarSetup

''' <summary>
''' The kiosk's start screen (kib_mainad 0, 1 and 5), and the start form frmKibMain2 and frmKibMain3 build
''' on. The flow screens reach it late-bound through Public_Main, so every member they read is here:
''' pnl_main holds the flow's screens, and on it pnl_kioskMain is the start panel with the hospital's
''' name, logo, announcement ticker, phone and hours, the ad and the patient's way in.
''' </summary>
Public Class frmKIbMain0
    Inherits System.Windows.Forms.Form

    Public cUsrR As userRecord
    ''' <summary>
    ''' These are read only in Load, which copies them into the labels and radio buttons once, so
    ''' the form that creates this screen has to set them before showing it; changing them later
    ''' does not redraw the screen.
    ''' </summary>
    Public stringAnement, HospitalName, JinryoPhone, JinryoTime, MCode, Bonin, JinDetailPrt, WebPath, VideoPath As String
    ''' <summary>AnneSpeed: the ticker moves every AnneSpeed ms (10 fast .. 50 slow). Count: the idle seconds.</summary>
    Public AnneSpeed, Count, ADtime, pboho, AD_ok, PrintSet, adTimeChg, VideoAd, VideoVol As Integer
    ''' <summary>
    ''' Any of the five may be Nothing; AdPictures drops those, so with only pictures 01 and 03 set
    ''' the ad turns between two pictures.
    ''' </summary>
    Public pb_adimg01, pb_adimg02, pb_adimg03, pb_adimg04, pb_adimg05 As Image

    ''' <summary>
    ''' Fills the whole form; PatientSearch docks its search panel in here next to pnl_kioskMain and
    ''' hides the start panel while the search runs.
    ''' </summary>
    Public pnl_main As New Panel
    Public pnl_kioskMain As New Panel
    Public pbHospitalLogo As New PictureBox
    Public WithEvents WB1 As New WebBrowser
    Public amp_ad As New AxWMPLib.AxWindowsMediaPlayer
    Public WithEvents btnExit As New Button

    Friend lblHospitalName As New Label
    Friend lblAnne As New Label
    Friend lblJinryo As New Label
    Friend pbAd As New PictureBox
    Friend pnlAd As New Panel
    Friend WithEvents rbService0 As New RadioButton
    Friend WithEvents rbService1 As New RadioButton
    Friend WithEvents rbName As New RadioButton
    Friend WithEvents rbPhone As New RadioButton
    Friend WithEvents rbJumin As New RadioButton
    Friend lblInput1 As New Label
    Friend lblInput2 As New Label
    Friend txtInput1 As New TextBox
    Friend txtInput2 As New TextBox
    Friend WithEvents btnSearch As New Button

    Friend WithEvents Timer_Anne As New Timer
    ''' <summary>The timer that turns the ad pictures; frmKibMain2 and frmKibMain3 hand in their own.</summary>
    Protected Friend WithEvents Timer_Ad As New Timer
    ''' <summary>
    ''' The timer MainADShow starts. The base constructor points it at Timer_Ad, and a derived
    ''' constructor body runs after that and points it at its own timer, whose Tick handler calls
    ''' Timer_Ad_Turn.
    ''' </summary>
    Protected adTimer As Timer
    ''' <summary>
    ''' Position in the list AdPictures returns, which holds only the pictures that are set, so it
    ''' is not the slot number of pb_adimg01 to 05.
    ''' </summary>
    Private adIndex As Integer

    ''' <summary>
    ''' Builds the whole layout in code for a fixed 1080 by 1780 portrait screen at the top-left
    ''' corner; frmKibMain3 moves these controls after this constructor has run, so these are the
    ''' base positions.
    ''' </summary>
    Public Sub New()
        adTimer = Timer_Ad
        With Me
            .FormBorderStyle = FormBorderStyle.None
            .StartPosition = FormStartPosition.Manual
            .Location = New Point(0, 0)
            .ClientSize = New Size(1080, 1780)
            .BackColor = Color.White
            .Text = "키오스크 입원수납"
        End With
        pnl_main.Dock = DockStyle.Fill
        Controls.Add(pnl_main)
        pnl_kioskMain.Dock = DockStyle.Fill
        pnl_main.Controls.Add(pnl_kioskMain)

        With pbHospitalLogo
            .SetBounds(40, 20, 160, 120)
            .SizeMode = PictureBoxSizeMode.Zoom
        End With
        With lblHospitalName
            .SetBounds(220, 20, 780, 120)
            .Font = New Font("malgungothic", 40, FontStyle.Bold)
            .TextAlign = ContentAlignment.MiddleLeft
        End With
        With btnExit
            .SetBounds(1000, 0, 80, 40)
            .Text = "종료"
        End With
        With lblAnne
            ' Starting at x 1080, just past the right edge of the 1080-wide screen, lets the
            ' ticker enter from the right; AutoSize makes Right follow the text length, which
            ' Timer_Anne_Tick uses to tell when the text has left the screen.
            .SetBounds(1080, 150, 2000, 50)
            .AutoSize = True
            .Font = New Font("malgungothic", 24, FontStyle.Bold)
            .ForeColor = Color.FromArgb(44, 77, 128)
        End With
        With pnlAd
            .SetBounds(0, 210, 1080, 700)
            .BackColor = Color.White
        End With
        pbAd.Dock = DockStyle.Fill
        pbAd.SizeMode = PictureBoxSizeMode.Zoom
        WB1.Dock = DockStyle.Fill
        amp_ad.Dock = DockStyle.Fill
        ' The three ad viewers fill the same panel on top of one another; the ad methods choose
        ' the one shown with BringToFront, not with Visible.
        pnlAd.Controls.AddRange(New Control() {pbAd, WB1, amp_ad})

        rbService0.SetBounds(60, 15, 460, 90) : rbService0.Text = "입원비 수납" : rbService0.Checked = True
        rbService1.SetBounds(560, 15, 460, 90) : rbService1.Text = "간병비 수납"
        ' Radio buttons exclude each other only within their container, so the service choice and
        ' the identity choice sit in separate panels and one of each stays checked.
        Dim pnlService As New Panel With {.Bounds = New Rectangle(0, 920, 1080, 120)}
        pnlService.Controls.AddRange(New Control() {rbService0, rbService1})
        rbName.SetBounds(60, 10, 320, 60) : rbName.Text = "이름 + 생년월일"
        rbPhone.SetBounds(380, 10, 340, 60) : rbPhone.Text = "생년월일 + 전화번호"
        rbJumin.SetBounds(720, 10, 320, 60) : rbJumin.Text = "주민등록번호"
        Dim pnlBonin As New Panel With {.Bounds = New Rectangle(0, 1050, 1080, 80)}
        pnlBonin.Controls.AddRange(New Control() {rbName, rbPhone, rbJumin})
        lblInput1.SetBounds(60, 1150, 300, 70)
        txtInput1.SetBounds(380, 1150, 640, 70)
        lblInput2.SetBounds(60, 1240, 300, 70)
        txtInput2.SetBounds(380, 1240, 640, 70)
        With btnSearch
            .SetBounds(290, 1340, 500, 110)
            .Text = "조회"
            .BackColor = Color.FromArgb(44, 77, 128)
            .ForeColor = Color.White
        End With
        With lblJinryo
            .SetBounds(40, 1500, 1000, 200)
            .Font = New Font("malgungothic", 22, FontStyle.Regular)
        End With
        For Each c As Control In New Control() {rbService0, rbService1, rbName, rbPhone, rbJumin, lblInput1, lblInput2, txtInput1, txtInput2, btnSearch}
            ' The Parent test works because the AddRange calls above have already put the identity
            ' buttons in pnlBonin: those get 18 pt so three fit in one row, every other control
            ' here 28 pt.
            c.Font = New Font("malgungothic", If(TypeOf c Is RadioButton AndAlso c.Parent Is pnlBonin, 18, 28), FontStyle.Bold)
        Next
        pnl_kioskMain.Controls.AddRange(New Control() {pbHospitalLogo, lblHospitalName, btnExit, lblAnne, pnlAd, pnlService, pnlBonin, lblInput1, txtInput1, lblInput2, txtInput2, btnSearch, lblJinryo})
    End Sub

    Private Sub frmKIbMain0_Load(sender As Object, e As EventArgs) Handles Me.Load
        lblHospitalName.Text = HospitalName
        lblAnne.Text = stringAnement
        lblJinryo.Text = "진료문의 : " & JinryoPhone & vbCrLf & "진료시간 : " & JinryoTime
        ' A WinForms Timer takes no Interval below 1, so with AnneSpeed 0 the ticker stays still
        ' instead of starting. At 30 the label moves 2 px every 30 ms, about 67 px a second.
        If AnneSpeed > 0 Then
            Timer_Anne.Interval = AnneSpeed
            Timer_Anne.Start()
        End If
        ' Bonin "1" offers all three identity methods; "2" has no name + birth date, "3" no birth date +
        ' phone, "4" no resident number.
        rbName.Enabled = (Bonin <> "2")
        rbPhone.Enabled = (Bonin <> "3")
        rbJumin.Enabled = (Bonin <> "4")
        ' Setting Checked raises CheckedChanged, which fills the input labels. Bonin "2" disables
        ' the name method, so birth date + phone becomes the default; every other value leaves
        ' name + birth date first.
        If rbName.Enabled Then rbName.Checked = True Else rbPhone.Checked = True
        ' Overridable, so frmKibMain2 and frmKibMain3 start their own ad here instead.
        Call AdStart()
    End Sub

    ''' <summary>Starts this screen's ad: AD_ok 1 the pictures, 2 the web page.</summary>
    Protected Overridable Sub AdStart()
        ' Any other AD_ok value starts no ad.
        If AD_ok = 1 Then
            ' The interval is set before MainADShow starts Timer_Ad, which is adTimer in this base
            ' form.
            Timer_Ad.Interval = adTimeChg
            MainADShow()
        ElseIf AD_ok = 2 Then
            MainADShow2()
        End If
    End Sub

    Private Sub Timer_Anne_Tick(sender As Object, e As EventArgs) Handles Timer_Anne.Tick
        lblAnne.Left -= 2
        ' Once the whole label has passed the left edge it jumps back to the panel's right edge,
        ' so the text scrolls in a loop.
        If lblAnne.Right < 0 Then lblAnne.Left = pnl_kioskMain.Width
    End Sub

    ''' <summary>
    ''' Rebuilt on every call in slot order, so a picture set or cleared between turns is picked up
    ''' on the next turn.
    ''' </summary>
    Private Function AdPictures() As List(Of Image)
        Dim pics As New List(Of Image)
        For Each img As Image In New Image() {pb_adimg01, pb_adimg02, pb_adimg03, pb_adimg04, pb_adimg05}
            If img IsNot Nothing Then pics.Add(img)
        Next
        Return pics
    End Function

    ''' <summary>Shows the ad pictures, turning to the next one every ADtime seconds.</summary>
    Public Sub MainADShow()
        ' The picture box comes over WB1 and amp_ad even when no picture is set.
        pbAd.BringToFront()
        adIndex = 0
        Dim pics = AdPictures()
        ' With no pictures the timer is not started, so the ad never turns.
        If pics.Count = 0 Then Exit Sub
        pbAd.Image = pics(0)
        adTimer.Start()
    End Sub

    Private Sub Timer_Ad_Tick(sender As Object, e As EventArgs) Handles Timer_Ad.Tick
        Timer_Ad_Turn()
    End Sub

    ''' <summary>Turns the ad to the next picture.</summary>
    Protected Sub Timer_Ad_Turn()
        Dim pics = AdPictures()
        If pics.Count = 0 Then Exit Sub
        ' Wraps to the start: with three pictures, index 2 gives (2 + 1) Mod 3 = 0. The Mod also
        ' keeps the index in range when the list has shrunk since the last turn.
        adIndex = (adIndex + 1) Mod pics.Count
        pbAd.Image = pics(adIndex)
    End Sub

    ''' <summary>Shows WebPath in WB1; with youtube True as a YouTube video.</summary>
    Public Sub MainADShow2(Optional youtube As Boolean = False)
        WB1.BringToFront()
        If youtube Then
            ShowYouTubeVideo(WB1, WebPath)
        ElseIf WebPath <> "" Then
            WB1.Navigate(WebPath)
        End If
    End Sub

    ''' <summary>Plays a YouTube link in the browser through its embed address, e.g. watch?v=ID becomes embed/ID.</summary>
    Public Sub ShowYouTubeVideo(browser As WebBrowser, url As String)
        browser.BringToFront()
        Dim id As String = url
        ' A link with v= takes the text after it up to the first &, so watch?v=abc&t=5 gives abc;
        ' any other link takes the text after its last slash, so one ending in /abc also gives
        ' abc.
        If InStr(url, "v=") > 0 Then id = Split(Mid(url, InStr(url, "v=") + 2), "&")(0) Else id = Mid(url, InStrRev(url, "/") + 1)
        ' loop=1 needs playlist set to the same ID for the embed player to repeat one video;
        ' autoplay starts it without a touch.
        browser.Navigate("https://www.youtube.com/embed/" & id & "?autoplay=1&loop=1&playlist=" & id)
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Call ExitAsk()
    End Sub

    ''' <summary>Asks the administrator code; the kiosk closes only on the right one.</summary>
    Friend Sub ExitAsk()
        Dim frm As New Form With {.Text = "관리자 코드", .ClientSize = New Size(360, 130), .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterScreen}
        Dim txt As New TextBox With {.Bounds = New Rectangle(20, 20, 320, 30), .PasswordChar = "*"c}
        Dim ok As New Button With {.Bounds = New Rectangle(130, 70, 100, 40), .Text = "확인", .DialogResult = DialogResult.OK}
        frm.Controls.AddRange(New Control() {txt, ok})
        ' Enter presses OK, whose DialogResult closes the dialog with OK; closing it any other way
        ' skips the code check.
        frm.AcceptButton = ok
        If frm.ShowDialog(Me) = DialogResult.OK Then ExitCheck(txt.Text)
    End Sub

    Friend Sub ExitCheck(code As String)
        ' Only an exact match closes the kiosk; otherwise a message is shown and the start screen
        ' stays.
        If code = MCode Then
            Me.Close()
        Else
            Msg("관리자 코드가 일치하지 않습니다.", MessageBoxButtons.OK, 1, "")
        End If
    End Sub

    ''' <summary>
    ''' Handles all three buttons; a change fires it for the one unchecked and the one checked, and
    ''' since it reads only the current Checked states both runs give the same texts.
    ''' </summary>
    Private Sub rbName_CheckedChanged(sender As Object, e As EventArgs) Handles rbName.CheckedChanged, rbPhone.CheckedChanged, rbJumin.CheckedChanged
        lblInput1.Text = If(rbName.Checked, "이름(차트번호)", If(rbPhone.Checked, "생년월일(6자리)", "주민등록번호"))
        lblInput2.Text = If(rbName.Checked, "생년월일(8자리)", If(rbPhone.Checked, "전화번호", ""))
        ' The resident number needs one box; hiding txtInput2 also makes btnSearch_Click skip the
        ' second-input check.
        txtInput2.Visible = Not rbJumin.Checked
        ' Both boxes are emptied so digits typed for one method are not sent under another.
        txtInput1.Text = ""
        txtInput2.Text = ""
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' Spaces at the ends and hyphens are dropped, so 010-1234-5678 becomes 01012345678.
        Dim input As String = Replace(Trim(txtInput1.Text), "-", "")
        Dim input2 As String = Replace(Trim(txtInput2.Text), "-", "")
        Dim birth As Integer = 0
        ' An 8-character chart number in the first box needs no second input.
        If input = "" Or (txtInput2.Visible And input2 = "" And Not (rbName.Checked And Len(input) = 8 And IsNumeric(input))) Then
            Msg("본인확인 정보를 입력해 주세요.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        ' In name mode a given second input must be eight digits; eight digits always fit an
        ' Integer, so 12345678 becomes the number 12345678.
        If rbName.Checked And input2 <> "" Then
            If Not (Len(input2) = 8 And IsNumeric(input2)) Then
                Msg("생년월일 8자리를 입력해 주세요.", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If
            birth = CInt(input2)
        ElseIf rbPhone.Checked Then
            ' Birth date and phone go out joined as one string with birth 0, so 123456 and
            ' 01012345678 give 12345601012345678; the resident number method sends the first box
            ' alone.
            input = input & input2
        End If
        ' rbService1 sends service type 1, otherwise 0.
        Call PatientSearch(input, birth, If(rbService1.Checked, 1, 0))
    End Sub

    ''' <summary>Opens the patient search (ChartPageForm "FF5") for the input, in a panel on pnl_main.</summary>
    Friend Sub PatientSearch(input As String, birth As Integer, serviceType As Integer)
        ' The shared one-second timer is created and started only at the first search; later
        ' searches keep the running one and only reload modTimer.Count from this form's Count.
        If modTimer.myTimer Is Nothing Then
            modTimer.myTimer = New Timer With {.Interval = 1000}
            modTimer.myTimer.Start()
        End If
        modTimer.Count = Count
        pnl_kioskMain.Hide()
        ' Stops the video ad so it does not keep playing behind the search.
        If VideoAd = 1 Then amp_ad.Ctlcontrols.stop()
        ' ChartPageForm is first set up as a child inside openPnl, then detached and shown as its
        ' own modal window at this form's position.
        Dim openPnl As New DevComponents.DotNetBar.PanelEx
        Dim chartForm As New ChartPageForm
        pnl_main.Controls.Add(openPnl)
        openPnl.Dock = DockStyle.Fill
        With chartForm
            .TopLevel = False
            .FormBorderStyle = FormBorderStyle.None
            openPnl.Controls.Add(chartForm)
            .Dock = DockStyle.Fill
            ' Gives the flow screens their way back to this form's public members.
            .Public_Main = Me
            .BeforeInfo = 1
            .ServiceType = serviceType
            .NameChoice(input, birth, serviceType)
            .StartPosition = FormStartPosition.Manual
            .Location = Me.Location
            ' A form that still has a parent cannot be made top-level, so the parent is cleared
            ' first.
            .Parent = Nothing : .TopLevel = True
            ' Blocks until the search flow closes; the cleanup below runs only after that.
            .ShowDialog()
        End With
        DialogLoopEnd(Me)
        ' Removes the search panel, empties the inputs for the next patient and shows the start
        ' panel again.
        pnl_main.Controls.Remove(openPnl)
        txtInput1.Text = ""
        txtInput2.Text = ""
        pnl_kioskMain.Show()
    End Sub

End Class
