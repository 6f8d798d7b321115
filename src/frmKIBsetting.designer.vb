Partial Class frmKIBsetting
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKIBsetting))
        Me.pnl_B_top = New DevComponents.DotNetBar.PanelEx()
        Me.btnCardCancel = New DevComponents.DotNetBar.ButtonX()
        Me.btnOpen = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.btnSave = New DevComponents.DotNetBar.ButtonX()
        Me.cmbKiosk = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.pnl_B_main = New DevComponents.DotNetBar.PanelEx()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.chkSearch03 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkSearch02 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkSearch01 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.chkJinDetailPrint = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.cmbPort = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.chkPrint02 = New System.Windows.Forms.RadioButton()
        Me.chkPrint01 = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.lblYoutube = New DevComponents.DotNetBar.LabelX()
        Me.cmbVideoVol = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.btnVPdel = New DevComponents.DotNetBar.ButtonX()
        Me.btnVideoPath = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.txtVideoAddress = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.txtWebPath = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PanelEx8 = New DevComponents.DotNetBar.PanelEx()
        Me.rb_AD07 = New System.Windows.Forms.RadioButton()
        Me.rb_AD05 = New System.Windows.Forms.RadioButton()
        Me.rb_AD06 = New System.Windows.Forms.RadioButton()
        Me.AdOption01Radio = New System.Windows.Forms.RadioButton()
        Me.AdOption02Radio = New System.Windows.Forms.RadioButton()
        Me.AdOption03Radio = New System.Windows.Forms.RadioButton()
        Me.AdOption04Radio = New System.Windows.Forms.RadioButton()
        Me.cmbAdChgTime = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.pnl_adAll = New DevComponents.DotNetBar.PanelEx()
        Me.btnADAdel05 = New DevComponents.DotNetBar.ButtonX()
        Me.btnADAdel04 = New DevComponents.DotNetBar.ButtonX()
        Me.btnADAdel03 = New DevComponents.DotNetBar.ButtonX()
        Me.btnADAdel02 = New DevComponents.DotNetBar.ButtonX()
        Me.btnADAdel01 = New DevComponents.DotNetBar.ButtonX()
        Me.pb_all05 = New System.Windows.Forms.PictureBox()
        Me.pb_all04 = New System.Windows.Forms.PictureBox()
        Me.pb_all03 = New System.Windows.Forms.PictureBox()
        Me.pb_all02 = New System.Windows.Forms.PictureBox()
        Me.pb_all01 = New System.Windows.Forms.PictureBox()
        Me.btnADA05 = New DevComponents.DotNetBar.ButtonX()
        Me.txtAdAll_path05 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.btnADA04 = New DevComponents.DotNetBar.ButtonX()
        Me.txtAdAll_path04 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.btnADA03 = New DevComponents.DotNetBar.ButtonX()
        Me.txtAdAll_path03 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.btnADA02 = New DevComponents.DotNetBar.ButtonX()
        Me.txtAdAll_path02 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.btnADA01 = New DevComponents.DotNetBar.ButtonX()
        Me.txtAdAll_path01 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.pnl_adHalf = New DevComponents.DotNetBar.PanelEx()
        Me.btnADHdel05 = New DevComponents.DotNetBar.ButtonX()
        Me.btnADHdel04 = New DevComponents.DotNetBar.ButtonX()
        Me.btnADHdel03 = New DevComponents.DotNetBar.ButtonX()
        Me.btnADHdel02 = New DevComponents.DotNetBar.ButtonX()
        Me.btnADHdel01 = New DevComponents.DotNetBar.ButtonX()
        Me.pb_half05 = New System.Windows.Forms.PictureBox()
        Me.pb_half04 = New System.Windows.Forms.PictureBox()
        Me.pb_half03 = New System.Windows.Forms.PictureBox()
        Me.pb_half02 = New System.Windows.Forms.PictureBox()
        Me.pb_half01 = New System.Windows.Forms.PictureBox()
        Me.btnADH05 = New DevComponents.DotNetBar.ButtonX()
        Me.txtAdHalf_path05 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.btnADH04 = New DevComponents.DotNetBar.ButtonX()
        Me.txtAdHalf_path04 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.btnADH03 = New DevComponents.DotNetBar.ButtonX()
        Me.txtAdHalf_path03 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.btnADH02 = New DevComponents.DotNetBar.ButtonX()
        Me.txtAdHalf_path02 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.btnADH01 = New DevComponents.DotNetBar.ButtonX()
        Me.txtAdHalf_path01 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx7 = New DevComponents.DotNetBar.PanelEx()
        Me.rb_P01 = New System.Windows.Forms.RadioButton()
        Me.rb_P02 = New System.Windows.Forms.RadioButton()
        Me.cmbDaegiTime = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.cmbAnneSpeed = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.txtAnneMent = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.txtMCode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMTime = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.txtMphone = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.btnHpLogoDel = New DevComponents.DotNetBar.ButtonX()
        Me.pb_HpLogo = New System.Windows.Forms.PictureBox()
        Me.btnHpLogo = New DevComponents.DotNetBar.ButtonX()
        Me.txtHpLogo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.txtHpName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.cmbBaudrate = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.pnl_B_top.SuspendLayout()
        Me.pnl_B_main.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.PanelEx6.SuspendLayout()
        Me.PanelEx8.SuspendLayout()
        Me.pnl_adAll.SuspendLayout()
        CType(Me.pb_all05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_all04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_all03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_all02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_all01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_adHalf.SuspendLayout()
        CType(Me.pb_half05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_half04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_half03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_half02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_half01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx5.SuspendLayout()
        Me.PanelEx7.SuspendLayout()
        Me.PanelEx4.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        CType(Me.pb_HpLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl_B_top
        '
        Me.pnl_B_top.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_B_top.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.pnl_B_top.Controls.Add(Me.btnCardCancel)
        Me.pnl_B_top.Controls.Add(Me.btnOpen)
        Me.pnl_B_top.Controls.Add(Me.btnExit)
        Me.pnl_B_top.Controls.Add(Me.btnSave)
        Me.pnl_B_top.Controls.Add(Me.cmbKiosk)
        Me.pnl_B_top.Controls.Add(Me.LabelX5)
        Me.pnl_B_top.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_B_top.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_B_top.Location = New System.Drawing.Point(0, 0)
        Me.pnl_B_top.Name = "pnl_B_top"
        Me.pnl_B_top.Size = New System.Drawing.Size(824, 58)
        Me.pnl_B_top.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_B_top.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnl_B_top.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnl_B_top.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_B_top.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_B_top.Style.GradientAngle = 90
        Me.pnl_B_top.TabIndex = 0
        '
        'btnCardCancel
        '
        Me.btnCardCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCardCancel.BackColor = System.Drawing.Color.PaleVioletRed
        Me.btnCardCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnCardCancel.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnCardCancel.ImageTextSpacing = -4
        Me.btnCardCancel.Location = New System.Drawing.Point(252, 11)
        Me.btnCardCancel.Name = "btnCardCancel"
        Me.btnCardCancel.Size = New System.Drawing.Size(98, 37)
        Me.btnCardCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnCardCancel.SubItemsExpandWidth = 4
        Me.btnCardCancel.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btnCardCancel.TabIndex = 38
        Me.btnCardCancel.Text = "카드취소"
        Me.btnCardCancel.TextColor = System.Drawing.Color.White
        '
        'btnOpen
        '
        Me.btnOpen.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOpen.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnOpen.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnOpen.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnOpen.ImageTextSpacing = -4
        Me.btnOpen.Location = New System.Drawing.Point(546, 11)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(98, 37)
        Me.btnOpen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnOpen.SubItemsExpandWidth = 4
        Me.btnOpen.Symbol = "57399"
        Me.btnOpen.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btnOpen.TabIndex = 35
        Me.btnOpen.Text = "KIOSK"
        Me.btnOpen.TextColor = System.Drawing.Color.Yellow
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnExit.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnExit.ImageTextSpacing = -4
        Me.btnExit.Location = New System.Drawing.Point(746, 11)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(67, 37)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.SubItemsExpandWidth = 4
        Me.btnExit.Symbol = "57395"
        Me.btnExit.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btnExit.TabIndex = 37
        Me.btnExit.Text = "종료"
        Me.btnExit.TextColor = System.Drawing.Color.White
        '
        'btnSave
        '
        Me.btnSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSave.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnSave.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnSave.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSave.ImageTextSpacing = -4
        Me.btnSave.Location = New System.Drawing.Point(646, 11)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(98, 37)
        Me.btnSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSave.SubItemsExpandWidth = 4
        Me.btnSave.Symbol = "57673"
        Me.btnSave.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btnSave.TabIndex = 36
        Me.btnSave.Text = "설정 저장"
        Me.btnSave.TextColor = System.Drawing.Color.White
        '
        'cmbKiosk
        '
        Me.cmbKiosk.DisplayMember = "Text"
        Me.cmbKiosk.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbKiosk.FormattingEnabled = True
        Me.cmbKiosk.ItemHeight = 15
        Me.cmbKiosk.Location = New System.Drawing.Point(104, 19)
        Me.cmbKiosk.Name = "cmbKiosk"
        Me.cmbKiosk.Size = New System.Drawing.Size(121, 21)
        Me.cmbKiosk.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.cmbKiosk.TabIndex = 33
        '
        'LabelX5
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(12, 19)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(88, 23)
        Me.LabelX5.TabIndex = 34
        Me.LabelX5.Text = "설정 키오스크"
        '
        'pnl_B_main
        '
        Me.pnl_B_main.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_B_main.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.pnl_B_main.Controls.Add(Me.Label10)
        Me.pnl_B_main.Controls.Add(Me.PanelEx2)
        Me.pnl_B_main.Controls.Add(Me.Label8)
        Me.pnl_B_main.Controls.Add(Me.Label7)
        Me.pnl_B_main.Controls.Add(Me.PanelEx1)
        Me.pnl_B_main.Controls.Add(Me.Label6)
        Me.pnl_B_main.Controls.Add(Me.PanelEx6)
        Me.pnl_B_main.Controls.Add(Me.Label5)
        Me.pnl_B_main.Controls.Add(Me.PanelEx5)
        Me.pnl_B_main.Controls.Add(Me.Label2)
        Me.pnl_B_main.Controls.Add(Me.PanelEx4)
        Me.pnl_B_main.Controls.Add(Me.Label1)
        Me.pnl_B_main.Controls.Add(Me.PanelEx3)
        Me.pnl_B_main.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_B_main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_B_main.Location = New System.Drawing.Point(0, 58)
        Me.pnl_B_main.Name = "pnl_B_main"
        Me.pnl_B_main.Size = New System.Drawing.Size(824, 856)
        Me.pnl_B_main.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_B_main.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_B_main.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_B_main.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_B_main.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_B_main.Style.GradientAngle = 90
        Me.pnl_B_main.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label10.Location = New System.Drawing.Point(22, 793)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(111, 28)
        Me.Label10.TabIndex = 269
        Me.Label10.Text = "본인확인방법"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.PanelEx2.Controls.Add(Me.chkSearch03)
        Me.PanelEx2.Controls.Add(Me.chkSearch02)
        Me.PanelEx2.Controls.Add(Me.chkSearch01)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(36, 803)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(761, 40)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 270
        '
        'chkSearch03
        '
        Me.chkSearch03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSearch03.Checked = True
        Me.chkSearch03.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSearch03.CheckValue = "Y"
        Me.chkSearch03.Location = New System.Drawing.Point(412, 9)
        Me.chkSearch03.Name = "chkSearch03"
        Me.chkSearch03.Size = New System.Drawing.Size(100, 23)
        Me.chkSearch03.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.chkSearch03.TabIndex = 266
        Me.chkSearch03.Text = "주민번호"
        '
        'chkSearch02
        '
        Me.chkSearch02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSearch02.Checked = True
        Me.chkSearch02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSearch02.CheckValue = "Y"
        Me.chkSearch02.Location = New System.Drawing.Point(248, 9)
        Me.chkSearch02.Name = "chkSearch02"
        Me.chkSearch02.Size = New System.Drawing.Size(150, 23)
        Me.chkSearch02.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.chkSearch02.TabIndex = 265
        Me.chkSearch02.Text = "생년월일 + 핸드폰번호"
        '
        'chkSearch01
        '
        Me.chkSearch01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSearch01.Location = New System.Drawing.Point(122, 9)
        Me.chkSearch01.Name = "chkSearch01"
        Me.chkSearch01.Size = New System.Drawing.Size(125, 23)
        Me.chkSearch01.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.chkSearch01.TabIndex = 264
        Me.chkSearch01.Text = "이름 + 생년월일"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.DarkRed
        Me.Label8.Location = New System.Drawing.Point(466, 83)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(331, 12)
        Me.Label8.TabIndex = 250
        Me.Label8.Text = "로고 이미지 최대 1000 x 440 / 기본 정사각형 로고 434 x 434"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label7.Location = New System.Drawing.Point(22, 707)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(111, 28)
        Me.Label7.TabIndex = 129
        Me.Label7.Text = "출력관련"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.PanelEx1.Controls.Add(Me.cmbBaudrate)
        Me.PanelEx1.Controls.Add(Me.LabelX27)
        Me.PanelEx1.Controls.Add(Me.chkJinDetailPrint)
        Me.PanelEx1.Controls.Add(Me.LabelX26)
        Me.PanelEx1.Controls.Add(Me.cmbPort)
        Me.PanelEx1.Controls.Add(Me.chkPrint02)
        Me.PanelEx1.Controls.Add(Me.chkPrint01)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(36, 717)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(761, 64)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 130
        '
        'chkJinDetailPrint
        '
        Me.chkJinDetailPrint.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkJinDetailPrint.Location = New System.Drawing.Point(560, 12)
        Me.chkJinDetailPrint.Name = "chkJinDetailPrint"
        Me.chkJinDetailPrint.Size = New System.Drawing.Size(188, 23)
        Me.chkJinDetailPrint.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.chkJinDetailPrint.TabIndex = 264
        Me.chkJinDetailPrint.Text = "진료비 세부내역서 노출 여부"
        '
        'LabelX26
        '
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX26.Location = New System.Drawing.Point(330, 14)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(132, 23)
        Me.LabelX26.TabIndex = 263
        Me.LabelX26.Text = "※ 영수증프린터 포트"
        Me.LabelX26.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'cmbPort
        '
        Me.cmbPort.DisplayMember = "Text"
        Me.cmbPort.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbPort.FormattingEnabled = True
        Me.cmbPort.ItemHeight = 15
        Me.cmbPort.Location = New System.Drawing.Point(468, 13)
        Me.cmbPort.Name = "cmbPort"
        Me.cmbPort.Size = New System.Drawing.Size(76, 21)
        Me.cmbPort.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.cmbPort.TabIndex = 148
        '
        'chkPrint02
        '
        Me.chkPrint02.AutoSize = True
        Me.chkPrint02.Location = New System.Drawing.Point(110, 16)
        Me.chkPrint02.Name = "chkPrint02"
        Me.chkPrint02.Size = New System.Drawing.Size(201, 16)
        Me.chkPrint02.TabIndex = 147
        Me.chkPrint02.Text = "진료비계산서 +  카드영수증 출력"
        Me.chkPrint02.UseVisualStyleBackColor = True
        '
        'chkPrint01
        '
        Me.chkPrint01.AutoSize = True
        Me.chkPrint01.Checked = True
        Me.chkPrint01.Location = New System.Drawing.Point(110, 39)
        Me.chkPrint01.Name = "chkPrint01"
        Me.chkPrint01.Size = New System.Drawing.Size(127, 16)
        Me.chkPrint01.TabIndex = 146
        Me.chkPrint01.TabStop = True
        Me.chkPrint01.Text = "카드 영수증만 출력"
        Me.chkPrint01.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label6.Location = New System.Drawing.Point(22, 351)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 28)
        Me.Label6.TabIndex = 112
        Me.Label6.Text = "광고 설정"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEx6
        '
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.PanelEx6.Controls.Add(Me.lblYoutube)
        Me.PanelEx6.Controls.Add(Me.cmbVideoVol)
        Me.PanelEx6.Controls.Add(Me.LabelX25)
        Me.PanelEx6.Controls.Add(Me.btnVPdel)
        Me.PanelEx6.Controls.Add(Me.btnVideoPath)
        Me.PanelEx6.Controls.Add(Me.LabelX24)
        Me.PanelEx6.Controls.Add(Me.txtVideoAddress)
        Me.PanelEx6.Controls.Add(Me.LabelX23)
        Me.PanelEx6.Controls.Add(Me.txtWebPath)
        Me.PanelEx6.Controls.Add(Me.Label9)
        Me.PanelEx6.Controls.Add(Me.PanelEx8)
        Me.PanelEx6.Controls.Add(Me.cmbAdChgTime)
        Me.PanelEx6.Controls.Add(Me.pnl_adAll)
        Me.PanelEx6.Controls.Add(Me.LabelX21)
        Me.PanelEx6.Controls.Add(Me.pnl_adHalf)
        Me.PanelEx6.Controls.Add(Me.LabelX9)
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Location = New System.Drawing.Point(36, 362)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(761, 333)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx6.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.TabIndex = 113
        '
        'lblYoutube
        '
        Me.lblYoutube.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblYoutube.ForeColor = System.Drawing.Color.DarkRed
        Me.lblYoutube.Location = New System.Drawing.Point(131, 307)
        Me.lblYoutube.Name = "lblYoutube"
        Me.lblYoutube.Size = New System.Drawing.Size(596, 23)
        Me.lblYoutube.TabIndex = 285
        Me.lblYoutube.Text = "유튜브 링크는 예시와 같아야 합니다 (예시: https://www.youtube.com/embed/영상ID)"
        Me.lblYoutube.Visible = False
        '
        'cmbVideoVol
        '
        Me.cmbVideoVol.DisplayMember = "Text"
        Me.cmbVideoVol.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbVideoVol.FormattingEnabled = True
        Me.cmbVideoVol.ItemHeight = 15
        Me.cmbVideoVol.Location = New System.Drawing.Point(654, 252)
        Me.cmbVideoVol.Name = "cmbVideoVol"
        Me.cmbVideoVol.Size = New System.Drawing.Size(75, 21)
        Me.cmbVideoVol.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.cmbVideoVol.TabIndex = 274
        '
        'LabelX25
        '
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX25.ForeColor = System.Drawing.Color.Green
        Me.LabelX25.Location = New System.Drawing.Point(568, 252)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(80, 23)
        Me.LabelX25.TabIndex = 275
        Me.LabelX25.Text = "영상 볼륨"
        Me.LabelX25.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'btnVPdel
        '
        Me.btnVPdel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVPdel.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVPdel.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnVPdel.Location = New System.Drawing.Point(516, 252)
        Me.btnVPdel.Name = "btnVPdel"
        Me.btnVPdel.Size = New System.Drawing.Size(44, 21)
        Me.btnVPdel.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnVPdel.TabIndex = 264
        Me.btnVPdel.Text = "삭제"
        Me.btnVPdel.TextColor = System.Drawing.Color.White
        '
        'btnVideoPath
        '
        Me.btnVideoPath.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVideoPath.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVideoPath.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnVideoPath.Location = New System.Drawing.Point(468, 252)
        Me.btnVideoPath.Name = "btnVideoPath"
        Me.btnVideoPath.Size = New System.Drawing.Size(44, 21)
        Me.btnVideoPath.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnVideoPath.TabIndex = 263
        Me.btnVideoPath.Text = "조회"
        Me.btnVideoPath.TextColor = System.Drawing.Color.White
        '
        'LabelX24
        '
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX24.Location = New System.Drawing.Point(6, 253)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(96, 23)
        Me.LabelX24.TabIndex = 262
        Me.LabelX24.Text = "동영상 경로"
        Me.LabelX24.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtVideoAddress
        '
        '
        '
        '
        Me.txtVideoAddress.Border.Class = "TextBoxBorder"
        Me.txtVideoAddress.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVideoAddress.Location = New System.Drawing.Point(131, 251)
        Me.txtVideoAddress.Multiline = True
        Me.txtVideoAddress.Name = "txtVideoAddress"
        Me.txtVideoAddress.PreventEnterBeep = True
        Me.txtVideoAddress.Size = New System.Drawing.Size(331, 23)
        Me.txtVideoAddress.TabIndex = 261
        '
        'LabelX23
        '
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX23.Location = New System.Drawing.Point(19, 282)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(96, 23)
        Me.LabelX23.TabIndex = 260
        Me.LabelX23.Text = "웹페이지 주소"
        Me.LabelX23.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtWebPath
        '
        '
        '
        '
        Me.txtWebPath.Border.Class = "TextBoxBorder"
        Me.txtWebPath.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtWebPath.Location = New System.Drawing.Point(131, 280)
        Me.txtWebPath.Name = "txtWebPath"
        Me.txtWebPath.PreventEnterBeep = True
        Me.txtWebPath.Size = New System.Drawing.Size(598, 21)
        Me.txtWebPath.TabIndex = 259
        Me.txtWebPath.WordWrap = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.DarkRed
        Me.Label9.Location = New System.Drawing.Point(358, 226)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(369, 12)
        Me.Label9.TabIndex = 249
        Me.Label9.Text = "이미지 사이즈 - 전면광고 : 1080 x 1920 / 상,하단 광고 : 1080 x 890"
        '
        'PanelEx8
        '
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.PanelEx8.Controls.Add(Me.rb_AD07)
        Me.PanelEx8.Controls.Add(Me.rb_AD05)
        Me.PanelEx8.Controls.Add(Me.rb_AD06)
        Me.PanelEx8.Controls.Add(Me.AdOption01Radio)
        Me.PanelEx8.Controls.Add(Me.AdOption02Radio)
        Me.PanelEx8.Controls.Add(Me.AdOption03Radio)
        Me.PanelEx8.Controls.Add(Me.AdOption04Radio)
        Me.PanelEx8.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx8.Location = New System.Drawing.Point(152, 27)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Size = New System.Drawing.Size(578, 27)
        Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx8.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx8.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx8.Style.Border = DevComponents.DotNetBar.eBorderType.ThickInset
        Me.PanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx8.Style.GradientAngle = 90
        Me.PanelEx8.TabIndex = 239
        '
        'rb_AD07
        '
        Me.rb_AD07.AutoSize = True
        Me.rb_AD07.Location = New System.Drawing.Point(503, 6)
        Me.rb_AD07.Name = "rb_AD07"
        Me.rb_AD07.Size = New System.Drawing.Size(59, 16)
        Me.rb_AD07.TabIndex = 16
        Me.rb_AD07.Text = "유튜브"
        Me.rb_AD07.UseVisualStyleBackColor = True
        '
        'rb_AD05
        '
        Me.rb_AD05.AutoSize = True
        Me.rb_AD05.Location = New System.Drawing.Point(346, 6)
        Me.rb_AD05.Name = "rb_AD05"
        Me.rb_AD05.Size = New System.Drawing.Size(59, 16)
        Me.rb_AD05.TabIndex = 15
        Me.rb_AD05.Text = "동영상"
        Me.rb_AD05.UseVisualStyleBackColor = True
        '
        'rb_AD06
        '
        Me.rb_AD06.AutoSize = True
        Me.rb_AD06.Location = New System.Drawing.Point(416, 6)
        Me.rb_AD06.Name = "rb_AD06"
        Me.rb_AD06.Size = New System.Drawing.Size(75, 16)
        Me.rb_AD06.TabIndex = 14
        Me.rb_AD06.Text = "웹 사이트"
        Me.rb_AD06.UseVisualStyleBackColor = True
        '
        'AdOption01Radio
        '
        Me.AdOption01Radio.AutoSize = True
        Me.AdOption01Radio.Checked = True
        Me.AdOption01Radio.Location = New System.Drawing.Point(12, 6)
        Me.AdOption01Radio.Name = "AdOption01Radio"
        Me.AdOption01Radio.Size = New System.Drawing.Size(71, 16)
        Me.AdOption01Radio.TabIndex = 10
        Me.AdOption01Radio.TabStop = True
        Me.AdOption01Radio.Text = "광고없음"
        Me.AdOption01Radio.UseVisualStyleBackColor = True
        '
        'AdOption02Radio
        '
        Me.AdOption02Radio.AutoSize = True
        Me.AdOption02Radio.Location = New System.Drawing.Point(91, 6)
        Me.AdOption02Radio.Name = "AdOption02Radio"
        Me.AdOption02Radio.Size = New System.Drawing.Size(71, 16)
        Me.AdOption02Radio.TabIndex = 11
        Me.AdOption02Radio.Text = "전면광고"
        Me.AdOption02Radio.UseVisualStyleBackColor = True
        '
        'AdOption03Radio
        '
        Me.AdOption03Radio.AutoSize = True
        Me.AdOption03Radio.Location = New System.Drawing.Point(176, 6)
        Me.AdOption03Radio.Name = "AdOption03Radio"
        Me.AdOption03Radio.Size = New System.Drawing.Size(71, 16)
        Me.AdOption03Radio.TabIndex = 12
        Me.AdOption03Radio.Text = "상단광고"
        Me.AdOption03Radio.UseVisualStyleBackColor = True
        '
        'AdOption04Radio
        '
        Me.AdOption04Radio.AutoSize = True
        Me.AdOption04Radio.Location = New System.Drawing.Point(263, 6)
        Me.AdOption04Radio.Name = "AdOption04Radio"
        Me.AdOption04Radio.Size = New System.Drawing.Size(71, 16)
        Me.AdOption04Radio.TabIndex = 13
        Me.AdOption04Radio.Text = "하단광고"
        Me.AdOption04Radio.UseVisualStyleBackColor = True
        '
        'cmbAdChgTime
        '
        Me.cmbAdChgTime.DisplayMember = "Text"
        Me.cmbAdChgTime.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbAdChgTime.FormattingEnabled = True
        Me.cmbAdChgTime.ItemHeight = 15
        Me.cmbAdChgTime.Location = New System.Drawing.Point(172, 221)
        Me.cmbAdChgTime.Name = "cmbAdChgTime"
        Me.cmbAdChgTime.Size = New System.Drawing.Size(75, 21)
        Me.cmbAdChgTime.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.cmbAdChgTime.TabIndex = 24
        '
        'pnl_adAll
        '
        Me.pnl_adAll.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_adAll.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.pnl_adAll.Controls.Add(Me.btnADAdel05)
        Me.pnl_adAll.Controls.Add(Me.btnADAdel04)
        Me.pnl_adAll.Controls.Add(Me.btnADAdel03)
        Me.pnl_adAll.Controls.Add(Me.btnADAdel02)
        Me.pnl_adAll.Controls.Add(Me.btnADAdel01)
        Me.pnl_adAll.Controls.Add(Me.pb_all05)
        Me.pnl_adAll.Controls.Add(Me.pb_all04)
        Me.pnl_adAll.Controls.Add(Me.pb_all03)
        Me.pnl_adAll.Controls.Add(Me.pb_all02)
        Me.pnl_adAll.Controls.Add(Me.pb_all01)
        Me.pnl_adAll.Controls.Add(Me.btnADA05)
        Me.pnl_adAll.Controls.Add(Me.txtAdAll_path05)
        Me.pnl_adAll.Controls.Add(Me.LabelX10)
        Me.pnl_adAll.Controls.Add(Me.btnADA04)
        Me.pnl_adAll.Controls.Add(Me.txtAdAll_path04)
        Me.pnl_adAll.Controls.Add(Me.LabelX17)
        Me.pnl_adAll.Controls.Add(Me.btnADA03)
        Me.pnl_adAll.Controls.Add(Me.txtAdAll_path03)
        Me.pnl_adAll.Controls.Add(Me.LabelX18)
        Me.pnl_adAll.Controls.Add(Me.btnADA02)
        Me.pnl_adAll.Controls.Add(Me.txtAdAll_path02)
        Me.pnl_adAll.Controls.Add(Me.LabelX19)
        Me.pnl_adAll.Controls.Add(Me.btnADA01)
        Me.pnl_adAll.Controls.Add(Me.txtAdAll_path01)
        Me.pnl_adAll.Controls.Add(Me.LabelX20)
        Me.pnl_adAll.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_adAll.Location = New System.Drawing.Point(34, 61)
        Me.pnl_adAll.Name = "pnl_adAll"
        Me.pnl_adAll.Size = New System.Drawing.Size(344, 153)
        Me.pnl_adAll.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_adAll.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_adAll.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_adAll.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnl_adAll.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_adAll.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_adAll.Style.GradientAngle = 90
        Me.pnl_adAll.TabIndex = 229
        '
        'btnADAdel05
        '
        Me.btnADAdel05.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADAdel05.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADAdel05.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADAdel05.Location = New System.Drawing.Point(236, 117)
        Me.btnADAdel05.Name = "btnADAdel05"
        Me.btnADAdel05.Size = New System.Drawing.Size(44, 21)
        Me.btnADAdel05.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADAdel05.TabIndex = 104
        Me.btnADAdel05.Text = "삭제"
        Me.btnADAdel05.TextColor = System.Drawing.Color.White
        '
        'btnADAdel04
        '
        Me.btnADAdel04.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADAdel04.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADAdel04.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADAdel04.Location = New System.Drawing.Point(236, 91)
        Me.btnADAdel04.Name = "btnADAdel04"
        Me.btnADAdel04.Size = New System.Drawing.Size(44, 21)
        Me.btnADAdel04.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADAdel04.TabIndex = 103
        Me.btnADAdel04.Text = "삭제"
        Me.btnADAdel04.TextColor = System.Drawing.Color.White
        '
        'btnADAdel03
        '
        Me.btnADAdel03.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADAdel03.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADAdel03.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADAdel03.Location = New System.Drawing.Point(236, 65)
        Me.btnADAdel03.Name = "btnADAdel03"
        Me.btnADAdel03.Size = New System.Drawing.Size(44, 21)
        Me.btnADAdel03.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADAdel03.TabIndex = 102
        Me.btnADAdel03.Text = "삭제"
        Me.btnADAdel03.TextColor = System.Drawing.Color.White
        '
        'btnADAdel02
        '
        Me.btnADAdel02.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADAdel02.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADAdel02.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADAdel02.Location = New System.Drawing.Point(236, 39)
        Me.btnADAdel02.Name = "btnADAdel02"
        Me.btnADAdel02.Size = New System.Drawing.Size(44, 21)
        Me.btnADAdel02.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADAdel02.TabIndex = 101
        Me.btnADAdel02.Text = "삭제"
        Me.btnADAdel02.TextColor = System.Drawing.Color.White
        '
        'btnADAdel01
        '
        Me.btnADAdel01.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADAdel01.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADAdel01.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADAdel01.Location = New System.Drawing.Point(236, 13)
        Me.btnADAdel01.Name = "btnADAdel01"
        Me.btnADAdel01.Size = New System.Drawing.Size(44, 21)
        Me.btnADAdel01.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADAdel01.TabIndex = 100
        Me.btnADAdel01.Text = "삭제"
        Me.btnADAdel01.TextColor = System.Drawing.Color.White
        '
        'pb_all05
        '
        Me.pb_all05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_all05.Location = New System.Drawing.Point(284, 116)
        Me.pb_all05.Name = "pb_all05"
        Me.pb_all05.Size = New System.Drawing.Size(55, 23)
        Me.pb_all05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_all05.TabIndex = 216
        Me.pb_all05.TabStop = False
        '
        'pb_all04
        '
        Me.pb_all04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_all04.Location = New System.Drawing.Point(284, 90)
        Me.pb_all04.Name = "pb_all04"
        Me.pb_all04.Size = New System.Drawing.Size(55, 23)
        Me.pb_all04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_all04.TabIndex = 215
        Me.pb_all04.TabStop = False
        '
        'pb_all03
        '
        Me.pb_all03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_all03.Location = New System.Drawing.Point(284, 64)
        Me.pb_all03.Name = "pb_all03"
        Me.pb_all03.Size = New System.Drawing.Size(55, 23)
        Me.pb_all03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_all03.TabIndex = 214
        Me.pb_all03.TabStop = False
        '
        'pb_all02
        '
        Me.pb_all02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_all02.Location = New System.Drawing.Point(284, 38)
        Me.pb_all02.Name = "pb_all02"
        Me.pb_all02.Size = New System.Drawing.Size(55, 23)
        Me.pb_all02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_all02.TabIndex = 213
        Me.pb_all02.TabStop = False
        '
        'pb_all01
        '
        Me.pb_all01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_all01.Location = New System.Drawing.Point(284, 12)
        Me.pb_all01.Name = "pb_all01"
        Me.pb_all01.Size = New System.Drawing.Size(55, 23)
        Me.pb_all01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_all01.TabIndex = 212
        Me.pb_all01.TabStop = False
        '
        'btnADA05
        '
        Me.btnADA05.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADA05.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADA05.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADA05.Location = New System.Drawing.Point(189, 117)
        Me.btnADA05.Name = "btnADA05"
        Me.btnADA05.Size = New System.Drawing.Size(44, 21)
        Me.btnADA05.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADA05.TabIndex = 18
        Me.btnADA05.Text = "조회"
        Me.btnADA05.TextColor = System.Drawing.Color.White
        '
        'txtAdAll_path05
        '
        '
        '
        '
        Me.txtAdAll_path05.Border.Class = "TextBoxBorder"
        Me.txtAdAll_path05.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAdAll_path05.Location = New System.Drawing.Point(60, 117)
        Me.txtAdAll_path05.Name = "txtAdAll_path05"
        Me.txtAdAll_path05.PreventEnterBeep = True
        Me.txtAdAll_path05.Size = New System.Drawing.Size(125, 21)
        Me.txtAdAll_path05.TabIndex = 210
        '
        'LabelX10
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX10.Location = New System.Drawing.Point(11, 117)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(43, 23)
        Me.LabelX10.TabIndex = 209
        Me.LabelX10.Text = "경로5"
        Me.LabelX10.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'btnADA04
        '
        Me.btnADA04.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADA04.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADA04.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADA04.Location = New System.Drawing.Point(189, 91)
        Me.btnADA04.Name = "btnADA04"
        Me.btnADA04.Size = New System.Drawing.Size(44, 21)
        Me.btnADA04.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADA04.TabIndex = 17
        Me.btnADA04.Text = "조회"
        Me.btnADA04.TextColor = System.Drawing.Color.White
        '
        'txtAdAll_path04
        '
        '
        '
        '
        Me.txtAdAll_path04.Border.Class = "TextBoxBorder"
        Me.txtAdAll_path04.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAdAll_path04.Location = New System.Drawing.Point(60, 91)
        Me.txtAdAll_path04.Name = "txtAdAll_path04"
        Me.txtAdAll_path04.PreventEnterBeep = True
        Me.txtAdAll_path04.Size = New System.Drawing.Size(125, 21)
        Me.txtAdAll_path04.TabIndex = 207
        '
        'LabelX17
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX17.Location = New System.Drawing.Point(11, 91)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(43, 23)
        Me.LabelX17.TabIndex = 206
        Me.LabelX17.Text = "경로4"
        Me.LabelX17.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'btnADA03
        '
        Me.btnADA03.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADA03.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADA03.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADA03.Location = New System.Drawing.Point(189, 65)
        Me.btnADA03.Name = "btnADA03"
        Me.btnADA03.Size = New System.Drawing.Size(44, 21)
        Me.btnADA03.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADA03.TabIndex = 16
        Me.btnADA03.Text = "조회"
        Me.btnADA03.TextColor = System.Drawing.Color.White
        '
        'txtAdAll_path03
        '
        '
        '
        '
        Me.txtAdAll_path03.Border.Class = "TextBoxBorder"
        Me.txtAdAll_path03.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAdAll_path03.Location = New System.Drawing.Point(60, 65)
        Me.txtAdAll_path03.Name = "txtAdAll_path03"
        Me.txtAdAll_path03.PreventEnterBeep = True
        Me.txtAdAll_path03.Size = New System.Drawing.Size(125, 21)
        Me.txtAdAll_path03.TabIndex = 204
        '
        'LabelX18
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX18.Location = New System.Drawing.Point(11, 65)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(43, 23)
        Me.LabelX18.TabIndex = 203
        Me.LabelX18.Text = "경로3"
        Me.LabelX18.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'btnADA02
        '
        Me.btnADA02.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADA02.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADA02.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADA02.Location = New System.Drawing.Point(189, 39)
        Me.btnADA02.Name = "btnADA02"
        Me.btnADA02.Size = New System.Drawing.Size(44, 21)
        Me.btnADA02.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADA02.TabIndex = 15
        Me.btnADA02.Text = "조회"
        Me.btnADA02.TextColor = System.Drawing.Color.White
        '
        'txtAdAll_path02
        '
        '
        '
        '
        Me.txtAdAll_path02.Border.Class = "TextBoxBorder"
        Me.txtAdAll_path02.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAdAll_path02.Location = New System.Drawing.Point(60, 39)
        Me.txtAdAll_path02.Name = "txtAdAll_path02"
        Me.txtAdAll_path02.PreventEnterBeep = True
        Me.txtAdAll_path02.Size = New System.Drawing.Size(125, 21)
        Me.txtAdAll_path02.TabIndex = 201
        '
        'LabelX19
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX19.Location = New System.Drawing.Point(11, 39)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(43, 23)
        Me.LabelX19.TabIndex = 200
        Me.LabelX19.Text = "경로2"
        Me.LabelX19.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'btnADA01
        '
        Me.btnADA01.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADA01.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADA01.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADA01.Location = New System.Drawing.Point(189, 13)
        Me.btnADA01.Name = "btnADA01"
        Me.btnADA01.Size = New System.Drawing.Size(44, 21)
        Me.btnADA01.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADA01.TabIndex = 14
        Me.btnADA01.Text = "조회"
        Me.btnADA01.TextColor = System.Drawing.Color.White
        '
        'txtAdAll_path01
        '
        '
        '
        '
        Me.txtAdAll_path01.Border.Class = "TextBoxBorder"
        Me.txtAdAll_path01.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAdAll_path01.Location = New System.Drawing.Point(60, 13)
        Me.txtAdAll_path01.Name = "txtAdAll_path01"
        Me.txtAdAll_path01.PreventEnterBeep = True
        Me.txtAdAll_path01.Size = New System.Drawing.Size(125, 21)
        Me.txtAdAll_path01.TabIndex = 1000
        '
        'LabelX20
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX20.Location = New System.Drawing.Point(11, 13)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(43, 23)
        Me.LabelX20.TabIndex = 197
        Me.LabelX20.Text = "경로1"
        Me.LabelX20.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX21
        '
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX21.Location = New System.Drawing.Point(23, 221)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(143, 23)
        Me.LabelX21.TabIndex = 215
        Me.LabelX21.Text = "광고 변경시간 설정(초)"
        Me.LabelX21.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'pnl_adHalf
        '
        Me.pnl_adHalf.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_adHalf.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.pnl_adHalf.Controls.Add(Me.btnADHdel05)
        Me.pnl_adHalf.Controls.Add(Me.btnADHdel04)
        Me.pnl_adHalf.Controls.Add(Me.btnADHdel03)
        Me.pnl_adHalf.Controls.Add(Me.btnADHdel02)
        Me.pnl_adHalf.Controls.Add(Me.btnADHdel01)
        Me.pnl_adHalf.Controls.Add(Me.pb_half05)
        Me.pnl_adHalf.Controls.Add(Me.pb_half04)
        Me.pnl_adHalf.Controls.Add(Me.pb_half03)
        Me.pnl_adHalf.Controls.Add(Me.pb_half02)
        Me.pnl_adHalf.Controls.Add(Me.pb_half01)
        Me.pnl_adHalf.Controls.Add(Me.btnADH05)
        Me.pnl_adHalf.Controls.Add(Me.txtAdHalf_path05)
        Me.pnl_adHalf.Controls.Add(Me.LabelX12)
        Me.pnl_adHalf.Controls.Add(Me.btnADH04)
        Me.pnl_adHalf.Controls.Add(Me.txtAdHalf_path04)
        Me.pnl_adHalf.Controls.Add(Me.LabelX13)
        Me.pnl_adHalf.Controls.Add(Me.btnADH03)
        Me.pnl_adHalf.Controls.Add(Me.txtAdHalf_path03)
        Me.pnl_adHalf.Controls.Add(Me.LabelX14)
        Me.pnl_adHalf.Controls.Add(Me.btnADH02)
        Me.pnl_adHalf.Controls.Add(Me.txtAdHalf_path02)
        Me.pnl_adHalf.Controls.Add(Me.LabelX15)
        Me.pnl_adHalf.Controls.Add(Me.btnADH01)
        Me.pnl_adHalf.Controls.Add(Me.txtAdHalf_path01)
        Me.pnl_adHalf.Controls.Add(Me.LabelX16)
        Me.pnl_adHalf.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_adHalf.Location = New System.Drawing.Point(384, 61)
        Me.pnl_adHalf.Name = "pnl_adHalf"
        Me.pnl_adHalf.Size = New System.Drawing.Size(346, 153)
        Me.pnl_adHalf.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_adHalf.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_adHalf.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_adHalf.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnl_adHalf.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_adHalf.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_adHalf.Style.GradientAngle = 90
        Me.pnl_adHalf.TabIndex = 225
        '
        'btnADHdel05
        '
        Me.btnADHdel05.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADHdel05.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADHdel05.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADHdel05.Location = New System.Drawing.Point(236, 117)
        Me.btnADHdel05.Name = "btnADHdel05"
        Me.btnADHdel05.Size = New System.Drawing.Size(44, 21)
        Me.btnADHdel05.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADHdel05.TabIndex = 109
        Me.btnADHdel05.Text = "삭제"
        Me.btnADHdel05.TextColor = System.Drawing.Color.White
        '
        'btnADHdel04
        '
        Me.btnADHdel04.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADHdel04.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADHdel04.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADHdel04.Location = New System.Drawing.Point(236, 91)
        Me.btnADHdel04.Name = "btnADHdel04"
        Me.btnADHdel04.Size = New System.Drawing.Size(44, 21)
        Me.btnADHdel04.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADHdel04.TabIndex = 108
        Me.btnADHdel04.Text = "삭제"
        Me.btnADHdel04.TextColor = System.Drawing.Color.White
        '
        'btnADHdel03
        '
        Me.btnADHdel03.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADHdel03.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADHdel03.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADHdel03.Location = New System.Drawing.Point(236, 65)
        Me.btnADHdel03.Name = "btnADHdel03"
        Me.btnADHdel03.Size = New System.Drawing.Size(44, 21)
        Me.btnADHdel03.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADHdel03.TabIndex = 107
        Me.btnADHdel03.Text = "삭제"
        Me.btnADHdel03.TextColor = System.Drawing.Color.White
        '
        'btnADHdel02
        '
        Me.btnADHdel02.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADHdel02.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADHdel02.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADHdel02.Location = New System.Drawing.Point(236, 39)
        Me.btnADHdel02.Name = "btnADHdel02"
        Me.btnADHdel02.Size = New System.Drawing.Size(44, 21)
        Me.btnADHdel02.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADHdel02.TabIndex = 106
        Me.btnADHdel02.Text = "삭제"
        Me.btnADHdel02.TextColor = System.Drawing.Color.White
        '
        'btnADHdel01
        '
        Me.btnADHdel01.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADHdel01.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADHdel01.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADHdel01.Location = New System.Drawing.Point(236, 13)
        Me.btnADHdel01.Name = "btnADHdel01"
        Me.btnADHdel01.Size = New System.Drawing.Size(44, 21)
        Me.btnADHdel01.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADHdel01.TabIndex = 105
        Me.btnADHdel01.Text = "삭제"
        Me.btnADHdel01.TextColor = System.Drawing.Color.White
        '
        'pb_half05
        '
        Me.pb_half05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_half05.Location = New System.Drawing.Point(284, 116)
        Me.pb_half05.Name = "pb_half05"
        Me.pb_half05.Size = New System.Drawing.Size(55, 23)
        Me.pb_half05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_half05.TabIndex = 221
        Me.pb_half05.TabStop = False
        '
        'pb_half04
        '
        Me.pb_half04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_half04.Location = New System.Drawing.Point(284, 90)
        Me.pb_half04.Name = "pb_half04"
        Me.pb_half04.Size = New System.Drawing.Size(55, 23)
        Me.pb_half04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_half04.TabIndex = 220
        Me.pb_half04.TabStop = False
        '
        'pb_half03
        '
        Me.pb_half03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_half03.Location = New System.Drawing.Point(284, 64)
        Me.pb_half03.Name = "pb_half03"
        Me.pb_half03.Size = New System.Drawing.Size(55, 23)
        Me.pb_half03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_half03.TabIndex = 219
        Me.pb_half03.TabStop = False
        '
        'pb_half02
        '
        Me.pb_half02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_half02.Location = New System.Drawing.Point(284, 38)
        Me.pb_half02.Name = "pb_half02"
        Me.pb_half02.Size = New System.Drawing.Size(55, 23)
        Me.pb_half02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_half02.TabIndex = 218
        Me.pb_half02.TabStop = False
        '
        'pb_half01
        '
        Me.pb_half01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_half01.Location = New System.Drawing.Point(284, 12)
        Me.pb_half01.Name = "pb_half01"
        Me.pb_half01.Size = New System.Drawing.Size(55, 23)
        Me.pb_half01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_half01.TabIndex = 217
        Me.pb_half01.TabStop = False
        '
        'btnADH05
        '
        Me.btnADH05.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADH05.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADH05.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADH05.Location = New System.Drawing.Point(189, 117)
        Me.btnADH05.Name = "btnADH05"
        Me.btnADH05.Size = New System.Drawing.Size(44, 21)
        Me.btnADH05.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADH05.TabIndex = 23
        Me.btnADH05.Text = "조회"
        Me.btnADH05.TextColor = System.Drawing.Color.White
        '
        'txtAdHalf_path05
        '
        '
        '
        '
        Me.txtAdHalf_path05.Border.Class = "TextBoxBorder"
        Me.txtAdHalf_path05.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAdHalf_path05.Location = New System.Drawing.Point(60, 117)
        Me.txtAdHalf_path05.Name = "txtAdHalf_path05"
        Me.txtAdHalf_path05.PreventEnterBeep = True
        Me.txtAdHalf_path05.Size = New System.Drawing.Size(125, 21)
        Me.txtAdHalf_path05.TabIndex = 210
        '
        'LabelX12
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX12.Location = New System.Drawing.Point(11, 117)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(43, 23)
        Me.LabelX12.TabIndex = 209
        Me.LabelX12.Text = "경로5"
        Me.LabelX12.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'btnADH04
        '
        Me.btnADH04.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADH04.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADH04.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADH04.Location = New System.Drawing.Point(189, 91)
        Me.btnADH04.Name = "btnADH04"
        Me.btnADH04.Size = New System.Drawing.Size(44, 21)
        Me.btnADH04.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADH04.TabIndex = 22
        Me.btnADH04.Text = "조회"
        Me.btnADH04.TextColor = System.Drawing.Color.White
        '
        'txtAdHalf_path04
        '
        '
        '
        '
        Me.txtAdHalf_path04.Border.Class = "TextBoxBorder"
        Me.txtAdHalf_path04.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAdHalf_path04.Location = New System.Drawing.Point(60, 91)
        Me.txtAdHalf_path04.Name = "txtAdHalf_path04"
        Me.txtAdHalf_path04.PreventEnterBeep = True
        Me.txtAdHalf_path04.Size = New System.Drawing.Size(125, 21)
        Me.txtAdHalf_path04.TabIndex = 207
        '
        'LabelX13
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX13.Location = New System.Drawing.Point(11, 91)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(43, 23)
        Me.LabelX13.TabIndex = 206
        Me.LabelX13.Text = "경로4"
        Me.LabelX13.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'btnADH03
        '
        Me.btnADH03.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADH03.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADH03.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADH03.Location = New System.Drawing.Point(189, 65)
        Me.btnADH03.Name = "btnADH03"
        Me.btnADH03.Size = New System.Drawing.Size(44, 21)
        Me.btnADH03.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADH03.TabIndex = 21
        Me.btnADH03.Text = "조회"
        Me.btnADH03.TextColor = System.Drawing.Color.White
        '
        'txtAdHalf_path03
        '
        '
        '
        '
        Me.txtAdHalf_path03.Border.Class = "TextBoxBorder"
        Me.txtAdHalf_path03.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAdHalf_path03.Location = New System.Drawing.Point(60, 65)
        Me.txtAdHalf_path03.Name = "txtAdHalf_path03"
        Me.txtAdHalf_path03.PreventEnterBeep = True
        Me.txtAdHalf_path03.Size = New System.Drawing.Size(125, 21)
        Me.txtAdHalf_path03.TabIndex = 204
        '
        'LabelX14
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX14.Location = New System.Drawing.Point(11, 65)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(43, 23)
        Me.LabelX14.TabIndex = 203
        Me.LabelX14.Text = "경로3"
        Me.LabelX14.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'btnADH02
        '
        Me.btnADH02.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADH02.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADH02.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADH02.Location = New System.Drawing.Point(189, 39)
        Me.btnADH02.Name = "btnADH02"
        Me.btnADH02.Size = New System.Drawing.Size(44, 21)
        Me.btnADH02.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADH02.TabIndex = 20
        Me.btnADH02.Text = "조회"
        Me.btnADH02.TextColor = System.Drawing.Color.White
        '
        'txtAdHalf_path02
        '
        '
        '
        '
        Me.txtAdHalf_path02.Border.Class = "TextBoxBorder"
        Me.txtAdHalf_path02.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAdHalf_path02.Location = New System.Drawing.Point(60, 39)
        Me.txtAdHalf_path02.Name = "txtAdHalf_path02"
        Me.txtAdHalf_path02.PreventEnterBeep = True
        Me.txtAdHalf_path02.Size = New System.Drawing.Size(125, 21)
        Me.txtAdHalf_path02.TabIndex = 201
        '
        'LabelX15
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX15.Location = New System.Drawing.Point(11, 39)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(43, 23)
        Me.LabelX15.TabIndex = 200
        Me.LabelX15.Text = "경로2"
        Me.LabelX15.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'btnADH01
        '
        Me.btnADH01.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnADH01.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnADH01.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnADH01.Location = New System.Drawing.Point(189, 13)
        Me.btnADH01.Name = "btnADH01"
        Me.btnADH01.Size = New System.Drawing.Size(44, 21)
        Me.btnADH01.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnADH01.TabIndex = 19
        Me.btnADH01.Text = "조회"
        Me.btnADH01.TextColor = System.Drawing.Color.White
        '
        'txtAdHalf_path01
        '
        '
        '
        '
        Me.txtAdHalf_path01.Border.Class = "TextBoxBorder"
        Me.txtAdHalf_path01.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAdHalf_path01.Location = New System.Drawing.Point(60, 13)
        Me.txtAdHalf_path01.Name = "txtAdHalf_path01"
        Me.txtAdHalf_path01.PreventEnterBeep = True
        Me.txtAdHalf_path01.Size = New System.Drawing.Size(125, 21)
        Me.txtAdHalf_path01.TabIndex = 198
        '
        'LabelX16
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX16.Location = New System.Drawing.Point(11, 13)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(43, 23)
        Me.LabelX16.TabIndex = 197
        Me.LabelX16.Text = "경로1"
        Me.LabelX16.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX9
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX9.Location = New System.Drawing.Point(24, 29)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(124, 23)
        Me.LabelX9.TabIndex = 166
        Me.LabelX9.Text = "메인광고 형태 설정"
        Me.LabelX9.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label5.Location = New System.Drawing.Point(22, 234)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 28)
        Me.Label5.TabIndex = 107
        Me.Label5.Text = "안내멘트 및 기타"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.PanelEx5.Controls.Add(Me.PanelEx7)
        Me.PanelEx5.Controls.Add(Me.cmbDaegiTime)
        Me.PanelEx5.Controls.Add(Me.LabelX8)
        Me.PanelEx5.Controls.Add(Me.LabelX7)
        Me.PanelEx5.Controls.Add(Me.cmbAnneSpeed)
        Me.PanelEx5.Controls.Add(Me.txtAnneMent)
        Me.PanelEx5.Controls.Add(Me.LabelX4)
        Me.PanelEx5.Controls.Add(Me.LabelX6)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Location = New System.Drawing.Point(36, 245)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(761, 90)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx5.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 108
        '
        'PanelEx7
        '
        Me.PanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.PanelEx7.Controls.Add(Me.rb_P01)
        Me.PanelEx7.Controls.Add(Me.rb_P02)
        Me.PanelEx7.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx7.Location = New System.Drawing.Point(351, 49)
        Me.PanelEx7.Name = "PanelEx7"
        Me.PanelEx7.Size = New System.Drawing.Size(127, 27)
        Me.PanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx7.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx7.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx7.Style.Border = DevComponents.DotNetBar.eBorderType.ThickInset
        Me.PanelEx7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx7.Style.GradientAngle = 90
        Me.PanelEx7.TabIndex = 229
        '
        'rb_P01
        '
        Me.rb_P01.AutoSize = True
        Me.rb_P01.Checked = True
        Me.rb_P01.Location = New System.Drawing.Point(7, 5)
        Me.rb_P01.Name = "rb_P01"
        Me.rb_P01.Size = New System.Drawing.Size(47, 16)
        Me.rb_P01.TabIndex = 7
        Me.rb_P01.TabStop = True
        Me.rb_P01.Text = "보호"
        Me.rb_P01.UseVisualStyleBackColor = True
        '
        'rb_P02
        '
        Me.rb_P02.AutoSize = True
        Me.rb_P02.Location = New System.Drawing.Point(69, 5)
        Me.rb_P02.Name = "rb_P02"
        Me.rb_P02.Size = New System.Drawing.Size(47, 16)
        Me.rb_P02.TabIndex = 8
        Me.rb_P02.Text = "노출"
        Me.rb_P02.UseVisualStyleBackColor = True
        '
        'cmbDaegiTime
        '
        Me.cmbDaegiTime.DisplayMember = "Text"
        Me.cmbDaegiTime.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbDaegiTime.FormattingEnabled = True
        Me.cmbDaegiTime.ItemHeight = 15
        Me.cmbDaegiTime.Location = New System.Drawing.Point(635, 51)
        Me.cmbDaegiTime.Name = "cmbDaegiTime"
        Me.cmbDaegiTime.Size = New System.Drawing.Size(75, 21)
        Me.cmbDaegiTime.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.cmbDaegiTime.TabIndex = 9
        '
        'LabelX8
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX8.Location = New System.Drawing.Point(500, 51)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(124, 23)
        Me.LabelX8.TabIndex = 164
        Me.LabelX8.Text = "리셋 대기시간 설정"
        Me.LabelX8.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX7
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX7.Location = New System.Drawing.Point(241, 52)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(103, 23)
        Me.LabelX7.TabIndex = 161
        Me.LabelX7.Text = "환자명 표시설정"
        Me.LabelX7.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'cmbAnneSpeed
        '
        Me.cmbAnneSpeed.DisplayMember = "Text"
        Me.cmbAnneSpeed.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbAnneSpeed.FormattingEnabled = True
        Me.cmbAnneSpeed.ItemHeight = 15
        Me.cmbAnneSpeed.Location = New System.Drawing.Point(170, 52)
        Me.cmbAnneSpeed.Name = "cmbAnneSpeed"
        Me.cmbAnneSpeed.Size = New System.Drawing.Size(65, 21)
        Me.cmbAnneSpeed.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.cmbAnneSpeed.TabIndex = 6
        '
        'txtAnneMent
        '
        '
        '
        '
        Me.txtAnneMent.Border.Class = "TextBoxBorder"
        Me.txtAnneMent.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAnneMent.Location = New System.Drawing.Point(170, 21)
        Me.txtAnneMent.Multiline = True
        Me.txtAnneMent.Name = "txtAnneMent"
        Me.txtAnneMent.PreventEnterBeep = True
        Me.txtAnneMent.Size = New System.Drawing.Size(541, 23)
        Me.txtAnneMent.TabIndex = 5
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX4.Location = New System.Drawing.Point(100, 53)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(64, 23)
        Me.LabelX4.TabIndex = 149
        Me.LabelX4.Text = "이동속도"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX6.Location = New System.Drawing.Point(21, 21)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(143, 23)
        Me.LabelX6.TabIndex = 144
        Me.LabelX6.Text = "안내멘트"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(22, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 28)
        Me.Label2.TabIndex = 96
        Me.Label2.Text = "메인 화면"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.PanelEx4.Controls.Add(Me.txtMCode)
        Me.PanelEx4.Controls.Add(Me.LabelX22)
        Me.PanelEx4.Controls.Add(Me.Label4)
        Me.PanelEx4.Controls.Add(Me.txtMTime)
        Me.PanelEx4.Controls.Add(Me.Label3)
        Me.PanelEx4.Controls.Add(Me.LabelX2)
        Me.PanelEx4.Controls.Add(Me.txtMphone)
        Me.PanelEx4.Controls.Add(Me.LabelX3)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Location = New System.Drawing.Point(36, 106)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(761, 107)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx4.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 97
        '
        'txtMCode
        '
        '
        '
        '
        Me.txtMCode.Border.Class = "TextBoxBorder"
        Me.txtMCode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMCode.Location = New System.Drawing.Point(175, 76)
        Me.txtMCode.Name = "txtMCode"
        Me.txtMCode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtMCode.PreventEnterBeep = True
        Me.txtMCode.Size = New System.Drawing.Size(144, 21)
        Me.txtMCode.TabIndex = 156
        '
        'LabelX22
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX22.Location = New System.Drawing.Point(26, 77)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(143, 23)
        Me.LabelX22.TabIndex = 155
        Me.LabelX22.Text = "관리자 암호설정"
        Me.LabelX22.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(458, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(293, 12)
        Me.Label4.TabIndex = 154
        Me.Label4.Text = "ex) 오전 9시 ~ 오후 7시 (야간진료 : 수요일 9시까지)"
        '
        'txtMTime
        '
        '
        '
        '
        Me.txtMTime.Border.Class = "TextBoxBorder"
        Me.txtMTime.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMTime.Location = New System.Drawing.Point(175, 48)
        Me.txtMTime.Name = "txtMTime"
        Me.txtMTime.PreventEnterBeep = True
        Me.txtMTime.Size = New System.Drawing.Size(277, 21)
        Me.txtMTime.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(330, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 12)
        Me.Label3.TabIndex = 151
        Me.Label3.Text = "ex) 000-123-4567"
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(26, 48)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(143, 23)
        Me.LabelX2.TabIndex = 149
        Me.LabelX2.Text = "병원 진료시간"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtMphone
        '
        '
        '
        '
        Me.txtMphone.Border.Class = "TextBoxBorder"
        Me.txtMphone.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMphone.Location = New System.Drawing.Point(175, 20)
        Me.txtMphone.Name = "txtMphone"
        Me.txtMphone.PreventEnterBeep = True
        Me.txtMphone.Size = New System.Drawing.Size(144, 21)
        Me.txtMphone.TabIndex = 3
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(26, 21)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(143, 23)
        Me.LabelX3.TabIndex = 144
        Me.LabelX3.Text = "진료문의 번호"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(22, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 28)
        Me.Label1.TabIndex = 91
        Me.Label1.Text = "병원 등록"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.PanelEx3.Controls.Add(Me.btnHpLogoDel)
        Me.PanelEx3.Controls.Add(Me.pb_HpLogo)
        Me.PanelEx3.Controls.Add(Me.btnHpLogo)
        Me.PanelEx3.Controls.Add(Me.txtHpLogo)
        Me.PanelEx3.Controls.Add(Me.LabelX1)
        Me.PanelEx3.Controls.Add(Me.txtHpName)
        Me.PanelEx3.Controls.Add(Me.LabelX11)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Location = New System.Drawing.Point(36, 33)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(761, 40)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 92
        '
        'btnHpLogoDel
        '
        Me.btnHpLogoDel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnHpLogoDel.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnHpLogoDel.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnHpLogoDel.Location = New System.Drawing.Point(633, 11)
        Me.btnHpLogoDel.Name = "btnHpLogoDel"
        Me.btnHpLogoDel.Size = New System.Drawing.Size(44, 21)
        Me.btnHpLogoDel.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnHpLogoDel.TabIndex = 150
        Me.btnHpLogoDel.Text = "삭제"
        Me.btnHpLogoDel.TextColor = System.Drawing.Color.White
        '
        'pb_HpLogo
        '
        Me.pb_HpLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_HpLogo.Location = New System.Drawing.Point(683, 3)
        Me.pb_HpLogo.Name = "pb_HpLogo"
        Me.pb_HpLogo.Size = New System.Drawing.Size(59, 34)
        Me.pb_HpLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_HpLogo.TabIndex = 149
        Me.pb_HpLogo.TabStop = False
        '
        'btnHpLogo
        '
        Me.btnHpLogo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnHpLogo.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnHpLogo.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnHpLogo.Location = New System.Drawing.Point(583, 11)
        Me.btnHpLogo.Name = "btnHpLogo"
        Me.btnHpLogo.Size = New System.Drawing.Size(44, 21)
        Me.btnHpLogo.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnHpLogo.TabIndex = 2
        Me.btnHpLogo.Text = "조회"
        Me.btnHpLogo.TextColor = System.Drawing.Color.White
        '
        'txtHpLogo
        '
        '
        '
        '
        Me.txtHpLogo.Border.Class = "TextBoxBorder"
        Me.txtHpLogo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtHpLogo.Location = New System.Drawing.Point(428, 11)
        Me.txtHpLogo.Name = "txtHpLogo"
        Me.txtHpLogo.PreventEnterBeep = True
        Me.txtHpLogo.Size = New System.Drawing.Size(149, 21)
        Me.txtHpLogo.TabIndex = 147
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(332, 11)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(90, 23)
        Me.LabelX1.TabIndex = 146
        Me.LabelX1.Text = "병원로고 경로"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtHpName
        '
        '
        '
        '
        Me.txtHpName.Border.Class = "TextBoxBorder"
        Me.txtHpName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtHpName.Location = New System.Drawing.Point(175, 11)
        Me.txtHpName.Name = "txtHpName"
        Me.txtHpName.PreventEnterBeep = True
        Me.txtHpName.Size = New System.Drawing.Size(144, 21)
        Me.txtHpName.TabIndex = 1
        '
        'LabelX11
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX11.Location = New System.Drawing.Point(108, 11)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(61, 23)
        Me.LabelX11.TabIndex = 144
        Me.LabelX11.Text = "병원이름"
        Me.LabelX11.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX27
        '
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX27.Location = New System.Drawing.Point(330, 38)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(132, 23)
        Me.LabelX27.TabIndex = 265
        Me.LabelX27.Text = "※ 영수증프린터 속도"
        Me.LabelX27.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'cmbBaudrate
        '
        Me.cmbBaudrate.DisplayMember = "Text"
        Me.cmbBaudrate.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbBaudrate.FormattingEnabled = True
        Me.cmbBaudrate.ItemHeight = 15
        Me.cmbBaudrate.Location = New System.Drawing.Point(468, 37)
        Me.cmbBaudrate.Name = "cmbBaudrate"
        Me.cmbBaudrate.Size = New System.Drawing.Size(92, 21)
        Me.cmbBaudrate.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.cmbBaudrate.TabIndex = 266
        '
        'frmKIBsetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(824, 914)
        Me.Controls.Add(Me.pnl_B_main)
        Me.Controls.Add(Me.pnl_B_top)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmKIBsetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "환경설정(키오스크 입원수납)"
        Me.pnl_B_top.ResumeLayout(False)
        Me.pnl_B_main.ResumeLayout(False)
        Me.pnl_B_main.PerformLayout()
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx1.PerformLayout()
        Me.PanelEx6.ResumeLayout(False)
        Me.PanelEx6.PerformLayout()
        Me.PanelEx8.ResumeLayout(False)
        Me.PanelEx8.PerformLayout()
        Me.pnl_adAll.ResumeLayout(False)
        CType(Me.pb_all05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_all04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_all03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_all02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_all01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_adHalf.ResumeLayout(False)
        CType(Me.pb_half05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_half04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_half03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_half02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_half01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx5.ResumeLayout(False)
        Me.PanelEx7.ResumeLayout(False)
        Me.PanelEx7.PerformLayout()
        Me.PanelEx4.ResumeLayout(False)
        Me.PanelEx4.PerformLayout()
        Me.PanelEx3.ResumeLayout(False)
        CType(Me.pb_HpLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
