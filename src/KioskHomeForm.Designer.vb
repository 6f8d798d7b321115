Partial Class KioskHomeForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KioskHomeForm))
        Me.CcncPanel = New DevComponents.DotNetBar.PanelEx()
        Me.pnl_Middle = New DevComponents.DotNetBar.PanelEx()
        Me.MiddleButtonPanel = New DevComponents.DotNetBar.PanelEx()
        Me.sprCareList = New FarPoint.Win.Spread.FpSpread()
        Me.sprCareList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.PanelEx12 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx14 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx13 = New DevComponents.DotNetBar.PanelEx()
        Me.btnReset = New garroNo.myButton()
        Me.pnlMbmiddle = New DevComponents.DotNetBar.PanelEx()
        Me.btnSunap = New garroNo.myButton()
        Me.pnlMBleft = New DevComponents.DotNetBar.PanelEx()
        Me.pnlMBright = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx11 = New DevComponents.DotNetBar.PanelEx()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.chkCare03 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkCare02 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.pbcalCheck01 = New System.Windows.Forms.PictureBox()
        Me.chkCare01 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ButtonPanel4 = New DevComponents.DotNetBar.PanelEx()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblMiRestChong = New DevComponents.DotNetBar.LabelX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pbsuAnne3 = New System.Windows.Forms.PictureBox()
        Me.lblMinapChong = New DevComponents.DotNetBar.LabelX()
        Me.txtKumak = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx10 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadPanel0 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadButton0 = New garroNo.myButton()
        Me.pblkp_input = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadInputButton = New garroNo.myButton()
        Me.KeypadRow4Panel = New DevComponents.DotNetBar.PanelEx()
        Me.pblkp_del = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadDeleteButton = New garroNo.myButton()
        Me.PanelEx9 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx8 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadPanel9 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadButton9 = New garroNo.myButton()
        Me.KeypadPanel8 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadButton8 = New garroNo.myButton()
        Me.KeypadRow3Panel = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadPanel7 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadButton7 = New garroNo.myButton()
        Me.PanelEx7 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadPanel5 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadButton5 = New garroNo.myButton()
        Me.KeypadPanel6 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadButton6 = New garroNo.myButton()
        Me.KeypadRow2Panel = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadPanel4 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadButton4 = New garroNo.myButton()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadPanel2 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadButton2 = New garroNo.myButton()
        Me.KeypadRow1Panel = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadPanel1 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadButton1 = New garroNo.myButton()
        Me.KeypadPanel3 = New DevComponents.DotNetBar.PanelEx()
        Me.KeypadButton3 = New garroNo.myButton()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AmountRightSpacer = New DevComponents.DotNetBar.PanelEx()
        Me.pnlMRight = New DevComponents.DotNetBar.PanelEx()
        Me.pnlMleft = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.pnl_HomeButton = New DevComponents.DotNetBar.PanelEx()
        Me.pnl_home02 = New DevComponents.DotNetBar.PanelEx()
        Me.btnHome = New garroNo.myButton()
        Me.pnl_home01 = New DevComponents.DotNetBar.PanelEx()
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
        Me.MiddleButtonPanel.SuspendLayout()
        CType(Me.sprCareList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprCareList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx12.SuspendLayout()
        Me.PanelEx13.SuspendLayout()
        Me.pnlMbmiddle.SuspendLayout()
        Me.PanelEx11.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbcalCheck01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButtonPanel4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbsuAnne3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        Me.PanelEx10.SuspendLayout()
        Me.KeypadPanel0.SuspendLayout()
        Me.pblkp_input.SuspendLayout()
        Me.pblkp_del.SuspendLayout()
        Me.PanelEx8.SuspendLayout()
        Me.KeypadPanel9.SuspendLayout()
        Me.KeypadPanel8.SuspendLayout()
        Me.KeypadPanel7.SuspendLayout()
        Me.PanelEx6.SuspendLayout()
        Me.KeypadPanel5.SuspendLayout()
        Me.KeypadPanel6.SuspendLayout()
        Me.KeypadPanel4.SuspendLayout()
        Me.PanelEx4.SuspendLayout()
        Me.KeypadPanel2.SuspendLayout()
        Me.KeypadPanel1.SuspendLayout()
        Me.KeypadPanel3.SuspendLayout()
        Me.pnl_HomeButton.SuspendLayout()
        Me.pnl_home02.SuspendLayout()
        Me.pnl_home01.SuspendLayout()
        Me.pnl_anne1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Space01.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'CcncPanel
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
        Me.CcncPanel.TabIndex = 4
        '
        'pnl_Middle
        '
        Me.pnl_Middle.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_Middle.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_Middle.Controls.Add(Me.MiddleButtonPanel)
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
        'MiddleButtonPanel
        '
        Me.MiddleButtonPanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.MiddleButtonPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.MiddleButtonPanel.Controls.Add(Me.sprCareList)
        Me.MiddleButtonPanel.Controls.Add(Me.PanelEx12)
        Me.MiddleButtonPanel.Controls.Add(Me.PanelEx11)
        Me.MiddleButtonPanel.Controls.Add(Me.ButtonPanel4)
        Me.MiddleButtonPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.MiddleButtonPanel.Location = New System.Drawing.Point(90, 32)
        Me.MiddleButtonPanel.Name = "pnlM_btn"
        Me.MiddleButtonPanel.Size = New System.Drawing.Size(900, 1062)
        Me.MiddleButtonPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.MiddleButtonPanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.MiddleButtonPanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.MiddleButtonPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.MiddleButtonPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.MiddleButtonPanel.Style.GradientAngle = 90
        Me.MiddleButtonPanel.TabIndex = 141
        '
        'sprCareList
        '
        Me.sprCareList.AccessibleDescription = "sprCareList, Sheet1, Row 0, Column 0, "
        Me.sprCareList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprCareList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprCareList.Location = New System.Drawing.Point(0, 325)
        Me.sprCareList.Name = "sprCareList"
        Me.sprCareList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprCareList_Sheet1})
        Me.sprCareList.Size = New System.Drawing.Size(900, 567)
        Me.sprCareList.TabIndex = 80
        '
        'sprCareList_Sheet1
        '
        Me.sprCareList_Sheet1.Reset()
        Me.sprCareList_Sheet1.SheetName = "Sheet1"
        Me.sprCareList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprCareList_Sheet1.ColumnCount = 10
        Me.sprCareList_Sheet1.ColumnHeader.RowCount = 2
        Me.sprCareList_Sheet1.RowCount = 10
        Me.sprCareList_Sheet1.RowHeader.ColumnCount = 0
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 2
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "간병비"
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 2).ColumnSpan = 2
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 2).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "위생소모품"
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 4).ColumnSpan = 2
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 4).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "기타금액"
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 6).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 6).RowSpan = 2
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "시작일자"
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 7).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 7).RowSpan = 2
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "종료일자"
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 8).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 8).RowSpan = 2
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "수납종류"
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 9).RowSpan = 2
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "snbAuto"
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(1, 0).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "미납금액"
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(1, 1).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "카드금액"
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(1, 2).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "미납금액"
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(1, 3).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "카드금액"
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(1, 4).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "미납금액"
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(1, 5).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "카드금액"
        Me.sprCareList_Sheet1.Columns.Get(0).BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sprCareList_Sheet1.Columns.Get(0).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprCareList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprCareList_Sheet1.Columns.Get(0).Label = "미납금액"
        Me.sprCareList_Sheet1.Columns.Get(0).Tag = "간병비미납금액"
        Me.sprCareList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCareList_Sheet1.Columns.Get(0).Width = 100.0!
        Me.sprCareList_Sheet1.Columns.Get(1).BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.sprCareList_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprCareList_Sheet1.Columns.Get(1).Label = "카드금액"
        Me.sprCareList_Sheet1.Columns.Get(1).Tag = "간병비카드금액"
        Me.sprCareList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCareList_Sheet1.Columns.Get(1).Width = 100.0!
        Me.sprCareList_Sheet1.Columns.Get(2).BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sprCareList_Sheet1.Columns.Get(2).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprCareList_Sheet1.Columns.Get(2).Label = "미납금액"
        Me.sprCareList_Sheet1.Columns.Get(2).Tag = "위생품미납금액"
        Me.sprCareList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCareList_Sheet1.Columns.Get(2).Width = 100.0!
        Me.sprCareList_Sheet1.Columns.Get(3).BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.sprCareList_Sheet1.Columns.Get(3).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprCareList_Sheet1.Columns.Get(3).Label = "카드금액"
        Me.sprCareList_Sheet1.Columns.Get(3).Tag = "위생품카드금액"
        Me.sprCareList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCareList_Sheet1.Columns.Get(3).Width = 100.0!
        Me.sprCareList_Sheet1.Columns.Get(4).BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sprCareList_Sheet1.Columns.Get(4).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprCareList_Sheet1.Columns.Get(4).Label = "미납금액"
        Me.sprCareList_Sheet1.Columns.Get(4).Tag = "기타미납금액"
        Me.sprCareList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCareList_Sheet1.Columns.Get(4).Width = 100.0!
        Me.sprCareList_Sheet1.Columns.Get(5).BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.sprCareList_Sheet1.Columns.Get(5).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprCareList_Sheet1.Columns.Get(5).Label = "카드금액"
        Me.sprCareList_Sheet1.Columns.Get(5).Tag = "기타카드금액"
        Me.sprCareList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCareList_Sheet1.Columns.Get(5).Width = 100.0!
        Me.sprCareList_Sheet1.Columns.Get(6).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCareList_Sheet1.Columns.Get(6).Tag = "시작일자"
        Me.sprCareList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCareList_Sheet1.Columns.Get(6).Width = 95.0!
        Me.sprCareList_Sheet1.Columns.Get(7).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCareList_Sheet1.Columns.Get(7).Tag = "종료일자"
        Me.sprCareList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCareList_Sheet1.Columns.Get(7).Width = 95.0!
        Me.sprCareList_Sheet1.Columns.Get(8).Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sprCareList_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCareList_Sheet1.Columns.Get(8).Tag = "수납종류"
        Me.sprCareList_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCareList_Sheet1.Columns.Get(8).Width = 85.0!
        Me.sprCareList_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCareList_Sheet1.Columns.Get(9).Tag = "snbAuto"
        Me.sprCareList_Sheet1.Columns.Get(9).Width = 119.0!
        Me.sprCareList_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.[ReadOnly]
        CType(Me.sprCareList_Sheet1.RowHeader.Columns.Default, FarPoint.Win.Spread.Column).Resizable = False
        Me.sprCareList_Sheet1.RowHeader.Visible = False
        Me.sprCareList_Sheet1.Rows.Get(0).Height = 40.0!
        Me.sprCareList_Sheet1.Rows.Get(1).Height = 40.0!
        Me.sprCareList_Sheet1.Rows.Get(2).Height = 40.0!
        Me.sprCareList_Sheet1.Rows.Get(3).Height = 40.0!
        Me.sprCareList_Sheet1.Rows.Get(4).Height = 40.0!
        Me.sprCareList_Sheet1.Rows.Get(5).Height = 40.0!
        Me.sprCareList_Sheet1.Rows.Get(6).Height = 40.0!
        Me.sprCareList_Sheet1.Rows.Get(7).Height = 40.0!
        Me.sprCareList_Sheet1.Rows.Get(8).Height = 40.0!
        Me.sprCareList_Sheet1.Rows.Get(9).Height = 40.0!
        Me.sprCareList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'PanelEx12
        '
        Me.PanelEx12.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx12.Controls.Add(Me.PanelEx14)
        Me.PanelEx12.Controls.Add(Me.PanelEx13)
        Me.PanelEx12.Controls.Add(Me.pnlMbmiddle)
        Me.PanelEx12.Controls.Add(Me.pnlMBleft)
        Me.PanelEx12.Controls.Add(Me.pnlMBright)
        Me.PanelEx12.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelEx12.Location = New System.Drawing.Point(0, 892)
        Me.PanelEx12.Name = "PanelEx12"
        Me.PanelEx12.Size = New System.Drawing.Size(900, 170)
        Me.PanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx12.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx12.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx12.Style.GradientAngle = 90
        Me.PanelEx12.TabIndex = 79
        '
        'PanelEx14
        '
        Me.PanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx14.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx14.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelEx14.Location = New System.Drawing.Point(425, 0)
        Me.PanelEx14.Name = "PanelEx14"
        Me.PanelEx14.Size = New System.Drawing.Size(50, 170)
        Me.PanelEx14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx14.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx14.Style.GradientAngle = 90
        Me.PanelEx14.TabIndex = 55
        '
        'PanelEx13
        '
        Me.PanelEx13.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx13.Controls.Add(Me.btnReset)
        Me.PanelEx13.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx13.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelEx13.Location = New System.Drawing.Point(125, 0)
        Me.PanelEx13.Name = "PanelEx13"
        Me.PanelEx13.Size = New System.Drawing.Size(300, 170)
        Me.PanelEx13.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx13.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx13.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx13.Style.GradientAngle = 90
        Me.PanelEx13.TabIndex = 51
        '
        'btnReset
        '
        Me.btnReset.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnReset.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnReset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReset.Image = CType(resources.GetObject("btnReset.Image"), System.Drawing.Image)
        Me.btnReset.Location = New System.Drawing.Point(0, 0)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.PressedImage = CType(resources.GetObject("btnReset.PressedImage"), System.Drawing.Image)
        Me.btnReset.Size = New System.Drawing.Size(300, 170)
        Me.btnReset.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnReset.TabIndex = 1
        '
        'pnlMbmiddle
        '
        Me.pnlMbmiddle.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlMbmiddle.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlMbmiddle.Controls.Add(Me.btnSunap)
        Me.pnlMbmiddle.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMbmiddle.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlMbmiddle.Location = New System.Drawing.Point(475, 0)
        Me.pnlMbmiddle.Name = "pnlMbmiddle"
        Me.pnlMbmiddle.Size = New System.Drawing.Size(300, 170)
        Me.pnlMbmiddle.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlMbmiddle.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlMbmiddle.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlMbmiddle.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlMbmiddle.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlMbmiddle.Style.GradientAngle = 90
        Me.pnlMbmiddle.TabIndex = 38
        '
        'btnSunap
        '
        Me.btnSunap.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSunap.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSunap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSunap.Image = CType(resources.GetObject("btnSunap.Image"), System.Drawing.Image)
        Me.btnSunap.Location = New System.Drawing.Point(0, 0)
        Me.btnSunap.Name = "btnSunap"
        Me.btnSunap.PressedImage = CType(resources.GetObject("btnSunap.PressedImage"), System.Drawing.Image)
        Me.btnSunap.Size = New System.Drawing.Size(300, 170)
        Me.btnSunap.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSunap.TabIndex = 0
        '
        'pnlMBleft
        '
        Me.pnlMBleft.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlMBleft.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlMBleft.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMBleft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMBleft.Location = New System.Drawing.Point(0, 0)
        Me.pnlMBleft.Name = "pnlMBleft"
        Me.pnlMBleft.Size = New System.Drawing.Size(125, 170)
        Me.pnlMBleft.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlMBleft.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlMBleft.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlMBleft.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlMBleft.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlMBleft.Style.GradientAngle = 90
        Me.pnlMBleft.TabIndex = 34
        '
        'pnlMBright
        '
        Me.pnlMBright.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlMBright.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlMBright.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMBright.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlMBright.Location = New System.Drawing.Point(775, 0)
        Me.pnlMBright.Name = "pnlMBright"
        Me.pnlMBright.Size = New System.Drawing.Size(125, 170)
        Me.pnlMBright.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlMBright.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlMBright.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlMBright.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlMBright.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlMBright.Style.GradientAngle = 90
        Me.pnlMBright.TabIndex = 42
        '
        'PanelEx11
        '
        Me.PanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx11.Controls.Add(Me.PictureBox3)
        Me.PanelEx11.Controls.Add(Me.chkCare03)
        Me.PanelEx11.Controls.Add(Me.chkCare02)
        Me.PanelEx11.Controls.Add(Me.pbcalCheck01)
        Me.PanelEx11.Controls.Add(Me.chkCare01)
        Me.PanelEx11.Controls.Add(Me.PictureBox2)
        Me.PanelEx11.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx11.Location = New System.Drawing.Point(0, 255)
        Me.PanelEx11.Name = "PanelEx11"
        Me.PanelEx11.Size = New System.Drawing.Size(900, 70)
        Me.PanelEx11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx11.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx11.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx11.Style.GradientAngle = 90
        Me.PanelEx11.TabIndex = 75
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(619, 19)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(113, 35)
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        '
        'chkCare03
        '
        '
        '
        '
        Me.chkCare03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCare03.CheckBoxImageChecked = CType(resources.GetObject("chkCare03.CheckBoxImageChecked"), System.Drawing.Image)
        Me.chkCare03.CheckBoxImageUnChecked = CType(resources.GetObject("chkCare03.CheckBoxImageUnChecked"), System.Drawing.Image)
        Me.chkCare03.Checked = True
        Me.chkCare03.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCare03.CheckValue = "Y"
        Me.chkCare03.Font = New System.Drawing.Font("굴림", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkCare03.Location = New System.Drawing.Point(551, 13)
        Me.chkCare03.Name = "chkCare03"
        Me.chkCare03.Size = New System.Drawing.Size(62, 45)
        Me.chkCare03.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkCare03.TabIndex = 4
        '
        'chkCare02
        '
        '
        '
        '
        Me.chkCare02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCare02.CheckBoxImageChecked = CType(resources.GetObject("chkCare02.CheckBoxImageChecked"), System.Drawing.Image)
        Me.chkCare02.CheckBoxImageUnChecked = CType(resources.GetObject("chkCare02.CheckBoxImageUnChecked"), System.Drawing.Image)
        Me.chkCare02.Checked = True
        Me.chkCare02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCare02.CheckValue = "Y"
        Me.chkCare02.Font = New System.Drawing.Font("굴림", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkCare02.Location = New System.Drawing.Point(321, 13)
        Me.chkCare02.Name = "chkCare02"
        Me.chkCare02.Size = New System.Drawing.Size(62, 45)
        Me.chkCare02.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkCare02.TabIndex = 2
        '
        'pbcalCheck01
        '
        Me.pbcalCheck01.Image = CType(resources.GetObject("pbcalCheck01.Image"), System.Drawing.Image)
        Me.pbcalCheck01.Location = New System.Drawing.Point(202, 19)
        Me.pbcalCheck01.Name = "pbcalCheck01"
        Me.pbcalCheck01.Size = New System.Drawing.Size(90, 35)
        Me.pbcalCheck01.TabIndex = 1
        Me.pbcalCheck01.TabStop = False
        '
        'chkCare01
        '
        '
        '
        '
        Me.chkCare01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCare01.CheckBoxImageChecked = CType(resources.GetObject("chkCare01.CheckBoxImageChecked"), System.Drawing.Image)
        Me.chkCare01.CheckBoxImageUnChecked = CType(resources.GetObject("chkCare01.CheckBoxImageUnChecked"), System.Drawing.Image)
        Me.chkCare01.Checked = True
        Me.chkCare01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCare01.CheckValue = "Y"
        Me.chkCare01.Font = New System.Drawing.Font("굴림", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkCare01.Location = New System.Drawing.Point(139, 13)
        Me.chkCare01.Name = "chkCare01"
        Me.chkCare01.Size = New System.Drawing.Size(62, 45)
        Me.chkCare01.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkCare01.TabIndex = 0
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(381, 19)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(152, 35)
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'ButtonPanel4
        '
        Me.ButtonPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.ButtonPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonPanel4.Controls.Add(Me.PictureBox4)
        Me.ButtonPanel4.Controls.Add(Me.Label3)
        Me.ButtonPanel4.Controls.Add(Me.lblMiRestChong)
        Me.ButtonPanel4.Controls.Add(Me.Label2)
        Me.ButtonPanel4.Controls.Add(Me.pbsuAnne3)
        Me.ButtonPanel4.Controls.Add(Me.lblMinapChong)
        Me.ButtonPanel4.Controls.Add(Me.txtKumak)
        Me.ButtonPanel4.Controls.Add(Me.PanelEx1)
        Me.ButtonPanel4.Controls.Add(Me.Label1)
        Me.ButtonPanel4.Controls.Add(Me.AmountRightSpacer)
        Me.ButtonPanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.ButtonPanel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonPanel4.Location = New System.Drawing.Point(0, 0)
        Me.ButtonPanel4.Name = "pnlBtn_4"
        Me.ButtonPanel4.Size = New System.Drawing.Size(900, 255)
        Me.ButtonPanel4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ButtonPanel4.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ButtonPanel4.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ButtonPanel4.Style.BorderColor.Color = System.Drawing.Color.Black
        Me.ButtonPanel4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ButtonPanel4.Style.GradientAngle = 90
        Me.ButtonPanel4.TabIndex = 71
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(6, 66)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(176, 63)
        Me.PictureBox4.TabIndex = 235
        Me.PictureBox4.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label3.Location = New System.Drawing.Point(531, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 54)
        Me.Label3.TabIndex = 234
        Me.Label3.Text = "원"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMiRestChong
        '
        '
        '
        '
        Me.lblMiRestChong.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblMiRestChong.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblMiRestChong.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblMiRestChong.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblMiRestChong.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblMiRestChong.Font = New System.Drawing.Font("나눔스퀘어 Bold", 35.0!)
        Me.lblMiRestChong.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblMiRestChong.Location = New System.Drawing.Point(195, 66)
        Me.lblMiRestChong.Name = "lblMiRestChong"
        Me.lblMiRestChong.Size = New System.Drawing.Size(338, 61)
        Me.lblMiRestChong.TabIndex = 233
        Me.lblMiRestChong.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(531, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 54)
        Me.Label2.TabIndex = 226
        Me.Label2.Text = "원"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pbsuAnne3
        '
        Me.pbsuAnne3.Image = CType(resources.GetObject("pbsuAnne3.Image"), System.Drawing.Image)
        Me.pbsuAnne3.Location = New System.Drawing.Point(6, 1)
        Me.pbsuAnne3.Name = "pbsuAnne3"
        Me.pbsuAnne3.Size = New System.Drawing.Size(176, 63)
        Me.pbsuAnne3.TabIndex = 219
        Me.pbsuAnne3.TabStop = False
        '
        'lblMinapChong
        '
        '
        '
        '
        Me.lblMinapChong.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblMinapChong.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblMinapChong.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblMinapChong.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblMinapChong.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblMinapChong.Font = New System.Drawing.Font("나눔스퀘어 Bold", 35.0!)
        Me.lblMinapChong.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblMinapChong.Location = New System.Drawing.Point(195, 3)
        Me.lblMinapChong.Name = "lblMinapChong"
        Me.lblMinapChong.Size = New System.Drawing.Size(338, 61)
        Me.lblMinapChong.TabIndex = 218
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
        Me.txtKumak.Font = New System.Drawing.Font("나눔스퀘어 Bold", 70.0!)
        Me.txtKumak.Location = New System.Drawing.Point(6, 138)
        Me.txtKumak.MaxLength = 10
        Me.txtKumak.Name = "txtKumak"
        Me.txtKumak.PreventEnterBeep = True
        Me.txtKumak.Size = New System.Drawing.Size(520, 113)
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
        Me.PanelEx10.Controls.Add(Me.KeypadPanel0)
        Me.PanelEx10.Controls.Add(Me.pblkp_input)
        Me.PanelEx10.Controls.Add(Me.KeypadRow4Panel)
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
        'KeypadPanel0
        '
        Me.KeypadPanel0.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadPanel0.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadPanel0.Controls.Add(Me.KeypadButton0)
        Me.KeypadPanel0.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadPanel0.Dock = System.Windows.Forms.DockStyle.Left
        Me.KeypadPanel0.Location = New System.Drawing.Point(85, 0)
        Me.KeypadPanel0.Name = "pblkp_0"
        Me.KeypadPanel0.Size = New System.Drawing.Size(85, 61)
        Me.KeypadPanel0.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadPanel0.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadPanel0.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadPanel0.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadPanel0.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadPanel0.Style.GradientAngle = 90
        Me.KeypadPanel0.TabIndex = 54
        '
        'KeypadButton0
        '
        Me.KeypadButton0.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadButton0.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.KeypadButton0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadButton0.Image = CType(resources.GetObject("btnkp0.Image"), System.Drawing.Image)
        Me.KeypadButton0.Location = New System.Drawing.Point(0, 0)
        Me.KeypadButton0.Name = "btnkp0"
        Me.KeypadButton0.PressedImage = CType(resources.GetObject("btnkp0.PressedImage"), System.Drawing.Image)
        Me.KeypadButton0.Size = New System.Drawing.Size(85, 61)
        Me.KeypadButton0.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadButton0.TabIndex = 1
        '
        'pblkp_input
        '
        Me.pblkp_input.CanvasColor = System.Drawing.SystemColors.Control
        Me.pblkp_input.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pblkp_input.Controls.Add(Me.KeypadInputButton)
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
        'KeypadInputButton
        '
        Me.KeypadInputButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadInputButton.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.KeypadInputButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadInputButton.Image = CType(resources.GetObject("btnkpinput.Image"), System.Drawing.Image)
        Me.KeypadInputButton.Location = New System.Drawing.Point(0, 0)
        Me.KeypadInputButton.Name = "btnkpinput"
        Me.KeypadInputButton.PressedImage = CType(resources.GetObject("btnkpinput.PressedImage"), System.Drawing.Image)
        Me.KeypadInputButton.Size = New System.Drawing.Size(84, 61)
        Me.KeypadInputButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadInputButton.TabIndex = 1
        '
        'KeypadRow4Panel
        '
        Me.KeypadRow4Panel.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadRow4Panel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadRow4Panel.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadRow4Panel.Dock = System.Windows.Forms.DockStyle.Left
        Me.KeypadRow4Panel.Location = New System.Drawing.Point(84, 0)
        Me.KeypadRow4Panel.Name = "pnl1_4"
        Me.KeypadRow4Panel.Size = New System.Drawing.Size(1, 61)
        Me.KeypadRow4Panel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadRow4Panel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadRow4Panel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadRow4Panel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadRow4Panel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadRow4Panel.Style.GradientAngle = 90
        Me.KeypadRow4Panel.TabIndex = 59
        '
        'pblkp_del
        '
        Me.pblkp_del.CanvasColor = System.Drawing.SystemColors.Control
        Me.pblkp_del.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pblkp_del.Controls.Add(Me.KeypadDeleteButton)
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
        'KeypadDeleteButton
        '
        Me.KeypadDeleteButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadDeleteButton.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.KeypadDeleteButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadDeleteButton.Image = CType(resources.GetObject("btnkpdel.Image"), System.Drawing.Image)
        Me.KeypadDeleteButton.Location = New System.Drawing.Point(0, 0)
        Me.KeypadDeleteButton.Name = "btnkpdel"
        Me.KeypadDeleteButton.PressedImage = CType(resources.GetObject("btnkpdel.PressedImage"), System.Drawing.Image)
        Me.KeypadDeleteButton.Size = New System.Drawing.Size(84, 61)
        Me.KeypadDeleteButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadDeleteButton.TabIndex = 1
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
        Me.PanelEx8.Controls.Add(Me.KeypadPanel9)
        Me.PanelEx8.Controls.Add(Me.KeypadPanel8)
        Me.PanelEx8.Controls.Add(Me.KeypadRow3Panel)
        Me.PanelEx8.Controls.Add(Me.KeypadPanel7)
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
        'KeypadPanel9
        '
        Me.KeypadPanel9.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadPanel9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadPanel9.Controls.Add(Me.KeypadButton9)
        Me.KeypadPanel9.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadPanel9.Dock = System.Windows.Forms.DockStyle.Right
        Me.KeypadPanel9.Location = New System.Drawing.Point(171, 0)
        Me.KeypadPanel9.Name = "pblkp_9"
        Me.KeypadPanel9.Size = New System.Drawing.Size(84, 62)
        Me.KeypadPanel9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadPanel9.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadPanel9.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadPanel9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadPanel9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadPanel9.Style.GradientAngle = 90
        Me.KeypadPanel9.TabIndex = 43
        '
        'KeypadButton9
        '
        Me.KeypadButton9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadButton9.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.KeypadButton9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadButton9.Image = CType(resources.GetObject("btnkp9.Image"), System.Drawing.Image)
        Me.KeypadButton9.Location = New System.Drawing.Point(0, 0)
        Me.KeypadButton9.Name = "btnkp9"
        Me.KeypadButton9.PressedImage = CType(resources.GetObject("btnkp9.PressedImage"), System.Drawing.Image)
        Me.KeypadButton9.Size = New System.Drawing.Size(84, 62)
        Me.KeypadButton9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadButton9.TabIndex = 1
        '
        'KeypadPanel8
        '
        Me.KeypadPanel8.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadPanel8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadPanel8.Controls.Add(Me.KeypadButton8)
        Me.KeypadPanel8.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadPanel8.Dock = System.Windows.Forms.DockStyle.Left
        Me.KeypadPanel8.Location = New System.Drawing.Point(85, 0)
        Me.KeypadPanel8.Name = "pblkp_8"
        Me.KeypadPanel8.Size = New System.Drawing.Size(85, 62)
        Me.KeypadPanel8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadPanel8.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadPanel8.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadPanel8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadPanel8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadPanel8.Style.GradientAngle = 90
        Me.KeypadPanel8.TabIndex = 42
        '
        'KeypadButton8
        '
        Me.KeypadButton8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadButton8.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.KeypadButton8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadButton8.Image = CType(resources.GetObject("btnkp8.Image"), System.Drawing.Image)
        Me.KeypadButton8.Location = New System.Drawing.Point(0, 0)
        Me.KeypadButton8.Name = "btnkp8"
        Me.KeypadButton8.PressedImage = CType(resources.GetObject("btnkp8.PressedImage"), System.Drawing.Image)
        Me.KeypadButton8.Size = New System.Drawing.Size(85, 62)
        Me.KeypadButton8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadButton8.TabIndex = 1
        '
        'KeypadRow3Panel
        '
        Me.KeypadRow3Panel.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadRow3Panel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadRow3Panel.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadRow3Panel.Dock = System.Windows.Forms.DockStyle.Left
        Me.KeypadRow3Panel.Location = New System.Drawing.Point(84, 0)
        Me.KeypadRow3Panel.Name = "pnl1_3"
        Me.KeypadRow3Panel.Size = New System.Drawing.Size(1, 62)
        Me.KeypadRow3Panel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadRow3Panel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadRow3Panel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadRow3Panel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadRow3Panel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadRow3Panel.Style.GradientAngle = 90
        Me.KeypadRow3Panel.TabIndex = 47
        '
        'KeypadPanel7
        '
        Me.KeypadPanel7.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadPanel7.Controls.Add(Me.KeypadButton7)
        Me.KeypadPanel7.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadPanel7.Dock = System.Windows.Forms.DockStyle.Left
        Me.KeypadPanel7.Location = New System.Drawing.Point(0, 0)
        Me.KeypadPanel7.Name = "pblkp_7"
        Me.KeypadPanel7.Size = New System.Drawing.Size(84, 62)
        Me.KeypadPanel7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadPanel7.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadPanel7.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadPanel7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadPanel7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadPanel7.Style.GradientAngle = 90
        Me.KeypadPanel7.TabIndex = 41
        '
        'KeypadButton7
        '
        Me.KeypadButton7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadButton7.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.KeypadButton7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadButton7.Image = CType(resources.GetObject("btnkp7.Image"), System.Drawing.Image)
        Me.KeypadButton7.Location = New System.Drawing.Point(0, 0)
        Me.KeypadButton7.Name = "btnkp7"
        Me.KeypadButton7.PressedImage = CType(resources.GetObject("btnkp7.PressedImage"), System.Drawing.Image)
        Me.KeypadButton7.Size = New System.Drawing.Size(84, 62)
        Me.KeypadButton7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadButton7.TabIndex = 1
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
        Me.PanelEx6.Controls.Add(Me.KeypadPanel5)
        Me.PanelEx6.Controls.Add(Me.KeypadPanel6)
        Me.PanelEx6.Controls.Add(Me.KeypadRow2Panel)
        Me.PanelEx6.Controls.Add(Me.KeypadPanel4)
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
        'KeypadPanel5
        '
        Me.KeypadPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadPanel5.Controls.Add(Me.KeypadButton5)
        Me.KeypadPanel5.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadPanel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.KeypadPanel5.Location = New System.Drawing.Point(85, 0)
        Me.KeypadPanel5.Name = "pblkp_5"
        Me.KeypadPanel5.Size = New System.Drawing.Size(85, 62)
        Me.KeypadPanel5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadPanel5.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadPanel5.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadPanel5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadPanel5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadPanel5.Style.GradientAngle = 90
        Me.KeypadPanel5.TabIndex = 30
        '
        'KeypadButton5
        '
        Me.KeypadButton5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadButton5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.KeypadButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadButton5.Image = CType(resources.GetObject("btnkp5.Image"), System.Drawing.Image)
        Me.KeypadButton5.Location = New System.Drawing.Point(0, 0)
        Me.KeypadButton5.Name = "btnkp5"
        Me.KeypadButton5.PressedImage = CType(resources.GetObject("btnkp5.PressedImage"), System.Drawing.Image)
        Me.KeypadButton5.Size = New System.Drawing.Size(85, 62)
        Me.KeypadButton5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadButton5.TabIndex = 1
        '
        'KeypadPanel6
        '
        Me.KeypadPanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadPanel6.Controls.Add(Me.KeypadButton6)
        Me.KeypadPanel6.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadPanel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.KeypadPanel6.Location = New System.Drawing.Point(171, 0)
        Me.KeypadPanel6.Name = "pblkp_6"
        Me.KeypadPanel6.Size = New System.Drawing.Size(84, 62)
        Me.KeypadPanel6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadPanel6.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadPanel6.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadPanel6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadPanel6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadPanel6.Style.GradientAngle = 90
        Me.KeypadPanel6.TabIndex = 31
        '
        'KeypadButton6
        '
        Me.KeypadButton6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadButton6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.KeypadButton6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadButton6.Image = CType(resources.GetObject("btnkp6.Image"), System.Drawing.Image)
        Me.KeypadButton6.Location = New System.Drawing.Point(0, 0)
        Me.KeypadButton6.Name = "btnkp6"
        Me.KeypadButton6.PressedImage = CType(resources.GetObject("btnkp6.PressedImage"), System.Drawing.Image)
        Me.KeypadButton6.Size = New System.Drawing.Size(84, 62)
        Me.KeypadButton6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadButton6.TabIndex = 1
        '
        'KeypadRow2Panel
        '
        Me.KeypadRow2Panel.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadRow2Panel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadRow2Panel.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadRow2Panel.Dock = System.Windows.Forms.DockStyle.Left
        Me.KeypadRow2Panel.Location = New System.Drawing.Point(84, 0)
        Me.KeypadRow2Panel.Name = "pnl1_2"
        Me.KeypadRow2Panel.Size = New System.Drawing.Size(1, 62)
        Me.KeypadRow2Panel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadRow2Panel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadRow2Panel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadRow2Panel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadRow2Panel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadRow2Panel.Style.GradientAngle = 90
        Me.KeypadRow2Panel.TabIndex = 35
        '
        'KeypadPanel4
        '
        Me.KeypadPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadPanel4.Controls.Add(Me.KeypadButton4)
        Me.KeypadPanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadPanel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.KeypadPanel4.Location = New System.Drawing.Point(0, 0)
        Me.KeypadPanel4.Name = "pblkp_4"
        Me.KeypadPanel4.Size = New System.Drawing.Size(84, 62)
        Me.KeypadPanel4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadPanel4.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadPanel4.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadPanel4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadPanel4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadPanel4.Style.GradientAngle = 90
        Me.KeypadPanel4.TabIndex = 29
        '
        'KeypadButton4
        '
        Me.KeypadButton4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadButton4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.KeypadButton4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadButton4.Image = CType(resources.GetObject("btnkp4.Image"), System.Drawing.Image)
        Me.KeypadButton4.Location = New System.Drawing.Point(0, 0)
        Me.KeypadButton4.Name = "btnkp4"
        Me.KeypadButton4.PressedImage = CType(resources.GetObject("btnkp4.PressedImage"), System.Drawing.Image)
        Me.KeypadButton4.Size = New System.Drawing.Size(84, 62)
        Me.KeypadButton4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadButton4.TabIndex = 1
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
        Me.PanelEx4.Controls.Add(Me.KeypadPanel2)
        Me.PanelEx4.Controls.Add(Me.KeypadRow1Panel)
        Me.PanelEx4.Controls.Add(Me.KeypadPanel1)
        Me.PanelEx4.Controls.Add(Me.KeypadPanel3)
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
        'KeypadPanel2
        '
        Me.KeypadPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadPanel2.Controls.Add(Me.KeypadButton2)
        Me.KeypadPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadPanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.KeypadPanel2.Location = New System.Drawing.Point(85, 0)
        Me.KeypadPanel2.Name = "pblkp_2"
        Me.KeypadPanel2.Size = New System.Drawing.Size(85, 62)
        Me.KeypadPanel2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadPanel2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadPanel2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadPanel2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadPanel2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadPanel2.Style.GradientAngle = 90
        Me.KeypadPanel2.TabIndex = 11
        '
        'KeypadButton2
        '
        Me.KeypadButton2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadButton2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.KeypadButton2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadButton2.Image = CType(resources.GetObject("btnkp2.Image"), System.Drawing.Image)
        Me.KeypadButton2.Location = New System.Drawing.Point(0, 0)
        Me.KeypadButton2.Name = "btnkp2"
        Me.KeypadButton2.PressedImage = CType(resources.GetObject("btnkp2.PressedImage"), System.Drawing.Image)
        Me.KeypadButton2.Size = New System.Drawing.Size(85, 62)
        Me.KeypadButton2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadButton2.TabIndex = 1
        '
        'KeypadRow1Panel
        '
        Me.KeypadRow1Panel.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadRow1Panel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadRow1Panel.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadRow1Panel.Dock = System.Windows.Forms.DockStyle.Left
        Me.KeypadRow1Panel.Location = New System.Drawing.Point(84, 0)
        Me.KeypadRow1Panel.Name = "pnl1"
        Me.KeypadRow1Panel.Size = New System.Drawing.Size(1, 62)
        Me.KeypadRow1Panel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadRow1Panel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadRow1Panel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadRow1Panel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadRow1Panel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadRow1Panel.Style.GradientAngle = 90
        Me.KeypadRow1Panel.TabIndex = 30
        '
        'KeypadPanel1
        '
        Me.KeypadPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadPanel1.Controls.Add(Me.KeypadButton1)
        Me.KeypadPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.KeypadPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KeypadPanel1.Name = "pblkp_1"
        Me.KeypadPanel1.Size = New System.Drawing.Size(84, 62)
        Me.KeypadPanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadPanel1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadPanel1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadPanel1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadPanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadPanel1.Style.GradientAngle = 90
        Me.KeypadPanel1.TabIndex = 7
        '
        'KeypadButton1
        '
        Me.KeypadButton1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadButton1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.KeypadButton1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadButton1.Image = CType(resources.GetObject("btnkp1.Image"), System.Drawing.Image)
        Me.KeypadButton1.Location = New System.Drawing.Point(0, 0)
        Me.KeypadButton1.Name = "btnkp1"
        Me.KeypadButton1.PressedImage = CType(resources.GetObject("btnkp1.PressedImage"), System.Drawing.Image)
        Me.KeypadButton1.Size = New System.Drawing.Size(84, 62)
        Me.KeypadButton1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadButton1.TabIndex = 0
        '
        'KeypadPanel3
        '
        Me.KeypadPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.KeypadPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadPanel3.Controls.Add(Me.KeypadButton3)
        Me.KeypadPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.KeypadPanel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.KeypadPanel3.Location = New System.Drawing.Point(171, 0)
        Me.KeypadPanel3.Name = "pblkp_3"
        Me.KeypadPanel3.Size = New System.Drawing.Size(84, 62)
        Me.KeypadPanel3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.KeypadPanel3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.KeypadPanel3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.KeypadPanel3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.KeypadPanel3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.KeypadPanel3.Style.GradientAngle = 90
        Me.KeypadPanel3.TabIndex = 15
        '
        'KeypadButton3
        '
        Me.KeypadButton3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KeypadButton3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.KeypadButton3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadButton3.Image = CType(resources.GetObject("btnkp3.Image"), System.Drawing.Image)
        Me.KeypadButton3.Location = New System.Drawing.Point(0, 0)
        Me.KeypadButton3.Name = "btnkp3"
        Me.KeypadButton3.PressedImage = CType(resources.GetObject("btnkp3.PressedImage"), System.Drawing.Image)
        Me.KeypadButton3.Size = New System.Drawing.Size(84, 62)
        Me.KeypadButton3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KeypadButton3.TabIndex = 1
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
        Me.Label1.Location = New System.Drawing.Point(529, 177)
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
        'pnlMRight
        '
        Me.pnlMRight.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlMRight.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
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
        'btnHome
        '
        Me.btnHome.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnHome.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnHome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHome.Image = Global.garroNo.My.Resources.Resources.bHome02
        Me.btnHome.Location = New System.Drawing.Point(0, 0)
        Me.btnHome.Name = "btnHome"
        Me.btnHome.PressedImage = Global.garroNo.My.Resources.Resources.bHome02_p
        Me.btnHome.Size = New System.Drawing.Size(450, 353)
        Me.btnHome.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnHome.TabIndex = 1
        '
        'pnl_home01
        '
        Me.pnl_home01.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_home01.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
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
        'btnBefore
        '
        Me.btnBefore.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBefore.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnBefore.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBefore.Image = Global.garroNo.My.Resources.Resources.bHome01
        Me.btnBefore.Location = New System.Drawing.Point(0, 0)
        Me.btnBefore.Name = "btnBefore"
        Me.btnBefore.PressedImage = Global.garroNo.My.Resources.Resources.bHome01_p
        Me.btnBefore.Size = New System.Drawing.Size(450, 353)
        Me.btnBefore.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnBefore.TabIndex = 0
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
        'KioskHomeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 1780)
        Me.Controls.Add(Me.CcncPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FF10"
        Me.Text = "FF10"
        Me.CcncPanel.ResumeLayout(False)
        Me.pnl_Middle.ResumeLayout(False)
        Me.MiddleButtonPanel.ResumeLayout(False)
        CType(Me.sprCareList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprCareList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx12.ResumeLayout(False)
        Me.PanelEx13.ResumeLayout(False)
        Me.pnlMbmiddle.ResumeLayout(False)
        Me.PanelEx11.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbcalCheck01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButtonPanel4.ResumeLayout(False)
        Me.ButtonPanel4.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbsuAnne3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx10.ResumeLayout(False)
        Me.KeypadPanel0.ResumeLayout(False)
        Me.pblkp_input.ResumeLayout(False)
        Me.pblkp_del.ResumeLayout(False)
        Me.PanelEx8.ResumeLayout(False)
        Me.KeypadPanel9.ResumeLayout(False)
        Me.KeypadPanel8.ResumeLayout(False)
        Me.KeypadPanel7.ResumeLayout(False)
        Me.PanelEx6.ResumeLayout(False)
        Me.KeypadPanel5.ResumeLayout(False)
        Me.KeypadPanel6.ResumeLayout(False)
        Me.KeypadPanel4.ResumeLayout(False)
        Me.PanelEx4.ResumeLayout(False)
        Me.KeypadPanel2.ResumeLayout(False)
        Me.KeypadPanel1.ResumeLayout(False)
        Me.KeypadPanel3.ResumeLayout(False)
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
