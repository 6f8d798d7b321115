' Handles amount entry on a payment screen: the user either ticks rows of spr_IbList or, in
' direct-input mode (chkCal01), types an amount on an on-screen keypad. The list handlers keep the
' running amount ChongMinapKum, txtKumak and lblMiRestChong in step with the total in
' lblMinapChong. btnSunap_Click validates the amount and fills ChartInfo through scRInput, which
' must run before paymentChartAdd. It then shows a card or failure form modally, while
' btnPay01_Click opens CashPaymentForm only for amounts of 50,000 or more. The column-0 header Tag
' ("C"/"N") and ChongMinapKum are shared between handlers, and several handlers reload Count from
' Public_Main.Count.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.Drawing
Imports cspModCommon.modCommon
Imports garroNo.modKioskQuarevik
Imports cspControls.myDataGridView
Imports cspControls.myLabel
Imports cspControls.myButton
Imports cspControls.myTextBox
Imports System.Runtime.InteropServices

Partial Public Class PaymentForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' chkCal01 and chkCal02 share this handler, so switching modes always reloads the list through
    ''' init and discards earlier ticks and amounts. With chkCal01 checked, rows are unticked and
    ''' locked and the keypad and amount box are enabled. Otherwise rows are unlocked, the keypad
    ''' and box are disabled, and sprdAllChkSet is called.
    ''' </summary>
    Private Sub chkCal01_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles chkCal02.CheckedChanged, chkCal01.CheckedChanged
        With Me
            txtKumak.Text = ""
            ChongMinapKum = 0
            Call init()

            ' The 12 keypad buttons go into one array so both branches can switch them with a
            ' single 0 To 11 loop; adding a button means growing the array and both loop bounds.
            Dim objkeypad(11) As myButton

            objkeypad(0) = KeypadOneButton
            objkeypad(1) = KeypadTwoButton
            objkeypad(2) = KeypadThreeButton
            objkeypad(3) = KeypadFourButton
            objkeypad(4) = KeypadFiveButton
            objkeypad(5) = KeypadSixButton
            objkeypad(6) = KeypadSevenButton
            objkeypad(7) = KeypadEightButton
            objkeypad(8) = KeypadNineButton
            objkeypad(9) = KeypadZeroButton
            objkeypad(10) = DeleteButton
            objkeypad(11) = EnterButton

            Dim imgC As Image = New Bitmap(My.Resources.allC10) '미선택
            Dim imgC1 As Image = New Bitmap(My.Resources.allC11) '선택

            ' The header cell becomes an image cell so it can show the ticked or unticked picture
            ' set below.
            spr_IbList.Sheets(0).ColumnHeader.Cells(0, 0).CellType = New FarPoint.Win.Spread.CellType.ImageCellType

            With spr_IbList.Sheets(0)
                If chkCal01.Checked = True Then
                    Me.txtKumak.ReadOnly = False
                    For i As Integer = 0 To .RowCount - 1
                        If .Cells(i, 0).Value = True Then
                            .Cells(i, 0).Value = False
                        End If
                        .Cells(i, 0).Locked = True
                    Next
                    For i As Integer = 0 To 11
                        objkeypad(i).Enabled = True
                    Next
                    ' spr_IbList_CellClick reads this Tag: "C" means the next header click ticks
                    ' every row, "N" means it unticks every row.
                    .ColumnHeader.Columns(0).Tag = "N"
                    .ColumnHeader.Cells(0, 0).Value = imgC
                Else
                    Me.txtKumak.ReadOnly = True
                    For i As Integer = 0 To .RowCount - 1
                        .Cells(i, 0).Locked = False
                    Next
                    For i As Integer = 0 To 11
                        objkeypad(i).Enabled = False
                    Next
                    .ColumnHeader.Columns(0).Tag = "C"
                    .ColumnHeader.Cells(0, 0).Value = imgC1
                    Call sprdAllChkSet()
                End If
            End With
        End With
    End Sub

    ''' <summary>
    ''' Reloads the list for patnChart via SunapList, passing directInput through. It also resets
    ''' the amount box, sets the installment label to lump sum and sets ChongMinapKum to 0.
    ''' </summary>
    Private Sub init(Optional directInput As Boolean = False)
        Call SunapList(patnChart, directInput)
        txtKumak.Text = ""
        lbl_Halbu.Text = "일시불"
        ChongMinapKum = 0
    End Sub
    ''' <summary>
    ''' Scans from the last character to the first and prepends each one IsNumeric accepts, so the
    ''' kept digits stay in order; "12개월" gives "12", and a string with no digits gives "".
    ''' </summary>
    Private Function Enumber(ByVal str As String)
        Dim temp As String = ""
        For i As Integer = Len(str) To 1 Step -1
            If IsNumeric(Mid(str, i, 1)) = True Then
                temp = Mid(str, i, 1) + temp
            End If
        Next i

        Return temp
    End Function
    Private Sub btnSunap_Click(eventSender As Object, eventArgs As EventArgs) Handles btnSunap.Click
        ' Reloading Count restarts the countdown that lblResetTime shows as seconds left before
        ' the standby screen.
        Count = Public_Main.Count
        ' Rejects an empty amount or one that evaluates to zero once commas are removed, such as
        ' "0" or "abc".
        If Me.txtKumak.Text = "" Or Val(Replace(Me.txtKumak.Text, ",", "")) = 0 Then
            Call WarningPop("CCpopPayChk")
            Count = Public_Main.Count
            Exit Sub
        End If
        ' When the total in lblMinapChong equals the remaining balance, nothing has been applied
        ' yet, so a warning is shown instead.
        If Val(Replace(Me.lblMinapChong.Text, ",", "")) = Val(Replace(Me.lblMiRestChong.Text, ",", "")) Then
            Call WarningPop("CCpopInput")
            Count = Public_Main.Count
            Exit Sub
        End If
        ' The button stays disabled until the modal result form returns, so further clicks can't
        ' start a second payment.
        btnSunap.Enabled = False
        Dim yumsu As String
        ' yumsu is the installment month count as two digits: "00" for lump sum, otherwise the
        ' digits of lbl_Halbu padded to two. For example, "3개월" gives "3" and then "03", while
        ' "12" stays "12".
        Select Case lbl_Halbu.Text
            Case "일시불"
                yumsu = "00"
            Case Else
                If Len(Enumber(lbl_Halbu.Text)) = 1 Then
                    yumsu = "0" & Enumber(lbl_Halbu.Text)
                Else
                    yumsu = Enumber(lbl_Halbu.Text)
                End If
        End Select

        ' scRInput has to run first so that ChartInfo holds the chart data, the remaining balance
        ' and the card amount that paymentChartAdd records.
        Call scRInput(patnChart)
        ' The Boolean result chooses between two forms. On True, CardPaymentForm opens with the
        ' name, code, paid amount and remaining balance copied over; on False, FailedPaymentForm
        ' opens.
        If paymentChartAdd(3, yumsu) = True Then
            ' The form is first embedded in a PanelEx docked to fill the main window's panel. It
            ' is then detached (Parent = Nothing, TopLevel = True) before ShowDialog, because
            ' WinForms only shows top-level forms modally.
            Dim panel As New DevComponents.DotNetBar.PanelEx
            Dim cardForm As New CardPaymentForm
            Public_Main.pnl_main.controls.add(panel)
            panel.Show()
            panel.Dock = DockStyle.Fill

            With cardForm
                .TopLevel = False
                .FormBorderStyle = FormBorderStyle.None
                panel.Controls.Add(cardForm)
                .Dock = DockStyle.Fill
                .Public_Main = Public_Main
                .BeforeInfo = 6
                .MdiParent = Me.MdiParent
                .lblName.Text = lblName.Text
                .lblBs.Text = lblBs.Text
                .lblSunap.Text = txtKumak.Text
                .lblMiRestChong.Text = lblMiRestChong.Text
                Dim st() As System.Windows.Forms.Screen = System.Windows.Forms.Screen.AllScreens
                ' With exactly two screens the form goes to the second screen's top-left corner;
                ' with one, three or more it goes to the primary screen's corner. StartPosition
                ' Manual makes Left and Top take effect.
                If st.Length = 2 Then
                    .Left = st(1).Bounds.Left
                    .Top = st(1).Bounds.Top
                    .StartPosition = FormStartPosition.Manual
                Else
                    .Left = Screen.PrimaryScreen.Bounds.Left
                    .Top = Screen.PrimaryScreen.Bounds.Top
                    .StartPosition = FormStartPosition.Manual
                End If
                .Parent = Nothing : .TopLevel = True
                .ShowDialog()
            End With
        Else
            Dim panel As New DevComponents.DotNetBar.PanelEx
            Dim failForm As New FailedPaymentForm
            Public_Main.pnl_main.controls.add(panel)
            panel.Show()
            panel.Dock = DockStyle.Fill
            With failForm
                .TopLevel = False
                .FormBorderStyle = FormBorderStyle.None
                panel.Controls.Add(failForm)
                .Dock = DockStyle.Fill
                .Public_Main = Public_Main
                .BeforeInfo = 6
                .MdiParent = Me.MdiParent
                .failPicture()
                Dim st() As System.Windows.Forms.Screen = System.Windows.Forms.Screen.AllScreens
                If st.Length = 2 Then
                    .Left = st(1).Bounds.Left
                    .Top = st(1).Bounds.Top
                    .StartPosition = FormStartPosition.Manual
                Else
                    .Left = Screen.PrimaryScreen.Bounds.Left
                    .Top = Screen.PrimaryScreen.Bounds.Top
                    .StartPosition = FormStartPosition.Manual
                End If
                .Parent = Nothing : .TopLevel = True
                .ShowDialog()
            End With
        End If
        ' DialogLoopEnd runs after either dialog has closed and before the button is enabled
        ' again.
        DialogLoopEnd(Me)
        btnSunap.Enabled = True
    End Sub
    ''' <summary>
    ''' Selects wj_jumin through the expression Decryptsql builds and returns the first matching
    ''' row's value, or "" when the chart has no wj row.
    ''' </summary>
    Private Function juminseek(chart As String) As String
        Dim SQL As String

        SQL = " SELECT " & Decryptsql("wj_jumin", "wj_jumin") & " FROM wj "
        SQL = SQL & " WHERE wj_chart = '" & SqlText(chart) & "' "
        Dim DT As DataTable = My_SELECT(myCon, SQL, WSREC.DBDir)
        If DT.Rows.Count <> 0 Then
            juminseek = DT.Rows(0)("wj_jumin")
        Else
            juminseek = ""
        End If
    End Function

    ''' <summary>
    ''' Doubles backslashes and single quotes so the value can sit inside a single-quoted SQL
    ''' literal, e.g. O'Ne\x becomes O''Ne\\x.
    ''' </summary>
    Private Function SqlText(value As String) As String
        Return Replace(Replace(value, "\", "\\"), "'", "''")
    End Function

    ''' <summary>
    ''' In direct-input mode the list is reloaded with directInput True. Otherwise it is reloaded
    ''' normally and chkCal02 is set checked, which raises CheckedChanged only if its value actually
    ''' changes.
    ''' </summary>
    Private Sub btnReset_Click(eventSender As Object, eventArgs As EventArgs) Handles btnReset.Click
        If chkCal01.Checked = True Then
            Call init(True)
        Else
            Call init()
            chkCal02.Checked = True
        End If
        Count = Public_Main.Count
    End Sub

    Private Sub btnPay01_Click(eventSender As Object, eventArgs As EventArgs) Handles btnPay01.Click
        Dim st() As System.Windows.Forms.Screen = System.Windows.Forms.Screen.AllScreens
        ' Amounts under 50,000 after removing commas show the installment warning: "49,999" stops
        ' here while "50,000" continues.
        If Val(Replace(txtKumak.Text, ",", "")) < 50000 Then
            Call WarningPop("CCPOPHalbu")
            Count = Public_Main.Count
            Exit Sub
        End If
        Dim panel As New DevComponents.DotNetBar.PanelEx
        Dim cashForm As New CashPaymentForm
        Public_Main.pnl_main.controls.add(panel)
        panel.Show()
        panel.Dock = DockStyle.Fill
        With cashForm
            .TopLevel = False
            .FormBorderStyle = FormBorderStyle.None
            panel.Controls.Add(cashForm)
            .Dock = DockStyle.Fill
            .Public_Main = Public_Main
            ' parent_FF gives CashPaymentForm a reference back to this form.
            .parent_FF = Me
            .MdiParent = Me.MdiParent
            If st.Length = 2 Then
                .Left = st(1).Bounds.Left
                .Top = st(1).Bounds.Top
                .StartPosition = FormStartPosition.Manual
            Else
                .Left = Screen.PrimaryScreen.Bounds.Left
                .Top = Screen.PrimaryScreen.Bounds.Top
                .StartPosition = FormStartPosition.Manual
            End If
            .Parent = Nothing : .TopLevel = True
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Runs when a row's column-0 checkbox changes. It adjusts ChongMinapKum, each affected row's
    ''' 기납금액 and 수납차액, the amount box, the remaining balance and the header picture.
    ''' </summary>
    Private Sub spr_IbList_ButtonClicked(sender As Object, e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles spr_IbList.ButtonClicked
        Dim val1 As Integer
        Dim int1 As Integer
        Dim allchk2 As Boolean = False
        If e.Column = 0 Then
            With spr_IbList_Sheet1

                Dim imgC As Image = New Bitmap(My.Resources.allC10) '미선택
                Dim imgC1 As Image = New Bitmap(My.Resources.allC11) '선택

                .ColumnHeader.Cells(0, 0).CellType = New FarPoint.Win.Spread.CellType.ImageCellType

                ' Ticking a row adds its 미납금액 to the running total and also ticks and adds every
                ' later row that was unticked; rows above the active row are left alone. From a
                ' total of 0 with rows of 10,000, 20,000 and 5,000, ticking the second row gives
                ' 25,000.
                If .Cells(.ActiveRowIndex, 0).Value = True Then
                    val1 = Val(Replace(.Cells(.ActiveRowIndex, .Columns("미납금액").Index).Value, ",", ""))
                    int1 = Val(Replace(.Cells(.ActiveRowIndex, .Columns("미납금액").Index).Value, ",", ""))

                    .Cells(.ActiveRowIndex, .Columns("기납금액").Index).Value = Format(int1, "#,##0")
                    .Cells(.ActiveRowIndex, .Columns("수납차액").Index).Value = ""

                    ChongMinapKum += val1
                    For i As Integer = (.ActiveRowIndex + 1) To .RowCount - 1
                        If .Cells(i, 0).Value = False Then

                            .Cells(i, 0).Value = True
                            If .Cells(i, 0).Value = True Then
                                val1 = Val(Replace(.Cells(i, .Columns("미납금액").Index).Value, ",", ""))

                                .Cells(i, .Columns("기납금액").Index).Value = Format(val1, "#,##0")
                                .Cells(i, .Columns("수납차액").Index).Value = ""
                            Else
                                val1 = -Val(Replace(.Cells(i, .Columns("미납금액").Index).Value, ",", ""))

                                .Cells(i, .Columns("기납금액").Index).Value = 0
                                .Cells(i, .Columns("수납차액").Index).Value = .Cells(i, .Columns("미납금액").Index).Value
                            End If

                            ChongMinapKum += val1
                        End If
                    Next
                Else
                    ' Unticking any row unticks all rows. Each pass resets ChongMinapKum to the
                    ' full total while val1 collects the negated 미납금액 of every row, so the result
                    ' is the full total minus the sum of the rows. For example, rows of 10,000 +
                    ' 20,000 + 5,000 against a total of 35,000 give 0.
                    For i As Integer = 0 To .RowCount - 1
                        .Cells(i, 0).Value = False
                        ChongMinapKum = Format(Val(Replace(lblMinapChong.Text, ",", "")), "") '전체 미납금액
                        val1 += -Val(Replace(.Cells(i, .Columns("미납금액").Index).Value, ",", ""))

                        .Cells(i, .Columns("기납금액").Index).Value = 0
                        .Cells(i, .Columns("수납차액").Index).Value = .Cells(i, .Columns("미납금액").Index).Value
                    Next
                    ChongMinapKum += val1
                End If

                txtKumak.Text = Format(ChongMinapKum, "#,##0")
                ' The remaining balance is the full total minus ChongMinapKum, e.g. 35,000 −
                ' 25,000 = 10,000.
                lblMiRestChong.Text = Format(Val(Replace(Me.lblMinapChong.Text, ",", "")) - ChongMinapKum, "#,##0") '잔액


                ' allchk2 ends True only if every row is ticked. The loop stops at the first
                ' unticked row, and with no rows allchk2 stays False, so the unticked picture is
                ' shown.
                For i As Integer = 0 To .RowCount - 1
                    If .Cells(i, 0).Value = True Then
                        allchk2 = True
                    Else
                        allchk2 = False
                        Exit For
                    End If
                Next

                If allchk2 = True Then
                    .ColumnHeader.Cells(0, 0).Value = imgC1
                Else
                    .ColumnHeader.Cells(0, 0).Value = imgC
                End If
            End With
        End If
        ' Below 50,000 the installment choice falls back to lump sum, the same limit
        ' btnPay01_Click enforces.
        If ChongMinapKum < 50000 Then
            lbl_Halbu.Text = "일시불"
        End If
        ' The label shows Count as it stood before the reload on the next line.
        lblResetTime.Text = Count & "초 후 대기화면"

        Count = Public_Main.Count
    End Sub

    ''' <summary>
    ''' A left click on the column-0 header ticks or unticks every row according to the header Tag.
    ''' It does nothing in direct-input mode, where the rows are locked.
    ''' </summary>
    Private Sub spr_IbList_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles spr_IbList.CellClick
        Dim str1 As String
        Dim val1 As Integer
        Dim int1 As Integer
        If e.Button = MouseButtons.Left And e.ColumnHeader = True Then
            If e.Column = 0 Then
                If chkCal01.Checked = True Then '수납기록시
                    Exit Sub
                End If
                With spr_IbList.ActiveSheet
                    Dim imgC As Image = New Bitmap(My.Resources.allC10) '미선택
                    Dim imgC1 As Image = New Bitmap(My.Resources.allC11) '선택

                    .ColumnHeader.Cells(0, 0).CellType = New FarPoint.Win.Spread.CellType.ImageCellType

                    str1 = .ColumnHeader.Columns(0).Tag
                    If str1 = "C" Then
                        For i As Integer = 0 To .RowCount - 1
                            .Cells(i, 0).Value = True
                        Next
                        .ColumnHeader.Columns(0).Tag = "N"
                        .ColumnHeader.Cells(0, 0).Value = imgC1
                    Else
                        For i As Integer = 0 To .RowCount - 1
                            .Cells(i, 0).Value = False
                        Next
                        .ColumnHeader.Columns(0).Tag = "C"
                        .ColumnHeader.Cells(0, 0).Value = imgC
                    End If

                    txtKumak.Text = ""
                    lblMiRestChong.Text = ""

                    ' The start value depends on the new state: 0 when every row was just ticked,
                    ' the full total when every row was just unticked. The loop then adds each
                    ' ticked row's 미납금액 and subtracts each unticked one's. With rows summing to a
                    ' full total of 35,000, tick-all gives 35,000 with 0 remaining, and untick-all
                    ' gives 0 with 35,000 remaining.
                    If str1 = "C" Then
                        ChongMinapKum = 0
                    Else
                        ChongMinapKum = Val(Replace(lblMinapChong.Text, ",", ""))
                    End If


                    For i As Integer = 0 To .RowCount - 1
                        If .Cells(i, 0).Value = True Then
                            val1 += Val(Replace(.Cells(i, .Columns("미납금액").Index).Value, ",", ""))

                            int1 = Val(Replace(.Cells(i, .Columns("미납금액").Index).Value, ",", ""))

                            .Cells(i, .Columns("기납금액").Index).Value = Format(int1, "#,##0")
                            .Cells(i, .Columns("수납차액").Index).Value = ""
                        Else
                            val1 += -Val(Replace(.Cells(i, .Columns("미납금액").Index).Value, ",", ""))

                            .Cells(i, .Columns("기납금액").Index).Value = 0
                            .Cells(i, .Columns("수납차액").Index).Value = .Cells(i, .Columns("미납금액").Index).Value
                        End If
                    Next

                    ChongMinapKum += val1

                    txtKumak.Text = Format(ChongMinapKum, "#,##0")
                    lblMiRestChong.Text = Format((Val(Replace(lblMinapChong.Text, ",", "")) - ChongMinapKum), "#,##0")

                End With
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies the matching it/ich rows for chart into ChartInfo and returns True. When no row
    ''' matches it returns False and leaves ChartInfo unchanged.
    ''' </summary>
    Private Function scRInput(chart) As Boolean
        Dim DT As DataTable
        Dim SQL As String
        Dim today As String

        ' Dates are yyyyMMdd strings, so the plain string comparisons in the query also order them
        ' by date.
        today = Now.ToString("yyyyMMdd")

        ' Only chart passes through SqlText into {0}; today is concatenated directly. Rows are
        ' kept when it_ibymd and ch_startymd are today or earlier, ch_endymd is empty or today or
        ' later, and ch_jabo is below '1' as text.
        SQL = String.Format(" SELECT it_teymd, it_auto AS itauto, ch_saup AS saup, it_chart AS chart, ch_yuhyung AS yuhyung, it_jinchal AS jinchal, it_ibymd AS ibymd, 
                it_suname AS suname, it_bscode AS bscode, ch_etc2 AS jongbl, it_sex, it_birthday, it_enctype, it_chamgo FROM it, ich 
                WHERE it_auto = ch_itauto 
                AND it_chart = '{0}'
                AND it_ibymd <= '" & today & "' 
                AND ch_startymd <= '" & today & "' 
                AND ( ch_endymd = '' OR ( ch_endymd <> '' AND ch_endymd >= '" & today & "' )) 
                AND ch_jabo < '1' 
                GROUP BY it_auto, it_chart, it_ibymd 
                ORDER BY it_chart ASC, it_ibymd ASC, ch_startymd DESC ", SqlText(chart))
        DT = My_SELECT(myCon, SQL, WSREC.DBDir)
        If DT.Rows.Count <> 0 Then
            ' Every row overwrites the same ChartInfo, so the last row in the ORDER BY remains,
            ' which is the latest it_ibymd for the chart.
            For Each DR As DataRow In DT.Rows
                With ChartInfo
                    .Saup = DR("saup")
                    .Chart = DR("chart")
                    .Suname = DR("suname")
                    .Sex = DR("it_sex")
                    ' NaiGaesan computes the age from today and it_birthday; Teymd is cleared and
                    ' Weibgu set to "1" for every row.
                    .Age = Val(NaiGaesan(today, DR("it_birthday")))
                    .Ibymd = DR("ibymd")
                    .Teymd = "" '퇴원일자 
                    .bsCode = DR("bscode")
                    .Weibgu = "1"

                    .Yuhyung = DR("yuhyung") '유형번호
                    .Jinchal = DR("jinchal")
                    .itAuto = DR("itauto")
                    .Jongbl = DR("jongbl") '종별부호
                    ' juminseek runs one extra query for each row.
                    .Jumin = juminseek(.Chart) '주민번호
                    .itChamgo = DR("it_chamgo")
                    ' restKumak gets the full total from lblMinapChong and Card gets the amount
                    ' typed in txtKumak, both with commas removed.
                    .restKumak = Val(Replace(Me.lblMinapChong.Text, ",", ""))


                    .Card = Val(Replace(Me.txtKumak.Text, ",", ""))
                End With

            Next
            scRInput = True
        Else
            scRInput = False
        End If
    End Function
End Class
