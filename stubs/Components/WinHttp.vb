' Stand-in for the Windows WinHttp request object (COM ProgId "WinHttp.WinHttpRequest.5.1"), which
' clsAutoInfectListReport creates with CreateObject and uses late-bound. Only the members the code
' calls: Open, SetRequestHeader, Send, Status, StatusText, ResponseText and ResponseBody. It does
' real HTTP, the body sent as UTF-8. When the environment variable WINHTTP_BASE_URL is set (e.g.
' http://127.0.0.1:8089), every request goes to that origin instead, path and query kept.
Imports System.IO
Imports System.Net
Imports System.Runtime.InteropServices
Imports System.Text

Namespace WinHttp

    <ProgId("WinHttp.WinHttpRequest.5.1")>
    Public Class WinHttpRequest

        Private _method As String
        Private _url As String
        Private ReadOnly _headers As New List(Of KeyValuePair(Of String, String))
        Private _status As Integer
        Private _statusText As String = ""
        Private _body As Byte() = New Byte() {}
        Private _responseHeaders As WebHeaderCollection

        Public Sub Open(Method As String, Url As String)
            Dim target As New Uri(Url)
            Dim baseUrl As String = Environment.GetEnvironmentVariable("WINHTTP_BASE_URL")
            If Not String.IsNullOrEmpty(baseUrl) Then target = New Uri(New Uri(baseUrl), target.PathAndQuery)
            _method = Method
            _url = target.AbsoluteUri
            _headers.Clear()
        End Sub

        Public Sub SetRequestHeader(Header As String, Value As String)
            _headers.Add(New KeyValuePair(Of String, String)(Header, Value))
        End Sub

        ' A server that cannot be reached throws (WebException); a reply of any status is kept.
        Public Sub Send(Optional Body As String = Nothing)
            Dim request As HttpWebRequest = CType(WebRequest.Create(_url), HttpWebRequest)
            request.Method = _method
            For Each h In _headers
                If String.Equals(h.Key, "Content-Type", StringComparison.OrdinalIgnoreCase) Then
                    request.ContentType = h.Value
                Else
                    request.Headers(h.Key) = h.Value
                End If
            Next
            If Body IsNot Nothing Then
                Dim data As Byte() = Encoding.UTF8.GetBytes(Body)
                request.ContentLength = data.Length
                Using s As Stream = request.GetRequestStream()
                    s.Write(data, 0, data.Length)
                End Using
            End If

            Dim response As HttpWebResponse
            Try
                response = CType(request.GetResponse(), HttpWebResponse)
            Catch ex As WebException When ex.Response IsNot Nothing
                response = CType(ex.Response, HttpWebResponse)
            End Try
            Using response
                _status = CInt(response.StatusCode)
                _statusText = response.StatusDescription
                _responseHeaders = response.Headers
                Using s As Stream = response.GetResponseStream(), m As New MemoryStream()
                    s.CopyTo(m)
                    _body = m.ToArray()
                End Using
            End Using
        End Sub

        Public ReadOnly Property Status As Integer
            Get
                Return _status
            End Get
        End Property

        Public ReadOnly Property StatusText As String
            Get
                Return _statusText
            End Get
        End Property

        Public ReadOnly Property ResponseBody As Byte()
            Get
                Return _body
            End Get
        End Property

        ' Decoded with the charset the reply's Content-Type names, UTF-8 when it names none.
        Public ReadOnly Property ResponseText As String
            Get
                Dim contentType As String = GetResponseHeader("Content-Type")
                Dim i As Integer = contentType.IndexOf("charset=", StringComparison.OrdinalIgnoreCase)
                Dim enc As Encoding = Encoding.UTF8
                If i >= 0 Then enc = Encoding.GetEncoding(contentType.Substring(i + 8).Split(";"c)(0).Trim(" "c, """"c))
                Return enc.GetString(_body)
            End Get
        End Property

        Private Function GetResponseHeader(Header As String) As String
            If _responseHeaders Is Nothing Then Return ""
            Return If(_responseHeaders(Header), "")
        End Function

    End Class

End Namespace
