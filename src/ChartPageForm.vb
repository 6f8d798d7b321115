' Designer-side half of a partial form that implements ITimer; it declares the form's DotNetBar
' panels, labels and custom buttons beside the state fields the class uses, and releases designer
' components on disposal.
Option Strict On

Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports cspVarSetup.VarSetup
Imports cspModCommon.cspModCommon
Imports cspModCommon.cspModHosInfo
Imports cspModCommon.cspModOutPatientMst
Imports cspModCommon.cspModTreat
Imports cspControls.cspControls
Imports cspModCommon.cspModPinfo
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ChartPageForm
    Inherits System.Windows.Forms.Form
    Implements ITimer

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on a managed dispose where the container was created; a
            ' call with disposing False skips this step.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs in Finally so the base form is still disposed if releasing components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The eight pnl_Backp panels are declared out of numeric order, so their names, not their
    ''' positions, identify them.
    ''' </summary>
    Friend WithEvents pnl_Backp07 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnl_Backp06 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnl_Backp08 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnl_Backp05 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnHome As myButton
    Friend WithEvents pnl_Backp03 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnl_Backp02 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnl_Backp04 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnl_Backp01 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnBefore As myButton
    ''' <summary>
    ''' Each pnlBS panel is declared just before the StationLabel with the same digit, from 4 down
    ''' to 1.
    ''' </summary>
    Friend WithEvents pnlBS4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents StationLabel4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlBS3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents StationLabel3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlBS2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents StationLabel2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlBS1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents StationLabel1 As DevComponents.DotNetBar.LabelX

    ''' <summary>
    ''' This is typed as Object, so under Option Strict On its members cannot be called late-bound
    ''' without a cast.
    ''' </summary>
    Public Public_Main As Object

    ''' <summary>
    ''' This starts False until it is assigned elsewhere in the class.
    ''' </summary>
    Dim firstOpen As Boolean
    Public BeforeInfo As Integer
    Dim PatientInfo As modkioskQuarevik.Injuk
    ''' <summary>
    ''' Both counters start at zero as Integer fields.
    ''' </summary>
    Dim DownCount As Integer
    Dim UpCount As Integer
    Public ServiceType As Integer

    ''' <summary>
    ''' This holds Nothing until a frmCCpopup instance is assigned.
    ''' </summary>
    Dim popup As frmCCpopup
    Public clickOne As Integer
End Class
