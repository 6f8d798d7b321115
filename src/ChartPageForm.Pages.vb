' Shows a paged list of up to four patients per screen and opens the next form for the patient the
' user picks. ShowPatientPage fills four fixed slots from the Injuk list at index page*4+slot and
' wires every control in a slot to that slot's click handler. btnDown and btnUp move through pages
' by changing the shared counters DownCount and UpCount. A slot click goes through the clickOne
' guard to btnNC_Click, which builds either a payment form or a care form from the slot's label
' text and shows it modally. btnBefore and btnHome step NowFormIndex back and close or dispose the
' forms it counts.
Imports DevComponents.DotNetBar
Imports garroNo.modkioskQuarevik
Imports garroNo.modPublic
Imports garroNo.modTimer
Imports cspModCommon.modCommon
Imports cspControls.ControlFunc
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports FarPoint.Win
Imports System.Drawing.Text

Partial Public Class ChartPageForm
    Inherits System.Windows.Forms.Form
    Implements ITimer


    Private Sub ShowPatientPage(page As Integer, IJ As Injuk)
        ' Refreshes the form's Count from the main form each time a page is drawn.
        Count = Public_Main.Count

        Dim sSQL As String


        Dim chart(3) As String
        Dim Birth(3) As String
        Dim suname(3) As String
        Dim BSCODE(3) As String
        Dim DT As DataTable

        Dim lblName As DevComponents.DotNetBar.LabelX() = {lblName1, lblName2, lblName3, lblName4}
        Dim lblStation As DevComponents.DotNetBar.LabelX() = {StationLabel1, StationLabel2, StationLabel3, StationLabel4}

        Dim pbBirth As PictureBox() = {BirthPicture1, BirthPicture2, BirthPicture3, BirthPicture4}
        Dim pbName As PictureBox() = {NamePicture1, NamePicture2, NamePicture3, NamePicture4}
        Dim lblBirth As DevComponents.DotNetBar.LabelX() = {BirthLabel1, BirthLabel2, BirthLabel3, BirthLabel4}
        Dim pnlBtn As PanelEx() = {ButtonPanel1, ButtonPanel2, ButtonPanel3, ButtonPanel4}
        Dim pnlChart As PanelEx() = {pnlChart1, pnlChart2, pnlChart3, pnlChart4}
        Dim lblChart As DevComponents.DotNetBar.LabelX() = {lblChart1, lblChart2, lblChart3, lblChart4}
        Dim btn As myButton() = {ButtonSlot1, ButtonSlot2, ButtonSlot3, ButtonSlot4}


        ' All four slots are hidden first, so slots past the last patient on a short page stay
        ' hidden. DoEvents lets the hidden state paint before the slots are filled again.
        For i = 3 To 0 Step -1
            pnlBtn(i).Visible = False
            lblName(i).Visible = False
            lblStation(i).Visible = False
            lblBirth(i).Visible = False
            pbBirth(i).Visible = False
            pbName(i).Visible = False
            pnlChart(i).Visible = False
            lblChart(i).Visible = False
            Application.DoEvents()
        Next

        Dim Group_count As Integer


        ' With four or fewer patients everything fits on page 0, so the down button is hidden.
        If IJ.count < 5 Then
            Group_count = IJ.count
            btnDown.Visible = False
        Else
            ' On the last page the slot count is the remainder. For example, with 10 patients the
            ' last page is (10-1)\4 = 2 and 10 Mod 4 = 2, so 2 slots show. A remainder of 0 means
            ' a full last page of 4.
            If ((IJ.count - 1) \ 4 = page) Then '마지막 페이지면 남은 인원만큼만 표시한다.
                Select Case IJ.count Mod 4
                    Case 0
                        Group_count = 4
                    Case 1
                        Group_count = 1
                    Case 2
                        Group_count = 2
                    Case 3
                        Group_count = 3
                End Select
                btnDown.Visible = False
            Else
                Group_count = 4
                btnDown.Visible = True
            End If
        End If


        ' The up button shows on every page except the first.
        If page = 0 Then
            btnUp.Visible = False
        Else
            btnUp.Visible = True
        End If

        ' Slot i on page p shows list entry p*4+i. For example, page 2, slot 1 reads index 9.
        For slot = 0 To Group_count - 1
            btn(slot).Image = My.Resources._898
            pnlBtn(slot).Visible = True
            lblName(slot).Visible = True
            lblStation(slot).Visible = True
            lblBirth(slot).Visible = True
            pbBirth(slot).Visible = True
            pbName(slot).Visible = True
            pnlChart(slot).Visible = True
            lblChart(slot).Visible = True

            chart(slot) = IJ.Chart((page * 4) + slot)
            Birth(slot) = IJ.Birth((page * 4) + slot)
            suname(slot) = IJ.suName((page * 4) + slot)
            ' The care search leaves BScode unset: the ward is then the chart's admission's.
            BSCODE(slot) = If(IJ.BScode Is Nothing, bsCodeSeek(chart(slot)), IJ.BScode((page * 4) + slot))

            ''여기서 환자명을 왼쪽이는 *달아서 표시 
            lblName(slot).Font = New Font("나눔스퀘어", 35, FontStyle.Bold)
            lblName(slot).ForeColor = System.Drawing.Color.FromArgb(44, 77, 128)
            ' When pboho is 0 the second character is replaced with an asterisk and the rest is
            ' kept, so "ABC" becomes "A*C" and a two-letter name "AB" becomes "A*".
            If Public_Main.pboho = 0 Then
                lblName(slot).Text = Strings.Left(suname(slot), 1) & "*" & Mid(suname(slot), 3)
            Else
                lblName(slot).Text = suname(slot)
            End If


            lblStation(slot).Font = New Font("malgungothic", 30, FontStyle.Bold)
            lblStation(slot).ForeColor = System.Drawing.Color.FromArgb(78, 125, 37)
            ' The first three characters of the code are the station key. Backslashes and single
            ' quotes are doubled before the key goes into the SQL literal.
            sSQL = String.Format(" SELECT bsb_stationname FROM bsbase WHERE bsb_station = '{0}' ", Replace(Replace(Strings.Left(BSCODE(slot), 3), "\", "\\"), "'", "''"))
            ' Rows(0) is read below without a count check, so the station key is expected to match
            ' a bsbase row.
            DT = My_SELECT(myCon, sSQL, WSREC.DBDir)


            ' A '0' in the fourth position means a three-digit room in characters 5 to 7.
            ' Otherwise characters 4 to 7 form the room. For example, "ABC0512" gives room 512 and
            ' "ABC1205" gives room 1205.
            If Mid(BSCODE(slot), 4, 1) = "0" Then
                lblStation(slot).Text = DT.Rows(0)("bsb_stationname") & " " & Mid(BSCODE(slot), 5, 3) & "호실"
            Else
                lblStation(slot).Text = DT.Rows(0)("bsb_stationname") & " " & Mid(BSCODE(slot), 4, 4) & "호실"
            End If

            lblChart(slot).Font = New Font("malgungothic", 15, FontStyle.Regular)
            lblChart(slot).ForeColor = System.Drawing.Color.FromArgb(38, 38, 38)
            lblChart(slot).Text = "차트번호 : " & chart(slot)

            pbName(slot).Image = My.Resources._83x65_1
            pbBirth(slot).Image = My.Resources.YS_birth00

            lblBirth(slot).Font = New Font("나눔스퀘어", 27, FontStyle.Bold)
            lblBirth(slot).ForeColor = System.Drawing.Color.FromArgb(38, 38, 38)
            ' Birth is read as yyyymmdd, so "19800102" shows as 1980년 01월 02일.
            lblBirth(slot).Text = Strings.Left(Birth(slot), 4) & "년 " & Mid(Birth(slot), 5, 2) & "월 " & Mid(Birth(slot), 7, 2) & "일"


            ' Every visible control in a slot gets the same handler, so a tap anywhere in the slot
            ' selects that slot's index. Indexes 0 to 3 map to OnSlotClick0 through OnSlotClick3.
            Select Case slot
                Case 0
                    AddHandler btn(slot).Click, AddressOf OnSlotClick0
                    AddHandler lblName(slot).Click, AddressOf OnSlotClick0
                    AddHandler lblChart(slot).Click, AddressOf OnSlotClick0
                    AddHandler pbName(slot).Click, AddressOf OnSlotClick0
                    AddHandler pbBirth(slot).Click, AddressOf OnSlotClick0
                    AddHandler lblBirth(slot).Click, AddressOf OnSlotClick0
                    AddHandler lblStation(slot).Click, AddressOf OnSlotClick0
                Case 1
                    AddHandler btn(slot).Click, AddressOf OnSlotClick1
                    AddHandler lblName(slot).Click, AddressOf OnSlotClick1
                    AddHandler lblChart(slot).Click, AddressOf OnSlotClick1
                    AddHandler pbName(slot).Click, AddressOf OnSlotClick1
                    AddHandler pbBirth(slot).Click, AddressOf OnSlotClick1
                    AddHandler lblBirth(slot).Click, AddressOf OnSlotClick1
                    AddHandler lblStation(slot).Click, AddressOf OnSlotClick1
                Case 2
                    AddHandler btn(slot).Click, AddressOf OnSlotClick2
                    AddHandler lblName(slot).Click, AddressOf OnSlotClick2
                    AddHandler lblChart(slot).Click, AddressOf OnSlotClick2
                    AddHandler pbName(slot).Click, AddressOf OnSlotClick2
                    AddHandler pbBirth(slot).Click, AddressOf OnSlotClick2
                    AddHandler lblBirth(slot).Click, AddressOf OnSlotClick2
                    AddHandler lblStation(slot).Click, AddressOf OnSlotClick2
                Case 3
                    AddHandler btn(slot).Click, AddressOf OnSlotClick3
                    AddHandler lblName(slot).Click, AddressOf OnSlotClick3
                    AddHandler lblChart(slot).Click, AddressOf OnSlotClick3
                    AddHandler pbName(slot).Click, AddressOf OnSlotClick3
                    AddHandler pbBirth(slot).Click, AddressOf OnSlotClick3
                    AddHandler lblBirth(slot).Click, AddressOf OnSlotClick3
                    AddHandler lblStation(slot).Click, AddressOf OnSlotClick3
            End Select
        Next

    End Sub

    ''' <summary>
    ''' Acts only while clickOne is 0. It runs the selection for slot 0 and then disposes this form
    ''' once the modal form opened by btnNC_Click returns.
    ''' </summary>
    Private Sub OnSlotClick0(sender As Object, e As EventArgs)
        If clickOne = 0 Then
            btnNC_Click(sender, e, 0)
            Me.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Same as OnSlotClick0, for slot 1.
    ''' </summary>
    Private Sub OnSlotClick1(sender As Object, e As EventArgs)
        If clickOne = 0 Then
            btnNC_Click(sender, e, 1)
            Me.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Same as OnSlotClick0, for slot 2.
    ''' </summary>
    Private Sub OnSlotClick2(sender As Object, e As EventArgs)
        If clickOne = 0 Then
            btnNC_Click(sender, e, 2)
            Me.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Same as OnSlotClick0, for slot 3.
    ''' </summary>
    Private Sub OnSlotClick3(sender As Object, e As EventArgs)
        If clickOne = 0 Then
            btnNC_Click(sender, e, 3)
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' The clickc slot index chooses which labels are read. Patient data is taken back from the
    ''' text those labels show, not from the Injuk list.
    ''' </summary>
    Private Sub btnNC_Click(sender As Object, e As EventArgs, clickc As Integer)
        Dim lblName As DevComponents.DotNetBar.LabelX() = {lblName1, lblName2, lblName3, lblName4}
        Dim lblChart As DevComponents.DotNetBar.LabelX() = {lblChart1, lblChart2, lblChart3, lblChart4}
        Dim lblStation As DevComponents.DotNetBar.LabelX() = {StationLabel1, StationLabel2, StationLabel3, StationLabel4}

        ' ServiceType 0 opens PaymentForm with the chart, the shown name and the station text. Any
        ' other value opens KioskHomeForm with the chart and the ServiceType.
        If ServiceType = 0 Then
            Dim openPnl As New PanelEx
            Dim payForm As New PaymentForm
            Public_Main.pnl_main.controls.add(openPnl)
            openPnl.Show()
            openPnl.Dock = DockStyle.Fill

            Dim patnChart As String
            ' The label text is "차트번호 : " followed by the chart number. Taking the rightmost 8
            ' characters recovers the number when it is 8 characters long.
            patnChart = Strings.Right(lblChart(clickc).Text, 8)

            ' When masking is on, the name passed on is the masked text shown in the label.
            Dim Pname As String
            Pname = lblName(clickc).Text

            Dim Pbscode As String
            Pbscode = lblStation(clickc).Text

            ' The form is first docked inside a new panel that fills pnl_main. Its data is then
            ' loaded through SunapList before it is shown.
            With payForm
                .TopLevel = False
                .FormBorderStyle = FormBorderStyle.None
                openPnl.Controls.Add(payForm)
                .Dock = DockStyle.Fill
                .Public_Main = Public_Main
                .BeforeInfo = 5
                .MdiParent = Me.MdiParent
                .patnChart = patnChart
                .Pname = Pname
                .Pbscode = Pbscode
                .SunapList(patnChart, False)
                ' With exactly two screens the form is placed at the second screen's top-left
                ' corner. With any other count it goes to the primary screen's top-left corner.
                Dim screens() As System.Windows.Forms.Screen = System.Windows.Forms.Screen.AllScreens()
                If screens.Length = 2 Then
                    .Left = screens(1).Bounds.Left
                    .Top = screens(1).Bounds.Top
                    .StartPosition = FormStartPosition.Manual
                Else
                    .Left = Screen.PrimaryScreen.Bounds.Left
                    .Top = Screen.PrimaryScreen.Bounds.Top
                    .StartPosition = FormStartPosition.Manual
                End If
                ' The form is detached from the panel and made top-level again, because ShowDialog
                ' needs a top-level form. ShowDialog blocks until the user closes it.
                .Parent = Nothing : .TopLevel = True
                .ShowDialog()
            End With

        Else
            Dim openPnl As New PanelEx
            Dim careForm As New KioskHomeForm
            Public_Main.pnl_main.controls.add(openPnl)
            openPnl.Show()
            openPnl.Dock = DockStyle.Fill

            Dim patnChart As String
            patnChart = Strings.Right(lblChart(clickc).Text, 8)

            ' Same set-up as the payment branch, but the care list is loaded with CareSunapList
            ' and ServiceType is passed on.
            With careForm
                .TopLevel = False
                .FormBorderStyle = FormBorderStyle.None
                openPnl.Controls.Add(careForm)
                .Dock = DockStyle.Fill
                .Public_Main = Public_Main
                .BeforeInfo = 5
                .MdiParent = Me.MdiParent
                .patnChart = patnChart
                .CareSunapList(patnChart)
                .ServiceType = ServiceType
                Dim screens() As System.Windows.Forms.Screen = System.Windows.Forms.Screen.AllScreens()
                If screens.Length = 2 Then
                    .Left = screens(1).Bounds.Left
                    .Top = screens(1).Bounds.Top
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

        ' Runs only after the modal form has closed. clickOne then flips, going from 0 to 1 or
        ' from any other value back to 0.
        DialogLoopEnd(Me)
        If clickOne = 0 Then
            clickOne += 1
        Else
            clickOne = 0
        End If
    End Sub

    ''' <summary>
    ''' Clears the button panel and then steps NowFormIndex back by 3 when BeforeInfo is 1, or by 2
    ''' when it is 2, and closes this form. For any other BeforeInfo the panel is cleared and the
    ''' form stays open.
    ''' </summary>
    Private Sub btnFailConfirm(sender As Object, e As EventArgs)
        Reset()
        If BeforeInfo = 1 Then
            NowFormIndex = NowFormIndex - 3
            Count = Public_Main.count
            Me.Close()
        ElseIf BeforeInfo = 2 Then
            NowFormIndex = NowFormIndex - 2
            Count = Public_Main.count
            Me.Close()
        End If

    End Sub
    ''' <summary>
    ''' Removes and disposes every control in MainButtonPanel. The outer loop repeats passes over
    ''' the collection until it reports no controls.
    ''' </summary>
    Public Sub Reset()
        Do
            For Each ctl As Control In MainButtonPanel.Controls
                MainButtonPanel.Controls.Remove(ctl)
                ctl.Dispose()
            Next
        Loop Until MainButtonPanel.Controls.Count = 0

    End Sub


    ''' <summary>
    ''' Same steps as btnFailConfirm, bound to the back button.
    ''' </summary>
    Private Sub btnBefore_Click(sender As Object, e As EventArgs) Handles btnBefore.Click
        Reset()
        If BeforeInfo = 1 Then
            NowFormIndex = NowFormIndex - 3
            Count = Public_Main.count
            Me.Close()
        ElseIf BeforeInfo = 2 Then
            NowFormIndex = NowFormIndex - 2
            Count = Public_Main.count
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' DownCount and UpCount are both advanced, so both hold the current page index. Showing
    ''' DownCount relies on the down button being hidden on the last page.
    ''' </summary>
    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        DownCount += 1

        UpCount += 1
        ShowPatientPage(DownCount, PatientInfo)
    End Sub

    ''' <summary>
    ''' Each counter is lowered only while it is above 0, so the page index stays at 0 or higher.
    ''' The page drawn is UpCount.
    ''' </summary>
    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click

        If UpCount <> 0 Then
            UpCount -= 1
        End If

        If DownCount >= 1 Then
            DownCount -= 1
        End If

        ShowPatientPage(UpCount, PatientInfo)
    End Sub

    ''' <summary>
    ''' This form is disposed first. Then every open form named "FF" plus the current NowFormIndex
    ''' is disposed, counting down until the index reaches 0.
    ''' </summary>
    Private Sub btnHome_Click(sender As Object, e As EventArgs) Handles btnHome.Click
        Dim openForm As Form
        Dim fName As String
        Me.Dispose()

        Do
            fName = String.Format("FF{0}", NowFormIndex)

            ' Forms missing from the open-forms collection are skipped, but the index still
            ' decreases.
            openForm = Application.OpenForms(fName)
            If openForm IsNot Nothing Then
                openForm.Dispose()
            End If
            NowFormIndex = NowFormIndex - 1
        Loop Until NowFormIndex = 0

        ' After the form stack is cleared, the kiosk main panel is shown again and the advertising
        ' mode is restarted.
        Public_Main.pnl_kioskMain.show()

        ' AD_ok selects the advertising routine. 1 calls MainADShow, 2 calls MainADShow2, 3 calls
        ' MainADShow2 with True, and any other value shows no advertising.
        If Public_Main.AD_ok = 1 Then
            Public_Main.MainADShow()
        ElseIf Public_Main.AD_ok = 2 Then
            Public_Main.MainADShow2()
        ElseIf Public_Main.AD_ok = 3 Then
            Public_Main.MainADShow2(True)
        End If

        ' videoAD 1 resumes the media player and 2 loads WebPath into WB1 through
        ' ShowYouTubeVideo. Any other value starts no video.
        If Public_Main.videoAD = 1 Then
            Public_Main.amp_ad.Ctlcontrols.play()
        ElseIf Public_Main.videoAD = 2 Then
            Public_Main.ShowYouTubeVideo(Public_Main.WB1, Public_Main.WebPath)

        End If

    End Sub
End Class
