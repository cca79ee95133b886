Imports System.Globalization
Imports CaltaBex

''' <summary>
''' Geocodes an address through modPrirolio.GeocodeToLatLng (Google geocoding API, key
''' modPrirolio.googleMapsApiKey) and returns it as a GeocodeResult.
''' </summary>
Friend Class GoogleGeocodingService
    ''' <summary>
    ''' Runs the blocking GeocodeToLatLng call on a thread-pool thread; an empty reply means
    ''' failure, and errorMessage then carries the reason.
    ''' </summary>
    Public Shared Function GetCoordinatesFromAddressAsync(address As String) As Task(Of GeocodeResult)
        Return Task.Run(Function()
                            Dim errorMessage As String = ""
                            Dim latLng = modPrirolio.GeocodeToLatLng(address, modPrirolio.googleMapsApiKey, errorMessage)
                            ' FormattedAddress echoes the input address as given.
                            Dim result As New GeocodeResult With {.Success = latLng <> "", .Status = If(latLng <> "", "OK", "ERROR"), .ErrorMessage = errorMessage, .FormattedAddress = address}
                            If result.Success Then
                                Dim parts = latLng.Split(","c)
                                ' The reply is split as "lat,lng", e.g. "40.7128,-74.0060" gives
                                ' Latitude 40.7128 and Longitude -74.0060; invariant culture keeps
                                ' the dot as decimal separator under any user locale.
                                result.Latitude = Decimal.Parse(parts(0), NumberStyles.Float, CultureInfo.InvariantCulture)
                                result.Longitude = Decimal.Parse(parts(1), NumberStyles.Float, CultureInfo.InvariantCulture)
                            End If
                            Return result
                        End Function)
    End Function
End Class
