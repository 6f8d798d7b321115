' Declares the designer-managed half of a payment form: its panels, buttons, check boxes, labels
' and pictures, plus public and friend fields through which other code hands it the chart, name,
' code and the payment, balance and batch records. The form also implements ITimer and frees its
' designer component container when disposed.
Option Explicit On
Imports pelnodexControls.clsMsg
Imports pelnodexCalculateStructure.CalculateRecord
Imports csKioskPrint.modPrintRecord

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PaymentForm
    Inherits System.Windows.Forms.Form
    Implements ITimer

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets Handles clauses bind their events, and assigning a
    ''' new control to one of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents AmountPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents EnterButton As myButton
    Friend WithEvents DeleteButton As myButton
    Friend WithEvents PanelEx11 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlSunapLine As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx14 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pbcalCheck02 As PictureBox
    Friend WithEvents chkCal02 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents pbcalCheck01 As PictureBox
    Friend WithEvents chkCal01 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Label3 As Label
    Friend WithEvents lblMiRestChong As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label2 As Label
    Friend WithEvents pbsuAnne3 As PictureBox
    Friend WithEvents lblMinapChong As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlMbmiddle As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnSunap As myButton
    Friend WithEvents PanelEx13 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx15 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnReset As myButton
    Friend WithEvents PanelEx16 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents pnlSebuPrt As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlmlll As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx20 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx21 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnPay01 As myButton
    Friend WithEvents pbsebuPrt As System.Windows.Forms.PictureBox
    Friend WithEvents chksebuPrt As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PanelEx18 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents AmountRightSpacer As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnl_Backp03 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnl_Backp02 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnl_Backp04 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnl_Backp01 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnBefore As myButton
    Friend WithEvents pnl_Backp07 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnl_Backp06 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnl_Backp08 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnl_Backp05 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnHome As myButton
    Friend WithEvents PanelEx17 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx12 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx19 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblBs As DevComponents.DotNetBar.LabelX
    Friend WithEvents pbName As PictureBox
    Friend WithEvents lblName As DevComponents.DotNetBar.LabelX

    ''' <summary>
    ''' Typed as Object, so the compiler checks nothing about what is stored here or the members
    ''' used on it.
    ''' </summary>
    Public Public_Main As Object

    ''' <summary>
    ''' These public fields start at zero or Nothing until code outside this file sets them, so
    ''' readers must allow for the unset state.
    ''' </summary>
    Public BeforeInfo As Integer
    Public patnChart As String
    Dim ChongMinapKum As Integer 'The money that patient should pay

    ''' <summary>
    ''' The record types come from modkioskQuarevik; only Friend code in this assembly can reach
    ''' them.
    ''' </summary>
    Friend ChartInfo As modkioskQuarevik.snChartInfoRecord
    Friend PaymentRecord As modkioskQuarevik.snRecord
    Friend BalanceRecord As modkioskQuarevik.stbRecord
    ''' <summary>
    ''' As an array field this stays Nothing until assigned, so any loop over it needs a Nothing
    ''' check first.
    ''' </summary>
    Friend BatchRecords As modkioskQuarevik.slbRecord()
    Dim CurrentUser As cspVarSetup.clsVarSetup.userRecord

    Public Pname As String
    Public Pbscode As String

    ''' <summary>
    ''' Integer field that defaults to 0 when nothing sets it.
    ''' </summary>
    Public SunapTouch As Integer

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is released only when disposing is True (an explicit Dispose call),
            ' never on the finalizer path, where managed objects may already be gone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running the base Dispose in Finally means the form's own handle and resources are
            ' released even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
