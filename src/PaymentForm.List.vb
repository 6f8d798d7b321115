Imports cspModCommon.modCommon

Partial Public Class PaymentForm
    Inherits System.Windows.Forms.Form

    Private Sub PaymentForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Every row this screen writes carries the start screen's user.
        CurrentUser = Public_Main.cUsrR
        ' The detail statement is offered only when the kiosk is set to print it (JinDetailPrt "1").
        pnlSebuPrt.Visible = (Public_Main.JinDetailPrt = "1")
    End Sub

    ''' <summary>
    ''' Lists the chart's open bills: the check cell (its Tag the bill's snbRecord), 미납금액, 기납금액, 수납차액,
    ''' the period, the kind and snbAuto. The rows come unchosen; with directInput they are locked, as direct
    ''' input keeps them.
    ''' </summary>
    Public Sub SunapList(ByVal chart As String, ByVal directInput As Boolean)
        Dim dt As DataTable = kibQuery(" SELECT snb_auto FROM snbatch WHERE snb_chart = @p0 AND snb_check <> '2' AND snb_restkumak <> 0 AND snb_dc <> '1' ORDER BY snb_fymd, snb_auto ", chart & "")
        Dim minapChong As Double = 0

        With spr_IbList.Sheets(0)
            .RowCount = 0
            .RowCount = dt.Rows.Count
            .ColumnHeader.Columns(0).Tag = "C"
            For Row As Integer = 0 To dt.Rows.Count - 1
                Dim snbR As New snbRecord
                Call snbReadFromAuto(snbR, CDbl(dt.Rows(Row)("snb_auto")))
                .Cells(Row, 0).Value = False
                .Cells(Row, 0).Tag = snbR
                .Cells(Row, 0).Locked = directInput
                .Cells(Row, .Columns("미납금액").Index).Value = Format(snbR.restKumak, "#,##0")
                .Cells(Row, .Columns("기납금액").Index).Value = 0
                .Cells(Row, .Columns("수납차액").Index).Value = Format(snbR.restKumak, "#,##0")
                .Cells(Row, .Columns("시작일자").Index).Value = snbR.Fymd
                .Cells(Row, .Columns("종료일자").Index).Value = snbR.Lymd
                .Cells(Row, .Columns("수납종류").Index).Value = snbR.Kind
                .Cells(Row, .Columns("snbAuto").Index).Value = snbR.Auto
                minapChong += snbR.restKumak
            Next
        End With

        lblMinapChong.Text = Format(minapChong, "#,##0")
        lblMiRestChong.Text = Format(minapChong, "#,##0")
        lblName.Text = Pname
        lblBs.Text = Pbscode
    End Sub

    ''' <summary>List mode's state after init: every row chosen, as the header's select-all gives it.</summary>
    Private Sub sprdAllChkSet()
        spr_IbList.Sheets(0).ColumnHeader.Columns(0).Tag = "C"
        Call spr_IbList_CellClick(spr_IbList, New FarPoint.Win.Spread.CellClickEventArgs(-1, 0, MouseButtons.Left, True))
    End Sub

    ''' <summary>A change of mode restarts the idle countdown.</summary>
    Private Sub countCheck()
        Count = Public_Main.Count
    End Sub

    ''' <summary>frmCCpopup shows the picture of the key (CCpopPayChk, CCpopInput, CCPOPHalbu, CCpopAnother); a tap closes it.</summary>
    Public Sub WarningPop(ByVal key As String)
        Dim popup As New frmCCpopup
        With popup
            .Tag = key
            .pb_Main.Image = CType(My.Resources.ResourceManager.GetObject(key), Image)
            .btnCancelYes.Visible = False
            .btnCancelNo.Visible = False
            .ShowDialog()
            .Dispose()
        End With
        DialogLoopEnd(Me)
    End Sub

    ''' <summary>
    ''' A digit key appends its digit (the last character of its name, btnkp0 .. btnkp9) to the amount, the
    ''' delete key takes the last one off; the amount shows with thousands separators.
    ''' </summary>
    Private Sub KeypadButton_Click(sender As Object, e As EventArgs) Handles KeypadZeroButton.Click, KeypadOneButton.Click, KeypadTwoButton.Click,
        KeypadThreeButton.Click, KeypadFourButton.Click, KeypadFiveButton.Click, KeypadSixButton.Click, KeypadSevenButton.Click, KeypadEightButton.Click,
        KeypadNineButton.Click, DeleteButton.Click
        Dim digits As String = Replace(txtKumak.Text, ",", "")
        If sender Is DeleteButton Then
            If digits <> "" Then digits = Strings.Left(digits, Len(digits) - 1)
        Else
            digits = digits & Strings.Right(sender.Name, 1)
        End If
        txtKumak.Text = If(digits = "", "", Format(Val(digits), "#,##0"))
        Count = Public_Main.Count
    End Sub

    ''' <summary>
    ''' Spreads the typed amount over the bills from the bottom row up, as KioskHomeForm.SpreadCalculate does
    ''' for care: each row it reaches is chosen, with what it pays in 기납금액 and what stays open in 수납차액. An
    ''' amount above the total open amount is refused.
    ''' </summary>
    Private Sub EnterButton_Click(sender As Object, e As EventArgs) Handles EnterButton.Click
        Count = Public_Main.Count
        Dim sunapChong As Double = Val(Replace(txtKumak.Text, ",", ""))
        If sunapChong > Val(Replace(lblMinapChong.Text, ",", "")) Then
            Msg("수납금액이 미납금액보다 더 큽니다.!!", MessageBoxButtons.OK, 1, "")
            txtKumak.Text = ""
            Exit Sub
        End If
        ChongMinapKum = sunapChong
        With spr_IbList.Sheets(0)
            For Row As Integer = .RowCount - 1 To 0 Step -1
                Dim miNap As Double = tVal(.Cells(Row, .Columns("미납금액").Index).Value)
                Dim pay As Double = Math.Min(miNap, sunapChong)
                sunapChong = sunapChong - pay
                .Cells(Row, 0).Value = (pay > 0)
                .Cells(Row, .Columns("기납금액").Index).Value = Format(pay, "#,##0")
                .Cells(Row, .Columns("수납차액").Index).Value = Format(miNap - pay, "#,##0")
            Next
        End With
        txtKumak.Text = Format(ChongMinapKum, "#,##0")
        lblMiRestChong.Text = Format(Val(Replace(lblMinapChong.Text, ",", "")) - ChongMinapKum, "#,##0")
    End Sub

    Private Sub btnHome_Click(sender As Object, e As EventArgs) Handles btnHome.Click
        FormTimerEvent(-1)
    End Sub

    ''' <summary>Back to the patient search, which closes after this screen and brings the start screen back.</summary>
    Private Sub btnBefore_Click(sender As Object, e As EventArgs) Handles btnBefore.Click
        NowFormIndex = NowFormIndex - 1
        Count = Public_Main.Count
        Me.Dispose()
    End Sub

End Class
