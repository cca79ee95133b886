' Form that, when loaded, connects its map control to Google Maps as a US English road map.
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraMap
Imports DevExpress.XtraMap.Native
Imports CaltaBex

Public Class frmProjectsMap

    Private Async Sub FrmMap_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Load returns at this await, so the form may show before the map connection finishes.
        Await GoogleMapControlHelper.ConnectMapControlToGoogleMapsAsync(MapControl1, modPrirolio.googleMapsApiKey, "roadmap", "en-US", "US")

    End Sub

End Class
