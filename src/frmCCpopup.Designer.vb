<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCCpopup
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCCpopup))
        Me.pnlBack = New DevComponents.DotNetBar.PanelEx()
        Me.pb_Main = New System.Windows.Forms.PictureBox()
        Me.pnlBottom = New DevComponents.DotNetBar.PanelEx()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.pnlLeft = New DevComponents.DotNetBar.PanelEx()
        Me.pnlRight = New DevComponents.DotNetBar.PanelEx()
        Me.btnCancelNo = New garroNo.myButton()
        Me.btnCancelYes = New garroNo.myButton()
        Me.pnlBack.SuspendLayout()
        CType(Me.pb_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlBack
        '
        Me.pnlBack.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBack.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.pnlBack.Controls.Add(Me.btnCancelNo)
        Me.pnlBack.Controls.Add(Me.btnCancelYes)
        Me.pnlBack.Controls.Add(Me.pb_Main)
        Me.pnlBack.Controls.Add(Me.pnlBottom)
        Me.pnlBack.Controls.Add(Me.pnlTop)
        Me.pnlBack.Controls.Add(Me.pnlLeft)
        Me.pnlBack.Controls.Add(Me.pnlRight)
        Me.pnlBack.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBack.Location = New System.Drawing.Point(0, 0)
        Me.pnlBack.Name = "pnlBack"
        Me.pnlBack.Size = New System.Drawing.Size(1080, 1780)
        Me.pnlBack.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBack.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlBack.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlBack.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlBack.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBack.Style.GradientAngle = 90
        Me.pnlBack.TabIndex = 14
        '
        'pb_Main
        '
        Me.pb_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pb_Main.Location = New System.Drawing.Point(50, 628)
        Me.pb_Main.Name = "pb_Main"
        Me.pb_Main.Size = New System.Drawing.Size(980, 524)
        Me.pb_Main.TabIndex = 8
        Me.pb_Main.TabStop = False
        '
        'pnlBottom
        '
        Me.pnlBottom.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBottom.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.pnlBottom.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(50, 1152)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(980, 628)
        Me.pnlBottom.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBottom.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlBottom.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlBottom.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlBottom.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBottom.Style.GradientAngle = 90
        Me.pnlBottom.TabIndex = 4
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(50, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(980, 628)
        Me.pnlTop.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlTop.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlTop.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 0
        '
        'pnlLeft
        '
        Me.pnlLeft.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlLeft.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.pnlLeft.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Location = New System.Drawing.Point(0, 0)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(50, 1780)
        Me.pnlLeft.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlLeft.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlLeft.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlLeft.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlLeft.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlLeft.Style.GradientAngle = 90
        Me.pnlLeft.TabIndex = 4
        '
        'pnlRight
        '
        Me.pnlRight.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlRight.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.pnlRight.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(1030, 0)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(50, 1780)
        Me.pnlRight.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlRight.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlRight.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlRight.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlRight.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlRight.Style.GradientAngle = 90
        Me.pnlRight.TabIndex = 7
        '
        'btnCancelNo
        '
        Me.btnCancelNo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancelNo.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnCancelNo.Image = CType(resources.GetObject("btnCancelNo.Image"), System.Drawing.Image)
        Me.btnCancelNo.Location = New System.Drawing.Point(550, 974)
        Me.btnCancelNo.Name = "btnCancelNo"
        Me.btnCancelNo.Size = New System.Drawing.Size(268, 117)
        Me.btnCancelNo.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnCancelNo.TabIndex = 22
        Me.btnCancelNo.Visible = False
        '
        'btnCancelYes
        '
        Me.btnCancelYes.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancelYes.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnCancelYes.Image = CType(resources.GetObject("btnCancelYes.Image"), System.Drawing.Image)
        Me.btnCancelYes.Location = New System.Drawing.Point(262, 974)
        Me.btnCancelYes.Name = "btnCancelYes"
        Me.btnCancelYes.Size = New System.Drawing.Size(268, 117)
        Me.btnCancelYes.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnCancelYes.TabIndex = 21
        Me.btnCancelYes.Visible = False
        '
        'frmCCpopup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 1780)
        Me.Controls.Add(Me.pnlBack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCCpopup"
        Me.Text = "frmCCpopup"
        Me.pnlBack.ResumeLayout(False)
        CType(Me.pb_Main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlBack As DevComponents.DotNetBar.PanelEx
    Public WithEvents pb_Main As PictureBox
    Public WithEvents pnlBottom As DevComponents.DotNetBar.PanelEx
    Public WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Public WithEvents pnlLeft As DevComponents.DotNetBar.PanelEx
    Public WithEvents pnlRight As DevComponents.DotNetBar.PanelEx
    Public WithEvents btnCancelNo As myButton
    Public WithEvents btnCancelYes As myButton
End Class
