Partial Class ChartPageForm
    Inherits System.Windows.Forms.Form

    'REQUIRED BY THE WINDOWS FORM DESIGNER
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChartPageForm))
        Me.CcncPanel = New DevComponents.DotNetBar.PanelEx()
        Me.pnl_Middle = New DevComponents.DotNetBar.PanelEx()
        Me.MainButtonPanel = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonPanel4 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonSlot4 = New garroNo.myButton()
        Me.pnlBS4 = New DevComponents.DotNetBar.PanelEx()
        Me.StationLabel4 = New DevComponents.DotNetBar.LabelX()
        Me.pnlChart4 = New DevComponents.DotNetBar.PanelEx()
        Me.lblChart4 = New DevComponents.DotNetBar.LabelX()
        Me.BirthPhotoPanel4 = New System.Windows.Forms.Panel()
        Me.BirthLabel4 = New DevComponents.DotNetBar.LabelX()
        Me.NamePhotoPanel4 = New System.Windows.Forms.Panel()
        Me.NamePicture4 = New System.Windows.Forms.PictureBox()
        Me.BirthPanel4 = New System.Windows.Forms.Panel()
        Me.BirthPicture4 = New System.Windows.Forms.PictureBox()
        Me.NamePanel4 = New System.Windows.Forms.Panel()
        Me.lblName4 = New DevComponents.DotNetBar.LabelX()
        Me.SpacerPanel3 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonPanel3 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonSlot3 = New garroNo.myButton()
        Me.pnlBS3 = New DevComponents.DotNetBar.PanelEx()
        Me.StationLabel3 = New DevComponents.DotNetBar.LabelX()
        Me.pnlChart3 = New DevComponents.DotNetBar.PanelEx()
        Me.lblChart3 = New DevComponents.DotNetBar.LabelX()
        Me.BirthPhotoPanel3 = New System.Windows.Forms.Panel()
        Me.BirthLabel3 = New DevComponents.DotNetBar.LabelX()
        Me.NamePhotoPanel3 = New System.Windows.Forms.Panel()
        Me.NamePicture3 = New System.Windows.Forms.PictureBox()
        Me.BirthPanel3 = New System.Windows.Forms.Panel()
        Me.BirthPicture3 = New System.Windows.Forms.PictureBox()
        Me.NamePanel3 = New System.Windows.Forms.Panel()
        Me.lblName3 = New DevComponents.DotNetBar.LabelX()
        Me.SpacerPanel2 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonPanel2 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonSlot2 = New garroNo.myButton()
        Me.pnlBS2 = New DevComponents.DotNetBar.PanelEx()
        Me.StationLabel2 = New DevComponents.DotNetBar.LabelX()
        Me.pnlChart2 = New DevComponents.DotNetBar.PanelEx()
        Me.lblChart2 = New DevComponents.DotNetBar.LabelX()
        Me.BirthPhotoPanel2 = New System.Windows.Forms.Panel()
        Me.BirthLabel2 = New DevComponents.DotNetBar.LabelX()
        Me.NamePhotoPanel2 = New System.Windows.Forms.Panel()
        Me.NamePicture2 = New System.Windows.Forms.PictureBox()
        Me.BirthPanel2 = New System.Windows.Forms.Panel()
        Me.BirthPicture2 = New System.Windows.Forms.PictureBox()
        Me.NamePanel2 = New System.Windows.Forms.Panel()
        Me.lblName2 = New DevComponents.DotNetBar.LabelX()
        Me.SpacerPanel1 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonPanel1 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonSlot1 = New garroNo.myButton()
        Me.pnlBS1 = New DevComponents.DotNetBar.PanelEx()
        Me.StationLabel1 = New DevComponents.DotNetBar.LabelX()
        Me.pnlChart1 = New DevComponents.DotNetBar.PanelEx()
        Me.lblChart1 = New DevComponents.DotNetBar.LabelX()
        Me.BirthPhotoPanel1 = New System.Windows.Forms.Panel()
        Me.BirthLabel1 = New DevComponents.DotNetBar.LabelX()
        Me.NamePhotoPanel1 = New System.Windows.Forms.Panel()
        Me.NamePicture1 = New System.Windows.Forms.PictureBox()
        Me.BirthPanel1 = New System.Windows.Forms.Panel()
        Me.BirthPicture1 = New System.Windows.Forms.PictureBox()
        Me.NamePanel1 = New System.Windows.Forms.Panel()
        Me.lblName1 = New DevComponents.DotNetBar.LabelX()
        Me.pnlMRight = New DevComponents.DotNetBar.PanelEx()
        Me.ScrollContainter = New System.Windows.Forms.Panel()
        Me.btnDown = New garroNo.myButton()
        Me.btnUp = New garroNo.myButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlMleft = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.pnl_HomeButton = New DevComponents.DotNetBar.PanelEx()
        Me.pnl_home02 = New DevComponents.DotNetBar.PanelEx()
        Me.pnl_Backp07 = New DevComponents.DotNetBar.PanelEx()
        Me.pnl_Backp06 = New DevComponents.DotNetBar.PanelEx()
        Me.pnl_Backp08 = New DevComponents.DotNetBar.PanelEx()
        Me.pnl_Backp05 = New DevComponents.DotNetBar.PanelEx()
        Me.btnHome = New garroNo.myButton()
        Me.pnl_home01 = New DevComponents.DotNetBar.PanelEx()
        Me.pnl_Backp03 = New DevComponents.DotNetBar.PanelEx()
        Me.pnl_Backp02 = New DevComponents.DotNetBar.PanelEx()
        Me.pnl_Backp04 = New DevComponents.DotNetBar.PanelEx()
        Me.pnl_Backp01 = New DevComponents.DotNetBar.PanelEx()
        Me.btnBefore = New garroNo.myButton()
        Me.pnl_Space05 = New DevComponents.DotNetBar.PanelEx()
        Me.pnl_Space06 = New DevComponents.DotNetBar.PanelEx()
        Me.pnl_anne1 = New DevComponents.DotNetBar.PanelEx()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pnl_Space01 = New DevComponents.DotNetBar.PanelEx()
        Me.lblResetTime = New DevComponents.DotNetBar.LabelX()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.lblHospitalName = New DevComponents.DotNetBar.LabelX()
        Me.CcncPanel.SuspendLayout()
        Me.pnl_Middle.SuspendLayout()
        Me.MainButtonPanel.SuspendLayout()
        Me.ButtonPanel4.SuspendLayout()
        Me.ButtonSlot4.SuspendLayout()
        Me.pnlBS4.SuspendLayout()
        Me.pnlChart4.SuspendLayout()
        Me.BirthPhotoPanel4.SuspendLayout()
        Me.NamePhotoPanel4.SuspendLayout()
        CType(Me.NamePicture4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BirthPanel4.SuspendLayout()
        CType(Me.BirthPicture4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NamePanel4.SuspendLayout()
        Me.ButtonPanel3.SuspendLayout()
        Me.ButtonSlot3.SuspendLayout()
        Me.pnlBS3.SuspendLayout()
        Me.pnlChart3.SuspendLayout()
        Me.BirthPhotoPanel3.SuspendLayout()
        Me.NamePhotoPanel3.SuspendLayout()
        CType(Me.NamePicture3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BirthPanel3.SuspendLayout()
        CType(Me.BirthPicture3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NamePanel3.SuspendLayout()
        Me.ButtonPanel2.SuspendLayout()
        Me.ButtonSlot2.SuspendLayout()
        Me.pnlBS2.SuspendLayout()
        Me.pnlChart2.SuspendLayout()
        Me.BirthPhotoPanel2.SuspendLayout()
        Me.NamePhotoPanel2.SuspendLayout()
        CType(Me.NamePicture2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BirthPanel2.SuspendLayout()
        CType(Me.BirthPicture2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NamePanel2.SuspendLayout()
        Me.ButtonPanel1.SuspendLayout()
        Me.ButtonSlot1.SuspendLayout()
        Me.pnlBS1.SuspendLayout()
        Me.pnlChart1.SuspendLayout()
        Me.BirthPhotoPanel1.SuspendLayout()
        Me.NamePhotoPanel1.SuspendLayout()
        CType(Me.NamePicture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BirthPanel1.SuspendLayout()
        CType(Me.BirthPicture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NamePanel1.SuspendLayout()
        Me.pnlMRight.SuspendLayout()
        Me.ScrollContainter.SuspendLayout()
        Me.pnl_HomeButton.SuspendLayout()
        Me.pnl_home02.SuspendLayout()
        Me.pnl_home01.SuspendLayout()
        Me.pnl_anne1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Space01.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_CCNC
        '
        Me.CcncPanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.CcncPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CcncPanel.Controls.Add(Me.pnl_Middle)
        Me.CcncPanel.Controls.Add(Me.pnl_HomeButton)
        Me.CcncPanel.Controls.Add(Me.pnl_anne1)
        Me.CcncPanel.Controls.Add(Me.pnl_Space01)
        Me.CcncPanel.Controls.Add(Me.pnlTop)
        Me.CcncPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.CcncPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CcncPanel.Location = New System.Drawing.Point(0, 0)
        Me.CcncPanel.Name = "pnl_CCNC"
        Me.CcncPanel.Size = New System.Drawing.Size(1080, 1780)
        Me.CcncPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.CcncPanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.CcncPanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.CcncPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.CcncPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.CcncPanel.Style.GradientAngle = 90
        Me.CcncPanel.TabIndex = 0
        '
        'pnl_Middle
        '
        Me.pnl_Middle.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_Middle.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_Middle.Controls.Add(Me.MainButtonPanel)
        Me.pnl_Middle.Controls.Add(Me.pnlMRight)
        Me.pnl_Middle.Controls.Add(Me.pnlMleft)
        Me.pnl_Middle.Controls.Add(Me.PanelEx2)
        Me.pnl_Middle.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_Middle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Middle.Location = New System.Drawing.Point(0, 333)
        Me.pnl_Middle.Name = "pnl_Middle"
        Me.pnl_Middle.Size = New System.Drawing.Size(1080, 1094)
        Me.pnl_Middle.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_Middle.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_Middle.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_Middle.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_Middle.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_Middle.Style.GradientAngle = 90
        Me.pnl_Middle.TabIndex = 153
        '
        'pnlM_btn
        '
        Me.MainButtonPanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.MainButtonPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.MainButtonPanel.Controls.Add(Me.ButtonPanel4)
        Me.MainButtonPanel.Controls.Add(Me.SpacerPanel3)
        Me.MainButtonPanel.Controls.Add(Me.ButtonPanel3)
        Me.MainButtonPanel.Controls.Add(Me.SpacerPanel2)
        Me.MainButtonPanel.Controls.Add(Me.ButtonPanel2)
        Me.MainButtonPanel.Controls.Add(Me.SpacerPanel1)
        Me.MainButtonPanel.Controls.Add(Me.ButtonPanel1)
        Me.MainButtonPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.MainButtonPanel.Location = New System.Drawing.Point(90, 32)
        Me.MainButtonPanel.Name = "pnlM_btn"
        Me.MainButtonPanel.Size = New System.Drawing.Size(900, 1062)
        Me.MainButtonPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.MainButtonPanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.MainButtonPanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.MainButtonPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.MainButtonPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.MainButtonPanel.Style.GradientAngle = 90
        Me.MainButtonPanel.TabIndex = 141
        '
        'pnlBtn_4
        '
        Me.ButtonPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.ButtonPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonPanel4.Controls.Add(Me.ButtonSlot4)
        Me.ButtonPanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.ButtonPanel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonPanel4.Location = New System.Drawing.Point(0, 783)
        Me.ButtonPanel4.Name = "pnlBtn_4"
        Me.ButtonPanel4.Size = New System.Drawing.Size(900, 251)
        Me.ButtonPanel4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ButtonPanel4.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ButtonPanel4.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ButtonPanel4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ButtonPanel4.Style.BorderColor.Color = System.Drawing.Color.Black
        Me.ButtonPanel4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ButtonPanel4.Style.GradientAngle = 90
        Me.ButtonPanel4.TabIndex = 46
        Me.ButtonPanel4.Visible = False
        '
        'btn04
        '
        Me.ButtonSlot4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonSlot4.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonSlot4.Controls.Add(Me.pnlBS4)
        Me.ButtonSlot4.Controls.Add(Me.pnlChart4)
        Me.ButtonSlot4.Controls.Add(Me.BirthPhotoPanel4)
        Me.ButtonSlot4.Controls.Add(Me.NamePhotoPanel4)
        Me.ButtonSlot4.Controls.Add(Me.BirthPanel4)
        Me.ButtonSlot4.Controls.Add(Me.NamePanel4)
        Me.ButtonSlot4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSlot4.Image = CType(resources.GetObject("btn04.Image"), System.Drawing.Image)
        Me.ButtonSlot4.Location = New System.Drawing.Point(0, 0)
        Me.ButtonSlot4.Name = "btn04"
        Me.ButtonSlot4.Size = New System.Drawing.Size(900, 251)
        Me.ButtonSlot4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonSlot4.TabIndex = 45
        '
        'pnlBS4
        '
        Me.pnlBS4.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBS4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlBS4.Controls.Add(Me.StationLabel4)
        Me.pnlBS4.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBS4.Location = New System.Drawing.Point(415, 55)
        Me.pnlBS4.Name = "pnlBS4"
        Me.pnlBS4.Size = New System.Drawing.Size(433, 65)
        Me.pnlBS4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBS4.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlBS4.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlBS4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlBS4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBS4.Style.GradientAngle = 90
        Me.pnlBS4.TabIndex = 8
        '
        'lblBs4
        '
        Me.StationLabel4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StationLabel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StationLabel4.Location = New System.Drawing.Point(0, 0)
        Me.StationLabel4.Name = "lblBs4"
        Me.StationLabel4.Size = New System.Drawing.Size(433, 65)
        Me.StationLabel4.TabIndex = 0
        Me.StationLabel4.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'pnlChart4
        '
        Me.pnlChart4.CanvasColor = System.Drawing.Color.Transparent
        Me.pnlChart4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlChart4.Controls.Add(Me.lblChart4)
        Me.pnlChart4.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlChart4.Location = New System.Drawing.Point(630, 130)
        Me.pnlChart4.Name = "pnlChart4"
        Me.pnlChart4.Size = New System.Drawing.Size(218, 65)
        Me.pnlChart4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlChart4.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlChart4.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlChart4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlChart4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlChart4.Style.GradientAngle = 90
        Me.pnlChart4.TabIndex = 4
        '
        'lblChart4
        '
        Me.lblChart4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblChart4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblChart4.Location = New System.Drawing.Point(0, 0)
        Me.lblChart4.Name = "lblChart4"
        Me.lblChart4.Size = New System.Drawing.Size(218, 65)
        Me.lblChart4.TabIndex = 4
        Me.lblChart4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlPbirth_4
        '
        Me.BirthPhotoPanel4.Controls.Add(Me.BirthLabel4)
        Me.BirthPhotoPanel4.Location = New System.Drawing.Point(281, 130)
        Me.BirthPhotoPanel4.Name = "pnlPbirth_4"
        Me.BirthPhotoPanel4.Size = New System.Drawing.Size(340, 60)
        Me.BirthPhotoPanel4.TabIndex = 3
        '
        'lblBirth_4
        '
        Me.BirthLabel4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BirthLabel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BirthLabel4.Location = New System.Drawing.Point(0, 0)
        Me.BirthLabel4.Name = "lblBirth_4"
        Me.BirthLabel4.Size = New System.Drawing.Size(340, 60)
        Me.BirthLabel4.TabIndex = 3
        '
        'pnlpName_4
        '
        Me.NamePhotoPanel4.Controls.Add(Me.NamePicture4)
        Me.NamePhotoPanel4.Location = New System.Drawing.Point(320, 53)
        Me.NamePhotoPanel4.Name = "pnlpName_4"
        Me.NamePhotoPanel4.Size = New System.Drawing.Size(83, 65)
        Me.NamePhotoPanel4.TabIndex = 2
        '
        'pbName_4
        '
        Me.NamePicture4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NamePicture4.Location = New System.Drawing.Point(0, 0)
        Me.NamePicture4.Name = "pbName_4"
        Me.NamePicture4.Size = New System.Drawing.Size(83, 65)
        Me.NamePicture4.TabIndex = 2
        Me.NamePicture4.TabStop = False
        '
        'pnlBirth_4
        '
        Me.BirthPanel4.Controls.Add(Me.BirthPicture4)
        Me.BirthPanel4.Location = New System.Drawing.Point(81, 130)
        Me.BirthPanel4.Name = "pnlBirth_4"
        Me.BirthPanel4.Size = New System.Drawing.Size(200, 60)
        Me.BirthPanel4.TabIndex = 1
        '
        'pbBirth_4
        '
        Me.BirthPicture4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BirthPicture4.Location = New System.Drawing.Point(0, 0)
        Me.BirthPicture4.Name = "pbBirth_4"
        Me.BirthPicture4.Size = New System.Drawing.Size(200, 60)
        Me.BirthPicture4.TabIndex = 2
        Me.BirthPicture4.TabStop = False
        '
        'pnlName_4
        '
        Me.NamePanel4.Controls.Add(Me.lblName4)
        Me.NamePanel4.Location = New System.Drawing.Point(81, 53)
        Me.NamePanel4.Name = "pnlName_4"
        Me.NamePanel4.Size = New System.Drawing.Size(239, 65)
        Me.NamePanel4.TabIndex = 0
        '
        'lblName4
        '
        Me.lblName4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName4.Location = New System.Drawing.Point(0, 0)
        Me.lblName4.Name = "lblName4"
        Me.lblName4.Size = New System.Drawing.Size(239, 65)
        Me.lblName4.TabIndex = 2
        Me.lblName4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlSp03
        '
        Me.SpacerPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.SpacerPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SpacerPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.SpacerPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.SpacerPanel3.Location = New System.Drawing.Point(0, 773)
        Me.SpacerPanel3.Name = "pnlSp03"
        Me.SpacerPanel3.Size = New System.Drawing.Size(900, 10)
        Me.SpacerPanel3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.SpacerPanel3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.SpacerPanel3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.SpacerPanel3.Style.BorderColor.Color = System.Drawing.Color.Black
        Me.SpacerPanel3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.SpacerPanel3.Style.GradientAngle = 90
        Me.SpacerPanel3.TabIndex = 42
        '
        'pnlBtn_3
        '
        Me.ButtonPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.ButtonPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonPanel3.Controls.Add(Me.ButtonSlot3)
        Me.ButtonPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.ButtonPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonPanel3.Location = New System.Drawing.Point(0, 522)
        Me.ButtonPanel3.Name = "pnlBtn_3"
        Me.ButtonPanel3.Size = New System.Drawing.Size(900, 251)
        Me.ButtonPanel3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ButtonPanel3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ButtonPanel3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ButtonPanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ButtonPanel3.Style.BorderColor.Color = System.Drawing.Color.Black
        Me.ButtonPanel3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ButtonPanel3.Style.GradientAngle = 90
        Me.ButtonPanel3.TabIndex = 38
        Me.ButtonPanel3.Visible = False
        '
        'btn03
        '
        Me.ButtonSlot3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonSlot3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonSlot3.Controls.Add(Me.pnlBS3)
        Me.ButtonSlot3.Controls.Add(Me.pnlChart3)
        Me.ButtonSlot3.Controls.Add(Me.BirthPhotoPanel3)
        Me.ButtonSlot3.Controls.Add(Me.NamePhotoPanel3)
        Me.ButtonSlot3.Controls.Add(Me.BirthPanel3)
        Me.ButtonSlot3.Controls.Add(Me.NamePanel3)
        Me.ButtonSlot3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSlot3.Image = CType(resources.GetObject("btn03.Image"), System.Drawing.Image)
        Me.ButtonSlot3.Location = New System.Drawing.Point(0, 0)
        Me.ButtonSlot3.Name = "btn03"
        Me.ButtonSlot3.Size = New System.Drawing.Size(900, 251)
        Me.ButtonSlot3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonSlot3.TabIndex = 44
        '
        'pnlBS3
        '
        Me.pnlBS3.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBS3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlBS3.Controls.Add(Me.StationLabel3)
        Me.pnlBS3.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBS3.Location = New System.Drawing.Point(415, 55)
        Me.pnlBS3.Name = "pnlBS3"
        Me.pnlBS3.Size = New System.Drawing.Size(433, 65)
        Me.pnlBS3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBS3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlBS3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlBS3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlBS3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBS3.Style.GradientAngle = 90
        Me.pnlBS3.TabIndex = 8
        '
        'lblBs3
        '
        Me.StationLabel3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StationLabel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StationLabel3.Location = New System.Drawing.Point(0, 0)
        Me.StationLabel3.Name = "lblBs3"
        Me.StationLabel3.Size = New System.Drawing.Size(433, 65)
        Me.StationLabel3.TabIndex = 0
        Me.StationLabel3.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'pnlChart3
        '
        Me.pnlChart3.CanvasColor = System.Drawing.Color.Transparent
        Me.pnlChart3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlChart3.Controls.Add(Me.lblChart3)
        Me.pnlChart3.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlChart3.Location = New System.Drawing.Point(630, 130)
        Me.pnlChart3.Name = "pnlChart3"
        Me.pnlChart3.Size = New System.Drawing.Size(218, 65)
        Me.pnlChart3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlChart3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlChart3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlChart3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlChart3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlChart3.Style.GradientAngle = 90
        Me.pnlChart3.TabIndex = 4
        '
        'lblChart3
        '
        Me.lblChart3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblChart3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblChart3.Location = New System.Drawing.Point(0, 0)
        Me.lblChart3.Name = "lblChart3"
        Me.lblChart3.Size = New System.Drawing.Size(218, 65)
        Me.lblChart3.TabIndex = 4
        Me.lblChart3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlPbirth_3
        '
        Me.BirthPhotoPanel3.Controls.Add(Me.BirthLabel3)
        Me.BirthPhotoPanel3.Location = New System.Drawing.Point(281, 130)
        Me.BirthPhotoPanel3.Name = "pnlPbirth_3"
        Me.BirthPhotoPanel3.Size = New System.Drawing.Size(340, 60)
        Me.BirthPhotoPanel3.TabIndex = 3
        '
        'lblBirth_3
        '
        Me.BirthLabel3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BirthLabel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BirthLabel3.Location = New System.Drawing.Point(0, 0)
        Me.BirthLabel3.Name = "lblBirth_3"
        Me.BirthLabel3.Size = New System.Drawing.Size(340, 60)
        Me.BirthLabel3.TabIndex = 3
        '
        'pnlpName_3
        '
        Me.NamePhotoPanel3.Controls.Add(Me.NamePicture3)
        Me.NamePhotoPanel3.Location = New System.Drawing.Point(320, 53)
        Me.NamePhotoPanel3.Name = "pnlpName_3"
        Me.NamePhotoPanel3.Size = New System.Drawing.Size(83, 65)
        Me.NamePhotoPanel3.TabIndex = 2
        '
        'pbName_3
        '
        Me.NamePicture3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NamePicture3.Location = New System.Drawing.Point(0, 0)
        Me.NamePicture3.Name = "pbName_3"
        Me.NamePicture3.Size = New System.Drawing.Size(83, 65)
        Me.NamePicture3.TabIndex = 2
        Me.NamePicture3.TabStop = False
        '
        'pnlBirth_3
        '
        Me.BirthPanel3.Controls.Add(Me.BirthPicture3)
        Me.BirthPanel3.Location = New System.Drawing.Point(81, 130)
        Me.BirthPanel3.Name = "pnlBirth_3"
        Me.BirthPanel3.Size = New System.Drawing.Size(200, 60)
        Me.BirthPanel3.TabIndex = 1
        '
        'pbBirth_3
        '
        Me.BirthPicture3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BirthPicture3.Location = New System.Drawing.Point(0, 0)
        Me.BirthPicture3.Name = "pbBirth_3"
        Me.BirthPicture3.Size = New System.Drawing.Size(200, 60)
        Me.BirthPicture3.TabIndex = 2
        Me.BirthPicture3.TabStop = False
        '
        'pnlName_3
        '
        Me.NamePanel3.Controls.Add(Me.lblName3)
        Me.NamePanel3.Location = New System.Drawing.Point(81, 53)
        Me.NamePanel3.Name = "pnlName_3"
        Me.NamePanel3.Size = New System.Drawing.Size(239, 65)
        Me.NamePanel3.TabIndex = 0
        '
        'lblName3
        '
        Me.lblName3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName3.Location = New System.Drawing.Point(0, 0)
        Me.lblName3.Name = "lblName3"
        Me.lblName3.Size = New System.Drawing.Size(239, 65)
        Me.lblName3.TabIndex = 2
        Me.lblName3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlSp02
        '
        Me.SpacerPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.SpacerPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SpacerPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.SpacerPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SpacerPanel2.Location = New System.Drawing.Point(0, 512)
        Me.SpacerPanel2.Name = "pnlSp02"
        Me.SpacerPanel2.Size = New System.Drawing.Size(900, 10)
        Me.SpacerPanel2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.SpacerPanel2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.SpacerPanel2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.SpacerPanel2.Style.BorderColor.Color = System.Drawing.Color.Black
        Me.SpacerPanel2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.SpacerPanel2.Style.GradientAngle = 90
        Me.SpacerPanel2.TabIndex = 34
        '
        'pnlBtn_2
        '
        Me.ButtonPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.ButtonPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonPanel2.Controls.Add(Me.ButtonSlot2)
        Me.ButtonPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.ButtonPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonPanel2.Location = New System.Drawing.Point(0, 261)
        Me.ButtonPanel2.Name = "pnlBtn_2"
        Me.ButtonPanel2.Size = New System.Drawing.Size(900, 251)
        Me.ButtonPanel2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ButtonPanel2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ButtonPanel2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ButtonPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ButtonPanel2.Style.BorderColor.Color = System.Drawing.Color.Black
        Me.ButtonPanel2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ButtonPanel2.Style.GradientAngle = 90
        Me.ButtonPanel2.TabIndex = 30
        Me.ButtonPanel2.Visible = False
        '
        'btn02
        '
        Me.ButtonSlot2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonSlot2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonSlot2.Controls.Add(Me.pnlBS2)
        Me.ButtonSlot2.Controls.Add(Me.pnlChart2)
        Me.ButtonSlot2.Controls.Add(Me.BirthPhotoPanel2)
        Me.ButtonSlot2.Controls.Add(Me.NamePhotoPanel2)
        Me.ButtonSlot2.Controls.Add(Me.BirthPanel2)
        Me.ButtonSlot2.Controls.Add(Me.NamePanel2)
        Me.ButtonSlot2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSlot2.Image = CType(resources.GetObject("btn02.Image"), System.Drawing.Image)
        Me.ButtonSlot2.Location = New System.Drawing.Point(0, 0)
        Me.ButtonSlot2.Name = "btn02"
        Me.ButtonSlot2.Size = New System.Drawing.Size(900, 251)
        Me.ButtonSlot2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonSlot2.TabIndex = 43
        '
        'pnlBS2
        '
        Me.pnlBS2.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBS2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlBS2.Controls.Add(Me.StationLabel2)
        Me.pnlBS2.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBS2.Location = New System.Drawing.Point(415, 55)
        Me.pnlBS2.Name = "pnlBS2"
        Me.pnlBS2.Size = New System.Drawing.Size(433, 65)
        Me.pnlBS2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBS2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlBS2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlBS2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlBS2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBS2.Style.GradientAngle = 90
        Me.pnlBS2.TabIndex = 8
        '
        'lblBs2
        '
        Me.StationLabel2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StationLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StationLabel2.Location = New System.Drawing.Point(0, 0)
        Me.StationLabel2.Name = "lblBs2"
        Me.StationLabel2.Size = New System.Drawing.Size(433, 65)
        Me.StationLabel2.TabIndex = 0
        Me.StationLabel2.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'pnlChart2
        '
        Me.pnlChart2.CanvasColor = System.Drawing.Color.Transparent
        Me.pnlChart2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlChart2.Controls.Add(Me.lblChart2)
        Me.pnlChart2.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlChart2.Location = New System.Drawing.Point(630, 130)
        Me.pnlChart2.Name = "pnlChart2"
        Me.pnlChart2.Size = New System.Drawing.Size(218, 65)
        Me.pnlChart2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlChart2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlChart2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlChart2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlChart2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlChart2.Style.GradientAngle = 90
        Me.pnlChart2.TabIndex = 4
        '
        'lblChart2
        '
        Me.lblChart2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblChart2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblChart2.Location = New System.Drawing.Point(0, 0)
        Me.lblChart2.Name = "lblChart2"
        Me.lblChart2.Size = New System.Drawing.Size(218, 65)
        Me.lblChart2.TabIndex = 4
        Me.lblChart2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlPbirth_2
        '
        Me.BirthPhotoPanel2.Controls.Add(Me.BirthLabel2)
        Me.BirthPhotoPanel2.Location = New System.Drawing.Point(281, 130)
        Me.BirthPhotoPanel2.Name = "pnlPbirth_2"
        Me.BirthPhotoPanel2.Size = New System.Drawing.Size(340, 60)
        Me.BirthPhotoPanel2.TabIndex = 3
        '
        'lblBirth_2
        '
        Me.BirthLabel2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BirthLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BirthLabel2.Location = New System.Drawing.Point(0, 0)
        Me.BirthLabel2.Name = "lblBirth_2"
        Me.BirthLabel2.Size = New System.Drawing.Size(340, 60)
        Me.BirthLabel2.TabIndex = 3
        '
        'pnlpName_2
        '
        Me.NamePhotoPanel2.Controls.Add(Me.NamePicture2)
        Me.NamePhotoPanel2.Location = New System.Drawing.Point(320, 53)
        Me.NamePhotoPanel2.Name = "pnlpName_2"
        Me.NamePhotoPanel2.Size = New System.Drawing.Size(83, 65)
        Me.NamePhotoPanel2.TabIndex = 2
        '
        'pbName_2
        '
        Me.NamePicture2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NamePicture2.Location = New System.Drawing.Point(0, 0)
        Me.NamePicture2.Name = "pbName_2"
        Me.NamePicture2.Size = New System.Drawing.Size(83, 65)
        Me.NamePicture2.TabIndex = 2
        Me.NamePicture2.TabStop = False
        '
        'pnlBirth_2
        '
        Me.BirthPanel2.Controls.Add(Me.BirthPicture2)
        Me.BirthPanel2.Location = New System.Drawing.Point(81, 130)
        Me.BirthPanel2.Name = "pnlBirth_2"
        Me.BirthPanel2.Size = New System.Drawing.Size(200, 60)
        Me.BirthPanel2.TabIndex = 1
        '
        'pbBirth_2
        '
        Me.BirthPicture2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BirthPicture2.Location = New System.Drawing.Point(0, 0)
        Me.BirthPicture2.Name = "pbBirth_2"
        Me.BirthPicture2.Size = New System.Drawing.Size(200, 60)
        Me.BirthPicture2.TabIndex = 2
        Me.BirthPicture2.TabStop = False
        '
        'pnlName_2
        '
        Me.NamePanel2.Controls.Add(Me.lblName2)
        Me.NamePanel2.Location = New System.Drawing.Point(81, 53)
        Me.NamePanel2.Name = "pnlName_2"
        Me.NamePanel2.Size = New System.Drawing.Size(239, 65)
        Me.NamePanel2.TabIndex = 0
        '
        'lblName2
        '
        Me.lblName2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName2.Location = New System.Drawing.Point(0, 0)
        Me.lblName2.Name = "lblName2"
        Me.lblName2.Size = New System.Drawing.Size(239, 65)
        Me.lblName2.TabIndex = 2
        Me.lblName2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlSp01
        '
        Me.SpacerPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.SpacerPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SpacerPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.SpacerPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SpacerPanel1.Location = New System.Drawing.Point(0, 251)
        Me.SpacerPanel1.Name = "pnlSp01"
        Me.SpacerPanel1.Size = New System.Drawing.Size(900, 10)
        Me.SpacerPanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.SpacerPanel1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.SpacerPanel1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.SpacerPanel1.Style.BorderColor.Color = System.Drawing.Color.Black
        Me.SpacerPanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.SpacerPanel1.Style.GradientAngle = 90
        Me.SpacerPanel1.TabIndex = 7
        '
        'pnlBtn_1
        '
        Me.ButtonPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ButtonPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonPanel1.Controls.Add(Me.ButtonSlot1)
        Me.ButtonPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ButtonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.ButtonPanel1.Name = "pnlBtn_1"
        Me.ButtonPanel1.Size = New System.Drawing.Size(900, 251)
        Me.ButtonPanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ButtonPanel1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ButtonPanel1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ButtonPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ButtonPanel1.Style.BorderColor.Color = System.Drawing.Color.Black
        Me.ButtonPanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ButtonPanel1.Style.GradientAngle = 90
        Me.ButtonPanel1.TabIndex = 0
        '
        'btn01
        '
        Me.ButtonSlot1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonSlot1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonSlot1.Controls.Add(Me.pnlBS1)
        Me.ButtonSlot1.Controls.Add(Me.pnlChart1)
        Me.ButtonSlot1.Controls.Add(Me.BirthPhotoPanel1)
        Me.ButtonSlot1.Controls.Add(Me.NamePhotoPanel1)
        Me.ButtonSlot1.Controls.Add(Me.BirthPanel1)
        Me.ButtonSlot1.Controls.Add(Me.NamePanel1)
        Me.ButtonSlot1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSlot1.Image = CType(resources.GetObject("btn01.Image"), System.Drawing.Image)
        Me.ButtonSlot1.Location = New System.Drawing.Point(0, 0)
        Me.ButtonSlot1.Name = "btn01"
        Me.ButtonSlot1.Size = New System.Drawing.Size(900, 251)
        Me.ButtonSlot1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonSlot1.TabIndex = 42
        '
        'pnlBS1
        '
        Me.pnlBS1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBS1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlBS1.Controls.Add(Me.StationLabel1)
        Me.pnlBS1.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBS1.Location = New System.Drawing.Point(415, 55)
        Me.pnlBS1.Name = "pnlBS1"
        Me.pnlBS1.Size = New System.Drawing.Size(433, 65)
        Me.pnlBS1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBS1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlBS1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlBS1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlBS1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBS1.Style.GradientAngle = 90
        Me.pnlBS1.TabIndex = 8
        '
        'lblBs1
        '
        Me.StationLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StationLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StationLabel1.Location = New System.Drawing.Point(0, 0)
        Me.StationLabel1.Name = "lblBs1"
        Me.StationLabel1.Size = New System.Drawing.Size(433, 65)
        Me.StationLabel1.TabIndex = 0
        Me.StationLabel1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'pnlChart1
        '
        Me.pnlChart1.CanvasColor = System.Drawing.Color.Transparent
        Me.pnlChart1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlChart1.Controls.Add(Me.lblChart1)
        Me.pnlChart1.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlChart1.Location = New System.Drawing.Point(630, 130)
        Me.pnlChart1.Name = "pnlChart1"
        Me.pnlChart1.Size = New System.Drawing.Size(218, 65)
        Me.pnlChart1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlChart1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlChart1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlChart1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlChart1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlChart1.Style.GradientAngle = 90
        Me.pnlChart1.TabIndex = 4
        '
        'lblChart1
        '
        Me.lblChart1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblChart1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblChart1.Location = New System.Drawing.Point(0, 0)
        Me.lblChart1.Name = "lblChart1"
        Me.lblChart1.Size = New System.Drawing.Size(218, 65)
        Me.lblChart1.TabIndex = 3
        Me.lblChart1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlPbirth_1
        '
        Me.BirthPhotoPanel1.Controls.Add(Me.BirthLabel1)
        Me.BirthPhotoPanel1.Location = New System.Drawing.Point(280, 130)
        Me.BirthPhotoPanel1.Name = "pnlPbirth_1"
        Me.BirthPhotoPanel1.Size = New System.Drawing.Size(340, 60)
        Me.BirthPhotoPanel1.TabIndex = 3
        '
        'lblBirth_1
        '
        Me.BirthLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BirthLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BirthLabel1.Location = New System.Drawing.Point(0, 0)
        Me.BirthLabel1.Name = "lblBirth_1"
        Me.BirthLabel1.Size = New System.Drawing.Size(340, 60)
        Me.BirthLabel1.TabIndex = 3
        '
        'pnlpName_1
        '
        Me.NamePhotoPanel1.Controls.Add(Me.NamePicture1)
        Me.NamePhotoPanel1.Location = New System.Drawing.Point(320, 53)
        Me.NamePhotoPanel1.Name = "pnlpName_1"
        Me.NamePhotoPanel1.Size = New System.Drawing.Size(83, 65)
        Me.NamePhotoPanel1.TabIndex = 2
        '
        'pbName_1
        '
        Me.NamePicture1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NamePicture1.Location = New System.Drawing.Point(0, 0)
        Me.NamePicture1.Name = "pbName_1"
        Me.NamePicture1.Size = New System.Drawing.Size(83, 65)
        Me.NamePicture1.TabIndex = 2
        Me.NamePicture1.TabStop = False
        '
        'pnlBirth_1
        '
        Me.BirthPanel1.Controls.Add(Me.BirthPicture1)
        Me.BirthPanel1.Location = New System.Drawing.Point(80, 130)
        Me.BirthPanel1.Name = "pnlBirth_1"
        Me.BirthPanel1.Size = New System.Drawing.Size(200, 60)
        Me.BirthPanel1.TabIndex = 1
        '
        'pbBirth_1
        '
        Me.BirthPicture1.Location = New System.Drawing.Point(0, 0)
        Me.BirthPicture1.Name = "pbBirth_1"
        Me.BirthPicture1.Size = New System.Drawing.Size(200, 60)
        Me.BirthPicture1.TabIndex = 2
        Me.BirthPicture1.TabStop = False
        '
        'pnlName_1
        '
        Me.NamePanel1.Controls.Add(Me.lblName1)
        Me.NamePanel1.Location = New System.Drawing.Point(81, 53)
        Me.NamePanel1.Name = "pnlName_1"
        Me.NamePanel1.Size = New System.Drawing.Size(239, 65)
        Me.NamePanel1.TabIndex = 0
        '
        'lblName1
        '
        Me.lblName1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName1.Location = New System.Drawing.Point(0, 0)
        Me.lblName1.Name = "lblName1"
        Me.lblName1.Size = New System.Drawing.Size(239, 65)
        Me.lblName1.TabIndex = 2
        Me.lblName1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlMRight
        '
        Me.pnlMRight.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlMRight.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlMRight.Controls.Add(Me.ScrollContainter)
        Me.pnlMRight.Controls.Add(Me.Panel1)
        Me.pnlMRight.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlMRight.Location = New System.Drawing.Point(990, 32)
        Me.pnlMRight.Name = "pnlMRight"
        Me.pnlMRight.Size = New System.Drawing.Size(90, 1062)
        Me.pnlMRight.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlMRight.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlMRight.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlMRight.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlMRight.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlMRight.Style.GradientAngle = 90
        Me.pnlMRight.TabIndex = 137
        '
        'ScrollContainter
        '
        Me.ScrollContainter.Controls.Add(Me.btnDown)
        Me.ScrollContainter.Controls.Add(Me.btnUp)
        Me.ScrollContainter.Controls.Add(Me.Panel2)
        Me.ScrollContainter.Dock = System.Windows.Forms.DockStyle.Left
        Me.ScrollContainter.Location = New System.Drawing.Point(10, 0)
        Me.ScrollContainter.Name = "ScrollContainter"
        Me.ScrollContainter.Size = New System.Drawing.Size(57, 1062)
        Me.ScrollContainter.TabIndex = 0
        '
        'btnDown
        '
        Me.btnDown.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDown.BackColor = System.Drawing.Color.PaleTurquoise
        Me.btnDown.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnDown.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.Location = New System.Drawing.Point(0, 803)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.PressedImage = CType(resources.GetObject("btnDown.PressedImage"), System.Drawing.Image)
        Me.btnDown.Size = New System.Drawing.Size(57, 231)
        Me.btnDown.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDown.TabIndex = 1
        '
        'btnUp
        '
        Me.btnUp.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnUp.BackColor = System.Drawing.Color.PaleTurquoise
        Me.btnUp.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnUp.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.Location = New System.Drawing.Point(0, 0)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.PressedImage = CType(resources.GetObject("btnUp.PressedImage"), System.Drawing.Image)
        Me.btnUp.Size = New System.Drawing.Size(57, 231)
        Me.btnUp.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnUp.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 1034)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(57, 28)
        Me.Panel2.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(10, 1062)
        Me.Panel1.TabIndex = 1
        '
        'pnlMleft
        '
        Me.pnlMleft.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlMleft.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlMleft.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMleft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMleft.Location = New System.Drawing.Point(0, 32)
        Me.pnlMleft.Name = "pnlMleft"
        Me.pnlMleft.Size = New System.Drawing.Size(90, 1062)
        Me.pnlMleft.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlMleft.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlMleft.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlMleft.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlMleft.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlMleft.Style.GradientAngle = 90
        Me.pnlMleft.TabIndex = 133
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx2.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(1080, 32)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 22
        '
        'pnl_HomeButton
        '
        Me.pnl_HomeButton.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_HomeButton.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_HomeButton.Controls.Add(Me.pnl_home02)
        Me.pnl_HomeButton.Controls.Add(Me.pnl_home01)
        Me.pnl_HomeButton.Controls.Add(Me.pnl_Space05)
        Me.pnl_HomeButton.Controls.Add(Me.pnl_Space06)
        Me.pnl_HomeButton.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_HomeButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_HomeButton.Location = New System.Drawing.Point(0, 1427)
        Me.pnl_HomeButton.Name = "pnl_HomeButton"
        Me.pnl_HomeButton.Size = New System.Drawing.Size(1080, 353)
        Me.pnl_HomeButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_HomeButton.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_HomeButton.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_HomeButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_HomeButton.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_HomeButton.Style.GradientAngle = 90
        Me.pnl_HomeButton.TabIndex = 149
        '
        'pnl_home02
        '
        Me.pnl_home02.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_home02.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_home02.Controls.Add(Me.pnl_Backp07)
        Me.pnl_home02.Controls.Add(Me.pnl_Backp06)
        Me.pnl_home02.Controls.Add(Me.pnl_Backp08)
        Me.pnl_home02.Controls.Add(Me.pnl_Backp05)
        Me.pnl_home02.Controls.Add(Me.btnHome)
        Me.pnl_home02.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_home02.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_home02.Location = New System.Drawing.Point(540, 0)
        Me.pnl_home02.Name = "pnl_home02"
        Me.pnl_home02.Size = New System.Drawing.Size(450, 353)
        Me.pnl_home02.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_home02.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_home02.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_home02.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_home02.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_home02.Style.GradientAngle = 90
        Me.pnl_home02.TabIndex = 63
        '
        'pnl_Backp07
        '
        Me.pnl_Backp07.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_Backp07.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_Backp07.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_Backp07.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_Backp07.Location = New System.Drawing.Point(132, 294)
        Me.pnl_Backp07.Name = "pnl_Backp07"
        Me.pnl_Backp07.Size = New System.Drawing.Size(185, 59)
        Me.pnl_Backp07.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_Backp07.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_Backp07.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_Backp07.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_Backp07.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_Backp07.Style.GradientAngle = 90
        Me.pnl_Backp07.TabIndex = 109
        '
        'pnl_Backp06
        '
        Me.pnl_Backp06.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_Backp06.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_Backp06.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_Backp06.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Backp06.Location = New System.Drawing.Point(132, 0)
        Me.pnl_Backp06.Name = "pnl_Backp06"
        Me.pnl_Backp06.Size = New System.Drawing.Size(185, 59)
        Me.pnl_Backp06.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_Backp06.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_Backp06.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_Backp06.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_Backp06.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_Backp06.Style.GradientAngle = 90
        Me.pnl_Backp06.TabIndex = 108
        '
        'pnl_Backp08
        '
        Me.pnl_Backp08.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_Backp08.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_Backp08.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_Backp08.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_Backp08.Location = New System.Drawing.Point(317, 0)
        Me.pnl_Backp08.Name = "pnl_Backp08"
        Me.pnl_Backp08.Size = New System.Drawing.Size(133, 353)
        Me.pnl_Backp08.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_Backp08.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_Backp08.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_Backp08.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_Backp08.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_Backp08.Style.GradientAngle = 90
        Me.pnl_Backp08.TabIndex = 107
        '
        'pnl_Backp05
        '
        Me.pnl_Backp05.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_Backp05.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_Backp05.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_Backp05.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_Backp05.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Backp05.Name = "pnl_Backp05"
        Me.pnl_Backp05.Size = New System.Drawing.Size(132, 353)
        Me.pnl_Backp05.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_Backp05.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_Backp05.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_Backp05.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_Backp05.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_Backp05.Style.GradientAngle = 90
        Me.pnl_Backp05.TabIndex = 106
        '
        'btnHome
        '
        Me.btnHome.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnHome.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnHome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHome.Image = My.Resources.Resources.bHome02
        Me.btnHome.Location = New System.Drawing.Point(0, 0)
        Me.btnHome.Name = "btnHome"
        Me.btnHome.PressedImage = My.Resources.Resources.bHome02_p
        Me.btnHome.Size = New System.Drawing.Size(450, 353)
        Me.btnHome.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnHome.TabIndex = 105
        '
        'pnl_home01
        '
        Me.pnl_home01.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_home01.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_home01.Controls.Add(Me.pnl_Backp03)
        Me.pnl_home01.Controls.Add(Me.pnl_Backp02)
        Me.pnl_home01.Controls.Add(Me.pnl_Backp04)
        Me.pnl_home01.Controls.Add(Me.pnl_Backp01)
        Me.pnl_home01.Controls.Add(Me.btnBefore)
        Me.pnl_home01.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_home01.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_home01.Location = New System.Drawing.Point(90, 0)
        Me.pnl_home01.Name = "pnl_home01"
        Me.pnl_home01.Size = New System.Drawing.Size(450, 353)
        Me.pnl_home01.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_home01.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_home01.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_home01.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_home01.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_home01.Style.GradientAngle = 90
        Me.pnl_home01.TabIndex = 55
        '
        'pnl_Backp03
        '
        Me.pnl_Backp03.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_Backp03.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_Backp03.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_Backp03.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_Backp03.Location = New System.Drawing.Point(133, 294)
        Me.pnl_Backp03.Name = "pnl_Backp03"
        Me.pnl_Backp03.Size = New System.Drawing.Size(185, 59)
        Me.pnl_Backp03.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_Backp03.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_Backp03.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_Backp03.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_Backp03.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_Backp03.Style.GradientAngle = 90
        Me.pnl_Backp03.TabIndex = 118
        '
        'pnl_Backp02
        '
        Me.pnl_Backp02.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_Backp02.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_Backp02.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_Backp02.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Backp02.Location = New System.Drawing.Point(133, 0)
        Me.pnl_Backp02.Name = "pnl_Backp02"
        Me.pnl_Backp02.Size = New System.Drawing.Size(185, 59)
        Me.pnl_Backp02.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_Backp02.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_Backp02.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_Backp02.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_Backp02.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_Backp02.Style.GradientAngle = 90
        Me.pnl_Backp02.TabIndex = 117
        '
        'pnl_Backp04
        '
        Me.pnl_Backp04.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_Backp04.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_Backp04.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_Backp04.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_Backp04.Location = New System.Drawing.Point(318, 0)
        Me.pnl_Backp04.Name = "pnl_Backp04"
        Me.pnl_Backp04.Size = New System.Drawing.Size(132, 353)
        Me.pnl_Backp04.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_Backp04.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_Backp04.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_Backp04.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_Backp04.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_Backp04.Style.GradientAngle = 90
        Me.pnl_Backp04.TabIndex = 116
        '
        'pnl_Backp01
        '
        Me.pnl_Backp01.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_Backp01.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_Backp01.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_Backp01.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_Backp01.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Backp01.Name = "pnl_Backp01"
        Me.pnl_Backp01.Size = New System.Drawing.Size(133, 353)
        Me.pnl_Backp01.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_Backp01.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_Backp01.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_Backp01.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_Backp01.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_Backp01.Style.GradientAngle = 90
        Me.pnl_Backp01.TabIndex = 115
        '
        'btnBefore
        '
        Me.btnBefore.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBefore.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnBefore.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBefore.Image = My.Resources.Resources.bHome01
        Me.btnBefore.Location = New System.Drawing.Point(0, 0)
        Me.btnBefore.Name = "btnBefore"
        Me.btnBefore.PressedImage = My.Resources.Resources.bHome01_p
        Me.btnBefore.Size = New System.Drawing.Size(450, 353)
        Me.btnBefore.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnBefore.TabIndex = 114
        '
        'pnl_Space05
        '
        Me.pnl_Space05.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_Space05.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_Space05.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_Space05.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_Space05.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Space05.Name = "pnl_Space05"
        Me.pnl_Space05.Size = New System.Drawing.Size(90, 353)
        Me.pnl_Space05.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_Space05.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_Space05.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_Space05.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_Space05.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_Space05.Style.GradientAngle = 90
        Me.pnl_Space05.TabIndex = 51
        '
        'pnl_Space06
        '
        Me.pnl_Space06.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_Space06.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_Space06.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_Space06.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_Space06.Location = New System.Drawing.Point(990, 0)
        Me.pnl_Space06.Name = "pnl_Space06"
        Me.pnl_Space06.Size = New System.Drawing.Size(90, 353)
        Me.pnl_Space06.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_Space06.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_Space06.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_Space06.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_Space06.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_Space06.Style.GradientAngle = 90
        Me.pnl_Space06.TabIndex = 67
        '
        'pnl_anne1
        '
        Me.pnl_anne1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_anne1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_anne1.Controls.Add(Me.PictureBox1)
        Me.pnl_anne1.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_anne1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_anne1.Location = New System.Drawing.Point(0, 168)
        Me.pnl_anne1.Name = "pnl_anne1"
        Me.pnl_anne1.Size = New System.Drawing.Size(1080, 165)
        Me.pnl_anne1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_anne1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_anne1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_anne1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_anne1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_anne1.Style.GradientAngle = 90
        Me.pnl_anne1.TabIndex = 141
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1080, 165)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'pnl_Space01
        '
        Me.pnl_Space01.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_Space01.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_Space01.Controls.Add(Me.lblResetTime)
        Me.pnl_Space01.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_Space01.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Space01.Location = New System.Drawing.Point(0, 134)
        Me.pnl_Space01.Name = "pnl_Space01"
        Me.pnl_Space01.Size = New System.Drawing.Size(1080, 34)
        Me.pnl_Space01.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_Space01.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_Space01.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_Space01.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_Space01.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_Space01.Style.GradientAngle = 90
        Me.pnl_Space01.TabIndex = 137
        '
        'lblResetTime
        '
        Me.lblResetTime.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblResetTime.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblResetTime.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblResetTime.Location = New System.Drawing.Point(922, 0)
        Me.lblResetTime.Name = "lblResetTime"
        Me.lblResetTime.Size = New System.Drawing.Size(158, 34)
        Me.lblResetTime.TabIndex = 0
        Me.lblResetTime.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlTop.Controls.Add(Me.lblHospitalName)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1080, 134)
        Me.pnlTop.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlTop.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlTop.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 133
        '
        'lblHospitalName
        '
        Me.lblHospitalName.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblHospitalName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHospitalName.Location = New System.Drawing.Point(0, 0)
        Me.lblHospitalName.Name = "lblHospitalName"
        Me.lblHospitalName.Size = New System.Drawing.Size(1080, 134)
        Me.lblHospitalName.TabIndex = 0
        Me.lblHospitalName.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'FF5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 1780)
        Me.Controls.Add(Me.CcncPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FF5"
        Me.Text = "FF5"
        Me.CcncPanel.ResumeLayout(False)
        Me.pnl_Middle.ResumeLayout(False)
        Me.MainButtonPanel.ResumeLayout(False)
        Me.ButtonPanel4.ResumeLayout(False)
        Me.ButtonSlot4.ResumeLayout(False)
        Me.pnlBS4.ResumeLayout(False)
        Me.pnlChart4.ResumeLayout(False)
        Me.BirthPhotoPanel4.ResumeLayout(False)
        Me.NamePhotoPanel4.ResumeLayout(False)
        CType(Me.NamePicture4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BirthPanel4.ResumeLayout(False)
        CType(Me.BirthPicture4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NamePanel4.ResumeLayout(False)
        Me.ButtonPanel3.ResumeLayout(False)
        Me.ButtonSlot3.ResumeLayout(False)
        Me.pnlBS3.ResumeLayout(False)
        Me.pnlChart3.ResumeLayout(False)
        Me.BirthPhotoPanel3.ResumeLayout(False)
        Me.NamePhotoPanel3.ResumeLayout(False)
        CType(Me.NamePicture3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BirthPanel3.ResumeLayout(False)
        CType(Me.BirthPicture3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NamePanel3.ResumeLayout(False)
        Me.ButtonPanel2.ResumeLayout(False)
        Me.ButtonSlot2.ResumeLayout(False)
        Me.pnlBS2.ResumeLayout(False)
        Me.pnlChart2.ResumeLayout(False)
        Me.BirthPhotoPanel2.ResumeLayout(False)
        Me.NamePhotoPanel2.ResumeLayout(False)
        CType(Me.NamePicture2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BirthPanel2.ResumeLayout(False)
        CType(Me.BirthPicture2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NamePanel2.ResumeLayout(False)
        Me.ButtonPanel1.ResumeLayout(False)
        Me.ButtonSlot1.ResumeLayout(False)
        Me.pnlBS1.ResumeLayout(False)
        Me.pnlChart1.ResumeLayout(False)
        Me.BirthPhotoPanel1.ResumeLayout(False)
        Me.NamePhotoPanel1.ResumeLayout(False)
        CType(Me.NamePicture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BirthPanel1.ResumeLayout(False)
        CType(Me.BirthPicture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NamePanel1.ResumeLayout(False)
        Me.pnlMRight.ResumeLayout(False)
        Me.ScrollContainter.ResumeLayout(False)
        Me.pnl_HomeButton.ResumeLayout(False)
        Me.pnl_home02.ResumeLayout(False)
        Me.pnl_home01.ResumeLayout(False)
        Me.pnl_anne1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Space01.ResumeLayout(False)
        Me.pnlTop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
