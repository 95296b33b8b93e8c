' Sends infectious-disease requests to a remote HTTP API through a late-bound WinHTTP COM object,
' always as a form-encoded POST: it registers the institution for a token, fetches notices, and
' files occurrence and pathogen reports. Each public method builds its body by appending
' "&key=value" pairs, appends the request to a daily log file, posts it synchronously, logs the
' response and then reads the reply in its own way. Registration replies are searched as text,
' notices are read as a JSON array and stored in a local table, and the two reports read a JSON
' object with success and result fields. The report calls send the token and password stored in
' WKSREC(Saup).kSetup31 and kSetup32, so those must hold the values the registration success
' message asks the user to enter. A rejected report shows the server messages in frmErrorMsg and
' hands the user's choice back through the ByRef ReInput.
Imports cspModCommon.modCommon
Imports garmeTro.modInfectManagement
Imports System.IO
Imports Newtonsoft.Json.Linq
Imports System.Text

''' <summary>
''' Holds no fields. Each call creates its own request object and log path, so calls share state
''' only through the log file, the infectnotice table and the WKSREC/WSREC settings.
''' </summary>
Public Class clsAutoInfectListReport


    '업체등록 및 토큰/토큰암호키 발행
    Public Function ApplyToken(ApplyURL As String, ID As String, YoyangNum As String, Applicant As String _
                               , Hospital As String, Phone As String, Fax As String, Email As String) As Boolean


        ' Free-text values are URL-encoded as UTF-8 so that Korean text and reserved characters
        ' such as & or = survive form encoding. YoyangNum is sent without encoding, so it must
        ' already be form-safe.
        Dim ID_UTF8 As String = UrlEncode(ID, System.Text.Encoding.UTF8)
        Dim Applicant_UTF8 As String = UrlEncode(Applicant, System.Text.Encoding.UTF8)
        Dim Hospital_UTF8 As String = UrlEncode(Hospital, System.Text.Encoding.UTF8)
        Dim Phone_UTF8 As String = UrlEncode(Phone, System.Text.Encoding.UTF8)
        Dim Fax_UTF8 As String = UrlEncode(Fax, System.Text.Encoding.UTF8)
        Dim Email_UTF8 As String = UrlEncode(Email, System.Text.Encoding.UTF8)

        '요청변수 설정
        Dim parameters As String = ""
        ' Every pair starts with "&", so the body begins with "&aplyInstCd=..." instead of a bare
        ' key; all the other methods build their bodies the same way.
        parameters += String.Format("&aplyInstCd={0}", YoyangNum)
        parameters += String.Format("&aplyInstNm={0}", Hospital_UTF8)
        parameters += String.Format("&aplcntNm={0}", Applicant_UTF8)
        parameters += String.Format("&emlAddr={0}", Email_UTF8)
        parameters += String.Format("&aplcntTelno={0}", Phone_UTF8)
        parameters += String.Format("&aplcntFxno={0}", Fax_UTF8)
        parameters += String.Format("&loginId={0}", ID_UTF8)


        '로그 파일 경로 및 파일명 설정
        Dim currentDate As String = DateTime.Now.ToString("yyyyMMdd")
        ' The file name carries the current yyyyMMdd date, so each day gets its own log.
        ' StreamWriter with append True creates the file if it is missing, but the folder must
        ' exist or this throws before any request is sent.
        Dim logFilePath As String = String.Format("C:\talneTro\bin\InfectLogFile_{0}.txt", currentDate)

        '요청 데이터 로그 기록
        Using writer As New StreamWriter(logFilePath, True)
            ' The logged line joins the URL and the body, which is not the exact wire format; the
            ' body itself travels separately in send.
            writer.WriteLine(String.Format("[{0}] - Request : {1}", DateTime.Now, ApplyURL + parameters))
        End Using

        '요청 및 응답 데이터 처리
        Dim response As Object = CreateObject("Winhttp.WinHttpRequest.5.1")  '사용하는 프로젝트에 따라 버전 변경
        With response
            ' open is called without an async argument, so send blocks until a reply arrives. A
            ' connection failure raises a COM exception here, the user sees the message, and the
            ' method returns False without logging a response.
            Try
                '요청 초기화
                .open("POST", ApplyURL)
                '요청 Header 초기화
                .setRequestHeader("Content-Type", "application/x-www-form-urlencoded")
                .send(parameters)
            Catch ex As Exception
                Msg("요청한 서버가 오픈되지 않았습니다. 담당자에게 문의해주세요", MessageBoxButtons.OK, 1, "")
                Return False
            End Try
        End With

        ' Only 200 and 201 count as a reply to read. Any other status, for example 404 or 500,
        ' goes to the Else branch, where the reason phrase is shown and logged.
        If response.status = 200 Or response.status = 201 Then
            Dim ResponseText As String = response.responseText
            '응답 데이터 로그 기록
            Using writer As New StreamWriter(logFilePath, True)
                writer.WriteLine(String.Format("[{0}] - Response : {1}", DateTime.Now, ResponseText))
            End Using

            ' The reply is treated as plain text split on "<br>" markers, and only the first
            ' non-empty piece is used. For example, "ERR A<br>detail" yields FinalMsg(0) = "ERR
            ' A".
            Dim FinalMsg() As String = ResponseText.Split(New String() {"<br>"}, StringSplitOptions.RemoveEmptyEntries)
            ' Success depends only on the case-sensitive substring "SUCCESS" appearing anywhere in
            ' the reply, not on any structured field.
            If ResponseText.Contains("SUCCESS") Then
                Msg("신청이 완료되었습니다." & vbNewLine & vbNewLine & "이메일로 토큰과 토큰암호 Key가 오면 관리자설정에 입력하여 저장해주세요!!", MessageBoxButtons.OK, 1, "")
                Return True
            Else
                Dim NoticeList As New List(Of String)
                NoticeList.Add(FinalMsg(0))

                ' ShowDialog is modal, so False is returned only after the user closes the error
                ' form.
                With New frmErrorMsg
                    .NoticeList = NoticeList
                    .ApplyToken = True
                    .ShowDialog()
                End With
                Return False
            End If
        Else
            ' statustext is the HTTP reason phrase that goes with the failed status. It is shown
            ' to the user first and then written to the log.
            Msg("신청을 실패하였습니다." & vbNewLine & vbNewLine & String.Format("API 호출 실패 : {0}", response.statustext), MessageBoxButtons.OK, 1, "")
            '응답 데이터 로그 기록
            Using writer As New StreamWriter(logFilePath, True)
                writer.WriteLine(String.Format("[{0}] - API 호출 실패 : {1}", DateTime.Now, response.statustext))
            End Using
            Return False
        End If
    End Function

    '업데이트/공지사항 확인
    Public Function NoticeCheck(Saup As String) As Boolean
        ' Posts only the stored token, expects a JSON array of notices, turns each notice into a
        ' six-string row and passes the rows to NoticeUpdate. Returns True on 200/201 even when
        ' the array is empty; a parse error is not caught here and propagates to the caller.
        Dim ResponseText As String = ""
        Dim ApplyURL As String = "https://tids.goability.co.kr:5444/api/isa/autoMng/autoMntgNtcMttrInfo"
        ' The token comes from the per-Saup settings and is placed into the body without URL
        ' encoding, so it must contain only form-safe characters.
        Dim tokenKey As String = WKSREC(Saup).kSetup31

        '요청변수 설정
        Dim responseN As Object = CreateObject("Winhttp.WinHttpRequest.5.1") '사용하는 프로젝트에 따라 버전 변경
        ' Unlike the report methods, this call sends no certPswdVl password, only the token.
        Dim parameters As String = String.Format("&certKeyVl={0}&rspnsMsgTypeCd=1", tokenKey)

        '로그 파일 경로 및 파일명 설정
        Dim currentDate As String = DateTime.Now.ToString("yyyyMMdd")
        Dim logFilePath As String = String.Format("C:\talneTro\bin\InfectLogFile_{0}.txt", currentDate)

        '요청 데이터 로그 기록
        Using writer As New StreamWriter(logFilePath, True)
            ' Masks the token in the log by replacing the literal substring "&certKeyVl=" plus the
            ' token; the body actually sent keeps the real value.
            writer.WriteLine(String.Format("[{0}] - Request : {1}", DateTime.Now, ApplyURL + Replace(parameters, "&certKeyVl=" & tokenKey, "&certKeyVl=****")))
        End Using

        '요청 및 응답 데이터 처리
        With responseN
            Try
                '요청 초기화
                .open("POST", ApplyURL)
                '요청 Header 초기화
                .setRequestHeader("Content-Type", "application/x-www-form-urlencoded")
                .send(parameters)
            Catch ex As Exception
                Msg("요청한 서버가 오픈되지 않았습니다. 담당자에게 문의해주세요", MessageBoxButtons.OK, 1, "")
                Return False
            End Try
        End With

        If responseN.status = 200 Or responseN.status = 201 Then
            ResponseText = responseN.responseText

            '응답 데이터 로그 기록
            Using writer As New StreamWriter(logFilePath, True)
                writer.WriteLine(String.Format("[{0}] - Response : {1}", DateTime.Now, ResponseText))
            End Using

            ''해당 변수에 응답객체의 Json형태의 문자열을 넘겨 변환한 JArray 객체를 만듦
            Dim jsonArray As JArray = JArray.Parse(ResponseText)
            '변환된 JArray를 열거해서 필요한 원하는 데이터만 뽑아냄(ncmMttrSNs에서 데이터를 뽑아 실제 사용될 파일명 리스트 업무로직 작성가능)


            Dim NoticeList As New List(Of String())
            ' Each element is cast to JObject by the For Each. An element that is not an object,
            ' such as a bare string, raises an InvalidCastException.
            For Each jObj As JObject In jsonArray
                Dim ntcMttrSn As JToken = jObj.SelectToken("ntcMttrSn")
                Dim ntcMttrTtlNm As JToken = jObj.SelectToken("ntcMttrTtlNm")
                ' Assigning the JToken to a String converts its value, and a missing field gives
                ' Nothing, which ?. keeps as Nothing. In VB "\r\n" is four literal characters
                ' (backslash, r, backslash, n), so this turns that escaped text into real line
                ' breaks.
                Dim ntcMttrCnS As String = jObj.SelectToken("ntcMttrCn")
                ntcMttrCnS = ntcMttrCnS?.Replace("\r\n", Environment.NewLine)
                Dim ntcMttrTypeCd As JToken = jObj.SelectToken("ntcMttrTypeCd")
                Dim regDt As JToken = jObj.SelectToken("regDt")
                Dim regNm As JToken = jObj.SelectToken("regNm")
                ' Keeps the first ten characters of the registration timestamp, so a value shaped
                ' "yyyy-MM-ddTHH:mm:ss" is stored as "yyyy-MM-dd".
                Dim ReplaceDT As String = Left(regDt, 10)
                ' The position in this array fixes the column mapping in NoticeUpdate: 0 id, 1
                ' title, 2 content, 3 type code, 4 date, 5 registrant. The JToken values are
                ' converted to strings as the String() row is built.
                NoticeList.Add({ntcMttrSn, ntcMttrTtlNm, ntcMttrCnS, ntcMttrTypeCd, ReplaceDT, regNm})
            Next
            ' All rows are passed on, and NoticeUpdate decides which of them are new.
            NoticeUpdate(NoticeList)
            Return True
        Else
            '응답 데이터 로그 기록
            Using writer As New StreamWriter(logFilePath, True)
                writer.WriteLine(String.Format("[{0}] - API 호출 실패 : {1}", DateTime.Now, responseN.statustext))
            End Using
            Return False
        End If
    End Function


    '업데이트/공지사항 내용 INFECTNOTICE 업데이트
    Private Sub NoticeUpdate(NoticeList As List(Of String()))
        ' Creates the table on first use, so the first notice check against a fresh database still
        ' has somewhere to store rows.
        If Not TableExist(myCon, "", WSREC.DBDir, "infectnotice", False) Then
            TableCreate(myCon, "", WSREC.DBDir, "infectnotice")
        End If

        ' For each row, the id is looked up first and the row is written only when the id is
        ' absent. A notice already stored therefore keeps its in_readyn value, and fetching it
        ' again does not reset it to 'N'.
        For i As Integer = 0 To NoticeList.Count - 1

            Dim SQL1 As String = String.Format(" SELECT 1 FROM infectnotice WHERE in_id = '{0}'", EscapeSql(NoticeList(i)(0)))
            Dim Ds1 As DataTable = My_SELECT(myCon, SQL1, WSREC.DBDir)

            If Ds1.Rows.Count = 0 Then
                ' REPLACE INTO is reached only when no row has this id, so here it acts as a plain
                ' insert. New notices start unread ('N') with empty etc columns. If the same id
                ' appears twice in one list, the second copy finds the first and is skipped.
                Dim SQL2 As String = String.Format(" REPLACE INTO infectnotice (in_id, in_readyn, in_title, in_msg, in_gubun, in_regymd, in_regnm, in_etc1, in_etc2, in_etc3)
              VALUES ('{0}', 'N', '{1}', '{2}', '{3}', '{4}', '{5}', 
              '', '', '') ", EscapeSql(NoticeList(i)(0)), EscapeSql(NoticeList(i)(1)), EscapeSql(NoticeList(i)(2)), EscapeSql(NoticeList(i)(3)), EscapeSql(NoticeList(i)(4)), EscapeSql(NoticeList(i)(5)))
                My_EXECUTE(myCon, SQL2, WSREC.DBDir)
            End If
        Next
    End Sub

    'SQL 문자열 값 이스케이프
    Private Function EscapeSql(value As String) As String
        ' Nothing becomes "", so missing JSON fields are stored as empty text.
        ' MySqlHelper.EscapeString escapes quotes and backslashes so the value fits inside the
        ' single-quoted SQL literals.
        If value Is Nothing Then Return ""
        Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(value)
    End Function

    '신규발생 신고
    Public Function OccurrenceReport(Saup As String, OCC As InfectModel.Occurrence, ByRef ReInput As Boolean) As Boolean
        ' Picks the host by comparing today's yyyyMMdd string with a fixed cutoff. Fixed-width
        ' digit strings sort in the same order as the dates they encode, so string "<" works. Days
        ' before the cutoff use the first URL, and the cutoff day and later use the second.
        Dim ApplyURL As String
        If DateTime.Now.ToString("yyyyMMdd") < "20231202" Then
            ApplyURL = "https://tids.goability.co.kr:5444/api/isa/autoInftnsds/autoInftnsdsRegist"
        Else

            ApplyURL = "https://sfh.kdca.go.kr/api/isa/autoInftnsds/autoInftnsdsRegist"
        End If

        ' Name and phone are always encoded. The identity number, passport number and address are
        ' encoded only when non-empty and are otherwise left as "", so their keys are still always
        ' present in the body.
        Dim ptntNm_UTF8 As String = UrlEncode(OCC.ptntNm, System.Text.Encoding.UTF8)
        Dim ptntTelno_UTF8 As String = UrlEncode(OCC.ptntTelno, System.Text.Encoding.UTF8)
        Dim ptntRrno As String = ""
        Dim ptntPno As String = ""
        Dim ptntRnAddr_UTF8 As String = ""
        If Not String.IsNullOrEmpty(OCC.ptntRrno) Then ptntRrno = UrlEncode(OCC.ptntRrno, System.Text.Encoding.UTF8)
        If Not String.IsNullOrEmpty(OCC.ptntPno) Then ptntPno = UrlEncode(OCC.ptntPno, System.Text.Encoding.UTF8)
        If Not String.IsNullOrEmpty(OCC.ptntRnAddr) Then ptntRnAddr_UTF8 = UrlEncode(OCC.ptntRnAddr, System.Text.Encoding.UTF8)

        Dim YoungsuPrtProg As String
        ' WSREC.YoungsuPrtProg is read as a comma list, and its second item is inverted to give
        ' crltnYn: "0" gives "1", and any other value gives "0". With fewer than two items the
        ' result is "1". For example, "a,0" gives "1", "a,1" gives "0" and "a" gives "1".
        Dim Num() As String = Split(WSREC.YoungsuPrtProg, ",")
        If Num.Count > 1 Then
            YoungsuPrtProg = Num(1)
            If YoungsuPrtProg = "0" Then YoungsuPrtProg = "1" Else YoungsuPrtProg = "0"
        Else
            YoungsuPrtProg = "1"
        End If


        '요청변수 설정
        Dim parameters As String = ""
        ' Token and password go into the body unencoded, so any "&" or "=" inside them would split
        ' the form fields.
        parameters += String.Format("&certKeyVl={0}", WKSREC(Saup).kSetup31)                                                            '업체등록및토큰신청에서 받은 토큰
        parameters += String.Format("&certPswdVl={0}", WKSREC(Saup).kSetup32)                                                           '이메일로 전달받은 토큰암호
        parameters += String.Format("&crltnYn={0}", YoungsuPrtProg)                                                                     '연계여부
        parameters += "&rspnsMsgTypeCd=1"                                                                                               '응답메시지형식코드(1=xml,2=json)
        parameters += "&hsptlDevBizPicNm=melnono"                                                                                     '의료기관개발사업자명
        parameters += "&hsptlDevKndNm=New클릭"                                                                                          '의료기관개발명
        parameters += String.Format("&ptntNm={0}", ptntNm_UTF8)                                                                         '환자성명
        ' Code fields such as flags, gender and dates are copied from the model as they are, with
        ' no encoding, so they must already hold form-safe values.
        parameters += String.Format("&idntUnknwnYn={0}", OCC.idntUnknwnYn)                                                              '신원미상여부(1=미상,2=확인)
        parameters += String.Format("&ptntTelno={0}", ptntTelno_UTF8)                                                                   '환자전화번호
        parameters += String.Format("&ptntFrgnrYn={0}", OCC.ptntFrgnrYn)                                                                '환자외국인여부
        parameters += String.Format("&ptntNtnCd={0}", OCC.ptntNtnCd)                                                                    '환자국적코드
        parameters += String.Format("&ptntRrnoYn={0}", OCC.ptntRrnoYn)                                                                  '환자주민번호입력구분(PtntRrno입력시 입력구분 0이면 주민번호입력, PtntPno입력시 입력구분 1이면 여권번호입력)
        parameters += String.Format("&ptntRrno={0}", ptntRrno)
        parameters += String.Format("&ptntPno={0}", ptntPno)
        parameters += String.Format("&ptntGndrCd={0}", OCC.ptntGndrCd)                                                                  '환자성별코드
        parameters += String.Format("&ptntAgeVl={0}", OCC.ptntAgeVl)                                                                    '환자나이
        parameters += String.Format("&ptntRnZip={0}", OCC.ptntRnZip)                                                                    '환자도로명우편번호
        parameters += String.Format("&ptntRnAddr={0}", ptntRnAddr_UTF8)                                                                 '환자도로명주소
        parameters += String.Format("&rsdncIndstnctYn={0}", OCC.rsdncIndstnctYn)                                                        '거주시설여부
        parameters += String.Format("&ptntDthCd={0}", OCC.ptntDthCd)                                                                    '환자사망코드(10=생존,20=사망)
        parameters += String.Format("&icdCd={0}", OCC.icdCd)                                                                            '한국표준질병코드(KCD)코드
        ' Free-text fields (symptom text, doctor name, cause of death) are encoded inline at the
        ' point of use.
        parameters += String.Format("&icdSmptmSignCn={0}", UrlEncode(OCC.icdSmptmSignCn, Encoding.UTF8))                                'ICD증상발현여부
        parameters += String.Format("&ptntClsfCd={0}", OCC.ptntClsfCd)                                                                  '환자분류코드
        parameters += String.Format("&dgnsYmd={0}", OCC.dgnsYmd)                                                                        '진단년월일
        parameters += String.Format("&dbtSmptmCd={0}", OCC.dbtSmptmCd)                                                                  '의심증상코드
        parameters += String.Format("&onstYmd={0}", OCC.onstYmd)                                                                        '발병년월일
        parameters += String.Format("&dgnsInspExctnCd={0}", OCC.dgnsInspExctnCd)                                                        '진단조사실시코드
        parameters += String.Format("&invrYn={0}", OCC.invrYn)                                                                          '역학조사여부(조사결과3그룹이상발생, 조사결과동일집단3명이상)
        parameters += String.Format("&dclrInstId={0}", OCC.dclrInstId)                                                                  '신고기관ID
        parameters += String.Format("&dclrInstDgnsDrNm={0}", UrlEncode(OCC.dclrInstDgnsDrNm, Encoding.UTF8))                            '신고기관진단의사명
        ' Cause of death and death date are added only when ptntDthCd is "20". For any other code
        ' the two keys are left out of the body, not sent empty.
        If OCC.ptntDthCd = "20" Then
            parameters += String.Format("&csdth1Cn={0}", UrlEncode(OCC.csdth1Cn, Encoding.UTF8))                                        '사인
            parameters += String.Format("&dthYmd={0}", OCC.dthYmd)                                                                      '사망년월일
        End If

        '로그 파일 경로 및 파일명 설정
        Dim currentDate As String = DateTime.Now.ToString("yyyyMMdd")
        Dim logFilePath As String = String.Format("C:\talneTro\bin\InfectLogFile_{0}.txt", currentDate)

        '요청 데이터 로그 기록
        Using writer As New StreamWriter(logFilePath, True)
            ' Token, password and the patient's name, phone, identity or passport number and
            ' address are replaced with **** only in the logged copy. The request body still
            ' carries the real values.
            writer.WriteLine(String.Format("[{0}] - Request : {1}", DateTime.Now, ApplyURL + RegularExpressions.Regex.Replace(parameters, "&(certKeyVl|certPswdVl|ptntNm|ptntTelno|ptntRrno|ptntPno|ptntRnAddr)=[^&]*", "&$1=****")))
        End Using

        '요청 및 응답 데이터 처리
        Dim response As Object = CreateObject("Winhttp.WinHttpRequest.5.1")
        ' Same guarded send as ApplyToken: a COM error means a message and False, with no response
        ' logged.
        With response
            Try
                '요청 초기화
                .open("POST", ApplyURL)
                '요청 Header 초기화
                .setRequestHeader("Content-Type", "application/x-www-form-urlencoded")
                .send(parameters)
            Catch ex As Exception
                Msg("요청한 서버가 오픈되지 않았습니다. 담당자에게 문의해주세요", MessageBoxButtons.OK, 1, "")
                Return False
            End Try
        End With

        ' Only a 200/201 reply is parsed; any other status is logged below without showing the
        ' user a message.
        If response.status = 200 Or response.status = 201 Then
            Dim ResponseText As String = response.responseText

            '응답 데이터 로그 기록
            Using writer As New StreamWriter(logFilePath, True)
                writer.WriteLine(String.Format("[{0}] - Response : {1}", DateTime.Now, ResponseText))
            End Using

            ''해당 변수에 응답객체의 Json형태의 문자열을 넘겨 변환한 JArray 객체를 만듦
            Dim jsonObject As JObject = JObject.Parse(ResponseText)
            '변환된 JArray를 열거해서 필요한 원하는 데이터만 뽑아냄
            Dim success As JToken = jsonObject.SelectToken("success")
            Dim result As JArray = jsonObject.SelectToken("result")
            ' CStr of a JSON boolean true gives "True", so only that value counts as success.
            ' False, a missing field or any other value leads to the message path.
            If CStr(success) = "True" Then
                Return True
            Else
                Dim NoticeList As New List(Of String)
                ' When success is not true, result must be an array of objects; each object's
                ' message is collected and a missing message adds Nothing.
                For Each jObj As JObject In result
                    Dim message As String = jObj.SelectToken("message")
                    NoticeList.Add(message)
                Next

                ' ReInput is set only here and in the Else branch. On success and on HTTP failure
                ' it keeps whatever value the caller passed in.
                If NoticeList.Count > 0 Then
                    With New frmErrorMsg
                        .NoticeList = NoticeList
                        .ShowDialog()
                        ReInput = .ReInput
                    End With
                Else

                    ' No messages means nothing to show, so the caller is told not to re-enter the
                    ' report.
                    ReInput = False
                End If

                ' Returns False whatever the user chose in the dialog, so the caller must check
                ' ReInput to decide whether to retry.
                Return False
            End If
        Else
            '응답 데이터 로그 기록
            Using writer As New StreamWriter(logFilePath, True)
                writer.WriteLine(String.Format("[{0}] - API 호출 실패 : {1}", DateTime.Now, response.statustext))
            End Using
            ' An HTTP failure is logged only, with no message box, which differs from ApplyToken.
            Return False
        End If
    End Function

    '병원체 신고
    Public Function PtgReport(Saup As String, ptg As InfectModel.Pathogen, ByRef ReInput As Boolean) As Boolean

        ' Same request, logging and response handling as OccurrenceReport, with pathogen fields in
        ' the body; of the patient's fields, the log masks the name.
        Dim YoungsuPrtProg As String
        ' Same crltnYn derivation as OccurrenceReport: the second comma item is inverted, and "1"
        ' is used when there is no second item.
        Dim Num() As String = Split(WSREC.YoungsuPrtProg, ",")
        If Num.Count > 1 Then
            YoungsuPrtProg = Num(1)
            If YoungsuPrtProg = "0" Then YoungsuPrtProg = "1" Else YoungsuPrtProg = "0"
        Else
            YoungsuPrtProg = "1"
        End If

        Dim ApplyURL As String
        ' Same cutoff comparison as OccurrenceReport, choosing between the two pathogen endpoints.
        If DateTime.Now.ToString("yyyyMMdd") < "20231202" Then
            ApplyURL = "https://tids.goability.co.kr:5444/api/isa/autoPthgn/autoPthgnDclrRegist"
        Else
            ApplyURL = "https://sfh.kdca.go.kr/api/isa/autoPthgn/autoPthgnDclrRegist"
        End If

        ' Only the name is encoded ahead of time; the other free-text fields are encoded inline
        ' below.
        Dim ptntNm_UTF8 As String = UrlEncode(ptg.ptntNm, System.Text.Encoding.UTF8)

        '요청변수 설정
        Dim parameters As String = ""
        parameters += String.Format("&certKeyVl={0}", WKSREC(Saup).kSetup31)          '업체등록및토큰신청에서 받은 토큰
        parameters += String.Format("&certPswdVl={0}", WKSREC(Saup).kSetup32)         '이메일로 전달받은 토큰암호
        parameters += String.Format("&crltnYn={0}", YoungsuPrtProg)                                                                     '연계여부
        parameters += "&rspnsMsgTypeCd=1"                                                                                               '응답메시지형식코드(1=xml,2=json)
        parameters += "&hsptlDevBizPicNm=melnono"                                                                                     '의료기관개발사업자명
        parameters += "&hsptlDevKndNm=New클릭"                                                                                          '의료기관개발명
        ' IDs, codes, code lists and dates are sent unencoded, so list values must already be
        ' form-safe.
        parameters += String.Format("&instfrfrId={0}", ptg.instfrfrId)                                                                  '기관ID
        parameters += String.Format("&instfrfrPicNm={0}", UrlEncode(ptg.instfrfrPicNm, Encoding.UTF8))                                  '기관진단담당의사명
        parameters += String.Format("&ptntNm={0}", ptntNm_UTF8)                                                                         '환자성명
        parameters += String.Format("&ptntBrthYmd={0}", ptg.ptntBrthYmd)                                                                '환자생년월일(yyyy-mm-dd)
        parameters += String.Format("&ptntGndrCd={0}", ptg.ptntGndrCd)                                                                  '환자성별코드
        parameters += String.Format("&ptntRgstno={0}", ptg.ptntRgstno)                                                                  '환자등록번호(의료기관등록번호)
        parameters += String.Format("&clncDeptNm={0}", UrlEncode(ptg.clncDeptNm, Encoding.UTF8))                                        '임상진료부서명
        parameters += String.Format("&spcmnCdListNm={0}", ptg.spcmnCdListNm)                                                            '검체코드목록명
        parameters += String.Format("&spcmnEtcNm={0}", UrlEncode(ptg.spcmnEtcNm, Encoding.UTF8))                                        '검체기타명
        parameters += String.Format("&exmntnCdListNm={0}", ptg.exmntnCdListNm)                                                          '검사코드목록명
        parameters += String.Format("&dtlExmntnCdListNm={0}", ptg.dtlExmntnCdListNm)                                                    '세부검사코드목록명
        parameters += String.Format("&exmntnEtcNm={0}", UrlEncode(ptg.exmntnEtcNm, Encoding.UTF8))                                      '검사기타명
        parameters += String.Format("&pthgnCd={0}", ptg.pthgnCd)                                                                        '병원체코드
        parameters += String.Format("&rqstYmd={0}", ptg.rqstYmd)                                                                        '의뢰년월일(yyyy-mm-dd)
        ' The body key is dgnsYmd, but its value comes from the model member dgnsTmd.
        parameters += String.Format("&dgnsYmd={0}", ptg.dgnsTmd)                                                                        '진단년월일(yyyy-mm-dd)
        parameters += String.Format("&rmrkCn={0}", UrlEncode(ptg.rmrkCn, Encoding.UTF8))                                                '비고내용
        parameters += String.Format("&inisCd={0}", ptg.inisCd)                                                                          '발생경로코드
        parameters += String.Format("&inisPicNm={0}", UrlEncode(ptg.inisPicNm, Encoding.UTF8))                                          '발생경로담당자명

        '로그 파일 경로 및 파일명 설정
        Dim currentDate As String = DateTime.Now.ToString("yyyyMMdd")
        Dim logFilePath As String = String.Format("C:\talneTro\bin\InfectLogFile_{0}.txt", currentDate)

        '요청 데이터 로그 기록
        Using writer As New StreamWriter(logFilePath, True)
            ' The pattern "[^&]*" stops at the next "&", so only the value is replaced. For
            ' example, "&ptntNm=abc&ptntBrthYmd=..." is logged as "&ptntNm=****&ptntBrthYmd=...".
            writer.WriteLine(String.Format("[{0}] - Request : {1}", DateTime.Now, ApplyURL + RegularExpressions.Regex.Replace(parameters, "&(certKeyVl|certPswdVl|ptntNm)=[^&]*", "&$1=****")))
        End Using

        '요청 및 응답 데이터 처리
        Dim response As Object = CreateObject("Winhttp.WinHttpRequest.5.1")
        With response
            Try
                '요청 초기화
                .open("POST", ApplyURL)
                '요청 Header 초기화
                .setRequestHeader("Content-Type", "application/x-www-form-urlencoded")
                .send(parameters)
            Catch ex As Exception
                Msg("요청한 서버가 오픈되지 않았습니다. 담당자에게 문의해주세요", MessageBoxButtons.OK, 1, "")
                Return False
            End Try
        End With

        ' Statuses other than 200/201 skip parsing and are only logged.
        If response.status = 200 Or response.status = 201 Then
            Dim ResponseText As String = response.responseText

            '응답 데이터 로그 기록
            Using writer As New StreamWriter(logFilePath, True)
                writer.WriteLine(String.Format("[{0}] - Response : {1}", DateTime.Now, ResponseText))
            End Using

            ''해당 변수에 응답객체의 Json형태의 문자열을 넘겨 변환한 JArray 객체를 만듦
            Dim jsonObject As JObject = JObject.Parse(ResponseText)
            '변환된 JArray를 열거해서 필요한 원하는 데이터만 뽑아냄
            Dim success As JToken = jsonObject.SelectToken("success")
            Dim result As JArray = jsonObject.SelectToken("result")
            ' Same success test as OccurrenceReport: the string form of the JSON boolean must
            ' equal "True".
            If CStr(success) = "True" Then
                Return True
            Else
                Dim NoticeList As New List(Of String)
                ' Requires a result array of objects when success is not true, and gathers each
                ' object's message for the dialog.
                For Each jObj As JObject In result
                    Dim message As String = jObj.SelectToken("message")
                    NoticeList.Add(message)
                Next

                ' The dialog sets ReInput only when there is at least one message; an empty list
                ' sets it to False.
                If NoticeList.Count > 0 Then
                    With New frmErrorMsg
                        .NoticeList = NoticeList
                        .ShowDialog()
                        ReInput = .ReInput
                    End With
                Else
                    ReInput = False
                End If

                ' The report counts as failed even if the user asks to re-enter; ReInput carries
                ' that choice back.
                Return False
            End If
        Else
            '응답 데이터 로그 기록
            Using writer As New StreamWriter(logFilePath, True)
                writer.WriteLine(String.Format("[{0}] - API 호출 실패 : {1}", DateTime.Now, response.statustext))
            End Using
            ' The HTTP failure is recorded only in the daily log; no message is shown to the user.
            Return False
        End If
    End Function


End Class
