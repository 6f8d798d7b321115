' Stand-in for the HIS accounting component (pelnodexAccounting.dll, class clsBill), which the kiosk
' loads by reflection. It keeps a payment as a row of table sunap with the lines it is handed; the
' receipt printer it would drive is a device and is not rebuilt here.
Imports MySql.Data.MySqlClient
Imports cspVarSetup.clsVarSetup

Public Class clsBill

    ''' <summary>
    ''' Saves the payment in snLine (80 tab-separated fields), with its breakdown stLine and item lines
    ''' slLine, and hands back its new key in snAuto. False, with nothing saved, for a line it cannot read.
    ''' </summary>
    Public Function saveStart(con As MySqlConnection, wsRec As wsRecord, wksRec As Object, snLine As String, stLine As String, slLine As String,
                              ByRef snAuto As Double, usr As userRecord, Optional printerName As String = "", Optional basePath As String = "",
                              Optional kiosk As Boolean = False, Optional detailPrint As Boolean = False, Optional a4Print As Boolean = False,
                              Optional comName As String = "") As Boolean
        Dim sn() As String = Split(snLine & "", vbTab)
        If sn.Length <> 80 OrElse Trim(sn(4)) = "" OrElse Not IsNumeric(sn(25)) OrElse Not IsNumeric(sn(26)) Then Return False
        Dim st() As String = Split(stLine & "", vbCrLf)
        If st.Length < 35 OrElse Split(st(0), vbTab).Length <> 20 Then Return False
        For Each line As String In Split(slLine & "", vbCrLf)
            If line <> "" AndAlso Split(line, vbTab).Length <> 34 Then Return False
        Next
        If con.Database <> wsRec.DBDir Then con.ChangeDatabase(wsRec.DBDir)
        Using cmd As New MySqlCommand(" INSERT INTO sunap ( sn_chart, sn_suname, sn_snymd, sn_symd, sn_eymd, sn_sunapgu, sn_cash, sn_card, sn_hbymd, sn_user, " &
                                      " sn_computer, sn_detailprint, sn_dc, sn_line, sn_stline, sn_slline, sn_indate ) VALUES ( @chart, @suname, @snymd, @symd, @eymd, " &
                                      " @sunapgu, @cash, @card, @hbymd, @user, @computer, @detail, '0', @line, @stline, @slline, DATE_FORMAT(now(),'%Y%m%d%H%i%s') ) ", con)
            With cmd.Parameters
                .AddWithValue("@chart", sn(4)) : .AddWithValue("@suname", sn(5)) : .AddWithValue("@snymd", sn(11))
                .AddWithValue("@symd", sn(12)) : .AddWithValue("@eymd", sn(13)) : .AddWithValue("@sunapgu", sn(16))
                .AddWithValue("@cash", CDbl(sn(25))) : .AddWithValue("@card", CDbl(sn(26))) : .AddWithValue("@hbymd", sn(31))
                .AddWithValue("@user", sn(70)) : .AddWithValue("@computer", comName) : .AddWithValue("@detail", If(detailPrint, "1", "0"))
                .AddWithValue("@line", snLine) : .AddWithValue("@stline", stLine) : .AddWithValue("@slline", slLine)
            End With
            cmd.ExecuteNonQuery()
            snAuto = cmd.LastInsertedId
        End Using
        Return True
    End Function

    ''' <summary>Marks the latest card payment of the computer cancelled; False when it has none.</summary>
    Public Function cardCancel(con As MySqlConnection, wsRec As wsRecord, comName As String) As Boolean
        If con.Database <> wsRec.DBDir Then con.ChangeDatabase(wsRec.DBDir)
        Using cmd As New MySqlCommand(" UPDATE sunap SET sn_dc = '1' WHERE sn_computer = @computer AND sn_card > 0 AND sn_dc = '0' ORDER BY sn_auto DESC LIMIT 1 ", con)
            cmd.Parameters.AddWithValue("@computer", comName)
            Return cmd.ExecuteNonQuery() > 0
        End Using
    End Function

End Class
