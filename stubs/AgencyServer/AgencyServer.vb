' Stand-in for the disease agency's API server, which clsAutoInfectListReport posts to: the
' occurrence report, the pathogen report, the notices and the token application. It listens on
' http://127.0.0.1:PORT/, issues a token and key on an application (printing them, as the agency
' mails them), checks the token pair on every report, checks each report's fields, refuses a
' duplicate and keeps what it accepted in its data folder (applications.jsonl, reports.jsonl).
' Start: mono AgencyServer.exe [--port 8089] [--token T --key K] [--data DIR]
Imports System.Globalization
Imports System.Net
Imports System.Text.RegularExpressions
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Module Program

    Private ReadOnly Tokens As New Dictionary(Of String, String)      ' token -> key
    Private ReadOnly Applied As New HashSet(Of String)                ' aplyInstCd
    Private ReadOnly Reported As New HashSet(Of String)               ' duplicate keys
    Private ReportCount As Integer
    Private DataDir As String

    Sub Main(args As String())
        Dim port As Integer = 8089
        Dim token As String = Nothing, key As String = Nothing
        DataDir = AppDomain.CurrentDomain.BaseDirectory
        For i As Integer = 0 To args.Length - 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--token" : token = args(i + 1)
                Case "--key" : key = args(i + 1)
                Case "--data" : DataDir = args(i + 1)
            End Select
        Next
        Directory.CreateDirectory(DataDir)
        If token IsNot Nothing Then Tokens(token) = If(key, "")
        For Each line In ReadLines("applications.jsonl")
            Applied.Add(line("aplyInstCd"))
            Tokens(line("token")) = line("key")
        Next
        For Each line In ReadLines("reports.jsonl")
            Reported.Add(ReportKey(line("type"), line("fields")))
            ReportCount += 1
        Next

        Dim listener As New HttpListener()
        listener.Prefixes.Add(String.Format("http://127.0.0.1:{0}/", port))
        listener.Start()
        Console.WriteLine("AgencyServer listening on http://127.0.0.1:{0}/ (data: {1})", port, DataDir)
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                Handle(ctx)
            Catch ex As Exception
                Reply(ctx, 500, "text/plain", ex.Message)
            End Try
        Loop
    End Sub

    Private Sub Handle(ctx As HttpListenerContext)
        If ctx.Request.HttpMethod <> "POST" Then
            Reply(ctx, 404, "text/plain", "Not Found")
            Return
        End If
        Dim form As Dictionary(Of String, String)
        Using r As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
            form = ParseForm(r.ReadToEnd())
        End Using
        Select Case ctx.Request.Url.AbsolutePath
            Case "/api/isa/autoInftnsds/autoInftnsdsRegist" : Report(ctx, "occurrence", form)
            Case "/api/isa/autoPthgn/autoPthgnDclrRegist" : Report(ctx, "pathogen", form)
            Case "/api/isa/autoMng/autoMntgNtcMttrInfo" : Notices(ctx, form)
            Case "/api/isa/autoMng/autoInstAplyRegist" : Apply(ctx, form)
            Case Else : Reply(ctx, 404, "text/plain", "Not Found")
        End Select
    End Sub

    ' Pairs start with "&"; values are UTF-8 percent-encoded with "+" for space, or raw.
    Private Function ParseForm(body As String) As Dictionary(Of String, String)
        Dim form As New Dictionary(Of String, String)
        For Each pair In body.Split("&"c)
            If pair = "" Then Continue For
            Dim eq As Integer = pair.IndexOf("="c)
            If eq < 0 Then
                form(pair) = ""
            Else
                form(pair.Substring(0, eq)) = Uri.UnescapeDataString(pair.Substring(eq + 1).Replace("+", " "))
            End If
        Next
        Return form
    End Function

    Private Function Field(form As Dictionary(Of String, String), name As String) As String
        Dim v As String = Nothing
        If form.TryGetValue(name, v) Then Return v.Trim()
        Return ""
    End Function

    Private Function IsYmd(v As String, ByRef d As Date) As Boolean
        Return Date.TryParseExact(v, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, d)
    End Function

    Private Sub Report(ctx As HttpListenerContext, type As String, form As Dictionary(Of String, String))
        Dim token As String = Field(form, "certKeyVl")
        Dim key As String = Nothing
        If Not Tokens.TryGetValue(token, key) OrElse key <> Field(form, "certPswdVl") Then
            ReportReply(ctx, False, {"인증키(certKeyVl) 또는 인증키 비밀번호(certPswdVl)가 올바르지 않습니다."})
            Return
        End If

        Dim faults As List(Of String) = If(type = "occurrence", CheckOccurrence(form), CheckPathogen(form))
        Dim dupKey As String = ReportKey(type, JObject.FromObject(form))
        If faults.Count = 0 AndAlso Reported.Contains(dupKey) Then
            faults.Add(String.Format("이미 신고된 건입니다. (환자성명: {0}, {1}: {2}, 진단일자: {3})", Field(form, "ptntNm"),
                                     If(type = "occurrence", "질병코드", "병원체코드"), Field(form, If(type = "occurrence", "icdCd", "pthgnCd")), Field(form, "dgnsYmd")))
        End If
        If faults.Count > 0 Then
            ReportReply(ctx, False, faults)
            Return
        End If

        ReportCount += 1
        Dim regNo As String = String.Format("{0}{1:yyyyMMdd}{2:000000}", If(type = "occurrence", "OC", "PT"), Date.Now, ReportCount)
        Dim fields As JObject = JObject.FromObject(form)
        fields.Remove("certPswdVl")
        AppendLine("reports.jsonl", New JObject From {{"type", type}, {"regNo", regNo}, {"regDt", Date.Now.ToString("yyyy-MM-dd HH:mm:ss")}, {"fields", fields}})
        Reported.Add(dupKey)
        ReportReply(ctx, True, {String.Format("정상적으로 신고되었습니다. 신고번호: {0}", regNo)})
    End Sub

    ' Same patient, code and diagnosis date.
    Private Function ReportKey(type As String, f As JObject) As String
        If type = "occurrence" Then
            Dim id As String = If(CStr(f("ptntRrno")) <> "", CStr(f("ptntRrno")), CStr(f("ptntPno")))
            Return String.Join("|", type, f("ptntNm"), id, f("icdCd"), f("dgnsYmd"))
        End If
        Return String.Join("|", type, f("ptntNm"), f("ptntRgstno"), f("pthgnCd"), f("dgnsYmd"))
    End Function

    Private Function CheckOccurrence(form As Dictionary(Of String, String)) As List(Of String)
        Dim faults As New List(Of String)
        Dim dgns, onst, dth As Date
        Dim unknown As String = Field(form, "idntUnknwnYn"), foreigner As String = Field(form, "ptntFrgnrYn")
        Dim gender As String = Field(form, "ptntGndrCd"), death As String = Field(form, "ptntDthCd")
        If Field(form, "ptntNm") = "" Then faults.Add("환자성명(ptntNm)은 필수 입력 항목입니다.")
        If unknown <> "Y" AndAlso unknown <> "N" Then faults.Add("신원미상여부(idntUnknwnYn)는 Y 또는 N이어야 합니다.")
        If Field(form, "ptntTelno").Replace("-", "") = "" Then
            faults.Add("환자전화번호(ptntTelno)는 필수 입력 항목입니다.")
        ElseIf Not Regex.IsMatch(Field(form, "ptntTelno"), "^\d{2,4}-?\d{3,4}-?\d{4}$") Then
            faults.Add("환자전화번호(ptntTelno) 형식이 올바르지 않습니다.")
        End If
        If foreigner <> "Y" AndAlso foreigner <> "N" Then faults.Add("외국인여부(ptntFrgnrYn)는 Y 또는 N이어야 합니다.")
        If foreigner = "Y" AndAlso Field(form, "ptntNtnCd") = "" Then faults.Add("외국인 환자는 국적코드(ptntNtnCd)를 입력해야 합니다.")
        If Field(form, "ptntRrnoYn") = "Y" AndAlso Not Regex.IsMatch(Field(form, "ptntRrno").Replace("-", ""), "^\d{13}$") Then
            faults.Add("주민등록번호(ptntRrno)는 13자리 숫자여야 합니다.")
        End If
        If Field(form, "ptntRrnoYn") <> "Y" AndAlso foreigner = "Y" AndAlso Field(form, "ptntPno") = "" Then
            faults.Add("주민등록번호가 없는 외국인 환자는 여권번호(ptntPno)를 입력해야 합니다.")
        End If
        If gender <> "" AndAlso gender <> "01" AndAlso gender <> "02" Then
            faults.Add("환자성별코드(ptntGndrCd)는 01 또는 02여야 합니다.")
        ElseIf gender = "" AndAlso unknown = "Y" Then
            faults.Add("신원미상 환자는 성별코드(ptntGndrCd)를 입력해야 합니다.")
        End If
        If Field(form, "icdCd") = "" Then faults.Add("질병코드(icdCd)는 필수 입력 항목입니다.")
        If Not IsYmd(Field(form, "dgnsYmd"), dgns) Then faults.Add("진단일자(dgnsYmd)는 yyyyMMdd 형식의 날짜여야 합니다.")
        If Not IsYmd(Field(form, "onstYmd"), onst) Then
            faults.Add("발병일자(onstYmd)는 yyyyMMdd 형식의 날짜여야 합니다.")
        ElseIf dgns <> Date.MinValue AndAlso onst > dgns Then
            faults.Add("발병일자(onstYmd)는 진단일자(dgnsYmd)보다 늦을 수 없습니다.")
        End If
        If Field(form, "dclrInstId") = "" Then faults.Add("신고기관ID(dclrInstId)는 필수 입력 항목입니다.")
        If death <> "10" AndAlso death <> "20" Then faults.Add("환자사망코드(ptntDthCd)는 10 또는 20이어야 합니다.")
        If death = "20" Then
            If Field(form, "csdth1Cn") = "" Then faults.Add("사망 환자는 직접사인(csdth1Cn)을 입력해야 합니다.")
            If Not IsYmd(Field(form, "dthYmd"), dth) Then faults.Add("사망 환자는 사망일자(dthYmd)를 yyyyMMdd 형식으로 입력해야 합니다.")
        End If
        Return faults
    End Function

    Private Function CheckPathogen(form As Dictionary(Of String, String)) As List(Of String)
        Dim faults As New List(Of String)
        Dim brth, rqst, dgns As Date
        Dim gender As String = Field(form, "ptntGndrCd")
        If Field(form, "instfrfrId") = "" Then faults.Add("기관ID(instfrfrId)는 필수 입력 항목입니다.")
        If Field(form, "ptntNm") = "" Then faults.Add("환자성명(ptntNm)은 필수 입력 항목입니다.")
        If Not IsYmd(Field(form, "ptntBrthYmd"), brth) Then faults.Add("환자생년월일(ptntBrthYmd)은 yyyyMMdd 형식의 날짜여야 합니다.")
        If gender <> "01" AndAlso gender <> "02" Then faults.Add("환자성별코드(ptntGndrCd)는 01 또는 02여야 합니다.")
        If Field(form, "pthgnCd") = "" Then faults.Add("병원체코드(pthgnCd)는 필수 입력 항목입니다.")
        If Field(form, "spcmnCdListNm") = "" Then faults.Add("검체코드(spcmnCdListNm)는 필수 입력 항목입니다.")
        If Field(form, "exmntnCdListNm") = "" Then faults.Add("검사코드(exmntnCdListNm)는 필수 입력 항목입니다.")
        If Not IsYmd(Field(form, "rqstYmd"), rqst) Then faults.Add("의뢰일자(rqstYmd)는 yyyyMMdd 형식의 날짜여야 합니다.")
        If Not IsYmd(Field(form, "dgnsYmd"), dgns) Then
            faults.Add("진단일자(dgnsYmd)는 yyyyMMdd 형식의 날짜여야 합니다.")
        ElseIf rqst <> Date.MinValue AndAlso rqst > dgns Then
            faults.Add("의뢰일자(rqstYmd)는 진단일자(dgnsYmd)보다 늦을 수 없습니다.")
        End If
        Return faults
    End Function

    ' Only a token the server issued or was given gets the notices; none dated after now.
    Private Sub Notices(ctx As HttpListenerContext, form As Dictionary(Of String, String))
        If Not Tokens.ContainsKey(Field(form, "certKeyVl")) Then
            Reply(ctx, 401, "text/plain", "Unauthorized: unknown certKeyVl")
            Return
        End If
        Dim noticeFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "notices.json")
        Dim all As JArray
        Using reader As New JsonTextReader(New StringReader(File.ReadAllText(noticeFile, Encoding.UTF8))) With {.DateParseHandling = DateParseHandling.None}
            all = JArray.Load(reader)
        End Using
        Dim now As String = Date.Now.ToString("yyyy-MM-dd HH:mm:ss")
        Dim shown As New JArray(all.Where(Function(n) String.CompareOrdinal(CStr(n("regDt")), now) <= 0))
        Reply(ctx, 200, "application/json", shown.ToString(Formatting.None))
    End Sub

    Private Sub Apply(ctx As HttpListenerContext, form As Dictionary(Of String, String))
        Dim faults As New List(Of String)
        Dim instCd As String = Field(form, "aplyInstCd")
        If Not Regex.IsMatch(instCd, "^\d{8}$") Then faults.Add("요양기관번호(aplyInstCd)는 8자리 숫자여야 합니다.")
        If Field(form, "aplyInstNm") = "" Then faults.Add("기관명(aplyInstNm)은 필수 입력 항목입니다.")
        If Field(form, "aplcntNm") = "" Then faults.Add("신청자명(aplcntNm)은 필수 입력 항목입니다.")
        If Not Field(form, "emlAddr").Contains("@") Then faults.Add("이메일주소(emlAddr)가 올바르지 않습니다.")
        If Field(form, "aplcntTelno") = "" Then faults.Add("신청자 전화번호(aplcntTelno)는 필수 입력 항목입니다.")
        If Field(form, "loginId") = "" Then faults.Add("로그인ID(loginId)는 필수 입력 항목입니다.")
        If faults.Count = 0 AndAlso Applied.Contains(instCd) Then faults.Add(String.Format("이미 신청된 요양기관입니다. (요양기관번호: {0})", instCd))
        If faults.Count > 0 Then
            Reply(ctx, 200, "text/plain", String.Concat(faults.Select(Function(f) f & "<br>")))
            Return
        End If

        Dim token As String = Guid.NewGuid().ToString("N").ToUpperInvariant()
        Dim key As String = Guid.NewGuid().ToString("N").Substring(0, 12)
        Dim record As JObject = JObject.FromObject(form)
        record("token") = token
        record("key") = key
        AppendLine("applications.jsonl", record)
        Applied.Add(instCd)
        Tokens(token) = key
        Console.WriteLine("ISSUED aplyInstCd={0} emlAddr={1} token={2} key={3}", instCd, Field(form, "emlAddr"), token, key)
        Reply(ctx, 200, "text/plain", "SUCCESS<br>토큰과 토큰암호 Key를 신청하신 이메일로 보냈습니다.")
    End Sub

    Private Sub ReportReply(ctx As HttpListenerContext, success As Boolean, messages As IEnumerable(Of String))
        Dim result As New JArray(messages.Select(Function(m) New JObject From {{"message", m}}))
        Reply(ctx, 200, "application/json", New JObject From {{"success", success}, {"result", result}}.ToString(Formatting.None))
    End Sub

    Private Sub Reply(ctx As HttpListenerContext, status As Integer, contentType As String, text As String)
        Dim data As Byte() = Encoding.UTF8.GetBytes(text)
        ctx.Response.StatusCode = status
        ctx.Response.ContentType = contentType & "; charset=utf-8"
        ctx.Response.ContentLength64 = data.Length
        ctx.Response.OutputStream.Write(data, 0, data.Length)
        ctx.Response.Close()
    End Sub

    Private Iterator Function ReadLines(name As String) As IEnumerable(Of JObject)
        Dim dataFile As String = Path.Combine(DataDir, name)
        If Not File.Exists(dataFile) Then Return
        For Each line In File.ReadAllLines(dataFile, Encoding.UTF8)
            If line.Trim() <> "" Then Yield JObject.Parse(line)
        Next
    End Function

    Private Sub AppendLine(name As String, record As JObject)
        File.AppendAllText(Path.Combine(DataDir, name), record.ToString(Formatting.None) & vbLf, New UTF8Encoding(False))
    End Sub

End Module
