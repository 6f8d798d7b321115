Imports cspModCommon.modCommon
Imports cspVarSetup.clsVarSetup
Imports MySql.Data.MySqlClient

Partial Public Class frmKIBsetting
    Inherits System.Windows.Forms.Form

    ''' <summary>The last picture picked (bit).</summary>
    Public Structure PickedImage
        Dim bit As Image
    End Structure

    Public cUsrR As userRecord
    ''' <summary>The computer whose settings are shown.</summary>
    Public KioskCom As String
    Friend img As PickedImage
    ''' <summary>True while the logo box holds a newly picked logo that is not saved yet; likewise for each ad slot.</summary>
    Friend LogoExist As Boolean
    Friend AdAllimgExist1, AdAllimgExist2, AdAllimgExist3, AdAllimgExist4, AdAllimgExist5 As Boolean
    Friend AdHalfimgExist1, AdHalfimgExist2, AdHalfimgExist3, AdHalfimgExist4, AdHalfimgExist5 As Boolean

    ''' <summary>
    ''' gubun "01" to "10" as in btnADClickActive: empties that slot (path, picture, exist flag) and, as the
    ''' logo's delete does, clears its stored picture in this computer's row right away.
    ''' </summary>
    Private Sub btnADDelClickActive(ByVal gubun As String)
        Dim txtPath As DevComponents.DotNetBar.Controls.TextBoxX() = {txtAdAll_path01, txtAdAll_path02, txtAdAll_path03, txtAdAll_path04, txtAdAll_path05,
                                                                      txtAdHalf_path01, txtAdHalf_path02, txtAdHalf_path03, txtAdHalf_path04, txtAdHalf_path05}
        Dim pb As PictureBox() = {pb_all01, pb_all02, pb_all03, pb_all04, pb_all05, pb_half01, pb_half02, pb_half03, pb_half04, pb_half05}
        Dim i As Integer = CInt(gubun) - 1
        txtPath(i).Text = ""
        pb(i).Image = Nothing
        Select Case gubun
            Case "01" : AdAllimgExist1 = False
            Case "02" : AdAllimgExist2 = False
            Case "03" : AdAllimgExist3 = False
            Case "04" : AdAllimgExist4 = False
            Case "05" : AdAllimgExist5 = False
            Case "06" : AdHalfimgExist1 = False
            Case "07" : AdHalfimgExist2 = False
            Case "08" : AdHalfimgExist3 = False
            Case "09" : AdHalfimgExist4 = False
            Case "10" : AdHalfimgExist5 = False
        End Select
        Dim column As String = If(i < 5, "kib_adall_img0" & (i + 1), "kib_adhalf_img0" & (i - 4))
        Using cmd As New MySqlCommand(" UPDATE kioskQuarevik SET " & column & " = NULL WHERE kib_com = @com ", myCon)
            cmd.Parameters.AddWithValue("@com", KioskCom & "")
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Once the operator confirms on frmCCpopup, cancels the selected kiosk's latest card payment through the accounting component.</summary>
    Private Sub btnCardCancel_Click(sender As Object, e As EventArgs) Handles btnCardCancel.Click
        Dim popup As New frmCCpopup
        popup.btnCancelYes.Visible = True
        popup.btnCancelNo.Visible = True
        popup.ShowDialog()
        DialogLoopEnd(Me)
        If popup.CancelChk Then
            Dim cls As Object = DllReflection("pelnodexAccounting.dll", "clsBill")
            If cls.cardCancel(myCon, WSREC, KioskCom & "") Then
                Msg("카드 결제가 취소되었습니다.", MessageBoxButtons.OK, 1, "")
            Else
                Msg("취소할 카드 결제가 없습니다.", MessageBoxButtons.OK, 1, "")
            End If
        End If
        popup.Dispose()
    End Sub

    ''' <summary>Opens the kiosk of the selected computer.</summary>
    Private Sub btnOpen_Click(sender As Object, e As EventArgs) Handles btnOpen.Click
        Dim kiosk As New clsKioskQuarevik
        kiosk.KioskShow(cUsrR, KioskCom & "")
    End Sub

    Private Sub btnVideoPath_Click(sender As Object, e As EventArgs) Handles btnVideoPath.Click
        Dim fd As OpenFileDialog = New OpenFileDialog
        fd.Filter = "동영상|*.mp4;*.wmv;*.avi|모든 파일|*.*"
        If fd.ShowDialog() = DialogResult.OK Then txtVideoAddress.Text = fd.FileName
    End Sub

    Private Sub btnVPdel_Click(sender As Object, e As EventArgs) Handles btnVPdel.Click
        txtVideoAddress.Text = ""
    End Sub

    ''' <summary>Each mode's inputs: the video path, its buttons and volume for 동영상; the web path for 웹 사이트 and 유튜브.</summary>
    Private Sub rb_AD05_CheckedChanged(sender As Object, e As EventArgs) Handles rb_AD05.CheckedChanged, rb_AD06.CheckedChanged, rb_AD07.CheckedChanged
        txtVideoAddress.Enabled = rb_AD05.Checked
        btnVideoPath.Enabled = rb_AD05.Checked
        btnVPdel.Enabled = rb_AD05.Checked
        cmbVideoVol.Enabled = rb_AD05.Checked
        txtWebPath.Enabled = rb_AD06.Checked Or rb_AD07.Checked
        lblYoutube.Visible = rb_AD07.Checked
    End Sub

End Class
