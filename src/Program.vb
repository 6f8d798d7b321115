Imports System.Configuration
Imports MySql.Data.MySqlClient
Imports cspModCommon.modCommon
Imports cspVarSetup.clsVarSetup

''' <summary>
''' The start: "garroNo settings" opens the kiosk settings, "garroNo kiosk NAME" the kiosk of computer NAME.
''' The connection, the database, the HIS setups and the user come from App.config.
''' </summary>
Module Program

    Sub Main(ByVal args As String())
        Application.EnableVisualStyles()
        Dim setting = ConfigurationManager.AppSettings
        myCon = New MySqlConnection(ConfigurationManager.ConnectionStrings("HIS").ConnectionString)
        myCon.Open()
        With WSREC
            .DBDir = setting("Database")
            .Setup99 = setting("Setup99")
            .Setup237 = setting("Setup237")
            .Setup251 = setting("Setup251")
        End With
        Dim user As New userRecord With {.ID = setting("UserID")}

        modkioskQuarevik.kibTableCreate()
        Dim kiosk As New clsKioskQuarevik
        If args.Length > 0 AndAlso args(0) = "settings" Then
            kiosk.Mainshow(user)
        ElseIf args.Length > 0 AndAlso args(0) = "kiosk" Then
            kiosk.KioskShow(user, If(args.Length > 1, args(1), ""))
        Else
            Console.WriteLine("사용법: garroNo.exe settings | garroNo.exe kiosk 컴퓨터이름")
            Exit Sub
        End If

        ' Runs until the last form closes.
        Dim context As New ApplicationContext
        AddHandler Application.Idle, Sub() If Application.OpenForms.Count = 0 Then context.ExitThread()
        Application.Run(context)
        myCon.Close()
    End Sub

End Module
