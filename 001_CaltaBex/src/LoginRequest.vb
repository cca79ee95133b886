' Carries the tenant, user name and password for a login, serialized under camel-case JSON names.
Imports System.Text.Json.Serialization

Public Class LoginRequest
    <JsonPropertyName("tenantId")>
    Public Property TenantId As String

    <JsonPropertyName("username")>
    Public Property Username As String

    <JsonPropertyName("password")>
    Public Property Password As String
End Class
