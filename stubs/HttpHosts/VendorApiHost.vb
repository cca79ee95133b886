' Stand-in for the vendor's web API (health, auth/login, me) that PrirolioApiClient calls.
' A user logs in against the system database: the tenant is an InstanceId the user may open (vwUserInstance), the
' user name and password are User.UserId and User.UserPw. A login answers a bearer token; "me" answers its user.
Imports System.Net
Imports MySqlConnector
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class VendorApiHost
    Inherits HttpHost
    Private ReadOnly systemDb As String
    Private ReadOnly tokens As New Concurrent.ConcurrentDictionary(Of String, JObject)

    Public Sub New(port As Integer, systemConnectionString As String)
        MyBase.New(port)
        systemDb = systemConnectionString
    End Sub

    Protected Overrides Function Answer(request As HttpListenerRequest, body As String, ByRef status As Integer) As String
        Select Case request.HttpMethod & " " & request.Url.AbsolutePath.TrimEnd("/"c)
            ' Health only checks that a connection to the system database opens; any other failure
            ' than a MySqlException gives 500 from the base class.
            Case "GET /health"
                Try
                    Using cn As New MySqlConnection(systemDb)
                        cn.Open()
                    End Using
                    Return "{""status"":""healthy"",""database"":""up""}"
                Catch ex As MySqlException
                    status = 503
                    Return "{""status"":""unhealthy"",""database"":""down""}"
                End Try
            Case "POST /auth/login"
                Dim login = JObject.Parse(body)
                Using cn As New MySqlConnection(systemDb)
                    cn.Open()
                    Dim cmd As New MySqlCommand("SELECT u.UserId FROM User u JOIN vwUserInstance v ON v.UserId = u.UserId " &
                                                "WHERE u.UserId = @user AND u.UserPw = @pw AND v.InstanceId = @tenant", cn)
                    cmd.Parameters.AddWithValue("@user", CStr(login("username")))
                    cmd.Parameters.AddWithValue("@pw", CStr(login("password")))
                    cmd.Parameters.AddWithValue("@tenant", CStr(login("tenantId")))
                    If cmd.ExecuteScalar() Is Nothing Then
                        status = 401
                        Return "{""error"":""invalid credentials""}"
                    End If
                End Using
                Dim token = Guid.NewGuid().ToString("N")
                ' Tokens are kept only in memory and are never removed, so the expires_in of 3600
                ' in the reply is never enforced; a token works until the host stops.
                tokens(token) = New JObject From {{"userId", login("username")}, {"tenantId", login("tenantId")}}
                Return JsonConvert.SerializeObject(New With {.access_token = token, .token_type = "Bearer", .expires_in = 3600})
            Case "GET /me"
                Dim auth = If(request.Headers("Authorization"), "")
                Dim user As JObject = Nothing
                If auth.StartsWith("Bearer ") AndAlso tokens.TryGetValue(auth.Substring(7), user) Then Return user.ToString(Formatting.None)
                status = 401
                Return "{""error"":""not logged in""}"
        End Select
        status = 404
        Return "{""error"":""not found""}"
    End Function
End Class
