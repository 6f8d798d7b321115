Imports cspModCommon

Partial Public Class KioskHomeForm
    Inherits System.Windows.Forms.Form
    Implements ITimer

    Private Sub KioskHomeForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Every row this screen writes carries the start screen's user.
        _currentUser = Public_Main.cUsrR
    End Sub

    Private Sub KioskHomeForm_Activated(sender As Object, e As EventArgs) Handles Me.Load, Me.Activated
        NowFormIndex = 10
    End Sub

    ''' <summary>The seconds left before the start screen comes back; at -1 it comes back, as Home does.</summary>
    Sub FormTimerEvent(int As Integer) Implements ITimer.FormTimerEvent
        lblResetTime.Text = CStr(int) & "초 후 대기화면"
        If int = -1 Then
            Dim popup As Form = Application.OpenForms("frmCCpopup")
            If popup IsNot Nothing Then popup.Dispose()
            btnHome_Click(btnHome, EventArgs.Empty)
            Count = Public_Main.Count
        End If
    End Sub

    ''' <summary>
    ''' Lists the chart's open care charges: the unpaid care, hygiene and other amounts with their card
    ''' columns empty, the period, the kind, snbAuto, and the bill's snbRecord in column 0's Tag; the totals
    ''' sum the types whose boxes are ticked.
    ''' </summary>
    Public Sub CareSunapList(ByVal chart As String)
        Dim dt As DataTable = kibQuery(" SELECT snb_auto, snb_carerest, snb_daiperrest, snb_etcrest FROM snbatch WHERE snb_chart = @p0 AND snb_carecheck <> '2' AND snb_caretotal > 0 AND snb_dc <> '1' ORDER BY snb_fymd, snb_auto ", chart & "")
        Dim minapChong As Double = 0

        With sprCareList.Sheets(0)
            .RowCount = 0
            .RowCount = dt.Rows.Count
            For Row As Integer = 0 To dt.Rows.Count - 1
                Dim snbR As New snbRecord
                Call snbReadFromAuto(snbR, CDbl(dt.Rows(Row)("snb_auto")))
                .Cells(Row, 0).Tag = snbR
                .Cells(Row, .Columns("간병비미납금액").Index).Value = Format(dt.Rows(Row)("snb_carerest"), "#,##0")
                .Cells(Row, .Columns("위생품미납금액").Index).Value = Format(dt.Rows(Row)("snb_daiperrest"), "#,##0")
                .Cells(Row, .Columns("기타미납금액").Index).Value = Format(dt.Rows(Row)("snb_etcrest"), "#,##0")
                .Cells(Row, .Columns("간병비카드금액").Index).Value = ""
                .Cells(Row, .Columns("위생품카드금액").Index).Value = ""
                .Cells(Row, .Columns("기타카드금액").Index).Value = ""
                .Cells(Row, .Columns("시작일자").Index).Value = snbR.Fymd
                .Cells(Row, .Columns("종료일자").Index).Value = snbR.Lymd
                .Cells(Row, .Columns("수납종류").Index).Value = snbR.Kind
                .Cells(Row, .Columns("snbAuto").Index).Value = snbR.Auto
                If chkCare01.Checked Then minapChong += dt.Rows(Row)("snb_carerest")
                If chkCare02.Checked Then minapChong += dt.Rows(Row)("snb_daiperrest")
                If chkCare03.Checked Then minapChong += dt.Rows(Row)("snb_etcrest")
            Next
        End With

        lblMinapChong.Text = Format(minapChong, "#,##0")
        lblMiRestChong.Text = Format(minapChong, "#,##0")
    End Sub

    ''' <summary>Writes a care payment line (section "1") per bill that is paid, and the bill's care rests and care check.</summary>
    Private Sub snblCareAdd(ByVal snblR() As snblRecord)
        For i As Integer = 1 To UBound(snblR)
            With snblR(i)
                If .careTotal = 0 Then Continue For
                kibExecute(" INSERT INTO snbatchlist ( snbl_snbauto, snbl_section, snbl_seq, snbl_snauto, snbl_snymd, snbl_check, snbl_tongyn, snbl_dc, snbl_inuser, snbl_indate, " &
                           " snbl_carecheck, snbl_carecardkumak, snbl_carerest, snbl_daipercardkumak, snbl_daiperrest, snbl_etccardkumak, snbl_etcrest, snbl_caretotal ) " &
                           " VALUES ( @p0, @p1, @p2, 0, @p3, '', @p4, '0', @p5, DATE_FORMAT(now(),'%Y%m%d%H%i%s'), @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13 ) ",
                           .snbAuto, .Section, .Seq, .Snymd, .Tongyn, .inUser, .careCheck, .careCardKumak, .careRest, .daiperCardKumak, .daiperRest, .etcCardKumak, .etcRest, .careTotal)
                kibExecute(" UPDATE snbatch SET snb_carecheck = @p0, snb_carerest = @p1, snb_daiperrest = @p2, snb_etcrest = @p3 WHERE snb_auto = @p4 ",
                           .careCheck, .careRest, .daiperRest, .etcRest, .snbAuto)
            End With
        Next
    End Sub

    ''' <summary>Shows the result of a care payment on CardPaymentForm: the patient, the amount paid and what is left.</summary>
    Private Sub CareResultShow()
        Dim dt As DataTable = kibQuery(" SELECT wj_suname FROM wj WHERE wj_chart = @p0 ", patnChart & "")
        Dim panel As New DevComponents.DotNetBar.PanelEx
        Dim cardForm As New CardPaymentForm
        Public_Main.pnl_main.controls.add(panel)
        panel.Dock = DockStyle.Fill
        With cardForm
            .TopLevel = False
            panel.Controls.Add(cardForm)
            .Public_Main = Public_Main
            .BeforeInfo = 10
            If dt.Rows.Count <> 0 Then .lblName.Text = dt.Rows(0)("wj_suname")
            .lblBs.Text = "간병비 수납"
            .lblSunap.Text = txtKumak.Text
            .lblMiRestChong.Text = lblMiRestChong.Text
            .StartPosition = FormStartPosition.Manual
            .Location = Me.Location
            .Parent = Nothing : .TopLevel = True
            .ShowDialog()
        End With
        DialogLoopEnd(Me)
    End Sub

End Class
