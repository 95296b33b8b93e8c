Imports MySql.Data.MySqlClient
Imports cspVarSetup

' The company's common library: database access, messages and the patient, visit and business
' settings lookups that the register calls.
Namespace Global.cspModCommon

    Public Module modCommon
        ''' <summary>
        ''' This is the one shared connection, and Main opens it before any helper runs; functions
        ''' that take no connection argument use it.
        ''' </summary>
        Public myCon As MySqlConnection
        ''' <summary>
        ''' LoadSettings fills this record, and its DBDir is the database name most lookups here
        ''' pass as db.
        ''' </summary>
        Public WSREC As New clsVarSetup.SuRec
        ' Index 0 is unused; businesses 1 to 4.
        Public WKSREC() As clsVarSetup.SaupRec = {New clsVarSetup.SaupRec, New clsVarSetup.SaupRec, New clsVarSetup.SaupRec, New clsVarSetup.SaupRec, New clsVarSetup.SaupRec}
        ' Key of the AES functions that keep the patient's identity numbers.
        Public EncKey As String = ""

        ''' <summary>
        ''' The database is switched only when db is non-empty and differs, so a call with "" runs
        ''' against whatever database the connection last used.
        ''' </summary>
        Private Function NewCommand(con As MySqlConnection, sql As String, db As String, prms() As MySqlParameter) As MySqlCommand
            If db <> "" AndAlso con.Database <> db Then con.ChangeDatabase(db)
            Dim cmd As New MySqlCommand(sql, con)
            cmd.Parameters.AddRange(prms)
            Return cmd
        End Function

        Public Function My_SELECT(con As MySqlConnection, sql As String, db As String, ParamArray prms() As MySqlParameter) As DataTable
            Dim dt As New DataTable
            ' The adapter loads every returned row into the table, and an empty result gives a
            ' table with no rows.
            Using da As New MySqlDataAdapter(NewCommand(con, sql, db, prms))
                da.Fill(dt)
            End Using
            Return dt
        End Function

        Public Function My_EXECUTE(con As MySqlConnection, sql As String, db As String, ParamArray prms() As MySqlParameter) As Integer
            Return NewCommand(con, sql, db, prms).ExecuteNonQuery()
        End Function

        Public Function MyReader(con As MySqlConnection, sql As String, db As String) As MySqlDataReader
            ' The reader stays open on the connection, so the caller closes it before running
            ' another command on the same connection.
            Return NewCommand(con, sql, db, {}).ExecuteReader()
        End Function

        Public Function Msg(text As String, Optional style As MsgBoxStyle = MsgBoxStyle.OkOnly) As MsgBoxResult
            Return MsgBox(text, style)
        End Function

        Public Function Msg(text As String, buttons As MessageBoxButtons, icon As Integer, caption As String) As DialogResult
            ' Icon 1 shows the information icon, and any other number shows none.
            Return MessageBox.Show(text, caption, buttons, If(icon = 1, MessageBoxIcon.Information, MessageBoxIcon.None))
        End Function

        Public Function TableExists(db As String, table As String) As Boolean
            ' Database "" leaves the current database alone, since the query names the schema
            ' itself. Any matching row means the table exists.
            Return My_SELECT(myCon, "SELECT 1 FROM information_schema.tables WHERE table_schema = @db AND table_name = @tb", "",
                             New MySqlParameter("@db", db), New MySqlParameter("@tb", table)).Rows.Count > 0
        End Function

        Public Function TableExist(con As MySqlConnection, server As String, db As String, table As String, showMsg As Boolean) As Boolean
            ' The answer comes from TableExists, which queries myCon for the given database and
            ' table.
            Return TableExists(db, table)
        End Function

        Public Sub TableCreate(con As MySqlConnection, server As String, db As String, table As String)
            ' Only the name infectnotice is handled, and any other name runs nothing.
            Select Case table
                Case "infectnotice"
                    ' IF NOT EXISTS makes a repeat call leave an existing table and its rows
                    ' untouched.
                    My_EXECUTE(con, "CREATE TABLE IF NOT EXISTS infectnotice (in_id VARCHAR(20) NOT NULL PRIMARY KEY, in_readyn CHAR(1) NOT NULL DEFAULT 'N',
                        in_title VARCHAR(200) NOT NULL DEFAULT '', in_msg TEXT, in_gubun VARCHAR(10) NOT NULL DEFAULT '', in_regymd VARCHAR(10) NOT NULL DEFAULT '',
                        in_regnm VARCHAR(50) NOT NULL DEFAULT '', in_etc1 VARCHAR(50) NOT NULL DEFAULT '', in_etc2 VARCHAR(50) NOT NULL DEFAULT '',
                        in_etc3 VARCHAR(50) NOT NULL DEFAULT '')", db)
            End Select
        End Sub

        Public Function FormActing(name As String) As Boolean
            For Each f As Form In Application.OpenForms
                If String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase) Then Return True
            Next
            Return False
        End Function

        ' Asks for a text and moves to the first row whose cell in the column holds it.
        Public Sub SprSearchShow(spr As FarPoint.Win.Spread.FpSpread, sheetIndex As Integer, column As Integer, Optional startRow As Integer = 0)
            Dim sh = spr.Sheets(sheetIndex)
            ' InputBox gives "" both on cancel and on empty input, and the next line treats both
            ' alike.
            Dim word As String = InputBox($"'{sh.Columns(column).Label}' 에서 찾을 내용을 입력하세요", "검색")
            If word = "" Then Exit Sub
            ' The search starts at startRow and stops at the first match. CompareMethod.Text finds
            ' the text anywhere in the cell, ignoring case.
            For r As Integer = startRow To sh.RowCount - 1
                If InStr(sh.Cells(r, column).Value & "", word, CompareMethod.Text) > 0 Then
                    sh.SetActiveCell(r, column)
                    Exit Sub
                End If
            Next
            Msg("찾는 내용이 없습니다.")
        End Sub

        Public Function Decryptsql(column As String, aliasName As String) As String
            ' The caller must bind @encKey. For example ("wj_jumin", "wj_jumin") gives
            ' CAST(AES_DECRYPT(wj_jumin, @encKey) AS CHAR) AS wj_jumin, and WjData.GetModel binds
            ' EncKey to it.
            Return $"CAST(AES_DECRYPT({column}, @encKey) AS CHAR) AS {aliasName}"
        End Function

        Public Function AgeCalculate(today As String, birthday As String) As String
            ' Years come from the first four characters, and Val turns a malformed year into 0.
            ' Example: today 20240315 and birthday 19900420 give 2024 - 1990 = 34.
            Dim age As Integer = Val(Left(today, 4)) - Val(Left(birthday, 4))
            ' Zero-padded MMdd parts order correctly as text. In the example "0315" comes before
            ' "0420", so the birthday is still ahead and the result is "33세".
            If Mid(today, 5, 4) < Mid(birthday, 5, 4) Then age -= 1
            Return $"{age}세"
        End Function

        Public Function RemoveNonNumericChar(text As String) As String
            ' Nothing counts as "", and only digits survive; for example "010-1234 5678" gives
            ' "01012345678".
            Return New String((If(text, "")).Where(Function(c) Char.IsDigit(c)).ToArray())
        End Function

        ' The doctor's department on that day; an unknown doctor gives "" and a message.
        Public Function jinchalMyungSeek(doctor As String, ymd As String, ByRef message As String) As String
            ' The query takes the newest doctor row that started on or before ymd and has no stop
            ' date or stops on or after it. yyyyMMdd strings compare correctly as text.
            Dim dt = My_SELECT(myCon, "SELECT doctor_kwa FROM doctor WHERE doctor_code = @code AND doctor_ymd <= @ymd
                AND (doctor_jungji = '' OR doctor_jungji >= @ymd) ORDER BY doctor_ymd DESC LIMIT 1", WSREC.DBDir,
                New MySqlParameter("@code", doctor), New MySqlParameter("@ymd", ymd))
            ' message is written only here, so on success it keeps whatever the caller passed in.
            If dt.Rows.Count = 0 Then
                message = "진료의사를 찾을 수 없습니다."
                Return ""
            End If
            Return dt.Rows(0)("doctor_kwa") & ""
        End Function

        Public Function wjJuminSeek(chart As String, Optional dummy As String = "") As String
            ' The alias keeps the wj_ prefix, so GetModel strips it and fills jumin; a missing
            ' patient gives "".
            Return WjData.GetModel(chart, Decryptsql("wj_jumin", "wj_jumin")).jumin
        End Function

        Public Function GetJinryoGubun(outpatient As Boolean, code As String) As String
            Dim name As String = ""
            Select Case Trim(code)
                Case "1" : name = "건강보험"
                Case "2" : name = "의료급여1종"
                Case "3" : name = "의료급여2종"
                Case "4" : name = "산재"
                Case "5" : name = "자동차보험"
                Case "6" : name = "일반"
            End Select
            ' The inpatient suffix is added only when outpatient is False and the code is known,
            ' so a code outside 1 to 6 stays "" either way.
            Return If(outpatient Or name = "", name, name & "(입원)")
        End Function
    End Module

    Public Class WjModel
        Public chart As String = ""
        Public suname As String = ""
        Public tel As String = ""
        Public hptel As String = ""
        Public post As String = ""
        Public juso As String = ""
        Public email As String = ""
        Public wekuk As String = ""
        Public sex As String = ""
        Public birthday As String = ""
        Public etc22 As String = ""
        Public enctype As String = ""
        Public jumin As String = ""
    End Class

    Public Class WjData
        ' Reads the patient's columns (wj_xxx fills the field xxx); a missing patient gives empty fields.
        Public Shared Function GetModel(chart As String, columns As String) As WjModel
            Dim m As New WjModel
            ' columns goes into the SQL text as given, and @encKey is always bound so that a
            ' Decryptsql column can use it.
            Dim dt = My_SELECT(myCon, $"SELECT {columns} FROM wj WHERE wj_chart = @chart", WSREC.DBDir,
                               New MySqlParameter("@chart", chart), New MySqlParameter("@encKey", EncKey))
            If dt.Rows.Count = 0 Then Return m
            For Each col As DataColumn In dt.Columns
                ' Mid from position 4 drops the first three characters, so wj_suname fills suname.
                ' Only row 0 is read, and a column with no same-named public field is skipped.
                Dim fld = GetType(WjModel).GetField(Mid(col.ColumnName, 4))
                If fld IsNot Nothing Then fld.SetValue(m, Trim(dt.Rows(0)(col) & ""))
            Next
            Return m
        End Function
    End Class

    Public Class jrRecord
        Public Etc1 As String = ""
    End Class

    Public Class JrData
        Public Shared Function GetModel(db As String, table As String, columns As String, where As String) As jrRecord
            Dim r As New jrRecord
            ' where follows WHERE 1 = 1, so it must be empty or start with AND. LIMIT 1 keeps at
            ' most one row.
            Dim dt = My_SELECT(myCon, $"SELECT {columns} FROM {table} WHERE 1 = 1 {where} LIMIT 1", db)
            ' Only jr_etc1 is copied, so Etc1 stays "" when columns does not select it or no row
            ' matches.
            If dt.Rows.Count > 0 AndAlso dt.Columns.Contains("jr_etc1") Then r.Etc1 = Trim(dt.Rows(0)("jr_etc1") & "")
            Return r
        End Function
    End Class

    Public Class CsString
        Public Shared Function GetHyphenatedPhoneNumber(phone As String) As String
            Dim n As String = RemoveNonNumericChar(phone)
            ' A number starting with 02 gets a two-digit head, and any other number a three-digit
            ' one.
            Dim head As Integer = If(n.StartsWith("02"), 2, 3)
            ' A number with fewer than head + 7 digits comes back as bare digits, e.g. "02123".
            If n.Length < head + 7 Then Return n
            ' The middle is what lies between the head and the last four digits: "0212345678"
            ' gives "02-1234-5678" and "01012345678" gives "010-1234-5678".
            Return $"{Left(n, head)}-{Mid(n, head + 1, n.Length - head - 4)}-{Right(n, 4)}"
        End Function
    End Class

    Public Class clsSaupSetup
        ' Stores a business setting; codes 060 and 061 are read back as kSetup31 and kSetup32 at start.
        Public Shared Sub Update(saup As Integer, code As String, value As String)
            ' A row that collides on a unique key has its value replaced. WKSREC is not touched,
            ' so the new value reaches it only when LoadSettings runs again.
            My_EXECUTE(myCon, "INSERT INTO saupsetup (ss_saup, ss_code, ss_value) VALUES (@saup, @code, @value)
                ON DUPLICATE KEY UPDATE ss_value = @value", WSREC.DBDir,
                New MySqlParameter("@saup", saup), New MySqlParameter("@code", code), New MySqlParameter("@value", value))
        End Sub
    End Class

End Namespace
