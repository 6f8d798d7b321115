' Stand-in for the HIS's shared library (cspModCommon.modCommon): the connection, queries, messages and
' the conversions the kiosk calls, doing the real work on MariaDB through MySql.Data.
Imports System.IO
Imports System.Reflection
Imports MySql.Data.MySqlClient
Imports cspVarSetup.clsVarSetup

Namespace cspModCommon

    Public Module modCommon

        ''' <summary>The key the kiosk's own SQL names for aes_decrypt.</summary>
        Private Const AesKey As String = "YOUR_AES_KEY"

        Public myCon As MySqlConnection
        Public WSREC As wsRecord
        Public WKSREC As Object
        Public BasePath As String = AppDomain.CurrentDomain.BaseDirectory
        Public COMNAME As String = Environment.MachineName

        ''' <summary>When not None, Msg answers this instead of showing a box (for tests).</summary>
        Public MsgAnswer As DialogResult = DialogResult.None
        ''' <summary>The text of the last message shown.</summary>
        Public LastMsg As String = ""

        Public Function Msg(text As String, buttons As MessageBoxButtons, icon As Integer, title As String) As DialogResult
            LastMsg = text
            If MsgAnswer <> DialogResult.None Then Return MsgAnswer
            Return MessageBox.Show(text, title, buttons, If(icon = 1, MessageBoxIcon.Information, MessageBoxIcon.Question))
        End Function

        Private Sub UseDb(con As MySqlConnection, dbDir As String)
            If con.State <> ConnectionState.Open Then con.Open()
            If dbDir <> "" AndAlso con.Database <> dbDir Then con.ChangeDatabase(dbDir)
        End Sub

        ''' <summary>Runs a query in database dbDir; a NULL blob reads as an empty one.</summary>
        Public Function My_SELECT(con As MySqlConnection, sql As String, dbDir As String) As DataTable
            UseDb(con, dbDir)
            Dim dt As New DataTable
            Using da As New MySqlDataAdapter(sql, con)
                da.Fill(dt)
            End Using
            For Each col As DataColumn In dt.Columns
                If col.DataType Is GetType(Byte()) Then
                    col.ReadOnly = False
                    For Each r As DataRow In dt.Rows
                        If r.IsNull(col) Then r(col) = New Byte() {}
                    Next
                End If
            Next
            Return dt
        End Function

        Public Function My_EXECUTE(con As MySqlConnection, sql As String, dbDir As String) As Integer
            UseDb(con, dbDir)
            Using cmd As New MySqlCommand(sql, con)
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>"H": the value as the hex of AES_ENCRYPT with the HIS key, as wj_jumin is stored.</summary>
        Public Function EncryptValue(value As String, kind As String) As String
            If kind <> "H" Then Return value
            Using cmd As New MySqlCommand("SELECT HEX(AES_ENCRYPT(@v, @k))", myCon)
                cmd.Parameters.AddWithValue("@v", value)
                cmd.Parameters.AddWithValue("@k", AesKey)
                Return CStr(cmd.ExecuteScalar())
            End Using
        End Function

        ''' <summary>SQL text that reads an encrypted column back as plain text under the alias.</summary>
        Public Function Decryptsql(column As String, asName As String) As String
            Return " IFNULL(CAST(aes_decrypt(unhex(" & column & "), '" & AesKey & "') AS CHAR), '') AS " & asName & " "
        End Function

        ''' <summary>Full years of age on ymd for a yyyyMMdd birthday.</summary>
        Public Function NaiGaesan(ymd As String, birthday As String) As String
            If Len(ymd) < 8 OrElse Len(birthday) < 8 Then Return "0"
            Dim age = CInt(Left(ymd, 4)) - CInt(Left(birthday, 4))
            If Mid(ymd, 5, 4) < Mid(birthday, 5, 4) Then age -= 1
            Return CStr(age)
        End Function

        ''' <summary>" NULL " for an empty blob, else the bytes as an SQL hex literal (written unquoted).</summary>
        Public Function Blob_To_Str(bytes As Byte()) As String
            If bytes Is Nothing OrElse bytes.Length = 0 Then Return " NULL "
            Return "0x" & Bytes_To_Hex(bytes)
        End Function

        Public Function Bytes_To_Hex(bytes As Byte()) As String
            If bytes Is Nothing Then Return ""
            Return BitConverter.ToString(bytes).Replace("-", "")
        End Function

        Public Function Hex_To_Bytes(hex As String) As Byte()
            If hex Is Nothing Then hex = ""
            Dim bytes(hex.Length \ 2 - 1) As Byte
            For i = 0 To bytes.Length - 1
                bytes(i) = Convert.ToByte(hex.Substring(i * 2, 2), 16)
            Next
            Return bytes
        End Function

        ''' <summary>The picture in the bytes; Nothing for none.</summary>
        Public Function ImgLoad(bytes As Byte()) As Image
            If bytes Is Nothing OrElse bytes.Length = 0 Then Return Nothing
            Using ms As New MemoryStream(bytes)
                Return New Bitmap(Image.FromStream(ms))
            End Using
        End Function

        ''' <summary>The text made safe inside a quoted MySQL literal.</summary>
        Public Function SqlStrMore(value As String, mode As Integer) As String
            Return Replace(Replace(value & "", "\", "\\"), "'", "''")
        End Function

        ''' <summary>A new instance of the class named className from the assembly dllFile beside the program.</summary>
        Public Function DllReflection(dllFile As String, className As String) As Object
            Dim asm = Assembly.LoadFrom(Path.Combine(BasePath, dllFile))
            For Each t In asm.GetTypes()
                If t.Name = className Then Return Activator.CreateInstance(t)
            Next
            Return Nothing
        End Function

    End Module

End Namespace
