''' <summary>The patient search (ChartPageForm "FF5") as the start screen opens it.</summary>
Public Class SearchTests
    Inherits KioskTest

    ''' <summary>The slots the page shows: "name ward chart".</summary>
    Private Shared Function Slots(f As ChartPageForm) As List(Of String)
        ' These are the four slot panels with their name, ward and chart labels, paired by index.
        Dim panels = {f.ButtonPanel1, f.ButtonPanel2, f.ButtonPanel3, f.ButtonPanel4}
        Dim names = {f.lblName1, f.lblName2, f.lblName3, f.lblName4}
        Dim wards = {f.StationLabel1, f.StationLabel2, f.StationLabel3, f.StationLabel4}
        Dim charts = {f.lblChart1, f.lblChart2, f.lblChart3, f.lblChart4}
        ' Only visible panels count, and only the last eight characters of the chart label are
        ' kept, so an empty page gives an empty list.
        Return Enumerable.Range(0, 4).Where(Function(i) panels(i).Visible).Select(Function(i) names(i).Text & " " & wards(i).Text & " " & Right(charts(i).Text, 8)).ToList()
    End Function

    ''' <summary>Searches from the start screen and hands the search page to look, then closes it.</summary>
    Private Sub Search(main As frmKIbMain0, input As String, birth As Integer, service As Integer, look As Action(Of ChartPageForm))
        ' Registered before the search, so the page is handed over while PatientSearch waits on
        ' it, and disposed afterwards unless look already closed it. A timer left from an earlier
        ' call may be the one that catches a later page, which does no harm when each call passes
        ' the same look.
        WhenShown(Function(f) f.Name = "FF5", Sub(f)
                                                   look(CType(f, ChartPageForm))
                                                   If Not f.IsDisposed Then f.Dispose()
                                               End Sub)
        main.PatientSearch(input, birth, service)
    End Sub

    <Fact>
    Public Sub EachIdentityMethodFindsItsPatient()
        Dim main = StartKiosk()
        Dim found As New List(Of String)
        Dim look As Action(Of ChartPageForm) = Sub(f) found.AddRange(Slots(f))
        ' Birth date plus phone number, chart number, name with birth date, and resident number
        ' each find one patient. Names come back masked.
        Search(main, "900101" & "01012345678", 0, 0, look)
        Search(main, "00000008", 0, 0, look)
        Search(main, "이주민", 19751212, 0, look)
        Search(main, "7512122345678", 0, 0, look)
        ' Clearing Setup237 takes the other resident-number path, and the same patient is still
        ' found.
        WSREC.Setup237 = ""
        Search(main, "7512122345678", 0, 0, look)
        ' Each search adds one slot, so the five searches give five entries.
        Assert.Equal({"홍*동 3병동 501호실 00000007", "이*민 3병동 502호실 00000008", "이*민 3병동 502호실 00000008",
                      "이*민 3병동 502호실 00000008", "이*민 3병동 502호실 00000008"}, found)
        Assert.True(main.pnl_kioskMain.Visible)
    End Sub

    <Fact>
    Public Sub ManyMatchesArePagedFourAtATime()
        Dim pages As New List(Of Integer)
        Search(StartKiosk(), "김환자", 19800315, 0, Sub(f)
                                                        pages.Add(Slots(f).Count)
                                                        ' Six matches: four on the first page, two on the
                                                        ' next with no further page below, and four again
                                                        ' after going back up.
                                                        f.btnDown.PerformClick()
                                                        pages.Add(Slots(f).Count)
                                                        Assert.False(f.btnDown.Visible)
                                                        f.btnUp.PerformClick()
                                                        pages.Add(Slots(f).Count)
                                                    End Sub)
        Assert.Equal({4, 2, 4}, pages)
    End Sub

    <Fact>
    Public Sub NoMatchShowsTheNotFoundPageWhoseConfirmGoesBack()
        Dim main = StartKiosk()
        Dim shown As New List(Of Integer)
        Search(main, "없는사람", 19800315, 0, Sub(f)
                                                  shown.Add(Slots(f).Count)
                                                  ' The last control in MainButtonPanel holds the
                                                  ' confirm button as its first child.
                                                  Dim bottom = f.MainButtonPanel.Controls(f.MainButtonPanel.Controls.Count - 1)
                                                  shown.Add(If(f.ButtonPanel1.Visible, 1, 0))
                                                  CType(bottom.Controls(0), myButton).PerformClick()
                                                  shown.Add(If(f.Visible, 1, 0))
                                              End Sub)
        ' No slot shows, the first panel is hidden, and confirming hides the page and returns to
        ' the start screen.
        Assert.Equal({0, 0, 0}, shown)
        Assert.True(main.pnl_kioskMain.Visible)
    End Sub

    <Fact>
    Public Sub ASlotOpensThePatientsBills()
        Dim bills As New List(Of String)
        WhenShown(Function(f) f.Name = "FF6", Sub(f)
                                                   Dim pay = CType(f, PaymentForm)
                                                   bills.Add(pay.lblName.Text & " " & pay.lblBs.Text & " " & pay.lblMinapChong.Text & " " & pay.spr_IbList_Sheet1.RowCount)
                                                   f.Dispose()
                                               End Sub)
        ' The first slot opens the bill screen with the 60,000 owed in three rows.
        Search(StartKiosk(), "홍길동", 19900101, 0, Sub(f) f.ButtonSlot1.PerformClick())
        Assert.Equal({"홍*동 3병동 501호실 60,000 3"}, bills)
    End Sub

    <Fact>
    Public Sub CareSearchOpensTheCareCharges()
        Dim care As New List(Of String)
        WhenShown(Function(f) f.Name = "FF10", Sub(f)
                                                    Dim home = CType(f, KioskHomeForm)
                                                    With home.sprCareList_Sheet1
                                                        ' Records the total owed, the row count, and the top
                                                        ' row's first and third cells.
                                                        care.Add(home.lblMinapChong.Text & " " & .RowCount & " " & .Cells(0, 0).Value & " " & .Cells(0, 2).Value)
                                                    End With
                                                    f.Dispose()
                                                End Sub)
        Dim main = StartKiosk()
        ' Service 1 opens the care screen instead of the bills: a total of 110,000 over three
        ' rows, with 40,000 and 15,000 in the top row.
        Search(main, "박간병", 0, 1, Sub(f) f.ButtonSlot1.PerformClick())
        ' With the vendor check on, the same charges are found.
        WSREC.Setup251 = "Y"
        Search(main, "박간병", 0, 1, Sub(f) f.ButtonSlot1.PerformClick())
        Assert.Equal({"110,000 3 40,000 15,000", "110,000 3 40,000 15,000"}, care)
    End Sub

End Class
