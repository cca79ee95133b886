Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text
Imports System.Text.Json

Public Class PrirolioApiClient
    Private ReadOnly _http As HttpClient
    Private _accessToken As String

    ''' <summary>
    ''' The relative paths used below have no leading slash. They append to the base path only if
    ''' baseUrl ends with "/".
    ''' </summary>
    Public Sub New(baseUrl As String)
        _http = New HttpClient With {
            .BaseAddress = New Uri(baseUrl)
        }

        ' Ask for JSON responses by default
        _http.DefaultRequestHeaders.Accept.Add(
            New MediaTypeWithQualityHeaderValue("application/json")
        )
    End Sub

    ''' <summary>
    ''' The JWT returned from /auth/login (Bearer token).
    ''' </summary>
    Public ReadOnly Property AccessToken As String
        Get
            Return _accessToken
        End Get
    End Property

    ''' <summary>
    ''' Login and set the Authorization header for subsequent requests.
    ''' </summary>
    Public Async Function LoginAsync(tenantId As String, username As String, password As String) As Task
        Dim requestBody As New LoginRequest With {
            .TenantId = tenantId,
            .Username = username,
            .Password = password
        }

        Dim json As String = JsonSerializer.Serialize(requestBody)
        Dim content As New StringContent(json, Encoding.UTF8, "application/json")

        Dim response = Await _http.PostAsync("auth/login", content)
        ' The body is read before the status check so the error text can go into the exception.
        Dim responseText As String = Await response.Content.ReadAsStringAsync()

        If Not response.IsSuccessStatusCode Then
            Throw New Exception($"Login failed ({CInt(response.StatusCode)}): {responseText}")
        End If

        Dim loginResponse As LoginResponse = JsonSerializer.Deserialize(Of LoginResponse)(responseText, New JsonSerializerOptions With {
            .PropertyNameCaseInsensitive = True
        })

        ' A later login replaces both the stored token and the header.
        _accessToken = loginResponse.AccessToken

        ' Set the JWT for all future requests on this HttpClient instance
        _http.DefaultRequestHeaders.Authorization =
            New AuthenticationHeaderValue("Bearer", _accessToken)
    End Function

    ''' <summary>Simple anonymous health check endpoint.</summary>
    Public Async Function GetHealthAsync() As Task(Of String)
        Dim response = Await _http.GetAsync("health")
        ' Unlike the other calls, a failure here throws HttpRequestException without the response
        ' body.
        response.EnsureSuccessStatusCode()
        Return Await response.Content.ReadAsStringAsync()
    End Function

    ''' <summary>
    ''' Example of an authenticated endpoint (validate JWT).
    ''' Adjust path if your /me route differs.
    ''' </summary>
    Public Async Function GetMeAsync() As Task(Of String)
        ' This relies on the Bearer header set by LoginAsync. Without a prior login, the request
        ' is sent with no token.
        Dim response = Await _http.GetAsync("me")
        Dim responseText As String = Await response.Content.ReadAsStringAsync()

        If Not response.IsSuccessStatusCode Then
            Throw New Exception($"GET /me failed ({CInt(response.StatusCode)}): {responseText}")
        End If

        Return responseText
    End Function

End Class
