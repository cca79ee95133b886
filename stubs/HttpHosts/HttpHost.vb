' Base of the HTTP stand-ins in this folder: an HttpListener on 127.0.0.1 that hands each request to Answer.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading

Public MustInherit Class HttpHost
    Private ReadOnly listener As New HttpListener()
    Public ReadOnly Property BaseUrl As String

    Protected Sub New(port As Integer)
        BaseUrl = $"http://127.0.0.1:{port}/"
        listener.Prefixes.Add(BaseUrl)
    End Sub

    Public Sub Start()
        listener.Start()
        Dim t As New Thread(AddressOf Serve) With {.IsBackground = True}
        t.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        Do
            Dim ctx As HttpListenerContext
            Try
                ctx = listener.GetContext()
            Catch ex As Exception
                Exit Do
            End Try
            Dim status = 200, body As String
            Try
                Dim requestBody = New StreamReader(ctx.Request.InputStream, Encoding.UTF8).ReadToEnd()
                body = Answer(ctx.Request, requestBody, status)
            Catch ex As Exception
                status = 500 : body = ex.Message
            End Try
            Dim bytes = Encoding.UTF8.GetBytes(body)
            ctx.Response.StatusCode = status
            If status = 302 Then ctx.Response.RedirectLocation = body ' a redirect's body is its location
            ctx.Response.ContentType = "application/json"
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            ctx.Response.Close()
        Loop
    End Sub

    ' Returns the response body for a request and sets its status.
    Protected MustOverride Function Answer(request As HttpListenerRequest, body As String, ByRef status As Integer) As String
End Class

Public Module HostProgram
    ' Usage: HttpHosts.exe vendorapi <port> <system database connection string>
    '        HttpHosts.exe maps <port> <address table file>
    '        HttpHosts.exe graph <port> <outbox folder>
    Public Sub Main(args As String())
        Dim host As HttpHost = If(args(0) = "maps", New GoogleMapsHost(CInt(args(1)), args(2)),
                                  If(args(0) = "graph", CType(New MicrosoftGraphHost(CInt(args(1)), args(2)), HttpHost), New VendorApiHost(CInt(args(1)), args(2))))
        host.Start()
        Console.WriteLine($"{args(0)} stand-in on {host.BaseUrl}")
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
