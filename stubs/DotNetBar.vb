' Stand-in for DevComponents DotNetBar (commercial WinForms controls, not served by any registry).
' Each control derives from the WinForms control it extends and adds only the members the kiosk's
' forms call; the colours the designer sets are shown through the WinForms properties.

Namespace DevComponents.DotNetBar

    Public Enum eDotNetBarStyle
        StyleManagerControlled
        Office2007
        VS2005
    End Enum
    Public Enum eColorSchemePart
        None
        PanelBackground
        PanelBorder
        PanelText
    End Enum
    Public Enum eCornerType
        Square
    End Enum
    Public Enum eButtonColor
        Flat
        OrangeWithBackground
        BlueOrb
    End Enum
    Public Enum eBorderType
        None
        SingleLine
        ThickInset
    End Enum
    Public Enum eStyleBorderType
        None
        Solid
    End Enum
    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum
    Public Enum eSymbolSet
        Awesome
        Material
    End Enum

    ''' <summary>A colour of a style; a colour set here is handed to the owner control.</summary>
    Public Class ColorPart
        Private ReadOnly apply As Action(Of Color)
        Private _color As Color = Color.Empty
        Public Property ColorSchemePart As eColorSchemePart
        Public Sub New(Optional applyTo As Action(Of Color) = Nothing)
            apply = applyTo
        End Sub
        Public Property Color As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                _color = value
                If apply IsNot Nothing AndAlso Not value.IsEmpty Then apply(value)
            End Set
        End Property
    End Class

    Public Class ItemStyle
        Public Property Alignment As StringAlignment = StringAlignment.Near
        Public Property Border As eBorderType
        Public Property GradientAngle As Integer
        Public ReadOnly Property BackColor1 As ColorPart
        ''' <summary>
        ''' Not applied, and neither are GradientAngle and BorderColor except for the PanelEx
        ''' border, because only BackColor1 and ForeColor are handed to the control. Where DotNetBar
        ''' draws a gradient from BackColor1 to BackColor2, this stub shows plain BackColor1.
        ''' </summary>
        Public ReadOnly Property BackColor2 As New ColorPart
        Public ReadOnly Property BorderColor As New ColorPart
        Public ReadOnly Property ForeColor As ColorPart
        Public Sub New(owner As Control)
            BackColor1 = New ColorPart(Sub(c) owner.BackColor = c)
            ForeColor = New ColorPart(Sub(c) owner.ForeColor = c)
        End Sub
    End Class

    Public Class ElementStyle
        Public Property CornerType As eCornerType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTop As eStyleBorderType
        Public Property [Class] As String = ""
    End Class

    ''' <summary>The panel's scroll bar: Hide turns the panel's scrolling off.</summary>
    Public Class PanelScrollBar
        Private ReadOnly owner As ScrollableControl
        Public Sub New(panel As ScrollableControl)
            owner = panel
        End Sub
        Public Sub Hide()
            owner.AutoScroll = False
            owner.VerticalScroll.Visible = False
        End Sub
    End Class

    Public Class PanelEx
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property DisabledBackColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As ItemStyle
        Public ReadOnly Property VScrollBar As PanelScrollBar
        Public Sub New()
            Style = New ItemStyle(Me)
            VScrollBar = New PanelScrollBar(Me)
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Style.Border <> eBorderType.None Then ControlPaint.DrawBorder(e.Graphics, ClientRectangle, If(Style.BorderColor.Color.IsEmpty, Color.Gray, Style.BorderColor.Color), ButtonBorderStyle.Solid)
        End Sub
    End Class

    Public Class LabelX
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property TextAlignment As StringAlignment
            Get
                Select Case TextAlign
                    Case ContentAlignment.MiddleCenter : Return StringAlignment.Center
                    Case ContentAlignment.MiddleRight : Return StringAlignment.Far
                    Case Else : Return StringAlignment.Near
                End Select
            End Get
            Set(value As StringAlignment)
                TextAlign = If(value = StringAlignment.Center, ContentAlignment.MiddleCenter, If(value = StringAlignment.Far, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft))
            End Set
        End Property
        Public Sub New()
            TextAlign = ContentAlignment.MiddleLeft
        End Sub
    End Class

    ''' <summary>A button that shows its Image, and PressedImage while the mouse holds it down.</summary>
    Public Class ButtonX
        Inherits Button
        Private upImage As Image
        ''' <summary>
        ''' Stored only, like ImageTextSpacing, SubItemsExpandWidth, Symbol and SymbolSet: nothing
        ''' in this stub reads them. DotNetBar instead paints the button with the chosen colour
        ''' table and style and draws the symbol glyph.
        ''' </summary>
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property ImageTextSpacing As Integer
        Public Property SubItemsExpandWidth As Integer
        Public Property Symbol As String = ""
        Public Property SymbolSet As eSymbolSet
        Public Property PressedImage As Image
        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property
        Public Sub New()
            FlatStyle = FlatStyle.Flat
            FlatAppearance.BorderSize = 0
        End Sub
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            If PressedImage IsNot Nothing AndAlso e.Button = MouseButtons.Left Then
                upImage = Image
                Image = PressedImage
            End If
            MyBase.OnMouseDown(e)
        End Sub
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            If upImage IsNot Nothing Then
                Image = upImage
                upImage = Nothing
            End If
            MyBase.OnMouseUp(e)
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits TextBox
        Public ReadOnly Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
        ''' <summary>
        ''' Stored only: Enter still reaches the WinForms TextBox as usual. In DotNetBar, setting
        ''' this suppresses the beep on Enter.
        ''' </summary>
        Public Property PreventEnterBeep As Boolean
    End Class

    ''' <summary>A combo box that draws its items' text itself, as it does when the designer sets DrawMode to OwnerDrawFixed.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property Style As eDotNetBarStyle
        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class CheckBoxXChangeEventArgs
        Inherits EventArgs
        Public ReadOnly Property NewChecked As Boolean
        Public Property Cancel As Boolean
        Public Sub New(newValue As Boolean)
            NewChecked = newValue
        End Sub
    End Class

    ''' <summary>
    ''' A check box that raises CheckedChanging (cancellable) before every change and CheckedChanged
    ''' after it; with the RadioButton style a click only checks it and it unchecks the radio-style
    ''' boxes beside it. CheckBoxImageChecked / UnChecked are drawn in place of the box.
    ''' </summary>
    Public Class CheckBoxX
        Inherits CheckBox
        Public Event CheckedChanging(sender As Object, e As CheckBoxXChangeEventArgs)
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Property CheckBoxImageChecked As Image
        Public Property CheckBoxImageUnChecked As Image
        Public Property CheckBoxStyle As eCheckBoxStyle
        Public Property CheckValue As Object
        ''' <summary>
        ''' Stored only; Text is drawn as plain text. DotNetBar parses markup tags in Text when this
        ''' is set.
        ''' </summary>
        Public Property EnableMarkup As Boolean
        Public Property FocusCuesEnabled As Boolean
        Public Sub New()
            AutoCheck = False
        End Sub
        Public Shadows Property Checked As Boolean
            Get
                Return MyBase.Checked
            End Get
            Set(value As Boolean)
                If value = MyBase.Checked Then Return
                Dim e As New CheckBoxXChangeEventArgs(value)
                RaiseEvent CheckedChanging(Me, e)
                If e.Cancel Then Return
                MyBase.Checked = value
                If value AndAlso CheckBoxStyle = eCheckBoxStyle.RadioButton AndAlso Parent IsNot Nothing Then
                    For Each c As Control In Parent.Controls
                        Dim other = TryCast(c, CheckBoxX)
                        If other IsNot Nothing AndAlso other IsNot Me AndAlso other.CheckBoxStyle = eCheckBoxStyle.RadioButton Then other.Checked = False
                    Next
                End If
            End Set
        End Property
        Protected Overrides Sub OnClick(e As EventArgs)
            If CheckBoxStyle = eCheckBoxStyle.RadioButton Then Checked = True Else Checked = Not Checked
            MyBase.OnClick(e)
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim img As Image = If(Checked, CheckBoxImageChecked, CheckBoxImageUnChecked)
            If img IsNot Nothing Then e.Graphics.DrawImage(img, 0, (Height - 16) \ 2, 16, 16)
        End Sub
    End Class

End Namespace
