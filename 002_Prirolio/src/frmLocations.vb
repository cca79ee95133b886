' Shows a map with OpenStreetMap tiles and a pin layer bound to one shared item storage, then adds
' a pushpin for each company row that has coordinates. Load builds the pin layer over the storage
' before calling AddPoints, so pins added later appear through that layer.
Imports System.Globalization
Imports DevExpress.XtraMap

Public Class frmLocations

    ''' <summary>
    ''' Shared by Load, which binds it to the pin layer, and AddPoints, which fills it.
    ''' </summary>
    Dim storage As New MapItemStorage
    Private Sub frmLocations_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Create an OpenStreetMap layer.


        Dim osm As New DevExpress.XtraMap.ImageLayer()
        Dim osmDataProvider = New DevExpress.XtraMap.OpenStreetMapDataProvider()
        osmDataProvider.TileUriTemplate = "https://tile.openstreetmap.org/{z}/{x}/{y}.png"
        AddHandler osmDataProvider.WebRequest, Sub(s, args)
                                                   args.UserAgent = "MyApp/1.0"
                                               End Sub

        osm.DataProvider = osmDataProvider
        ' Add the layer to the map.
        map.Layers.Clear()
        map.Layers.Add(osm)

        ' Set the center point to Phoenix, AZ.
        map.CenterPoint = New GeoPoint(33.4484, -112.074)
        ' Set the zoom level.
        map.ZoomLevel = 10

        Dim pins As New DevExpress.XtraMap.VectorItemsLayer()

        pins.Data = storage
        map.Layers.Add(pins)
        ' These values replace the earlier center and zoom, so the map opens at zoom 5.
        map.CenterPoint = New GeoPoint(33.4484, -112.074)
        map.ZoomLevel = 5
        AddPoints()
    End Sub
    Private Sub AddPoints()

        For Each rowx In DT_Company.Rows
            If rowx("LocationCoordinates") IsNot DBNull.Value Then
                Dim pin As New DevExpress.XtraMap.MapPushpin()

                ' point.
                Dim location = CStr(rowx("LocationCoordinates"))
                ' Expects "latitude,longitude" with dot decimals, so "33.45,-112.07" gives 33.45
                ' and -112.07 under the invariant culture whatever the machine locale.
                Dim parts = location.Split(","c)
                Dim latitude As Double = Double.Parse(parts(0), CultureInfo.InvariantCulture)
                Dim longitude As Double = Double.Parse(parts(1), CultureInfo.InvariantCulture)
                pin.Location = New GeoPoint(latitude, longitude)
                ' This sets the form's own caption, so it ends showing the last pinned company's
                ' name.
                Text = rowx("AddCoNm").ToString
                pin.Text = Text
                ' Add the point to the storage.
                storage.Items.Add(pin)
            End If
        Next


    End Sub


End Class
