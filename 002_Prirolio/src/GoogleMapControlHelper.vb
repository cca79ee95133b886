Imports System.Net.Http
Imports DevExpress.XtraMap

''' <summary>
''' Shows Google map tiles in a MapControl: opens a Map Tiles API session (map type, language,
''' region) and points the map's tile layer at the session's tile URLs.
''' </summary>
Public Class GoogleMapControlHelper
    Public Shared tilesUrl As String = "https://tile.googleapis.com/v1/"

    Public Shared Async Function ConnectMapControlToGoogleMapsAsync(map As MapControl, apiKey As String, mapType As String, language As String, region As String) As Task
        Dim body = Newtonsoft.Json.JsonConvert.SerializeObject(New With {mapType, language, region})
        Dim session As String
        Using client As New HttpClient()
            Dim response = Await client.PostAsync(tilesUrl & "createSession?key=" & Uri.EscapeDataString(apiKey), New StringContent(body, Text.Encoding.UTF8, "application/json"))
            Dim json = Await response.Content.ReadAsStringAsync()
            If Not response.IsSuccessStatusCode Then Throw New HttpRequestException("Google map tiles session failed: " & json)
            session = CStr(Newtonsoft.Json.Linq.JObject.Parse(json)("session"))
        End Using
        Dim provider As New OpenStreetMapDataProvider()
        provider.TileUriTemplate = tilesUrl & "2dtiles/{z}/{x}/{y}?session=" & session & "&key=" & Uri.EscapeDataString(apiKey)
        Dim layer As New ImageLayer()
        layer.DataProvider = provider
        map.Layers.Clear()
        map.Layers.Add(layer)
    End Function
End Class
