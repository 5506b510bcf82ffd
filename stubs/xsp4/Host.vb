' Stand-in for xsp4. Debian's mono-xsp4 4.2 does not start under Mono 6.8 (it needs Mono.Security.Protocol.Tls,
' which Mono 6.8 no longer has), so this serves the site with System.Web's own hosting: xsp4.exe --root DIR --port N
Public Class Host
    Inherits MarshalByRefObject

    Public Shared Sub Main(args As String())
        Dim root As String = Path.GetFullPath(args(Array.IndexOf(args, "--root") + 1))
        Dim port As String = args(Array.IndexOf(args, "--port") + 1)
        Dim site As Host = CType(ApplicationHost.CreateApplicationHost(GetType(Host), "/", root), Host)
        Dim listener As New HttpListener()
        ' Only loopback prefixes are registered, so the site answers only on this machine, while
        ' xsp4 by default listens on every address.
        listener.Prefixes.Add("http://localhost:" & port & "/")
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("Listening on http://localhost:" & port & "/")
        ' Requests are taken one at a time, and each is finished before the next one is accepted,
        ' whereas xsp4 serves requests concurrently.
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim request As HttpListenerRequest = context.Request
            Dim body As New MemoryStream()
            request.InputStream.CopyTo(body)
            Dim names As String() = request.Headers.AllKeys
            Dim values As String() = Array.ConvertAll(names, Function(name) request.Headers(name))
            Dim answer As Object() = site.Process(request.HttpMethod, request.Url.AbsolutePath.TrimStart("/"c), request.Url.Query.TrimStart("?"c), names, values, body.ToArray())
            Dim answerNames As String() = CType(answer(1), String()), answerValues As String() = CType(answer(2), String()), output As Byte() = CType(answer(3), Byte())
            context.Response.StatusCode = CInt(answer(0))
            For i As Integer = 0 To answerNames.Length - 1
                ' The page's whole output is buffered, so its own length and chunking headers are
                ' dropped and ContentLength64 is set from the buffer, whereas xsp4 streams the
                ' response.
                If answerNames(i) <> "Content-Length" AndAlso answerNames(i) <> "Transfer-Encoding" Then context.Response.Headers.Add(answerNames(i), answerValues(i))
            Next
            context.Response.ContentLength64 = output.Length
            context.Response.OutputStream.Write(output, 0, output.Length)
            context.Response.Close()
        Loop
    End Sub

    Public Overrides Function InitializeLifetimeService() As Object
        Return Nothing
    End Function

    ' The site's folders that xsp4 keeps from the browser: its assemblies and its data.
    Private Shared ReadOnly Hidden As String() = {"bin", "app_data"}

    Public Function Process(verb As String, page As String, query As String, names As String(), values As String(), body As Byte()) As Object()
        If Array.IndexOf(Hidden, page.Split("/"c)(0).ToLowerInvariant()) >= 0 Then Return New Object() {403, New String() {}, New String() {}, Text.Encoding.ASCII.GetBytes("Forbidden.")}
        Dim request As New Worker(verb, page, query, names, values, body)
        HttpRuntime.ProcessRequest(request)
        request.Done.WaitOne()
        Return New Object() {request.Status, request.Names.ToArray(), request.Values.ToArray(), request.Output}
    End Function
End Class

' One request: what the browser sent, and the answer that the page gives.
Public Class Worker
    Inherits SimpleWorkerRequest

    Private ReadOnly Verb As String
    Private ReadOnly Page As String
    Private ReadOnly Headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly Body As Byte()
    Private ReadOnly Buffer As New MemoryStream()
    Public Done As New Threading.ManualResetEvent(False)
    Public Status As Integer = 200
    Public Names As New List(Of String)
    Public Values As New List(Of String)
    Public Output As Byte()

    Public Sub New(verb As String, page As String, query As String, names As String(), values As String(), body As Byte())
        MyBase.New(page, query, TextWriter.Null)
        Me.Verb = verb
        For i As Integer = 0 To names.Length - 1
            Headers(names(i)) = values(i)
        Next
        Me.Body = body
        Me.Page = page
    End Sub

    Public Overrides Function GetUriPath() As String
        Return "/" & Page
    End Function

    Public Overrides Function GetFilePath() As String
        Return "/" & Page
    End Function

    Public Overrides Function GetFilePathTranslated() As String
        Return Path.Combine(HttpRuntime.AppDomainAppPath, Page)
    End Function

    Public Overrides Function GetPathInfo() As String
        Return ""
    End Function

    Public Overrides Function GetHttpVerbName() As String
        Return Verb
    End Function

    Public Overrides Function GetKnownRequestHeader(index As Integer) As String
        Return GetUnknownRequestHeader(GetKnownRequestHeaderName(index))
    End Function

    Public Overrides Function GetUnknownRequestHeader(name As String) As String
        Dim value As String = Nothing
        Headers.TryGetValue(name, value)
        Return value
    End Function

    Public Overrides Function GetPreloadedEntityBody() As Byte()
        Return Body
    End Function

    Public Overrides Function IsEntireEntityBodyIsPreloaded() As Boolean
        Return True
    End Function

    Public Overrides Sub SendStatus(statusCode As Integer, statusDescription As String)
        Status = statusCode
    End Sub

    Public Overrides Sub SendKnownResponseHeader(index As Integer, value As String)
        SendUnknownResponseHeader(GetKnownResponseHeaderName(index), value)
    End Sub

    Public Overrides Sub SendUnknownResponseHeader(name As String, value As String)
        Names.Add(name)
        Values.Add(value)
    End Sub

    Public Overrides Sub SendResponseFromMemory(data As Byte(), length As Integer)
        Buffer.Write(data, 0, length)
    End Sub

    Public Overrides Sub SendResponseFromFile(filename As String, offset As Long, length As Long)
        Dim data As Byte() = File.ReadAllBytes(filename)
        Buffer.Write(data, CInt(offset), CInt(If(length < 0, data.Length - offset, length)))
    End Sub

    Public Overrides Sub EndOfRequest()
        Output = Buffer.ToArray()
        Done.Set()
    End Sub
End Class
