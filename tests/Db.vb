Imports System.Configuration
Imports MySql.Data.MySqlClient
Imports cspModCommon

' Opens the program's connection and settings the way the start does, and inserts the clinic's rows a test needs.
Public Module Db
    Public Sub Open()
        If myCon Is Nothing Then
            myCon = New MySqlConnection(ConfigurationManager.ConnectionStrings("garmeTro").ConnectionString)
            myCon.Open()
        End If
        Program.LoadSettings()
    End Sub

    Public Function Exec(sql As String, ParamArray values() As Object) As Integer
        Dim prms = values.Select(Function(v, i) New MySqlParameter("@p" & i, v)).ToArray()
        Return My_EXECUTE(myCon, sql, WSREC.DBDir, prms)
    End Function

    Public Function Value(sql As String, ParamArray values() As Object) As String
        Dim prms = values.Select(Function(v, i) New MySqlParameter("@p" & i, v)).ToArray()
        Dim dt = My_SELECT(myCon, sql, WSREC.DBDir, prms)
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0)(0) & "")
    End Function

    ' A register entry of business 1 for a new chart; returns its il_auto.
    Public Function AddEntry(chart As String, Optional ymd As String = Nothing, Optional check1 As String = "0", Optional check2 As String = "0") As Double
        ymd = If(ymd, Today.ToString("yyyyMMdd"))
        Exec("DELETE FROM infectlist WHERE il_chart = @p0", chart)
        Exec("INSERT INTO infectlist (il_saup, il_weibgu, il_chart, il_yuhyung, il_jinchal, il_ymd, il_infectgubun, il_infectcode, il_infectname,
              il_check1, il_check2, il_suname, il_sex, il_birthday, il_docname, il_yoyangkiho)
              VALUES ('1', '1', @p0, '1', '01', @p1, '1', 'NA0003', '장티푸스', @p2, @p3, '홍길동', 'M', '19800101', '김의사', '12345678')",
             chart, ymd, check1, check2)
        Return CDbl(Value("SELECT il_auto FROM infectlist WHERE il_chart = @p0", chart))
    End Function

    Private ReadOnly random As New Random

    ' An identity number of its own, so the agency stand-in sees no earlier report of the patient.
    Public Function NewJumin() As String
        Return "8001011" & random.Next(100000, 999999)
    End Function

    ' A patient with a phone and an identity number, kept encrypted as the program keeps them.
    Public Sub AddPatient(chart As String, Optional jumin As String = Nothing, Optional wekuk As String = "0", Optional passport As String = Nothing)
        jumin = If(jumin, NewJumin())
        Exec("REPLACE INTO wj (wj_chart, wj_suname, wj_hptel, wj_post, wj_juso, wj_sex, wj_birthday, wj_wekuk, wj_jumin, wj_etc22)
              VALUES (@p0, '홍길동', '01012345678', '04524', '서울특별시 중구 세종대로 110', 'M', '19800101', @p2, AES_ENCRYPT(@p1, @p3), AES_ENCRYPT(@p4, @p3))",
             chart, jumin, wekuk, EncKey, passport)
    End Sub

    ' The agency token pair of business 1 (empty removes it), as the start reads it.
    Public Sub SetToken(token As String, key As String)
        Exec("DELETE FROM saupsetup WHERE ss_saup = 1 AND ss_code IN ('060', '061')")
        If token <> "" Then clsSaupSetup.Update(1, "060", token) : clsSaupSetup.Update(1, "061", key)
        Program.LoadSettings()
    End Sub
End Module
