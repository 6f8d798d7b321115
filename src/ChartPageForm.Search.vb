' Finds patients for the chart page from one search value, then shows either the matches or a
' failure screen. NameChoice picks a SQL query by sType, by the length and digit form of the
' input, and by the Setup237 and Setup251 settings. It escapes the text parts with EscapeSql and
' runs the query through My_SELECT on the shared myCon connection. It copies chart, name and
' birthday columns into the form's PatientInfo, which is replaced on each hit and passed to
' ShowPatientPage from index 0. When nothing matches, it hides the button panels and builds a
' failure panel whose confirm button runs btnFailConfirm.
Imports cspModCommon.modCommon
Partial Public Class ChartPageForm
    Inherits System.Windows.Forms.Form
    Implements ITimer

    ''' <summary>
    ''' Doubles each backslash, then each single quote, so the value stays inside a quoted SQL
    ''' literal. For example ab'c\ becomes ab''c\\. Every caller puts its own single quotes around
    ''' the result.
    ''' </summary>
    Private Shared Function EscapeSql(value As String) As String
        Return Replace(Replace(value, "\", "\\"), "'", "''")
    End Function

    ''' <summary>
    ''' sType 0 searches snbatch rows filtered on snb_check, snb_restkumak, snb_dc and it_gubun. Any
    ''' other sType uses snb_carecheck and snb_caretotal instead. injukinfo2 is read only by the
    ''' sType 0 name search, as the exact birthday. Every path ends in ShowPatientPage or in the
    ''' failure panel.
    ''' </summary>
    Public Sub NameChoice(injukinfo1 As String, injukinfo2 As Integer, sType As Integer)
        If sType = 0 Then
            Dim sql As String
            Dim Rows As DataTable = Nothing

            ' Not applies to each comparison on its own, so this takes input that is neither 13
            ' characters long nor numeric and treats it as a name. A 13-character or numeric value
            ' falls through to the later tests.
            If Not Len(injukinfo1) = 13 And Not IsNumeric(injukinfo1) Then

                ' The escaped name gets a trailing % for a prefix LIKE. The integer birthday is
                ' placed in the literal as is, so 19900101 becomes '19900101'. Grouping by
                ' wj_chart gives one row per chart, so several patients can come back.
                sql = String.Format(" SELECT a.snb_auto, b.wj_suname, b.wj_birthday, b.wj_chart, B.wj_hptel, c.it_bscode     
                 FROM snbatch A LEFT JOIN wj B ON A.snb_chart = B.wj_chart LEFT JOIN it C on A.snb_chart = C.it_chart 
                 WHERE a.snb_check <> '2'
                 AND a.snb_restkumak <> 0
                 AND a.snb_dc <> '1'
                 AND c.it_gubun <> '2'
                 AND b.wj_birthday = '{0}'
                 AND wj_suname like '{1}' group by wj_chart ", injukinfo2, EscapeSql(injukinfo1) & "%")
                Rows = My_SELECT(myCon, sql, WSREC.DBDir)


            ElseIf Len(injukinfo1) > 15 And Len(injukinfo1) < 18 And IsNumeric(injukinfo1) Then
                ' Numeric input of 16 or 17 characters is split into a six-digit birthday and a
                ' phone number. For example, 90010101012345678 gives 900101 and 01012345678.
                Dim injukinfo1Left As String = Microsoft.VisualBasic.Left(injukinfo1, 6)
                Dim injukinfo1Right As String = Mid(injukinfo1, 7)
                ' substring(...,3,6) takes birthday characters 3 to 8, so 19900101 gives 900101
                ' and matches the left part. The right part may match the patient's phone or the
                ' bohojalist phone, each with hyphens or dots removed. Only one row is returned.
                sql = String.Format(" SELECT a.snb_auto, b.wj_suname, b.wj_birthday, b.wj_chart, B.wj_hptel, c.it_bscode, d.bo_tel   
                 FROM snbatch A 
                      LEFT JOIN wj B ON A.snb_chart = B.wj_chart 
                      LEFT JOIN it C on A.snb_chart = C.it_chart 
                      LEFT JOIN bohojalist D ON a.snb_chart = D.bo_chart
                 WHERE a.snb_check <> '2'
                 AND a.snb_restkumak <> 0
                 AND a.snb_dc <> '1'
                 AND c.it_gubun <> '2'
                 AND substring(b.wj_birthday, 3, 6) = '{0}'
                 AND (replace(b.wj_hptel, '-', '') = '{1}' or replace(b.wj_hptel, '.', '') = '{2}'
                 or replace(d.bo_tel, '-', '') = '{3}' or replace(d.bo_tel, '.', '') = '{4}') limit 1", EscapeSql(injukinfo1Left), EscapeSql(injukinfo1Right), EscapeSql(injukinfo1Right), EscapeSql(injukinfo1Right), EscapeSql(injukinfo1Right))
                Rows = My_SELECT(myCon, sql, WSREC.DBDir)

            ElseIf Len(injukinfo1) = 8 Then
                ' An 8-character value is taken as a chart number. The newest snbatch row by
                ' snb_auto wins.
                sql = String.Format(" SELECT a.snb_auto, b.wj_suname, b.wj_birthday, b.wj_chart, B.wj_hptel, c.it_bscode     
                 FROM snbatch A LEFT JOIN wj B ON A.snb_chart = B.wj_chart LEFT JOIN it C on A.snb_chart = C.it_chart 
                 WHERE a.snb_check <> '2'
                 AND a.snb_restkumak <> 0
                 AND a.snb_dc <> '1'
                 AND c.it_gubun <> '2'
                 AND b.wj_chart = '{0}' 
                 order by a.snb_auto desc limit 1 ", EscapeSql(injukinfo1))
                Rows = My_SELECT(myCon, sql, WSREC.DBDir)
            Else
                ' Anything else, such as a 13-character value, is matched against wj_jumin. With
                ' Setup237 "H", the input is encrypted in the application by EncryptValue and
                ' compared with the stored column as is. Otherwise the database decrypts the
                ' column with aes_decrypt(unhex(...)) and compares it with the plain input.
                If WSREC.Setup237 = "H" Then
                    injukinfo1 = EncryptValue(injukinfo1, "H")
                    sql = String.Format(" SELECT a.snb_auto, b.wj_suname, b.wj_birthday, b.wj_chart, B.wj_hptel, c.it_bscode     
                            FROM snbatch A LEFT JOIN wj B ON A.snb_chart = B.wj_chart LEFT JOIN it C on A.snb_chart = C.it_chart 
                            WHERE a.snb_check <> '2'
                            AND a.snb_restkumak <> 0
                            AND a.snb_dc <> '1'
                            AND c.it_gubun <> '2'
                            AND b.wj_jumin = '{0}' 
                            order by a.snb_auto desc limit 1", EscapeSql(injukinfo1))
                Else
                    sql = String.Format(" SELECT a.snb_auto, b.wj_suname, b.wj_birthday, b.wj_chart, B.wj_hptel, c.it_bscode     
                            FROM snbatch A LEFT JOIN wj B ON A.snb_chart = B.wj_chart LEFT JOIN it C on A.snb_chart = C.it_chart 
                            WHERE a.snb_check <> '2'
                            AND a.snb_restkumak <> 0
                            AND a.snb_dc <> '1'
                            AND c.it_gubun <> '2'
                            AND aes_decrypt(unhex(wj_jumin) , 'YOUR_AES_KEY') = '{0}' 
                            order by a.snb_auto desc limit 1", EscapeSql(injukinfo1))
                End If
                Rows = My_SELECT(myCon, sql, WSREC.DBDir)
            End If

            ' On a hit, the four arrays are sized to the row count and filled by index, so entry i
            ' in each array describes the same row. BScode is filled only on this sType 0 path.
            If Not Rows.Rows.Count = 0 Then
                PatientInfo = New Injuk
                ReDim PatientInfo.Chart(Rows.Rows.Count - 1)
                ReDim PatientInfo.suName(Rows.Rows.Count - 1)
                ReDim PatientInfo.Birth(Rows.Rows.Count - 1)
                ReDim PatientInfo.BScode(Rows.Rows.Count - 1)
                PatientInfo.count = Rows.Rows.Count

                For i = 0 To Rows.Rows.Count - 1
                    PatientInfo.Chart(i) = Rows.Rows(i)("wj_chart")
                    PatientInfo.suName(i) = Rows.Rows(i)("wj_suname")
                    PatientInfo.Birth(i) = Rows.Rows(i)("wj_birthday")
                    PatientInfo.BScode(i) = Rows.Rows(i)("it_bscode")

                Next
                ' With 4 or more matches the scroll container is shown; with fewer it is hidden.
                If Rows.Rows.Count < 4 Then
                    ScrollContainter.Visible = False
                Else
                    ScrollContainter.Visible = True
                End If
                ShowPatientPage(0, PatientInfo)
            Else
                ' No match: the scrollbar and every patient button and spacer are hidden, and a
                ' failure screen is built from new controls on each call.
                MainButtonPanel.VScrollBar.Hide()
                ScrollContainter.Visible = False
                Dim btns As DevComponents.DotNetBar.PanelEx() = {ButtonPanel1, ButtonPanel2, ButtonPanel3, ButtonPanel4}
                Dim Sps As DevComponents.DotNetBar.PanelEx() = {SpacerPanel1, SpacerPanel2, SpacerPanel3}
                For i = 0 To 3
                    btns(i).Visible = False

                    ' There are only three spacers between the four buttons, so index 3 must skip
                    ' Sps or it would run past the array.
                    If Not i = 3 Then Sps(i).Visible = False

                Next
                ' pnlFListe gets no child controls and only takes 172 pixels of height at the top
                ' of MainButtonPanel.
                Dim pnlFListe As New System.Windows.Forms.Panel
                Dim pnlFail As New System.Windows.Forms.Panel
                Dim pbFail As New System.Windows.Forms.PictureBox
                Dim pnlFailBottom As New System.Windows.Forms.Panel
                Dim btnConfirm As New myButton
                MainButtonPanel.Controls.Add(pnlFListe)
                With pnlFListe
                    .Dock = DockStyle.Top
                    .Size = New Size(898, 172)
                End With
                MainButtonPanel.Controls.Add(pnlFail)
                With pnlFail
                    .Dock = DockStyle.Top
                    .Size = New Size(898, 560)
                    .Controls.Add(pbFail)
                    With pbFail
                        .Dock = DockStyle.Fill
                        .Image = My.Resources.failAnne
                    End With
                End With
                MainButtonPanel.Controls.Add(pnlFailBottom)
                With pnlFailBottom
                    .Dock = DockStyle.Bottom
                    .Size = New Size(898, 330)
                    .Controls.Add(btnConfirm)
                    With btnConfirm
                        .Size = New Size(316, 100)
                        ' 291 centres the 316-pixel button in the 898-pixel panel: (898 - 316) / 2
                        ' = 291.
                        .Location = New Point(291, 0)
                        .Image = My.Resources.btnOK
                        .PressedImage = My.Resources.btnOKp
                        .ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
                        ' The handler is attached to this new button only, so each failure screen
                        ' has its own confirm handler.
                        AddHandler .Click, AddressOf btnFailConfirm
                    End With
                End With
            End If


        Else
            ' With Setup251 "Y", the search has two steps. First it finds charts in it and wj,
            ' then it checks each chart against snbatch separately.
            If WSREC.Setup251 = "Y" Then
                Dim sql As String
                sql = " SELECT a.it_chart, b.wj_suname, b.wj_birthday, B.wj_hptel  FROM it a, wj b
                         WHERE a.it_chart = b.wj_chart
                         AND a.it_gubun <> '2' "
                ' No digit test is made here, so any length other than 13 is a prefix search on
                ' it_suname. A 13-character value is compared with the decrypted wj_jumin.
                If Not Len(injukinfo1) = 13 Then
                    sql = sql & String.Format(" AND it_suname like '{0}' group by it_chart ", EscapeSql(injukinfo1) & "%")
                Else
                    sql = sql & String.Format(" AND aes_decrypt(unhex(wj_jumin) , 'YOUR_AES_KEY') = '{0}' ", EscapeSql(injukinfo1))
                End If

                Dim DRows As DataTable = My_SELECT(myCon, sql, WSREC.DBDir)
                If Not DRows.Rows.Count = 0 Then
                    Dim KChart(DRows.Rows.Count - 1) As String
                    Dim Kbirth(DRows.Rows.Count - 1) As String
                    Dim KTel(DRows.Rows.Count - 1) As String
                    Dim KNAME(DRows.Rows.Count - 1) As String
                    Dim o As Integer
                    Dim ii As Integer
                    Dim q As String
                    sql = Nothing
                    ' o moves on for every row, matched or not, so the K arrays stay aligned with
                    ' DRows. Rows with no qualifying snbatch entry keep Nothing in KNAME, Kbirth
                    ' and KTel.
                    For Each r As DataRow In DRows.Rows
                        KChart(o) = r("it_chart")
                        ' One extra query runs per chart. The chart counts only if at least one
                        ' snbatch row passes the care and dc filters.
                        q = String.Format(" SELECT snb_auto FROM snbatch
                                 WHERE snb_chart = '{0}'
                                 AND snb_carecheck <> '2'
                                 AND snb_caretotal > 0 
                                 AND snb_dc <> '1' ", EscapeSql(KChart(o)))
                        If My_SELECT(myCon, q, WSREC.DBDir).Rows.Count <> 0 Then
                            Kbirth(o) = r("wj_birthday")
                            KTel(o) = r("wj_hptel")
                            KNAME(o) = r("wj_suname")
                        End If

                        o += 1
                    Next
                    ' The arrays are sized to all o found charts, but only qualifying charts are
                    ' copied into them, front first. For example, with three charts where the
                    ' second fails, Chart(0) holds the first and Chart(1) the third.
                    PatientInfo = New Injuk
                    ReDim PatientInfo.Chart(o - 1)
                    ReDim PatientInfo.suName(o - 1)
                    ReDim PatientInfo.Birth(o - 1)
                    For i = 0 To o - 1
                        ' In Visual Basic, Nothing = "" is True. So charts left unset at step 171
                        ' are skipped, and so is a qualifying chart whose name is empty.
                        If Not KNAME(i) = "" Then
                            PatientInfo.Chart(ii) = KChart(i)
                            PatientInfo.suName(ii) = KNAME(i)
                            PatientInfo.Birth(ii) = Kbirth(i)
                            ii += 1
                        End If

                    Next
                    ' count holds the number of entries actually filled, which can be less than
                    ' the array length. If no chart qualifies, count is 0 and ShowPatientPage
                    ' still runs instead of the failure screen.
                    PatientInfo.count = ii
                    If PatientInfo.count < 4 Then
                        ScrollContainter.Visible = False
                    Else
                        ScrollContainter.Visible = True
                    End If


                    ShowPatientPage(0, PatientInfo)


                Else
                    MainButtonPanel.VScrollBar.Hide()
                    ScrollContainter.Visible = False
                    Dim btns As DevComponents.DotNetBar.PanelEx() = {ButtonPanel1, ButtonPanel2, ButtonPanel3, ButtonPanel4}
                    Dim Sps As DevComponents.DotNetBar.PanelEx() = {SpacerPanel1, SpacerPanel2, SpacerPanel3}
                    For i = 0 To 3
                        btns(i).Visible = False

                        If Not i = 3 Then Sps(i).Visible = False

                    Next
                    Dim pnlFListe As New System.Windows.Forms.Panel
                    Dim pnlFail As New System.Windows.Forms.Panel
                    Dim pbFail As New System.Windows.Forms.PictureBox
                    Dim pnlFailBottom As New System.Windows.Forms.Panel
                    Dim btnConfirm As New myButton
                    MainButtonPanel.Controls.Add(pnlFListe)
                    With pnlFListe
                        .Dock = DockStyle.Top
                        .Size = New Size(898, 172)
                    End With
                    MainButtonPanel.Controls.Add(pnlFail)
                    With pnlFail
                        .Dock = DockStyle.Top
                        .Size = New Size(898, 560)
                        .Controls.Add(pbFail)
                        With pbFail
                            .Dock = DockStyle.Fill
                            .Image = My.Resources.failAnne
                        End With
                    End With
                    MainButtonPanel.Controls.Add(pnlFailBottom)
                    With pnlFailBottom
                        .Dock = DockStyle.Bottom
                        .Size = New Size(898, 330)
                        .Controls.Add(btnConfirm)
                        With btnConfirm
                            .Size = New Size(316, 100)
                            .Location = New Point(291, 0)
                            .Image = My.Resources.btnOK
                            .PressedImage = My.Resources.btnOKp
                            .ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
                            AddHandler .Click, AddressOf btnFailConfirm
                        End With
                    End With
                End If
                ' The Return keeps the single-query search below for when Setup251 is not "Y".
                Return
            End If
            Dim sql2 As String
            ' Any input other than 13 characters is a name prefix grouped by chart. A 13-character
            ' value matches the decrypted wj_jumin and takes the newest snbatch row. Both use the
            ' care filters instead of the snb_check filters.
            If Not Len(injukinfo1) = 13 Then
                sql2 = String.Format(" SELECT a.snb_auto, b.wj_suname, b.wj_birthday, b.wj_chart, B.wj_hptel   
                             FROM snbatch A LEFT JOIN wj B ON A.snb_chart = B.wj_chart LEFT JOIN it C on A.snb_chart = C.it_chart 
                             WHERE a.snb_carecheck <> '2'
                             AND a.snb_caretotal > 0
                             AND a.snb_dc <> '1'
                             AND c.it_gubun <> '2'
                             AND  wj_suname like '{0}' group by wj_chart ", EscapeSql(injukinfo1) & "%")
            Else
                sql2 = String.Format(" SELECT a.snb_auto, b.wj_suname, b.wj_birthday, b.wj_chart, B.wj_hptel   
                             FROM snbatch A LEFT JOIN wj B ON A.snb_chart = B.wj_chart LEFT JOIN it C on A.snb_chart = C.it_chart 
                             WHERE a.snb_carecheck <> '2'
                             AND a.snb_caretotal > 0
                             AND a.snb_dc <> '1'
                             AND c.it_gubun <> '2'
                             AND aes_decrypt(unhex(wj_jumin) , 'YOUR_AES_KEY') = '{0}'  
                             order by a.snb_auto desc limit 1", EscapeSql(injukinfo1))
            End If

            Dim Rows2 As DataTable = My_SELECT(myCon, sql2, WSREC.DBDir)

            If Not Rows2.Rows.Count = 0 Then


                ' BScode is not filled on this path; only chart, name and birthday are copied.
                PatientInfo = New Injuk
                ReDim PatientInfo.Chart(Rows2.Rows.Count - 1)
                ReDim PatientInfo.suName(Rows2.Rows.Count - 1)
                ReDim PatientInfo.Birth(Rows2.Rows.Count - 1)
                PatientInfo.count = Rows2.Rows.Count

                For i = 0 To Rows2.Rows.Count - 1
                    PatientInfo.Chart(i) = Rows2.Rows(i)("wj_chart")
                    PatientInfo.suName(i) = Rows2.Rows(i)("wj_suname")
                    PatientInfo.Birth(i) = Rows2.Rows(i)("wj_birthday")
                Next
                If Rows2.Rows.Count < 4 Then
                    ScrollContainter.Visible = False
                Else
                    ScrollContainter.Visible = True
                End If
                ShowPatientPage(0, PatientInfo)

            Else
                ' Same failure screen as the other no-match branches, again built from new
                ' controls.
                MainButtonPanel.VScrollBar.Hide()
                ScrollContainter.Visible = False
                Dim btns As DevComponents.DotNetBar.PanelEx() = {ButtonPanel1, ButtonPanel2, ButtonPanel3, ButtonPanel4}
                Dim Sps As DevComponents.DotNetBar.PanelEx() = {SpacerPanel1, SpacerPanel2, SpacerPanel3}
                For i = 0 To 3
                    btns(i).Visible = False

                    If Not i = 3 Then Sps(i).Visible = False

                Next
                Dim pnlFListe As New System.Windows.Forms.Panel
                Dim pnlFail As New System.Windows.Forms.Panel
                Dim pbFail As New System.Windows.Forms.PictureBox
                Dim pnlFailBottom As New System.Windows.Forms.Panel
                Dim btnConfirm As New myButton
                MainButtonPanel.Controls.Add(pnlFListe)
                With pnlFListe
                    .Dock = DockStyle.Top
                    .Size = New Size(898, 172)
                End With
                MainButtonPanel.Controls.Add(pnlFail)
                With pnlFail
                    .Dock = DockStyle.Top
                    .Size = New Size(898, 560)
                    .Controls.Add(pbFail)
                    With pbFail
                        .Dock = DockStyle.Fill
                        .Image = My.Resources.failAnne
                    End With
                End With
                MainButtonPanel.Controls.Add(pnlFailBottom)
                With pnlFailBottom
                    .Dock = DockStyle.Bottom
                    .Size = New Size(898, 330)
                    .Controls.Add(btnConfirm)
                    With btnConfirm
                        .Size = New Size(316, 100)
                        .Location = New Point(291, 0)
                        .Image = My.Resources.btnOK
                        .PressedImage = My.Resources.btnOKp
                        .ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
                        AddHandler .Click, AddressOf btnFailConfirm
                    End With
                End With
            End If
        End If

    End Sub


End Class
