' Stand-in for the Google Maps web services the program calls (geocoding and distance matrix).
' Geocoding answers from an address table that a run supplies: a text file, one place per line,
' "address<TAB>lat,lng[<TAB>place id]". Distance is the great-circle distance between the two points (an address of
' the table or a "lat,lng" pair) and the duration follows from it at a fixed 80 km/h.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports Newtonsoft.Json.Linq

Public Class GoogleMapsHost
    Inherits HttpHost
    Private Const SpeedMetresPerSecond As Double = 80000 / 3600
    Private ReadOnly places As New List(Of String())

    Public Sub New(port As Integer, addressTable As String)
        MyBase.New(port)
        For Each line In File.ReadAllLines(addressTable)
            If line.Contains(vbTab) Then places.Add(line.Split(ControlChars.Tab))
        Next
    End Sub

    Protected Overrides Function Answer(request As HttpListenerRequest, body As String, ByRef status As Integer) As String
        Dim q = request.QueryString
        Select Case request.Url.AbsolutePath
            Case "/maps/api/geocode/json"
                ' The key parameter is never checked, and an address must equal a table entry
                ' apart from case; Google needs a valid key and matches looser address text.
                Dim point = If(q("place_id") IsNot Nothing, places.FirstOrDefault(Function(p) p.Length > 2 AndAlso p(2) = q("place_id")), places.FirstOrDefault(Function(p) String.Equals(p(0), q("address"), StringComparison.OrdinalIgnoreCase)))
                If point Is Nothing Then Return New JObject From {{"status", "ZERO_RESULTS"}, {"results", New JArray}}.ToString()
                Dim ll = LatLng(point(1))
                Dim location As New JObject From {{"lat", ll(0)}, {"lng", ll(1)}}
                Return New JObject From {{"status", "OK"}, {"results", New JArray From {New JObject From {{"formatted_address", point(0)}, {"geometry", New JObject From {{"location", location}}}}}}}.ToString()
            Case "/maps/api/distancematrix/json"
                ' Origins and destinations are each taken as one place, so a "|"-separated list
                ' gives NOT_FOUND; Google gives a row per origin and an element per destination.
                Dim a = Resolve(q("origins")), b = Resolve(q("destinations"))
                Dim element As JObject
                If a Is Nothing OrElse b Is Nothing Then
                    element = New JObject From {{"status", "NOT_FOUND"}}
                Else
                    Dim metres = GreatCircleMetres(a, b)
                    element = New JObject From {{"status", "OK"},
                        {"distance", New JObject From {{"value", Math.Round(metres)}, {"text", (metres / 1609.344).ToString("0.0", CultureInfo.InvariantCulture) & " mi"}}},
                        {"duration", New JObject From {{"value", Math.Round(metres / SpeedMetresPerSecond)}, {"text", Math.Round(metres / SpeedMetresPerSecond / 60) & " mins"}}}}
                End If
                Return New JObject From {{"status", "OK"}, {"rows", New JArray From {New JObject From {{"elements", New JArray From {element}}}}}}.ToString()
        End Select
        status = 404
        Return "{""status"":""INVALID_REQUEST""}"
    End Function

    Private Function Resolve(place As String) As Double()
        If place Is Nothing Then Return Nothing
        Dim ll = LatLng(place)
        If ll IsNot Nothing Then Return ll
        Dim p = places.FirstOrDefault(Function(x) String.Equals(x(0), place, StringComparison.OrdinalIgnoreCase))
        Return If(p Is Nothing, Nothing, LatLng(p(1)))
    End Function

    Private Shared Function LatLng(text As String) As Double()
        Dim parts = text.Split(","c)
        Dim lat, lng As Double
        If parts.Length = 2 AndAlso Double.TryParse(parts(0), NumberStyles.Float, CultureInfo.InvariantCulture, lat) AndAlso
           Double.TryParse(parts(1), NumberStyles.Float, CultureInfo.InvariantCulture, lng) Then Return {lat, lng}
        Return Nothing
    End Function

    ' Haversine distance on a sphere of the earth's mean radius.
    Private Shared Function GreatCircleMetres(a As Double(), b As Double()) As Double
        Dim rad = Math.PI / 180
        Dim dLat = (b(0) - a(0)) * rad, dLng = (b(1) - a(1)) * rad
        Dim h = Math.Sin(dLat / 2) ^ 2 + Math.Cos(a(0) * rad) * Math.Cos(b(0) * rad) * Math.Sin(dLng / 2) ^ 2
        Return 2 * 6371008.8 * Math.Asin(Math.Sqrt(h))
    End Function
End Class
