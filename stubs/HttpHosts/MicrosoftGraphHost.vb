' Stand-in for Microsoft's sign-in (OAuth 2.0 authorization code with PKCE) and Microsoft Graph's me/sendMail, the
' services the program's "New Outlook" mail path calls (modMicrosoftGraphEmail.vb). The sign-in page signs the user in
' at once: {tenant}/oauth2/v2.0/authorize redirects to the request's redirect_uri with a new code and the request's
' state; {tenant}/oauth2/v2.0/token trades a code, once, for a bearer token when the verifier's S256 hash is the
' challenge and the redirect_uri is the same; v1.0/me/sendMail takes a message sent with such a token and stores it,
' as the JSON it was sent, in the outbox folder (one .json file a message).
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading
Imports Newtonsoft.Json.Linq

Public Class MicrosoftGraphHost
    Inherits HttpHost
    Private ReadOnly outbox As String
    Private ReadOnly codes As New Concurrent.ConcurrentDictionary(Of String, (Challenge As String, RedirectUri As String))
    Private ReadOnly tokens As New Concurrent.ConcurrentDictionary(Of String, Boolean)
    Private count As Integer

    Public Sub New(port As Integer, outboxFolder As String)
        MyBase.New(port)
        outbox = outboxFolder
        Directory.CreateDirectory(outbox)
    End Sub

    Protected Overrides Function Answer(request As HttpListenerRequest, body As String, ByRef status As Integer) As String
        Dim path = request.Url.AbsolutePath
        If request.HttpMethod = "GET" AndAlso path.EndsWith("/oauth2/v2.0/authorize") Then
            Dim q = request.QueryString
            Dim code = Guid.NewGuid().ToString("N")
            codes(code) = (q("code_challenge"), q("redirect_uri"))
            status = 302
            Return q("redirect_uri") & "?code=" & code & "&state=" & Uri.EscapeDataString(If(q("state"), ""))
        ElseIf request.HttpMethod = "POST" AndAlso path.EndsWith("/oauth2/v2.0/token") Then
            Dim form = Web.HttpUtility.ParseQueryString(body)
            Dim issued As (Challenge As String, RedirectUri As String)
            If Not codes.TryRemove(If(form("code"), ""), issued) OrElse issued.RedirectUri <> form("redirect_uri") OrElse
               issued.Challenge <> S256(If(form("code_verifier"), "")) Then
                status = 400
                Return "{""error"":""invalid_grant""}"
            End If
            Dim token = Guid.NewGuid().ToString("N")
            tokens(token) = True
            Return New JObject From {{"token_type", "Bearer"}, {"access_token", token}, {"expires_in", 3600}}.ToString()
        ElseIf request.HttpMethod = "POST" AndAlso path = "/v1.0/me/sendMail" Then
            If Not tokens.ContainsKey(If(request.Headers("Authorization"), "").Replace("Bearer ", "")) Then
                status = 401
                Return "{""error"":{""code"":""InvalidAuthenticationToken""}}"
            End If
            JObject.Parse(body) ' a message that is no JSON is refused (500)
            File.WriteAllText(IO.Path.Combine(outbox, $"{DateTime.Now:yyyyMMdd-HHmmss-fff}-{Interlocked.Increment(count)}.json"), body)
            status = 202
            Return ""
        End If
        status = 404
        Return "{""error"":""not found""}"
    End Function

    Private Shared Function S256(verifier As String) As String
        Using sha = SHA256.Create()
            Return Convert.ToBase64String(sha.ComputeHash(Encoding.ASCII.GetBytes(verifier))).TrimEnd("="c).Replace("+"c, "-"c).Replace("/"c, "_"c)
        End Using
    End Function
End Class
