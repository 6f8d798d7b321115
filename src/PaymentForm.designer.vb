Partial Class PaymentForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(PaymentForm))
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim CheckBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim GeneralCellType1 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim GeneralCellType2 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim GeneralCellType3 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Me.pnl_IBsunapList = New DevComponents.DotNetBar.PanelEx()
        Me.pnl_Middle = New DevComponents.DotNetBar.PanelEx()
        Me.pnlM_btn = New DevComponents.DotNetBar.PanelEx()
        Me.AmountPanel = New DevComponents.DotNetBar.PanelEx()
        Me.btnReset = New garroNo.myButton()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblMiRestChong = New DevComponents.DotNetBar.LabelX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pbsuAnne3 = New System.Windows.Forms.PictureBox()
        Me.lblMinapChong = New DevComponents.DotNetBar.LabelX()
        Me.txtKumak = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx10 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadZeroPanel = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadZeroButton = New garroNo.myButton()
        Me.pblkp_input = New DevComponents.DotNetBar.PanelEx()
        Me.EnterButton = New garroNo.myButton()
        Me.SubContentPanel4 = New DevComponents.DotNetBar.PanelEx()
        Me.pblkp_del = New DevComponents.DotNetBar.PanelEx()
        Me.DeleteButton = New garroNo.myButton()
        Me.PanelEx9 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx8 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadNinePanel = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadNineButton = New garroNo.myButton()
        Me.KeypadEightPanel = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadEightButton = New garroNo.myButton()
        Me.SubContentPanel3 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadSevenPanel = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadSevenButton = New garroNo.myButton()
        Me.PanelEx7 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadFivePanel = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadFiveButton = New garroNo.myButton()
        Me.KeypadSixPanel = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadSixButton = New garroNo.myButton()
        Me.SubContentPanel2 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadFourPanel = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadFourButton = New garroNo.myButton()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadTwoPanel = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadTwoButton = New garroNo.myButton()
        Me.SubContentPanel1 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadOnePanel = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadOneButton = New garroNo.myButton()
        Me.KeypadThreePanel = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadThreeButton = New garroNo.myButton()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AmountRightSpacer = New DevComponents.DotNetBar.PanelEx()
        Me.pnlBtn_1 = New DevComponents.DotNetBar.PanelEx()
        Me.spr_IbList = New FarPoint.Win.Spread.FpSpread()
        Me.spr_IbList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.PanelEx11 = New DevComponents.DotNetBar.PanelEx()
        Me.pbcalCheck01 = New System.Windows.Forms.PictureBox()
        Me.chkCal01 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.pbsebuPrt = New System.Windows.Forms.PictureBox()
        Me.chksebuPrt = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.pbcalCheck02 = New System.Windows.Forms.PictureBox()
        Me.chkCal02 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.pnlSunapLine = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx14 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx13 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx16 = New DevComponents.DotNetBar.PanelEx()
        Me.lbl_Halbu = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.pnlSebuPrt = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx18 = New DevComponents.DotNetBar.PanelEx()
        Me.pnlmlll = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx20 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx21 = New DevComponents.DotNetBar.PanelEx()
        Me.btnPay01 = New garroNo.myButton()
        Me.pnlMbmiddle = New DevComponents.DotNetBar.PanelEx()
        Me.btnSunap = New garroNo.myButton()
        Me.PanelEx15 = New DevComponents.DotNetBar.PanelEx()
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
        Me.PanelEx19 = New DevComponents.DotNetBar.PanelEx()
        Me.lblBs = New DevComponents.DotNetBar.LabelX()
        Me.pbName = New System.Windows.Forms.PictureBox()
        Me.lblName = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx17 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx12 = New DevComponents.DotNetBar.PanelEx()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pnl_Space01 = New DevComponents.DotNetBar.PanelEx()
        Me.lblResetTime = New DevComponents.DotNetBar.LabelX()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.lblHospitalName = New DevComponents.DotNetBar.LabelX()
        Me.pnl_IBsunapList.SuspendLayout()
        Me.pnl_Middle.SuspendLayout()
        Me.pnlM_btn.SuspendLayout()
        Me.AmountPanel.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbsuAnne3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        Me.PanelEx10.SuspendLayout()
        Me.KeypadZeroPanel.SuspendLayout()
        Me.pblkp_input.SuspendLayout()
        Me.pblkp_del.SuspendLayout()
        Me.PanelEx8.SuspendLayout()
        Me.KeypadNinePanel.SuspendLayout()
        Me.KeypadEightPanel.SuspendLayout()
        Me.KeypadSevenPanel.SuspendLayout()
        Me.PanelEx6.SuspendLayout()
        Me.KeypadFivePanel.SuspendLayout()
        Me.KeypadSixPanel.SuspendLayout()
        Me.KeypadFourPanel.SuspendLayout()
        Me.PanelEx4.SuspendLayout()
        Me.KeypadTwoPanel.SuspendLayout()
        Me.KeypadOnePanel.SuspendLayout()
        Me.KeypadThreePanel.SuspendLayout()
        Me.pnlBtn_1.SuspendLayout()
        CType(Me.spr_IbList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr_IbList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx11.SuspendLayout()
        CType(Me.pbcalCheck01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbsebuPrt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbcalCheck02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSunapLine.SuspendLayout()
        Me.PanelEx14.SuspendLayout()
        Me.PanelEx13.SuspendLayout()
        Me.PanelEx16.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlmlll.SuspendLayout()
        Me.pnlMbmiddle.SuspendLayout()
        Me.pnl_HomeButton.SuspendLayout()
        Me.pnl_home02.SuspendLayout()
        Me.pnl_home01.SuspendLayout()
        Me.pnl_anne1.SuspendLayout()
        Me.PanelEx19.SuspendLayout()
        CType(Me.pbName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Space01.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_IBsunapList
        '
        Me.pnl_IBsunapList.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_IBsunapList.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_IBsunapList.Controls.Add(Me.pnl_Middle)
        Me.pnl_IBsunapList.Controls.Add(Me.pnl_HomeButton)
        Me.pnl_IBsunapList.Controls.Add(Me.pnl_anne1)
        Me.pnl_IBsunapList.Controls.Add(Me.pnl_Space01)
        Me.pnl_IBsunapList.Controls.Add(Me.pnlTop)
        Me.pnl_IBsunapList.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_IBsunapList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_IBsunapList.Location = New System.Drawing.Point(0, 0)
        Me.pnl_IBsunapList.Name = "pnl_IBsunapList"
        Me.pnl_IBsunapList.Size = New System.Drawing.Size(1080, 1780)
        Me.pnl_IBsunapList.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_IBsunapList.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnl_IBsunapList.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnl_IBsunapList.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_IBsunapList.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_IBsunapList.Style.GradientAngle = 90
        Me.pnl_IBsunapList.TabIndex = 4
        '
        'pnl_Middle
        '
        Me.pnl_Middle.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_Middle.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_Middle.Controls.Add(Me.pnlM_btn)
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
        Me.pnlM_btn.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlM_btn.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlM_btn.Controls.Add(Me.AmountPanel)
        Me.pnlM_btn.Controls.Add(Me.pnlBtn_1)
        Me.pnlM_btn.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlM_btn.Location = New System.Drawing.Point(90, 32)
        Me.pnlM_btn.Name = "pnlM_btn"
        Me.pnlM_btn.Size = New System.Drawing.Size(900, 1062)
        Me.pnlM_btn.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlM_btn.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlM_btn.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlM_btn.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlM_btn.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlM_btn.Style.GradientAngle = 90
        Me.pnlM_btn.TabIndex = 141
        '
        'AmountPanel
        '
        Me.AmountPanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.AmountPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AmountPanel.Controls.Add(Me.btnReset)
        Me.AmountPanel.Controls.Add(Me.PictureBox4)
        Me.AmountPanel.Controls.Add(Me.Label3)
        Me.AmountPanel.Controls.Add(Me.lblMiRestChong)
        Me.AmountPanel.Controls.Add(Me.Label2)
        Me.AmountPanel.Controls.Add(Me.pbsuAnne3)
        Me.AmountPanel.Controls.Add(Me.lblMinapChong)
        Me.AmountPanel.Controls.Add(Me.txtKumak)
        Me.AmountPanel.Controls.Add(Me.PanelEx1)
        Me.AmountPanel.Controls.Add(Me.Label1)
        Me.AmountPanel.Controls.Add(Me.AmountRightSpacer)
        Me.AmountPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.AmountPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.AmountPanel.Location = New System.Drawing.Point(0, 0)
        Me.AmountPanel.Name = "pnlBtn_4"
        Me.AmountPanel.Size = New System.Drawing.Size(900, 255)
        Me.AmountPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.AmountPanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.AmountPanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.AmountPanel.Style.BorderColor.Color = System.Drawing.Color.Black
        Me.AmountPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.AmountPanel.Style.GradientAngle = 90
        Me.AmountPanel.TabIndex = 46
        '
        'btnReset
        '
        Me.btnReset.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnReset.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnReset.Image = CType(resources.GetObject("btnReset.Image"), System.Drawing.Image)
        Me.btnReset.Location = New System.Drawing.Point(16, 166)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(86, 82)
        Me.btnReset.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnReset.TabIndex = 1
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(11, 66)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(176, 63)
        Me.PictureBox4.TabIndex = 241
        Me.PictureBox4.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label3.Location = New System.Drawing.Point(535, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 54)
        Me.Label3.TabIndex = 240
        Me.Label3.Text = "원"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMiRestChong
        '
        Me.lblMiRestChong.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblMiRestChong.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblMiRestChong.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblMiRestChong.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblMiRestChong.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblMiRestChong.Font = New System.Drawing.Font("나눔스퀘어 Bold", 35.0!)
        Me.lblMiRestChong.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblMiRestChong.Location = New System.Drawing.Point(203, 66)
        Me.lblMiRestChong.Name = "lblMiRestChong"
        Me.lblMiRestChong.Size = New System.Drawing.Size(327, 61)
        Me.lblMiRestChong.TabIndex = 239
        Me.lblMiRestChong.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(535, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 54)
        Me.Label2.TabIndex = 238
        Me.Label2.Text = "원"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pbsuAnne3
        '
        Me.pbsuAnne3.Image = CType(resources.GetObject("pbsuAnne3.Image"), System.Drawing.Image)
        Me.pbsuAnne3.Location = New System.Drawing.Point(11, 1)
        Me.pbsuAnne3.Name = "pbsuAnne3"
        Me.pbsuAnne3.Size = New System.Drawing.Size(176, 63)
        Me.pbsuAnne3.TabIndex = 237
        Me.pbsuAnne3.TabStop = False
        '
        'lblMinapChong
        '
        Me.lblMinapChong.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblMinapChong.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblMinapChong.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblMinapChong.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblMinapChong.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblMinapChong.Font = New System.Drawing.Font("나눔스퀘어 Bold", 35.0!)
        Me.lblMinapChong.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblMinapChong.Location = New System.Drawing.Point(203, 3)
        Me.lblMinapChong.Name = "lblMinapChong"
        Me.lblMinapChong.Size = New System.Drawing.Size(327, 61)
        Me.lblMinapChong.TabIndex = 236
        Me.lblMinapChong.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtKumak
        '
        '
        '
        '
        Me.txtKumak.Border.Class = "TextBoxBorder"
        Me.txtKumak.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtKumak.DisabledBackColor = System.Drawing.Color.White
        Me.txtKumak.Font = New System.Drawing.Font("나눔스퀘어 Bold", 67.0!)
        Me.txtKumak.Location = New System.Drawing.Point(110, 138)
        Me.txtKumak.MaxLength = 10
        Me.txtKumak.Name = "txtKumak"
        Me.txtKumak.PreventEnterBeep = True
        Me.txtKumak.ReadOnly = True
        Me.txtKumak.Size = New System.Drawing.Size(443, 109)
        Me.txtKumak.TabIndex = 204
        Me.txtKumak.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.PanelEx10)
        Me.PanelEx1.Controls.Add(Me.PanelEx9)
        Me.PanelEx1.Controls.Add(Me.PanelEx8)
        Me.PanelEx1.Controls.Add(Me.PanelEx7)
        Me.PanelEx1.Controls.Add(Me.PanelEx6)
        Me.PanelEx1.Controls.Add(Me.PanelEx5)
        Me.PanelEx1.Controls.Add(Me.PanelEx4)
        Me.PanelEx1.Controls.Add(Me.PanelEx3)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelEx1.Location = New System.Drawing.Point(627, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(255, 255)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.Color = System.Drawing.Color.DimGray
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 56
        '
        'PanelEx10
        '
        Me.PanelEx10.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx10.Controls.Add(Me.KeypadZeroPanel)
        Me.PanelEx10.Controls.Add(Me.pblkp_input)
        Me.PanelEx10.Controls.Add(Me.SubContentPanel4)
        Me.PanelEx10.Controls.Add(Me.pblkp_del)
        Me.PanelEx10.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx10.Location = New System.Drawing.Point(0, 194)
        Me.PanelEx10.Name = "PanelEx10"
        Me.PanelEx10.Size = New System.Drawing.Size(255, 61)
        Me.PanelEx10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx10.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx10.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx10.Style.GradientAngle = 90
        Me.PanelEx10.TabIndex = 34
        '
        'KeypadZeroPanel
        '
        Me.KeypadZeroPanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadZeroPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadZeroPanel.Controls.Add(Me.KeypadZeroButton)
        Me.KeypadZeroPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadZeroPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.KeypadZeroPanel.Location = New System.Drawing.Point(85, 0)
        Me.KeypadZeroPanel.Name = "pblkp_0"
        Me.KeypadZeroPanel.Size = New System.Drawing.Size(85, 61)
        Me.KeypadZeroPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadZeroPanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadZeroPanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadZeroPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadZeroPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadZeroPanel.Style.GradientAngle = 90
        Me.KeypadZeroPanel.TabIndex = 54
        '
        'KeypadZeroButton
        '
        Me.KeypadZeroButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadZeroButton.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.KeypadZeroButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadZeroButton.Image = CType(resources.GetObject("btnkp0.Image"), System.Drawing.Image)
        Me.KeypadZeroButton.Location = New System.Drawing.Point(0, 0)
        Me.KeypadZeroButton.Name = "btnkp0"
        Me.KeypadZeroButton.PressedImage = CType(resources.GetObject("btnkp0.PressedImage"), System.Drawing.Image)
        Me.KeypadZeroButton.Size = New System.Drawing.Size(85, 61)
        Me.KeypadZeroButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadZeroButton.TabIndex = 1
        '
        'pblkp_input
        '
        Me.pblkp_input.CanvasColor = System.Drawing.SystemColors.Control
        Me.pblkp_input.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pblkp_input.Controls.Add(Me.EnterButton)
        Me.pblkp_input.DisabledBackColor = System.Drawing.Color.Empty
        Me.pblkp_input.Dock = System.Windows.Forms.DockStyle.Right
        Me.pblkp_input.Location = New System.Drawing.Point(171, 0)
        Me.pblkp_input.Name = "pblkp_input"
        Me.pblkp_input.Size = New System.Drawing.Size(84, 61)
        Me.pblkp_input.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pblkp_input.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pblkp_input.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pblkp_input.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pblkp_input.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pblkp_input.Style.GradientAngle = 90
        Me.pblkp_input.TabIndex = 55
        '
        'EnterButton
        '
        Me.EnterButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.EnterButton.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.EnterButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EnterButton.Image = CType(resources.GetObject("btnkpinput.Image"), System.Drawing.Image)
        Me.EnterButton.Location = New System.Drawing.Point(0, 0)
        Me.EnterButton.Name = "btnkpinput"
        Me.EnterButton.PressedImage = CType(resources.GetObject("btnkpinput.PressedImage"), System.Drawing.Image)
        Me.EnterButton.Size = New System.Drawing.Size(84, 61)
        Me.EnterButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.EnterButton.TabIndex = 1
        '
        'SubContentPanel4
        '
        Me.SubContentPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.SubContentPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SubContentPanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.SubContentPanel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.SubContentPanel4.Location = New System.Drawing.Point(84, 0)
        Me.SubContentPanel4.Name = "pnl1_4"
        Me.SubContentPanel4.Size = New System.Drawing.Size(1, 61)
        Me.SubContentPanel4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.SubContentPanel4.Style.BackColor1.Color = System.Drawing.Color.White
        Me.SubContentPanel4.Style.BackColor2.Color = System.Drawing.Color.White
        Me.SubContentPanel4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.SubContentPanel4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.SubContentPanel4.Style.GradientAngle = 90
        Me.SubContentPanel4.TabIndex = 59
        '
        'pblkp_del
        '
        Me.pblkp_del.CanvasColor = System.Drawing.SystemColors.Control
        Me.pblkp_del.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pblkp_del.Controls.Add(Me.DeleteButton)
        Me.pblkp_del.DisabledBackColor = System.Drawing.Color.Empty
        Me.pblkp_del.Dock = System.Windows.Forms.DockStyle.Left
        Me.pblkp_del.Location = New System.Drawing.Point(0, 0)
        Me.pblkp_del.Name = "pblkp_del"
        Me.pblkp_del.Size = New System.Drawing.Size(84, 61)
        Me.pblkp_del.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pblkp_del.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pblkp_del.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pblkp_del.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pblkp_del.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pblkp_del.Style.GradientAngle = 90
        Me.pblkp_del.TabIndex = 53
        '
        'DeleteButton
        '
        Me.DeleteButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DeleteButton.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.DeleteButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DeleteButton.Image = CType(resources.GetObject("btnkpdel.Image"), System.Drawing.Image)
        Me.DeleteButton.Location = New System.Drawing.Point(0, 0)
        Me.DeleteButton.Name = "btnkpdel"
        Me.DeleteButton.PressedImage = CType(resources.GetObject("btnkpdel.PressedImage"), System.Drawing.Image)
        Me.DeleteButton.Size = New System.Drawing.Size(84, 61)
        Me.DeleteButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DeleteButton.TabIndex = 1
        '
        'PanelEx9
        '
        Me.PanelEx9.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx9.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx9.Location = New System.Drawing.Point(0, 192)
        Me.PanelEx9.Name = "PanelEx9"
        Me.PanelEx9.Size = New System.Drawing.Size(255, 2)
        Me.PanelEx9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx9.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx9.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx9.Style.GradientAngle = 90
        Me.PanelEx9.TabIndex = 30
        '
        'PanelEx8
        '
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx8.Controls.Add(Me.KeypadNinePanel)
        Me.PanelEx8.Controls.Add(Me.KeypadEightPanel)
        Me.PanelEx8.Controls.Add(Me.SubContentPanel3)
        Me.PanelEx8.Controls.Add(Me.KeypadSevenPanel)
        Me.PanelEx8.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx8.Location = New System.Drawing.Point(0, 130)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Size = New System.Drawing.Size(255, 62)
        Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx8.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx8.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx8.Style.GradientAngle = 90
        Me.PanelEx8.TabIndex = 26
        '
        'KeypadNinePanel
        '
        Me.KeypadNinePanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadNinePanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadNinePanel.Controls.Add(Me.KeypadNineButton)
        Me.KeypadNinePanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadNinePanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.KeypadNinePanel.Location = New System.Drawing.Point(171, 0)
        Me.KeypadNinePanel.Name = "pblkp_9"
        Me.KeypadNinePanel.Size = New System.Drawing.Size(84, 62)
        Me.KeypadNinePanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadNinePanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadNinePanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadNinePanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadNinePanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadNinePanel.Style.GradientAngle = 90
        Me.KeypadNinePanel.TabIndex = 43
        '
        'KeypadNineButton
        '
        Me.KeypadNineButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadNineButton.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.KeypadNineButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadNineButton.Image = CType(resources.GetObject("btnkp9.Image"), System.Drawing.Image)
        Me.KeypadNineButton.Location = New System.Drawing.Point(0, 0)
        Me.KeypadNineButton.Name = "btnkp9"
        Me.KeypadNineButton.PressedImage = CType(resources.GetObject("btnkp9.PressedImage"), System.Drawing.Image)
        Me.KeypadNineButton.Size = New System.Drawing.Size(84, 62)
        Me.KeypadNineButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadNineButton.TabIndex = 1
        '
        'KeypadEightPanel
        '
        Me.KeypadEightPanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadEightPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadEightPanel.Controls.Add(Me.KeypadEightButton)
        Me.KeypadEightPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadEightPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.KeypadEightPanel.Location = New System.Drawing.Point(85, 0)
        Me.KeypadEightPanel.Name = "pblkp_8"
        Me.KeypadEightPanel.Size = New System.Drawing.Size(85, 62)
        Me.KeypadEightPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadEightPanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadEightPanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadEightPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadEightPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadEightPanel.Style.GradientAngle = 90
        Me.KeypadEightPanel.TabIndex = 42
        '
        'KeypadEightButton
        '
        Me.KeypadEightButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadEightButton.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.KeypadEightButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadEightButton.Image = CType(resources.GetObject("btnkp8.Image"), System.Drawing.Image)
        Me.KeypadEightButton.Location = New System.Drawing.Point(0, 0)
        Me.KeypadEightButton.Name = "btnkp8"
        Me.KeypadEightButton.PressedImage = CType(resources.GetObject("btnkp8.PressedImage"), System.Drawing.Image)
        Me.KeypadEightButton.Size = New System.Drawing.Size(85, 62)
        Me.KeypadEightButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadEightButton.TabIndex = 1
        '
        'SubContentPanel3
        '
        Me.SubContentPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.SubContentPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SubContentPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.SubContentPanel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.SubContentPanel3.Location = New System.Drawing.Point(84, 0)
        Me.SubContentPanel3.Name = "pnl1_3"
        Me.SubContentPanel3.Size = New System.Drawing.Size(1, 62)
        Me.SubContentPanel3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.SubContentPanel3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.SubContentPanel3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.SubContentPanel3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.SubContentPanel3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.SubContentPanel3.Style.GradientAngle = 90
        Me.SubContentPanel3.TabIndex = 47
        '
        'KeypadSevenPanel
        '
        Me.KeypadSevenPanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadSevenPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadSevenPanel.Controls.Add(Me.KeypadSevenButton)
        Me.KeypadSevenPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadSevenPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.KeypadSevenPanel.Location = New System.Drawing.Point(0, 0)
        Me.KeypadSevenPanel.Name = "pblkp_7"
        Me.KeypadSevenPanel.Size = New System.Drawing.Size(84, 62)
        Me.KeypadSevenPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadSevenPanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadSevenPanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadSevenPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadSevenPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadSevenPanel.Style.GradientAngle = 90
        Me.KeypadSevenPanel.TabIndex = 41
        '
        'KeypadSevenButton
        '
        Me.KeypadSevenButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadSevenButton.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.KeypadSevenButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadSevenButton.Image = CType(resources.GetObject("btnkp7.Image"), System.Drawing.Image)
        Me.KeypadSevenButton.Location = New System.Drawing.Point(0, 0)
        Me.KeypadSevenButton.Name = "btnkp7"
        Me.KeypadSevenButton.PressedImage = CType(resources.GetObject("btnkp7.PressedImage"), System.Drawing.Image)
        Me.KeypadSevenButton.Size = New System.Drawing.Size(84, 62)
        Me.KeypadSevenButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadSevenButton.TabIndex = 1
        '
        'PanelEx7
        '
        Me.PanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx7.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx7.Location = New System.Drawing.Point(0, 128)
        Me.PanelEx7.Name = "PanelEx7"
        Me.PanelEx7.Size = New System.Drawing.Size(255, 2)
        Me.PanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx7.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx7.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx7.Style.GradientAngle = 90
        Me.PanelEx7.TabIndex = 22
        '
        'PanelEx6
        '
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx6.Controls.Add(Me.KeypadFivePanel)
        Me.PanelEx6.Controls.Add(Me.KeypadSixPanel)
        Me.PanelEx6.Controls.Add(Me.SubContentPanel2)
        Me.PanelEx6.Controls.Add(Me.KeypadFourPanel)
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx6.Location = New System.Drawing.Point(0, 66)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(255, 62)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx6.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.TabIndex = 18
        '
        'KeypadFivePanel
        '
        Me.KeypadFivePanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadFivePanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadFivePanel.Controls.Add(Me.KeypadFiveButton)
        Me.KeypadFivePanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadFivePanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.KeypadFivePanel.Location = New System.Drawing.Point(85, 0)
        Me.KeypadFivePanel.Name = "pblkp_5"
        Me.KeypadFivePanel.Size = New System.Drawing.Size(85, 62)
        Me.KeypadFivePanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadFivePanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadFivePanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadFivePanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadFivePanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadFivePanel.Style.GradientAngle = 90
        Me.KeypadFivePanel.TabIndex = 30
        '
        'KeypadFiveButton
        '
        Me.KeypadFiveButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadFiveButton.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.KeypadFiveButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadFiveButton.Image = CType(resources.GetObject("btnkp5.Image"), System.Drawing.Image)
        Me.KeypadFiveButton.Location = New System.Drawing.Point(0, 0)
        Me.KeypadFiveButton.Name = "btnkp5"
        Me.KeypadFiveButton.PressedImage = CType(resources.GetObject("btnkp5.PressedImage"), System.Drawing.Image)
        Me.KeypadFiveButton.Size = New System.Drawing.Size(85, 62)
        Me.KeypadFiveButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadFiveButton.TabIndex = 1
        '
        'KeypadSixPanel
        '
        Me.KeypadSixPanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadSixPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadSixPanel.Controls.Add(Me.KeypadSixButton)
        Me.KeypadSixPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadSixPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.KeypadSixPanel.Location = New System.Drawing.Point(171, 0)
        Me.KeypadSixPanel.Name = "pblkp_6"
        Me.KeypadSixPanel.Size = New System.Drawing.Size(84, 62)
        Me.KeypadSixPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadSixPanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadSixPanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadSixPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadSixPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadSixPanel.Style.GradientAngle = 90
        Me.KeypadSixPanel.TabIndex = 31
        '
        'KeypadSixButton
        '
        Me.KeypadSixButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadSixButton.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.KeypadSixButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadSixButton.Image = CType(resources.GetObject("btnkp6.Image"), System.Drawing.Image)
        Me.KeypadSixButton.Location = New System.Drawing.Point(0, 0)
        Me.KeypadSixButton.Name = "btnkp6"
        Me.KeypadSixButton.PressedImage = CType(resources.GetObject("btnkp6.PressedImage"), System.Drawing.Image)
        Me.KeypadSixButton.Size = New System.Drawing.Size(84, 62)
        Me.KeypadSixButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadSixButton.TabIndex = 1
        '
        'SubContentPanel2
        '
        Me.SubContentPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.SubContentPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SubContentPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.SubContentPanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.SubContentPanel2.Location = New System.Drawing.Point(84, 0)
        Me.SubContentPanel2.Name = "pnl1_2"
        Me.SubContentPanel2.Size = New System.Drawing.Size(1, 62)
        Me.SubContentPanel2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.SubContentPanel2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.SubContentPanel2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.SubContentPanel2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.SubContentPanel2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.SubContentPanel2.Style.GradientAngle = 90
        Me.SubContentPanel2.TabIndex = 35
        '
        'KeypadFourPanel
        '
        Me.KeypadFourPanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadFourPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadFourPanel.Controls.Add(Me.KeypadFourButton)
        Me.KeypadFourPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadFourPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.KeypadFourPanel.Location = New System.Drawing.Point(0, 0)
        Me.KeypadFourPanel.Name = "pblkp_4"
        Me.KeypadFourPanel.Size = New System.Drawing.Size(84, 62)
        Me.KeypadFourPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadFourPanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadFourPanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadFourPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadFourPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadFourPanel.Style.GradientAngle = 90
        Me.KeypadFourPanel.TabIndex = 29
        '
        'KeypadFourButton
        '
        Me.KeypadFourButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadFourButton.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.KeypadFourButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadFourButton.Image = CType(resources.GetObject("btnkp4.Image"), System.Drawing.Image)
        Me.KeypadFourButton.Location = New System.Drawing.Point(0, 0)
        Me.KeypadFourButton.Name = "btnkp4"
        Me.KeypadFourButton.PressedImage = CType(resources.GetObject("btnkp4.PressedImage"), System.Drawing.Image)
        Me.KeypadFourButton.Size = New System.Drawing.Size(84, 62)
        Me.KeypadFourButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadFourButton.TabIndex = 1
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx5.Location = New System.Drawing.Point(0, 64)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(255, 2)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx5.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 14
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx4.Controls.Add(Me.KeypadTwoPanel)
        Me.PanelEx4.Controls.Add(Me.SubContentPanel1)
        Me.PanelEx4.Controls.Add(Me.KeypadOnePanel)
        Me.PanelEx4.Controls.Add(Me.KeypadThreePanel)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx4.Location = New System.Drawing.Point(0, 2)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(255, 62)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx4.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 7
        '
        'KeypadTwoPanel
        '
        Me.KeypadTwoPanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadTwoPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadTwoPanel.Controls.Add(Me.KeypadTwoButton)
        Me.KeypadTwoPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadTwoPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.KeypadTwoPanel.Location = New System.Drawing.Point(85, 0)
        Me.KeypadTwoPanel.Name = "pblkp_2"
        Me.KeypadTwoPanel.Size = New System.Drawing.Size(85, 62)
        Me.KeypadTwoPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadTwoPanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadTwoPanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadTwoPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadTwoPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadTwoPanel.Style.GradientAngle = 90
        Me.KeypadTwoPanel.TabIndex = 11
        '
        'KeypadTwoButton
        '
        Me.KeypadTwoButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadTwoButton.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.KeypadTwoButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadTwoButton.Image = CType(resources.GetObject("btnkp2.Image"), System.Drawing.Image)
        Me.KeypadTwoButton.Location = New System.Drawing.Point(0, 0)
        Me.KeypadTwoButton.Name = "btnkp2"
        Me.KeypadTwoButton.PressedImage = CType(resources.GetObject("btnkp2.PressedImage"), System.Drawing.Image)
        Me.KeypadTwoButton.Size = New System.Drawing.Size(85, 62)
        Me.KeypadTwoButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadTwoButton.TabIndex = 1
        '
        'SubContentPanel1
        '
        Me.SubContentPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.SubContentPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SubContentPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.SubContentPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.SubContentPanel1.Location = New System.Drawing.Point(84, 0)
        Me.SubContentPanel1.Name = "pnl1"
        Me.SubContentPanel1.Size = New System.Drawing.Size(1, 62)
        Me.SubContentPanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.SubContentPanel1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.SubContentPanel1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.SubContentPanel1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.SubContentPanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.SubContentPanel1.Style.GradientAngle = 90
        Me.SubContentPanel1.TabIndex = 30
        '
        'KeypadOnePanel
        '
        Me.KeypadOnePanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadOnePanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadOnePanel.Controls.Add(Me.KeypadOneButton)
        Me.KeypadOnePanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadOnePanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.KeypadOnePanel.Location = New System.Drawing.Point(0, 0)
        Me.KeypadOnePanel.Name = "pblkp_1"
        Me.KeypadOnePanel.Size = New System.Drawing.Size(84, 62)
        Me.KeypadOnePanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadOnePanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadOnePanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadOnePanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadOnePanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadOnePanel.Style.GradientAngle = 90
        Me.KeypadOnePanel.TabIndex = 7
        '
        'KeypadOneButton
        '
        Me.KeypadOneButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadOneButton.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.KeypadOneButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadOneButton.Image = CType(resources.GetObject("btnkp1.Image"), System.Drawing.Image)
        Me.KeypadOneButton.Location = New System.Drawing.Point(0, 0)
        Me.KeypadOneButton.Name = "btnkp1"
        Me.KeypadOneButton.PressedImage = CType(resources.GetObject("btnkp1.PressedImage"), System.Drawing.Image)
        Me.KeypadOneButton.Size = New System.Drawing.Size(84, 62)
        Me.KeypadOneButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadOneButton.TabIndex = 0
        '
        'KeypadThreePanel
        '
        Me.KeypadThreePanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadThreePanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadThreePanel.Controls.Add(Me.KeypadThreeButton)
        Me.KeypadThreePanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadThreePanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.KeypadThreePanel.Location = New System.Drawing.Point(171, 0)
        Me.KeypadThreePanel.Name = "pblkp_3"
        Me.KeypadThreePanel.Size = New System.Drawing.Size(84, 62)
        Me.KeypadThreePanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadThreePanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadThreePanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadThreePanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadThreePanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadThreePanel.Style.GradientAngle = 90
        Me.KeypadThreePanel.TabIndex = 15
        '
        'KeypadThreeButton
        '
        Me.KeypadThreeButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadThreeButton.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.KeypadThreeButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadThreeButton.Image = CType(resources.GetObject("btnkp3.Image"), System.Drawing.Image)
        Me.KeypadThreeButton.Location = New System.Drawing.Point(0, 0)
        Me.KeypadThreeButton.Name = "btnkp3"
        Me.KeypadThreeButton.PressedImage = CType(resources.GetObject("btnkp3.PressedImage"), System.Drawing.Image)
        Me.KeypadThreeButton.Size = New System.Drawing.Size(84, 62)
        Me.KeypadThreeButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadThreeButton.TabIndex = 1
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx3.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(255, 2)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.Location = New System.Drawing.Point(546, 175)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 74)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "원"
        '
        'AmountRightSpacer
        '
        Me.AmountRightSpacer.CanvasColor = System.Drawing.SystemColors.Control
        Me.AmountRightSpacer.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AmountRightSpacer.DisabledBackColor = System.Drawing.Color.Empty
        Me.AmountRightSpacer.Dock = System.Windows.Forms.DockStyle.Right
        Me.AmountRightSpacer.Location = New System.Drawing.Point(882, 0)
        Me.AmountRightSpacer.Name = "pnlssss"
        Me.AmountRightSpacer.Size = New System.Drawing.Size(18, 255)
        Me.AmountRightSpacer.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.AmountRightSpacer.Style.BackColor1.Color = System.Drawing.Color.White
        Me.AmountRightSpacer.Style.BackColor2.Color = System.Drawing.Color.White
        Me.AmountRightSpacer.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.AmountRightSpacer.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.AmountRightSpacer.Style.GradientAngle = 90
        Me.AmountRightSpacer.TabIndex = 60
        '
        'pnlBtn_1
        '
        Me.pnlBtn_1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBtn_1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlBtn_1.Controls.Add(Me.spr_IbList)
        Me.pnlBtn_1.Controls.Add(Me.PanelEx11)
        Me.pnlBtn_1.Controls.Add(Me.pnlSunapLine)
        Me.pnlBtn_1.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBtn_1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBtn_1.Location = New System.Drawing.Point(0, 255)
        Me.pnlBtn_1.Name = "pnlBtn_1"
        Me.pnlBtn_1.Size = New System.Drawing.Size(900, 807)
        Me.pnlBtn_1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBtn_1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlBtn_1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlBtn_1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlBtn_1.Style.BorderColor.Color = System.Drawing.Color.Black
        Me.pnlBtn_1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBtn_1.Style.GradientAngle = 90
        Me.pnlBtn_1.TabIndex = 0
        '
        'spr_IbList
        '
        Me.spr_IbList.AccessibleDescription = "spr_IbList, Sheet1, Row 0, Column 0, "
        Me.spr_IbList.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.spr_IbList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.spr_IbList.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer1.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer1.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.spr_IbList.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.spr_IbList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.spr_IbList.Location = New System.Drawing.Point(0, 237)
        Me.spr_IbList.Name = "spr_IbList"
        Me.spr_IbList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr_IbList_Sheet1})
        Me.spr_IbList.Size = New System.Drawing.Size(900, 570)
        Me.spr_IbList.TabIndex = 0
        '
        '
        '
        Me.spr_IbList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.spr_IbList.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer2.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer2.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.spr_IbList.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        '
        'spr_IbList_Sheet1
        '
        Me.spr_IbList_Sheet1.Reset()
        Me.spr_IbList_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.spr_IbList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr_IbList_Sheet1.ColumnCount = 8
        Me.spr_IbList_Sheet1.RowCount = 0
        Me.spr_IbList_Sheet1.ActiveColumnIndex = -1
        Me.spr_IbList_Sheet1.ActiveRowIndex = -1
        Me.spr_IbList_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_IbList_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_IbList_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr_IbList_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.spr_IbList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderDefaultEnhanced"
        Me.spr_IbList_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr_IbList_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_IbList_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_IbList_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr_IbList_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.spr_IbList_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterDefaultEnhanced"
        Me.spr_IbList_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr_IbList_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold)
        Me.spr_IbList_Sheet1.ColumnHeader.Cells.Get(0, 0).Locked = False
        Me.spr_IbList_Sheet1.ColumnHeader.Cells.Get(0, 0).Tag = "C"
        Me.spr_IbList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "전체선택"
        Me.spr_IbList_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold)
        Me.spr_IbList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "미납금액"
        Me.spr_IbList_Sheet1.ColumnHeader.Cells.Get(0, 2).Font = New System.Drawing.Font("굴림", 12.25!, System.Drawing.FontStyle.Bold)
        Me.spr_IbList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "기납금액(카드)"
        Me.spr_IbList_Sheet1.ColumnHeader.Cells.Get(0, 3).Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.spr_IbList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "수납차액"
        Me.spr_IbList_Sheet1.ColumnHeader.Cells.Get(0, 4).Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold)
        Me.spr_IbList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "시작일자"
        Me.spr_IbList_Sheet1.ColumnHeader.Cells.Get(0, 5).Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold)
        Me.spr_IbList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "종료일자"
        Me.spr_IbList_Sheet1.ColumnHeader.Cells.Get(0, 6).Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold)
        Me.spr_IbList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "수납종류"
        Me.spr_IbList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "snbAuto"
        Me.spr_IbList_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_IbList_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_IbList_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr_IbList_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.spr_IbList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderDefaultEnhanced"
        Me.spr_IbList_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr_IbList_Sheet1.ColumnHeader.Rows.Get(0).Height = 41.0!
        CheckBoxCellType1.Picture.False = CType(resources.GetObject("resource.False"), System.Drawing.Image)
        CheckBoxCellType1.Picture.FalseDisabled = CType(resources.GetObject("resource.FalseDisabled"), System.Drawing.Image)
        CheckBoxCellType1.Picture.FalsePressed = CType(resources.GetObject("resource.FalsePressed"), System.Drawing.Image)
        CheckBoxCellType1.Picture.Indeterminate = CType(resources.GetObject("resource.Indeterminate"), System.Drawing.Image)
        CheckBoxCellType1.Picture.IndeterminateDisabled = CType(resources.GetObject("resource.IndeterminateDisabled"), System.Drawing.Image)
        CheckBoxCellType1.Picture.IndeterminatePressed = CType(resources.GetObject("resource.IndeterminatePressed"), System.Drawing.Image)
        CheckBoxCellType1.Picture.True = CType(resources.GetObject("resource.True"), System.Drawing.Image)
        CheckBoxCellType1.Picture.TrueDisabled = CType(resources.GetObject("resource.TrueDisabled"), System.Drawing.Image)
        CheckBoxCellType1.Picture.TruePressed = CType(resources.GetObject("resource.TruePressed"), System.Drawing.Image)
        Me.spr_IbList_Sheet1.Columns.Get(0).CellType = CheckBoxCellType1
        Me.spr_IbList_Sheet1.Columns.Get(0).Font = New System.Drawing.Font("굴림", 11.0!)
        Me.spr_IbList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr_IbList_Sheet1.Columns.Get(0).Label = "전체선택"
        Me.spr_IbList_Sheet1.Columns.Get(0).Tag = "C"
        Me.spr_IbList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_IbList_Sheet1.Columns.Get(0).Width = 66.0!
        Me.spr_IbList_Sheet1.Columns.Get(1).BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.spr_IbList_Sheet1.Columns.Get(1).CellType = GeneralCellType1
        Me.spr_IbList_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("굴림", 15.0!, System.Drawing.FontStyle.Bold)
        Me.spr_IbList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spr_IbList_Sheet1.Columns.Get(1).Label = "미납금액"
        Me.spr_IbList_Sheet1.Columns.Get(1).Tag = "미납금액"
        Me.spr_IbList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_IbList_Sheet1.Columns.Get(1).Width = 133.0!
        Me.spr_IbList_Sheet1.Columns.Get(2).BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.spr_IbList_Sheet1.Columns.Get(2).CellType = GeneralCellType2
        Me.spr_IbList_Sheet1.Columns.Get(2).Font = New System.Drawing.Font("굴림", 15.0!, System.Drawing.FontStyle.Bold)
        Me.spr_IbList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spr_IbList_Sheet1.Columns.Get(2).Label = "기납금액(카드)"
        Me.spr_IbList_Sheet1.Columns.Get(2).Tag = "기납금액"
        Me.spr_IbList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_IbList_Sheet1.Columns.Get(2).Width = 133.0!
        Me.spr_IbList_Sheet1.Columns.Get(3).BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.spr_IbList_Sheet1.Columns.Get(3).CellType = GeneralCellType3
        Me.spr_IbList_Sheet1.Columns.Get(3).Font = New System.Drawing.Font("굴림", 15.0!, System.Drawing.FontStyle.Bold)
        Me.spr_IbList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spr_IbList_Sheet1.Columns.Get(3).Label = "수납차액"
        Me.spr_IbList_Sheet1.Columns.Get(3).Tag = "수납차액"
        Me.spr_IbList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_IbList_Sheet1.Columns.Get(3).Width = 133.0!
        Me.spr_IbList_Sheet1.Columns.Get(4).Font = New System.Drawing.Font("굴림", 13.0!, System.Drawing.FontStyle.Bold)
        Me.spr_IbList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_IbList_Sheet1.Columns.Get(4).Label = "시작일자"
        Me.spr_IbList_Sheet1.Columns.Get(4).Tag = "시작일자"
        Me.spr_IbList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_IbList_Sheet1.Columns.Get(4).Width = 128.0!
        Me.spr_IbList_Sheet1.Columns.Get(5).Font = New System.Drawing.Font("굴림", 13.0!, System.Drawing.FontStyle.Bold)
        Me.spr_IbList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_IbList_Sheet1.Columns.Get(5).Label = "종료일자"
        Me.spr_IbList_Sheet1.Columns.Get(5).Tag = "종료일자"
        Me.spr_IbList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_IbList_Sheet1.Columns.Get(5).Width = 128.0!
        Me.spr_IbList_Sheet1.Columns.Get(6).Font = New System.Drawing.Font("굴림", 15.0!, System.Drawing.FontStyle.Bold)
        Me.spr_IbList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_IbList_Sheet1.Columns.Get(6).Label = "수납종류"
        Me.spr_IbList_Sheet1.Columns.Get(6).Tag = "수납종류"
        Me.spr_IbList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_IbList_Sheet1.Columns.Get(6).Width = 133.0!
        Me.spr_IbList_Sheet1.Columns.Get(7).Label = "snbAuto"
        Me.spr_IbList_Sheet1.Columns.Get(7).Tag = "snbAuto"
        Me.spr_IbList_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_IbList_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_IbList_Sheet1.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr_IbList_Sheet1.DefaultStyle.Locked = False
        Me.spr_IbList_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.spr_IbList_Sheet1.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr_IbList_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_IbList_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_IbList_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr_IbList_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.spr_IbList_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarDefaultEnhanced"
        Me.spr_IbList_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr_IbList_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_IbList_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_IbList_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr_IbList_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.spr_IbList_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderDefaultEnhanced"
        Me.spr_IbList_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr_IbList_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.spr_IbList_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        Me.spr_IbList_Sheet1.Protect = True
        Me.spr_IbList_Sheet1.RestrictColumns = True
        Me.spr_IbList_Sheet1.RestrictRows = True
        Me.spr_IbList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.spr_IbList_Sheet1.RowHeader.Columns.Get(0).Width = 22.0!
        Me.spr_IbList_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_IbList_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_IbList_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr_IbList_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.spr_IbList_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefaultEnhanced"
        Me.spr_IbList_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr_IbList_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_IbList_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_IbList_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr_IbList_Sheet1.SheetCornerStyle.Locked = False
        Me.spr_IbList_Sheet1.SheetCornerStyle.Parent = "CornerDefaultEnhanced"
        Me.spr_IbList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr_IbList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'PanelEx11
        '
        Me.PanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx11.Controls.Add(Me.pbcalCheck01)
        Me.PanelEx11.Controls.Add(Me.chkCal01)
        Me.PanelEx11.Controls.Add(Me.pbsebuPrt)
        Me.PanelEx11.Controls.Add(Me.chksebuPrt)
        Me.PanelEx11.Controls.Add(Me.pbcalCheck02)
        Me.PanelEx11.Controls.Add(Me.chkCal02)
        Me.PanelEx11.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx11.Location = New System.Drawing.Point(0, 170)
        Me.PanelEx11.Name = "PanelEx11"
        Me.PanelEx11.Size = New System.Drawing.Size(900, 67)
        Me.PanelEx11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx11.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx11.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx11.Style.GradientAngle = 90
        Me.PanelEx11.TabIndex = 26
        '
        'pbcalCheck01
        '
        Me.pbcalCheck01.Image = CType(resources.GetObject("pbcalCheck01.Image"), System.Drawing.Image)
        Me.pbcalCheck01.Location = New System.Drawing.Point(342, 19)
        Me.pbcalCheck01.Name = "pbcalCheck01"
        Me.pbcalCheck01.Size = New System.Drawing.Size(212, 35)
        Me.pbcalCheck01.TabIndex = 1
        Me.pbcalCheck01.TabStop = False
        '
        'chkCal01
        '
        '
        '
        '
        Me.chkCal01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCal01.CheckBoxImageChecked = CType(resources.GetObject("chkCal01.CheckBoxImageChecked"), System.Drawing.Image)
        Me.chkCal01.CheckBoxImageUnChecked = CType(resources.GetObject("chkCal01.CheckBoxImageUnChecked"), System.Drawing.Image)
        Me.chkCal01.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkCal01.EnableMarkup = False
        Me.chkCal01.FocusCuesEnabled = False
        Me.chkCal01.Font = New System.Drawing.Font("굴림", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkCal01.Location = New System.Drawing.Point(310, 17)
        Me.chkCal01.Name = "chkCal01"
        Me.chkCal01.Size = New System.Drawing.Size(32, 40)
        Me.chkCal01.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkCal01.TabIndex = 0
        '
        'pbsebuPrt
        '
        Me.pbsebuPrt.Image = CType(resources.GetObject("pbsebuPrt.Image"), System.Drawing.Image)
        Me.pbsebuPrt.Location = New System.Drawing.Point(649, 18)
        Me.pbsebuPrt.Name = "pbsebuPrt"
        Me.pbsebuPrt.Size = New System.Drawing.Size(212, 35)
        Me.pbsebuPrt.TabIndex = 6
        Me.pbsebuPrt.TabStop = False
        '
        'chksebuPrt
        '
        '
        '
        '
        Me.chksebuPrt.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chksebuPrt.CheckBoxImageChecked = CType(resources.GetObject("chksebuPrt.CheckBoxImageChecked"), System.Drawing.Image)
        Me.chksebuPrt.CheckBoxImageUnChecked = CType(resources.GetObject("chksebuPrt.CheckBoxImageUnChecked"), System.Drawing.Image)
        Me.chksebuPrt.EnableMarkup = False
        Me.chksebuPrt.FocusCuesEnabled = False
        Me.chksebuPrt.Font = New System.Drawing.Font("굴림", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chksebuPrt.Location = New System.Drawing.Point(611, 17)
        Me.chksebuPrt.Name = "chksebuPrt"
        Me.chksebuPrt.Size = New System.Drawing.Size(32, 40)
        Me.chksebuPrt.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chksebuPrt.TabIndex = 5
        '
        'pbcalCheck02
        '
        Me.pbcalCheck02.Image = CType(resources.GetObject("pbcalCheck02.Image"), System.Drawing.Image)
        Me.pbcalCheck02.Location = New System.Drawing.Point(67, 19)
        Me.pbcalCheck02.Name = "pbcalCheck02"
        Me.pbcalCheck02.Size = New System.Drawing.Size(212, 35)
        Me.pbcalCheck02.TabIndex = 3
        Me.pbcalCheck02.TabStop = False
        '
        'chkCal02
        '
        '
        '
        '
        Me.chkCal02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCal02.CheckBoxImageChecked = CType(resources.GetObject("chkCal02.CheckBoxImageChecked"), System.Drawing.Image)
        Me.chkCal02.CheckBoxImageUnChecked = CType(resources.GetObject("chkCal02.CheckBoxImageUnChecked"), System.Drawing.Image)
        Me.chkCal02.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkCal02.Checked = True
        Me.chkCal02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCal02.CheckValue = "Y"
        Me.chkCal02.EnableMarkup = False
        Me.chkCal02.FocusCuesEnabled = False
        Me.chkCal02.Font = New System.Drawing.Font("굴림", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkCal02.Location = New System.Drawing.Point(35, 17)
        Me.chkCal02.Name = "chkCal02"
        Me.chkCal02.Size = New System.Drawing.Size(32, 40)
        Me.chkCal02.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkCal02.TabIndex = 2
        '
        'pnlSunapLine
        '
        Me.pnlSunapLine.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlSunapLine.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlSunapLine.Controls.Add(Me.PanelEx14)
        Me.pnlSunapLine.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlSunapLine.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSunapLine.Location = New System.Drawing.Point(0, 0)
        Me.pnlSunapLine.Name = "pnlSunapLine"
        Me.pnlSunapLine.Size = New System.Drawing.Size(900, 170)
        Me.pnlSunapLine.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlSunapLine.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlSunapLine.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlSunapLine.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlSunapLine.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlSunapLine.Style.GradientAngle = 90
        Me.pnlSunapLine.TabIndex = 30
        '
        'PanelEx14
        '
        Me.PanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx14.Controls.Add(Me.PanelEx13)
        Me.PanelEx14.Controls.Add(Me.pnlMbmiddle)
        Me.PanelEx14.Controls.Add(Me.PanelEx15)
        Me.PanelEx14.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx14.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx14.Name = "PanelEx14"
        Me.PanelEx14.Size = New System.Drawing.Size(900, 170)
        Me.PanelEx14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx14.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx14.Style.GradientAngle = 90
        Me.PanelEx14.TabIndex = 38
        '
        'PanelEx13
        '
        Me.PanelEx13.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx13.Controls.Add(Me.PanelEx16)
        Me.PanelEx13.Controls.Add(Me.pnlmlll)
        Me.PanelEx13.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx13.Location = New System.Drawing.Point(10, 0)
        Me.PanelEx13.Name = "PanelEx13"
        Me.PanelEx13.Size = New System.Drawing.Size(601, 170)
        Me.PanelEx13.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx13.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx13.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx13.Style.GradientAngle = 90
        Me.PanelEx13.TabIndex = 59
        '
        'PanelEx16
        '
        Me.PanelEx16.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx16.Controls.Add(Me.lbl_Halbu)
        Me.PanelEx16.Controls.Add(Me.PictureBox5)
        Me.PanelEx16.Controls.Add(Me.PictureBox3)
        Me.PanelEx16.Controls.Add(Me.pnlSebuPrt)
        Me.PanelEx16.Controls.Add(Me.PanelEx18)
        Me.PanelEx16.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx16.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx16.Name = "PanelEx16"
        Me.PanelEx16.Size = New System.Drawing.Size(335, 170)
        Me.PanelEx16.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx16.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx16.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx16.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx16.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx16.Style.GradientAngle = 90
        Me.PanelEx16.TabIndex = 63
        '
        'lbl_Halbu
        '
        Me.lbl_Halbu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_Halbu.Font = New System.Drawing.Font("나눔스퀘어 Bold", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Halbu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_Halbu.Location = New System.Drawing.Point(30, 45)
        Me.lbl_Halbu.Name = "lbl_Halbu"
        Me.lbl_Halbu.Size = New System.Drawing.Size(275, 76)
        Me.lbl_Halbu.TabIndex = 72
        Me.lbl_Halbu.Text = "일시불"
        Me.lbl_Halbu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox5
        '
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(305, 45)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(30, 76)
        Me.PictureBox5.TabIndex = 73
        Me.PictureBox5.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 45)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 76)
        Me.PictureBox3.TabIndex = 72
        Me.PictureBox3.TabStop = False
        '
        'pnlSebuPrt
        '
        Me.pnlSebuPrt.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlSebuPrt.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlSebuPrt.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlSebuPrt.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlSebuPrt.Location = New System.Drawing.Point(0, 121)
        Me.pnlSebuPrt.Name = "pnlSebuPrt"
        Me.pnlSebuPrt.Size = New System.Drawing.Size(335, 49)
        Me.pnlSebuPrt.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlSebuPrt.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlSebuPrt.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlSebuPrt.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlSebuPrt.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlSebuPrt.Style.GradientAngle = 90
        Me.pnlSebuPrt.TabIndex = 71
        '
        'PanelEx18
        '
        Me.PanelEx18.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx18.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx18.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx18.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx18.Name = "PanelEx18"
        Me.PanelEx18.Size = New System.Drawing.Size(335, 45)
        Me.PanelEx18.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx18.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx18.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx18.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx18.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx18.Style.GradientAngle = 90
        Me.PanelEx18.TabIndex = 67
        '
        'pnlmlll
        '
        Me.pnlmlll.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlmlll.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlmlll.Controls.Add(Me.PanelEx20)
        Me.pnlmlll.Controls.Add(Me.PanelEx21)
        Me.pnlmlll.Controls.Add(Me.btnPay01)
        Me.pnlmlll.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlmlll.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlmlll.Location = New System.Drawing.Point(335, 0)
        Me.pnlmlll.Name = "pnlmlll"
        Me.pnlmlll.Size = New System.Drawing.Size(266, 170)
        Me.pnlmlll.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlmlll.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlmlll.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlmlll.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlmlll.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlmlll.Style.GradientAngle = 90
        Me.pnlmlll.TabIndex = 67
        '
        'PanelEx20
        '
        Me.PanelEx20.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx20.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx20.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx20.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx20.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx20.Name = "PanelEx20"
        Me.PanelEx20.Size = New System.Drawing.Size(36, 22)
        Me.PanelEx20.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx20.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx20.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx20.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx20.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx20.Style.GradientAngle = 90
        Me.PanelEx20.TabIndex = 71
        '
        'PanelEx21
        '
        Me.PanelEx21.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx21.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx21.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx21.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelEx21.Location = New System.Drawing.Point(0, 148)
        Me.PanelEx21.Name = "PanelEx21"
        Me.PanelEx21.Size = New System.Drawing.Size(36, 22)
        Me.PanelEx21.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx21.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx21.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx21.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx21.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx21.Style.GradientAngle = 90
        Me.PanelEx21.TabIndex = 75
        '
        'btnPay01
        '
        Me.btnPay01.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPay01.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnPay01.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPay01.Image = CType(resources.GetObject("btnPay01.Image"), System.Drawing.Image)
        Me.btnPay01.Location = New System.Drawing.Point(36, 0)
        Me.btnPay01.Name = "btnPay01"
        Me.btnPay01.Size = New System.Drawing.Size(230, 170)
        Me.btnPay01.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnPay01.TabIndex = 0
        '
        'pnlMbmiddle
        '
        Me.pnlMbmiddle.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlMbmiddle.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlMbmiddle.Controls.Add(Me.btnSunap)
        Me.pnlMbmiddle.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMbmiddle.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlMbmiddle.Location = New System.Drawing.Point(611, 0)
        Me.pnlMbmiddle.Name = "pnlMbmiddle"
        Me.pnlMbmiddle.Size = New System.Drawing.Size(289, 170)
        Me.pnlMbmiddle.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlMbmiddle.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlMbmiddle.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlMbmiddle.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlMbmiddle.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlMbmiddle.Style.GradientAngle = 90
        Me.pnlMbmiddle.TabIndex = 50
        '
        'btnSunap
        '
        Me.btnSunap.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSunap.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnSunap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSunap.Image = CType(resources.GetObject("btnSunap.Image"), System.Drawing.Image)
        Me.btnSunap.Location = New System.Drawing.Point(0, 0)
        Me.btnSunap.Name = "btnSunap"
        Me.btnSunap.Size = New System.Drawing.Size(289, 170)
        Me.btnSunap.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSunap.TabIndex = 0
        '
        'PanelEx15
        '
        Me.PanelEx15.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx15.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx15.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelEx15.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx15.Name = "PanelEx15"
        Me.PanelEx15.Size = New System.Drawing.Size(10, 170)
        Me.PanelEx15.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx15.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx15.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx15.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx15.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx15.Style.GradientAngle = 90
        Me.PanelEx15.TabIndex = 63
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
        Me.pnl_Backp07.TabIndex = 126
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
        Me.pnl_Backp06.TabIndex = 125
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
        Me.pnl_Backp08.TabIndex = 124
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
        Me.pnl_Backp05.TabIndex = 123
        '
        'btnHome
        '
        Me.btnHome.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnHome.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnHome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHome.Image = Global.garroNo.My.Resources.Resources.bHome02
        Me.btnHome.Location = New System.Drawing.Point(0, 0)
        Me.btnHome.Name = "btnHome"
        Me.btnHome.PressedImage = Global.garroNo.My.Resources.Resources.bHome02_p
        Me.btnHome.Size = New System.Drawing.Size(450, 353)
        Me.btnHome.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnHome.TabIndex = 122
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
        Me.btnBefore.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnBefore.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBefore.Image = Global.garroNo.My.Resources.Resources.bHome01
        Me.btnBefore.Location = New System.Drawing.Point(0, 0)
        Me.btnBefore.Name = "btnBefore"
        Me.btnBefore.PressedImage = Global.garroNo.My.Resources.Resources.bHome01_p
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
        Me.pnl_anne1.Controls.Add(Me.PanelEx19)
        Me.pnl_anne1.Controls.Add(Me.PanelEx17)
        Me.pnl_anne1.Controls.Add(Me.PanelEx12)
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
        'PanelEx19
        '
        Me.PanelEx19.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx19.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx19.Controls.Add(Me.lblBs)
        Me.PanelEx19.Controls.Add(Me.pbName)
        Me.PanelEx19.Controls.Add(Me.lblName)
        Me.PanelEx19.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx19.Location = New System.Drawing.Point(90, 64)
        Me.PanelEx19.Name = "PanelEx19"
        Me.PanelEx19.Size = New System.Drawing.Size(900, 101)
        Me.PanelEx19.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx19.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx19.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx19.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx19.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx19.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx19.Style.GradientAngle = 90
        Me.PanelEx19.TabIndex = 22
        '
        'lblBs
        '
        '
        '
        '
        Me.lblBs.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblBs.Location = New System.Drawing.Point(376, 21)
        Me.lblBs.Name = "lblBs"
        Me.lblBs.Size = New System.Drawing.Size(433, 65)
        Me.lblBs.TabIndex = 15
        Me.lblBs.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'pbName
        '
        Me.pbName.Image = Global.garroNo.My.Resources.Resources._83x65_1
        Me.pbName.Location = New System.Drawing.Point(260, 20)
        Me.pbName.Name = "pbName"
        Me.pbName.Size = New System.Drawing.Size(83, 65)
        Me.pbName.TabIndex = 14
        Me.pbName.TabStop = False
        '
        'lblName
        '
        '
        '
        '
        Me.lblName.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName.Location = New System.Drawing.Point(86, 23)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(170, 58)
        Me.lblName.TabIndex = 13
        '
        'PanelEx17
        '
        Me.PanelEx17.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx17.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx17.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelEx17.Location = New System.Drawing.Point(990, 64)
        Me.PanelEx17.Name = "PanelEx17"
        Me.PanelEx17.Size = New System.Drawing.Size(90, 101)
        Me.PanelEx17.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx17.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx17.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx17.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx17.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx17.Style.GradientAngle = 90
        Me.PanelEx17.TabIndex = 9
        '
        'PanelEx12
        '
        Me.PanelEx12.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx12.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx12.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelEx12.Location = New System.Drawing.Point(0, 64)
        Me.PanelEx12.Name = "PanelEx12"
        Me.PanelEx12.Size = New System.Drawing.Size(90, 101)
        Me.PanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx12.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx12.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx12.Style.GradientAngle = 90
        Me.PanelEx12.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1080, 64)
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
        '
        '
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
        '
        '
        '
        Me.lblHospitalName.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblHospitalName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHospitalName.Location = New System.Drawing.Point(0, 0)
        Me.lblHospitalName.Name = "lblHospitalName"
        Me.lblHospitalName.Size = New System.Drawing.Size(1080, 134)
        Me.lblHospitalName.TabIndex = 0
        Me.lblHospitalName.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PaymentForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 1780)
        Me.Controls.Add(Me.pnl_IBsunapList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FF6"
        Me.Text = "FF6"
        Me.pnl_IBsunapList.ResumeLayout(False)
        Me.pnl_Middle.ResumeLayout(False)
        Me.pnlM_btn.ResumeLayout(False)
        Me.AmountPanel.ResumeLayout(False)
        Me.AmountPanel.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbsuAnne3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx10.ResumeLayout(False)
        Me.KeypadZeroPanel.ResumeLayout(False)
        Me.pblkp_input.ResumeLayout(False)
        Me.pblkp_del.ResumeLayout(False)
        Me.PanelEx8.ResumeLayout(False)
        Me.KeypadNinePanel.ResumeLayout(False)
        Me.KeypadEightPanel.ResumeLayout(False)
        Me.KeypadSevenPanel.ResumeLayout(False)
        Me.PanelEx6.ResumeLayout(False)
        Me.KeypadFivePanel.ResumeLayout(False)
        Me.KeypadSixPanel.ResumeLayout(False)
        Me.KeypadFourPanel.ResumeLayout(False)
        Me.PanelEx4.ResumeLayout(False)
        Me.KeypadTwoPanel.ResumeLayout(False)
        Me.KeypadOnePanel.ResumeLayout(False)
        Me.KeypadThreePanel.ResumeLayout(False)
        Me.pnlBtn_1.ResumeLayout(False)
        CType(Me.spr_IbList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr_IbList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx11.ResumeLayout(False)
        CType(Me.pbcalCheck01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbsebuPrt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbcalCheck02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSunapLine.ResumeLayout(False)
        Me.PanelEx14.ResumeLayout(False)
        Me.PanelEx13.ResumeLayout(False)
        Me.PanelEx16.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlmlll.ResumeLayout(False)
        Me.pnlMbmiddle.ResumeLayout(False)
        Me.pnl_HomeButton.ResumeLayout(False)
        Me.pnl_home02.ResumeLayout(False)
        Me.pnl_home01.ResumeLayout(False)
        Me.pnl_anne1.ResumeLayout(False)
        Me.PanelEx19.ResumeLayout(False)
        CType(Me.pbName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Space01.ResumeLayout(False)
        Me.pnlTop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
