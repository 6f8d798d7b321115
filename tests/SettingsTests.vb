''' <summary>The kiosk settings screen (frmKIBsetting), opened as Mainshow opens it.</summary>
Public Class SettingsTests
    Inherits KioskTest

    ''' <summary>
    ''' Runs Mainshow as the menu would, then takes the settings form it opened, so each test works
    ''' on the same instance a user would see.
    ''' </summary>
    Private Function OpenSettings() As frmKIBsetting
        Call New clsKioskQuarevik().Mainshow(User)
        Return OpenForm(Of frmKIBsetting)()
    End Function

    <Fact>
    Public Sub SaveThenLoadShowsTheSameSettings()
        Dim frm = OpenSettings()
        ' The kiosk list holds exactly these three computers, in this order.
        Assert.Equal({"KIOSK01", "KIOSK02", "KIOSK03"}, frm.cmbKiosk.Items.Cast(Of String).ToArray())
        frm.cmbKiosk.SelectedItem = "KIOSK02"
        ' Choosing a computer loads its row at once, and a computer with no saved row reports that
        ' nothing is saved.
        Assert.Equal("저장된 설정값이 없습니다.", LastMsg)
        With frm
            .txtHpName.Text = "가로병원"
            .txtMphone.Text = "02-123-4567"
            .txtAnneMent.Text = "오늘의 안내"
            .txtMCode.Text = "9876"
            .cmbAnneSpeed.SelectedItem = "빠름"
            .rb_P02.Checked = True
            .cmbDaegiTime.SelectedItem = 70
            .AdOption02Radio.Checked = True
            ' Each picture is set together with its Exist flag, as picking a file would set them.
            .pb_all01.Image = New Bitmap(8, 8)
            .AdAllimgExist1 = True
            .pb_half02.Image = New Bitmap(4, 4)
            .AdHalfimgExist2 = True
            .chkSearch01.Checked = True
            .chkSearch02.Checked = False
            .chkSearch03.Checked = True
            .chkJinDetailPrint.Checked = True
            .cmbPort.SelectedItem = "COM5"
            .cmbBaudrate.SelectedItem = "38400"
            .btnSave.PerformClick()
        End With
        Assert.Equal("키오스크 설정이 저장되었습니다.", LastMsg)
        Assert.Equal("1,0,1", Scalar("SELECT kib_etc2 FROM kioskQuarevik WHERE kib_com = 'KIOSK02'"))
        ' Disposing and reopening makes every value below come from the saved row, not from the
        ' old form.
        frm.Dispose()

        frm = OpenSettings()
        frm.cmbKiosk.SelectedItem = "KIOSK02"
        With frm
            Assert.Equal("가로병원", .txtHpName.Text)
            Assert.Equal("02-123-4567", .txtMphone.Text)
            Assert.Equal("오늘의 안내", .txtAnneMent.Text)
            Assert.Equal("빠름", .cmbAnneSpeed.Text)
            Assert.True(.rb_P02.Checked)
            ' The wait time was chosen as the integer 70 but reads back as the text "70".
            Assert.Equal("70", .cmbDaegiTime.Text)
            Assert.True(.AdOption02Radio.Checked)
            ' The widths 8 and 4 tell the two saved bitmaps apart, so a picture loaded into the
            ' wrong box fails here.
            Assert.Equal(8, .pb_all01.Image.Width)
            ' A box with no picture when saving loads back with no image.
            Assert.Null(.pb_all02.Image)
            Assert.Equal(4, .pb_half02.Image.Width)
            Assert.True(.chkSearch01.Checked And Not .chkSearch02.Checked And .chkSearch03.Checked)
            Assert.True(.chkJinDetailPrint.Checked)
            Assert.Equal("COM5", .cmbPort.Text)
            Assert.Equal("38400", .cmbBaudrate.Text)
        End With

        ' A deleted picture is gone from the saved row at once.
        frm.btnADAdel01.PerformClick()
        ' The delete button clears both the box and the stored column without a Save, and IFNULL
        ' makes a NULL column and an empty one both count as 0.
        Assert.Null(frm.pb_all01.Image)
        Assert.Equal(0L, CLng(Scalar("SELECT IFNULL(LENGTH(kib_adall_img01), 0) FROM kioskQuarevik WHERE kib_com = 'KIOSK02'")))
    End Sub

    <Fact>
    Public Sub APicturePickedForOneComputerIsNotSavedForTheNext()
        Dim frm = OpenSettings()
        ' The picture and code 5555 are entered while KIOSK01 is chosen; switching to KIOSK02
        ' reloads the form, so neither edit reaches the save.
        frm.cmbKiosk.SelectedItem = "KIOSK01"
        frm.pb_all01.Image = New Bitmap(8, 8)
        frm.AdAllimgExist1 = True
        frm.txtMCode.Text = "5555"
        frm.cmbKiosk.SelectedItem = "KIOSK02"
        ' Two search methods are checked so that the save passes its at-least-two rule.
        frm.chkSearch01.Checked = True
        frm.chkSearch02.Checked = True
        frm.btnSave.PerformClick()
        Assert.Equal("키오스크 설정이 저장되었습니다.", LastMsg)
        ' LENGTH has no IFNULL here, so the column must be stored empty rather than NULL, or CLng
        ' of a DB null fails.
        Assert.Equal(0L, CLng(Scalar("SELECT LENGTH(kib_adall_img01) FROM kioskQuarevik WHERE kib_com = 'KIOSK02'")))
        Assert.Equal("1234", Scalar("SELECT kib_mcode FROM kioskQuarevik WHERE kib_com = 'KIOSK02'"))
    End Sub

    <Fact>
    Public Sub ALogoDeletedOrNotChangedIsSavedAsTheOneLeft()
        ' A logo picked and deleted again on a computer with no row saves the built-in logo.
        Dim frm = OpenSettings()
        frm.cmbKiosk.SelectedItem = "KIOSK02"
        ' The picked logo is deleted again before saving, so the save falls back to the built-in
        ' hplogo1, compared below by width.
        frm.pb_HpLogo.Image = New Bitmap(8, 8)
        frm.LogoExist = True
        frm.btnHpLogoDel.PerformClick()
        frm.chkSearch01.Checked = True
        frm.chkSearch02.Checked = True
        frm.btnSave.PerformClick()
        Assert.Equal("키오스크 설정이 저장되었습니다.", LastMsg)
        Assert.Equal(Global.garroNo.My.Resources.hplogo1.Width, LogoWidth("KIOSK02"))

        ' A new logo the user does not want to change to leaves the stored one, and the rest is saved.
        SaveKiosk("KIOSK01", 0)
        frm.cmbKiosk.SelectedItem = "KIOSK01"
        frm.txtHpName.Text = "새병원"
        frm.pb_HpLogo.Image = New Bitmap(8, 8)
        frm.LogoExist = True
        ' Answers No to the prompt about replacing the logo; the new hospital name is still saved.
        MsgAnswer = DialogResult.No
        frm.btnSave.PerformClick()
        Assert.Equal(6, LogoWidth("KIOSK01"))
        Assert.Equal("새병원", Scalar("SELECT kib_hpname FROM kioskQuarevik WHERE kib_com = 'KIOSK01'"))
    End Sub

    ''' <summary>
    ''' Reads the stored logo bytes back into a Bitmap to get its width; the row must exist and hold
    ''' an image.
    ''' </summary>
    Private Function LogoWidth(com As String) As Integer
        Using ms As New IO.MemoryStream(CType(Scalar("SELECT kib_hplogo FROM kioskQuarevik WHERE kib_com = @p0", com), Byte()))
            Return New Bitmap(ms).Width
        End Using
    End Function

    <Fact>
    Public Sub SaveRefusesIncompleteSettings()
        Dim frm = OpenSettings()
        ' With no computer chosen, the save stops at the first check.
        frm.btnSave.PerformClick()
        Assert.Equal("설정 키오스크를 선택한 후 저장해 주세요!!", LastMsg)

        frm.cmbKiosk.SelectedItem = "KIOSK01"
        frm.chkSearch01.Checked = True
        frm.chkSearch02.Checked = True

        ' Both search boxes are valid here, so each message below comes from the ad check alone.
        frm.rb_AD06.Checked = True
        frm.btnSave.PerformClick()
        Assert.Equal("경로를 입력한 후 저장해 주세요!!", LastMsg)

        frm.AdOption03Radio.Checked = True
        frm.btnSave.PerformClick()
        Assert.Equal("광고이미지가 없습니다. 광고이미지 경로를 설정한 후 저장해 주세요.", LastMsg)

        ' rb_AD06 stays checked, but with ad option 1 neither the path nor the image check fires,
        ' leaving only the search rule.
        frm.AdOption01Radio.Checked = True
        frm.chkSearch02.Checked = False
        frm.btnSave.PerformClick()
        Assert.Equal("본인확인방법은 2개 이상 선택이 되어야 합니다!!", LastMsg)
        ' No row exists, so none of the refused saves wrote anything.
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM kioskQuarevik")))
    End Sub

End Class
