' Stand-in for Mono's xsp4 web server. Debian's mono-xsp4 4.2 does not start on its Mono 6.8: its server class needs
' TLS types that Mono.Security no longer has. This host takes the same --address, --port and --root options and
' serves the site folder over HTTP with HttpListener, running each request through ASP.NET's own hosting.
Public Class Xsp4Host
    Inherits MarshalByRefObject

    Public Shared Sub Main(args As String())
        Dim options = args.ToList()
        ' Only --address, --port and --root are read; any other option is ignored, whereas xsp4
        ' acts on options such as --https.
        Dim address = If(options.Contains("--address"), options(options.IndexOf("--address") + 1), "127.0.0.1")
        Dim port = If(options.Contains("--port"), options(options.IndexOf("--port") + 1), "8080")
        Dim root = Path.GetFullPath(If(options.Contains("--root"), options(options.IndexOf("--root") + 1), "."))
        Dim site = CType(ApplicationHost.CreateApplicationHost(GetType(Xsp4Host), "/", root), Xsp4Host)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://" & address & ":" & port & "/")
        listener.Start()
        Console.WriteLine("Listening on http://" & address & ":" & port & "/ for " & root)
        ' Requests are taken and run one at a time on this thread, each response closed before the
        ' next is accepted, while xsp4 serves requests concurrently.
        Do
            Dim context = listener.GetContext()
            Dim request = context.Request
            Dim body As New MemoryStream()
            request.InputStream.CopyTo(body)
            Dim headers = request.Headers.AllKeys.Select(Function(name) name & ":" & request.Headers(name)).ToArray()
            Dim status = 200, responseHeaders As String() = Nothing
            Dim content = site.Process(request.HttpMethod, request.Url.AbsolutePath, request.Url.Query.TrimStart("?"c),
                                       headers, body.ToArray(), status, responseHeaders)
            context.Response.StatusCode = status
            For Each header In responseHeaders
                Dim name = header.Split(":"c)(0)
                If Not {"Content-Length", "Transfer-Encoding", "Keep-Alive", "Connection"}.Contains(name) Then
                    context.Response.Headers.Add(name, header.Substring(name.Length + 1))
                End If
            Next
            context.Response.ContentLength64 = content.Length
            context.Response.OutputStream.Write(content, 0, content.Length)
            context.Response.Close()
        Loop
    End Sub

    ' Runs one request in the site's application domain.
    Public Function Process(verb As String, page As String, query As String, headers As String(), body As Byte(),
                            ByRef status As Integer, ByRef responseHeaders As String()) As Byte()
        Dim worker As New Worker(verb, page, query, headers, body)
        HttpRuntime.ProcessRequest(worker)
        worker.Done.WaitOne()
        status = worker.Status
        responseHeaders = worker.ResponseHeaders.ToArray()
        Return worker.Output.ToArray()
    End Function

    Public Overrides Function InitializeLifetimeService() As Object
        Return Nothing
    End Function

    Private Class Worker
        Inherits SimpleWorkerRequest
        Public ReadOnly Done As New Threading.ManualResetEvent(False)
        Public ReadOnly Output As New MemoryStream()
        Public ReadOnly ResponseHeaders As New List(Of String)
        Public Status As Integer = 200
        Private ReadOnly verb As String, page As String, headers As String(), body As Byte()

        Public Sub New(verb As String, page As String, query As String, headers As String(), body As Byte())
            MyBase.New(page.TrimStart("/"c), query, TextWriter.Null)
            Me.verb = verb
            Me.page = page
            Me.headers = headers
            Me.body = body
        End Sub

        Public Overrides Function GetUriPath() As String
            Return page
        End Function

        Public Overrides Function GetFilePath() As String
            Return page
        End Function

        Public Overrides Function GetPathInfo() As String
            Return ""
        End Function

        Public Overrides Function GetHttpVerbName() As String
            Return verb
        End Function

        Public Overrides Function GetUnknownRequestHeader(name As String) As String
            Dim header = headers.FirstOrDefault(Function(h) h.StartsWith(name & ":", StringComparison.OrdinalIgnoreCase))
            Return If(header Is Nothing, Nothing, header.Substring(name.Length + 1))
        End Function

        Public Overrides Function GetKnownRequestHeader(index As Integer) As String
            Return GetUnknownRequestHeader(GetKnownRequestHeaderName(index))
        End Function

        Public Overrides Function GetPreloadedEntityBody() As Byte()
            Return body
        End Function

        Public Overrides Function IsEntireEntityBodyIsPreloaded() As Boolean
            Return True
        End Function

        Public Overrides Sub SendStatus(statusCode As Integer, statusDescription As String)
            Status = statusCode
        End Sub

        Public Overrides Sub SendKnownResponseHeader(index As Integer, value As String)
            ResponseHeaders.Add(GetKnownResponseHeaderName(index) & ":" & value)
        End Sub

        Public Overrides Sub SendUnknownResponseHeader(name As String, value As String)
            ResponseHeaders.Add(name & ":" & value)
        End Sub

        Public Overrides Sub SendResponseFromMemory(data As Byte(), length As Integer)
            Output.Write(data, 0, length)
        End Sub

        Public Overrides Sub EndOfRequest()
            Done.Set()
        End Sub
    End Class
End Class
