Imports System.Configuration
Imports MySql.Data.MySqlClient
Imports cspModCommon
Imports cspVarSetup

' The start: plays the records program that hosts this module.
Module Program
    Public Sub Main(args As String())
        Application.EnableVisualStyles()
        ' The connection is opened before LoadSettings because LoadSettings reads the saup table
        ' through it.
        myCon = New MySqlConnection(ConfigurationManager.ConnectionStrings("garmeTro").ConnectionString)
        myCon.Open()
        LoadSettings()
        Dim cfg = ConfigurationManager.AppSettings
        Dim user As New clsVarSetup.userRecord With {.Id = cfg("UserId"), .Name = cfg("UserName"), .Part = cfg("UserPart")}
        Dim management As New clsInfectManagement
        ' The first argument picks the mode; any other value, including no argument at all, runs
        ' the management entry with the shared connection and settings.
        Select Case If(args.Length > 0, args(0), "")
            Case "token"
                management.TokenApplyLoad(user)
            Case "info"
                ' info reads three more arguments, so it needs at least four in all.
                management.ShowInfectInfo(args(1), args(2), args(3))
            Case Else
                management.infectionManagement(myCon, WSREC, user, Application.StartupPath)
        End Select
        ' The token and information forms are modeless: run until they close.
        If Application.OpenForms.Count > 0 Then Application.Run(Application.OpenForms(0))
    End Sub

    ' WSREC from the settings, WKSREC from the business table (setup codes 060 and 061 are the token pair).
    Public Sub LoadSettings()
        Dim cfg = ConfigurationManager.AppSettings
        WSREC.DBDir = cfg("DBDir")
        WSREC.JinryoDir = cfg("JinryoDir")
        WSREC.MisDir = cfg("MisDir")
        WSREC.YoungsuPrtProg = cfg("YoungsuPrtProg")
        EncKey = cfg("EncKey")
        ' WKSREC has five slots, so Count - 1 is 4. Businesses 1 to 4 are loaded, and slot 0 stays
        ' as it was.
        For i As Integer = 1 To WKSREC.Count - 1
            ' A fresh record for each slot means a business with no saup row ends with empty
            ' settings rather than earlier values.
            WKSREC(i) = New clsVarSetup.SaupRec
            Dim dt = My_SELECT(myCon, "SELECT sa_yoyangno, sa_setup11,
                (SELECT ss_value FROM saupsetup WHERE ss_saup = sa_saup AND ss_code = '060') AS k31,
                (SELECT ss_value FROM saupsetup WHERE ss_saup = sa_saup AND ss_code = '061') AS k32
                FROM saup WHERE sa_saup = @saup", WSREC.DBDir, New MySqlParameter("@saup", i))
            If dt.Rows.Count = 0 Then Continue For
            WKSREC(i).Yoyangno = dt.Rows(0)("sa_yoyangno") & ""
            WKSREC(i).kSetup11 = dt.Rows(0)("sa_setup11") & ""
            ' A missing setup code makes the subquery NULL, and appending "" turns that into "".
            WKSREC(i).kSetup31 = dt.Rows(0)("k31") & ""
            WKSREC(i).kSetup32 = dt.Rows(0)("k32") & ""
        Next
    End Sub
End Module
