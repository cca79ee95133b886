' Holds the access token, its type and expiry value read from a snake-case JSON login reply.
Imports System.Text.Json.Serialization

Public Class LoginResponse
    <JsonPropertyName("access_token")>
    Public Property AccessToken As String

    <JsonPropertyName("token_type")>
    Public Property TokenType As String

    <JsonPropertyName("expires_in")>
    Public Property ExpiresIn As Integer
End Class
