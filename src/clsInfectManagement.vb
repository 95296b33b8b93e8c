' Handles reporting of infectious-disease cases: it opens the case-list dialog, re-checks logged
' reporting errors against visit records, shows details for one case, and opens the token
' application form. Before opening the list, infectionManagement checks site settings;
' UpdateErrorToDc uses JsExists to sort each logged error. The yyyyMMdd strings compare correctly
' as text because they are fixed-width digits.
Imports cspModCommon.modCommon
Imports cspVarSetup.clsVarSetup

Public Class clsInfectManagement
    ''' <summary>
    ''' Returns True when a matching visit row exists. Weibgu "2" skips the query and counts as
    ''' found.
    ''' </summary>
    Private Function JsExists(saup As String, chart As String, weibgu As String, ymd As String, infectGubun As String, infectCode As String) As Boolean
        If weibgu = "2" Then Return True
        Try
            Dim jsDB As String

            ' The database name is a directory prefix plus saup. The prefix is MisDir when the
            ' setup record at index Val(saup) has kSetup11 = "Y", and JinryoDir otherwise.
            jsDB = If(WKSREC(Val(saup)).kSetup11 = "Y", WSREC.MisDir, WSREC.JinryoDir) & saup

            Dim jsTable As String
            ' Visit rows are split into one table per month, named "js" plus the first six
            ' characters (year and month) of ymd.
            jsTable = String.Format("js{0}", Microsoft.VisualBasic.Left(ymd, 6))
            Dim ssQuery As String
            ssQuery = String.Format(vbCrLf + "SELECT 1 FROM {0}" + vbCrLf +
                   "WHERE js_saup = '{1}'" + vbCrLf +
                   "AND js_weibgu = '1'" + vbCrLf +
                   "AND js_chart = '{2}'" + vbCrLf +
                   "AND js_ymd = '{3}'" + vbCrLf +
                   "AND js_etc8 = '{4}'" + vbCrLf +
                   "AND js_etc9 = '{5}'", jsTable,
                   MySql.Data.MySqlClient.MySqlHelper.EscapeString(saup),
                   MySql.Data.MySqlClient.MySqlHelper.EscapeString(chart),
                   MySql.Data.MySqlClient.MySqlHelper.EscapeString(ymd),
                   MySql.Data.MySqlClient.MySqlHelper.EscapeString(infectGubun),
                   MySql.Data.MySqlClient.MySqlHelper.EscapeString(infectCode))
            ' The query only needs to learn whether a row exists, so a single Read decides the
            ' result.
            Using jsRd As MySql.Data.MySqlClient.MySqlDataReader = MyReader(myCon, ssQuery, jsDB)
                JsExists = jsRd.Read()
            End Using

        Catch
            ' Any failure counts as found, so the caller marks the error as checked instead of
            ' passing it on.
            Return True
        End Try
    End Function
    Public Function infectionManagement(tCon As MySql.Data.MySqlClient.MySqlConnection, tWSREC As SuRec, tUsrR As userRecord, tappPath As String) As Boolean
        '감염병관리대장

        Dim dt As System.DateTime = System.DateTime.Now
        Dim strdate As String = dt.ToString("yyyyMMdd")
        Dim flag = False

        ' Before the cutoff date, certificate settings are required and their absence stops here.
        ' From the cutoff on, a token in any setup record from index 1 is enough.
        If strdate < "20231230" Then
            If Trim(Mid(WSREC.YoungsuPrtProg, 5)) = "" Then
                Msg("환경설정(서버 207)의 감염병 자동신고 설정의 인증서정보를 확인하세요.!!", MessageBoxButtons.OK, 1, "")
                Return False
            End If
        Else
            For i As Integer = 1 To WKSREC.Count - 1
                If Trim(WKSREC(i).kSetup31) <> "" Then
                    flag = True
                    Exit For
                End If
            Next
            If flag = False Then
                Msg("감염병자동신고 시스템을 호출하기 위한 토큰을 발급해주세요!!", MessageBoxButtons.OK, 1, "")
            End If
        End If


        Dim infectListForm As New frmInfectList

        ' The dialog is shown only when firstSetting succeeds, but the form is disposed either
        ' way.
        If infectListForm.firstSetting = True Then
            infectListForm.tUsrR = tUsrR
            infectListForm.ShowDialog()
        End If
        infectListForm.Dispose()
        infectListForm = Nothing

        Return True
    End Function
    Public Sub UpdateErrorToDc()
        Dim strdate As String = System.DateTime.Now.ToString("yyyyMMdd")
        ' This re-check runs only up to a fixed cutoff date.
        If strdate <= "20220819" Then
            Dim errorList = InfectListRepository.GetErrors()
            For Each errorEach In errorList
                ' Errors whose visit still exists are marked checked. All other errors go to
                ' UpdateErrorToDc.
                If JsExists(errorEach.Saup, errorEach.Chart, errorEach.Weibgu, errorEach.Ymd, errorEach.infectGubun, errorEach.infectCode) Then
                    InfectListRepository.UpdateErrorChecked(errorEach.Auto)
                Else
                    InfectListRepository.UpdateErrorToDc(errorEach.Auto)
                End If
            Next
        End If
    End Sub
    Public Sub ShowInfectInfo(ymd As String, infectGubun As String, infectCode As String)
        If infectCode = "" Then Return

        ' Any open instance is closed first, so one details form is shown at a time.
        Dim frmInfect As frmInfectManagement = Windows.Forms.Application.OpenForms("frmInfectManagement")

        If frmInfect Is Nothing = False Then
            frmInfect.Close()
            frmInfect.Dispose()
        End If

        frmInfect = New frmInfectManagement
        frmInfect.infectType = "00"
        ' If loading fails, the new form is never shown.
        If frmInfect.firstSettingOnInfo(infectGubun, infectCode, ymd) <> True Then Return
        frmInfect.Show()


    End Sub

    Public Sub TokenApplyLoad(ByVal tUsrR As userRecord)
        ' Only users whose Part is "9" may apply.
        If tUsrR.Part <> "9" Then
            Msg("관리자만 신청할 수 있습니다.", MessageBoxButtons.OK, 1, "")
            Return
        End If
        Dim tokenApply = New frmTokenApply()
        Dim openTokenApply = Windows.Forms.Application.OpenForms("frmTokenApply")
        ' The form opens only when no instance is already open.
        If openTokenApply Is Nothing Then
            tokenApply.mUsrR = tUsrR
            tokenApply.Show()
            tokenApply = Nothing
        End If
    End Sub

End Class
