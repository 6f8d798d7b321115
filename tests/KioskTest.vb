Imports System.IO
Imports MySql.Data.MySqlClient
Imports cspVarSetup.clsVarSetup

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts on a fresh HIS database (db/schema.sql and stubs/sample.sql) in garrono_test on the
''' MariaDB of this machine, with the HIS setups of App.config and messages answered OK; the forms it
''' leaves open are closed after it.
''' </summary>
Public MustInherit Class KioskTest
    Implements IDisposable

    ''' <summary>
    ''' The project root is found by walking up from the test assembly's folder until db/schema.sql
    ''' sits below it.
    ''' </summary>
    Private Shared ReadOnly Root As String = FindRoot(Path.GetDirectoryName(GetType(KioskTest).Assembly.Location))
    ''' <summary>
    ''' Holds the polling timers that WhenShown starts, so Dispose can stop them before the forms
    ''' are closed.
    ''' </summary>
    Private ReadOnly timers As New List(Of Timer)
    ''' <summary>
    ''' Its ID is what the tests later find as sn_user and snbl_inuser "KIOSK".
    ''' </summary>
    Protected ReadOnly User As New userRecord With {.ID = "KIOSK"}

    Private Shared Function FindRoot(dir As String) As String
        While Not File.Exists(Path.Combine(dir, "db", "schema.sql"))
            ' TrimEnd lets GetDirectoryName step up a level even when the path ends in a
            ' separator.
            dir = Path.GetDirectoryName(dir.TrimEnd(Path.DirectorySeparatorChar))
        End While
        Return dir
    End Function

    Protected Sub New()
        ' myCon is a module field shared by every test and by the kiosk code, so the previous
        ' test's connection is closed before it is replaced.
        If myCon IsNot Nothing Then myCon.Close()
        myCon = New MySqlConnection("Server=127.0.0.1;Port=3306;Uid=kiosk;Pwd=kiosk;CharSet=utf8mb4;SslMode=None")
        myCon.Open()
        ' Dropping and recreating the database gives each test the same rows, whatever the test
        ' before it saved.
        Exec("DROP DATABASE IF EXISTS garrono_test")
        Exec("CREATE DATABASE garrono_test CHARACTER SET utf8mb4")
        myCon.ChangeDatabase("garrono_test")
        For Each f As String In {"db/schema.sql", "stubs/sample.sql"}
            ' MySqlScript runs each file's statements in turn. The schema goes first because the
            ' sample rows need its tables.
            Call New MySqlScript(myCon, File.ReadAllText(Path.Combine(Root, f))).Execute()
        Next
        ' Setup99 "NNY" turns card receipts on by its third character, Setup237 "H" has the
        ' program encrypt resident numbers, and Setup251 "N" leaves the vendor check off. Single
        ' tests change these fields for their own cases.
        WSREC = New wsRecord With {.DBDir = "garrono_test", .Setup99 = "NNY", .Setup237 = "H", .Setup251 = "N"}
        ' DllReflection loads assemblies from BasePath, so BasePath is pointed at the folder the
        ' test assembly runs from.
        BasePath = Path.GetDirectoryName(GetType(KioskTest).Assembly.Location)
        ' With an answer set, Msg records the text in LastMsg and returns OK without showing a
        ' box, so no test waits on a dialog.
        MsgAnswer = DialogResult.OK
        LastMsg = ""
        ' NowFormIndex is a shared module field, reset so a test does not start from the previous
        ' test's value.
        modTimer.NowFormIndex = 0
    End Sub

    Protected Sub Exec(sql As String, ParamArray values() As Object)
        Using cmd As New MySqlCommand(sql, myCon)
            For i As Integer = 0 To values.Length - 1
                ' The i-th value binds as @pi, so the SQL names the values @p0, @p1 and so on in
                ' argument order.
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Protected Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using cmd As New MySqlCommand(sql, myCon)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Saves a kiosk settings row for the computer as the settings screen would.</summary>
    Protected Sub SaveKiosk(com As String, mainAd As Integer, Optional bonin As String = "1,1,1", Optional webPath As String = "", Optional videoPath As String = "")
        modkioskQuarevik.kibTableCreate()
        Dim png As Byte()
        Using ms As New MemoryStream
            ' A blank 6 × 6 bitmap encoded as PNG serves as the logo and as all three
            ' advertisement pictures.
            Call New Bitmap(6, 6).Save(ms, Imaging.ImageFormat.Png)
            png = ms.ToArray()
        End Using
        ' Arguments bind in order: @p0 is the computer, @p1 the picture, @p2 mainAd, @p3
        ' videoPath, @p4 webPath and @p5 bonin into kib_etc2. Video comes before web here,
        ' although the signature lists them the other way round.
        Exec("REPLACE INTO kioskQuarevik (kib_com, kib_hpname, kib_hplogo, kib_phone, kib_jtime, kib_annement, kib_annespeed, kib_pnameboho, kib_resettime, kib_mainad, kib_adtime, " &
             "kib_adall_img01, kib_adall_img02, kib_adhalf_img01, kib_printset, kib_mcode, kib_videopath, kib_videovol, kib_webpath, kib_etc1, kib_etc2, kib_etc3, kib_etc4) " &
             "VALUES (@p0, '가로병원', @p1, '02-123-4567', '09:00~18:00', '입원비 수납 안내', 20, 0, 50, @p2, 5, @p1, @p1, @p1, 1, '4321', @p3, 75, @p4, 'COM3', @p5, '1', '9600')",
             com, png, mainAd, videoPath, webPath, bonin)
    End Sub

    ''' <summary>The start screen of KIOSK01 (no ad), as KioskShow opens it.</summary>
    Protected Function StartKiosk() As frmKIbMain0
        SaveKiosk("KIOSK01", 0)
        ' After KioskShow, OpenForm looks the start screen up among the open forms. It gives
        ' Nothing if no such form was left open.
        Call New clsKioskQuarevik().KioskShow(User, "KIOSK01")
        Return OpenForm(Of frmKIbMain0)()
    End Function

    ''' <summary>Each time a form the predicate picks is shown (in a modal loop), answer runs on it once.</summary>
    Protected Sub WhenShown(predicate As Func(Of Form, Boolean), answer As Action(Of Form))
        Dim seen As New HashSet(Of Form)
        ' A Windows Forms timer ticks on the UI thread's message loop. It therefore fires inside a
        ' ShowDialog started by the test's own call and can answer the form that loop shows.
        Dim t As New Timer With {.Interval = 30}
        AddHandler t.Tick, Sub()
                               ' The open forms are copied first because answer may open or close
                               ' forms while the loop walks them.
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.Visible AndAlso Not seen.Contains(f) AndAlso predicate(f) Then
                                       ' seen holds the forms this timer has already answered, so
                                       ' each form instance gets answer once even while it stays
                                       ' visible.
                                       seen.Add(f)
                                       answer(f)
                                   End If
                               Next
                           End Sub
        t.Start()
        timers.Add(t)
    End Sub

    ''' <summary>The keys of the warning pictures frmCCpopup shows, each closed by a tap.</summary>
    Protected Function Popups() As List(Of String)
        Dim keys As New List(Of String)
        WhenShown(Function(f) TypeOf f Is frmCCpopup, Sub(f)
                                                          keys.Add(CStr(f.Tag))
                                                          ' Hiding a modal form ends its ShowDialog, so the
                                                          ' code that raised the popup goes on.
                                                          f.Hide()
                                                      End Sub)
        Return keys
    End Function

    Protected Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).FirstOrDefault()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timers are disposed first so that no answer runs on forms that are being disposed.
        For Each t In timers
            t.Dispose()
        Next
        If modTimer.myTimer IsNot Nothing Then
            modTimer.myTimer.Stop()
            modTimer.myTimer = Nothing
        End If
        ' Every form still open is disposed, working from a copy because disposing removes the
        ' form from OpenForms.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub

End Class
