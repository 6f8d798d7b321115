' Declares the designer-side half of a kiosk form: its Spread grid, DotNetBar panels, check boxes,
' picture boxes and custom buttons, plus form-level fields for print records, user data and
' amounts. The form also implements ITimer. Dispose tears down the designer component container
' before handing off to the base form.
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class KioskHomeForm
    Inherits System.Windows.Forms.Form
    Implements ITimer

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods declared with Handles stay attached whenever one of these
    ''' control fields is reassigned.
    ''' </summary>
    Friend WithEvents KeypadButton3 As garroNo.myButton
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AmountRightSpacer As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx11 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents chkCare02 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents pbcalCheck01 As System.Windows.Forms.PictureBox
    Friend WithEvents chkCare01 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PanelEx12 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlMbmiddle As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnSunap As garroNo.myButton
    Friend WithEvents pnlMBleft As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlMBright As DevComponents.DotNetBar.PanelEx
    ''' <summary>
    ''' The grid and its sheet view are held as separate fields so code can work on the sheet's rows
    ''' and cells directly.
    ''' </summary>
    Friend WithEvents sprCareList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprCareList_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents chkCare03 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblMiRestChong As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx14 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx13 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnReset As garroNo.myButton

    Dim _printRecord As modkioskQuarevik.PrintRecord
    Dim _printRecordCare As modkioskQuarevik.PrintRecordCare


    Public Public_Main As Object

    Private firstOpen As Boolean

    Public BeforeInfo As Integer

    Dim ChongMinapKum As Integer

    Public patnChart As String
    Public ServiceType As Integer

    Private _currentUser As cspVarSetup.clsVarSetup.userRecord

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the component container throws.
        Try
            ' The container is released only on an explicit Dispose call (disposing True), and
            ' only when one was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
