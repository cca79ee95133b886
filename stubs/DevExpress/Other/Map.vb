' Stand-in for DevExpress (DevExpress.XtraMap): only what the project's files use.
' MapControl draws no tiles: it lists its layers' items (tile source, pins with their coordinates, centre and zoom).
Imports System.Collections.ObjectModel
Imports System.Collections.Specialized
Imports System.ComponentModel
Imports System.Globalization

Namespace DevExpress.XtraMap
    Public Enum OpenStreetMapKind
        Basic = 0
    End Enum

    Public Structure GeoPoint
        Public Property Latitude As Double
        Public Property Longitude As Double
        Public Sub New(latitude As Double, longitude As Double)
            Me.Latitude = latitude : Me.Longitude = longitude
        End Sub
        Public Overrides Function ToString() As String
            Return Latitude.ToString("0.######", CultureInfo.InvariantCulture) & ", " & Longitude.ToString("0.######", CultureInfo.InvariantCulture)
        End Function
    End Structure

    Public Class MapWebRequestEventArgs
        Inherits EventArgs
        Public Property UserAgent As String
    End Class

    Public MustInherit Class MapDataProviderBase
        Inherits Component
    End Class
    Public Class OpenStreetMapDataProvider
        Inherits MapDataProviderBase
        ''' <summary>
        ''' WebRequest is never raised here, since no tiles are fetched, unlike DevExpress, which
        ''' raises it before each tile request so that a UserAgent can be set.
        ''' </summary>
        Public Event WebRequest As EventHandler(Of MapWebRequestEventArgs)
        Public Property Kind As OpenStreetMapKind
        Public Property TileUriTemplate As String
    End Class
    Public Class AzureMapDataProvider
        Inherits MapDataProviderBase
    End Class

    Public MustInherit Class MapItem
    End Class
    Public Class MapPushpin
        Inherits MapItem
        Public Property Location As GeoPoint
        Public Property Text As String
        Public Overrides Function ToString() As String
            Return Text & "  (" & Location.ToString() & ")"
        End Function
    End Class
    Public Class MapItemStorage
        Public ReadOnly Property Items As New ObservableCollection(Of MapItem)
    End Class

    Public MustInherit Class LayerBase
    End Class
    Public Class ImageLayer
        Inherits LayerBase
        Public Property DataProvider As MapDataProviderBase
    End Class
    Public Class VectorItemsLayer
        Inherits LayerBase
        Public Property Data As MapItemStorage
    End Class

    Public Class MapStyle
        Public Property Font As Font
    End Class
    Public Class NavigationPanelOptions
        ''' <summary>
        ''' The navigation panel styles are only kept; no coordinates or scale are drawn with them.
        ''' </summary>
        Public ReadOnly Property CoordinatesStyle As New MapStyle
        Public ReadOnly Property ScaleStyle As New MapStyle
    End Class

    Public Class MapControl
        Inherits ListBox
        Implements ISupportInitialize
        Private _center As GeoPoint
        Private _zoom As Double = 1
        Public ReadOnly Property Layers As New ObservableCollection(Of LayerBase)
        Public ReadOnly Property NavigationPanelOptions As New NavigationPanelOptions
        Public Sub New()
            AddHandler Layers.CollectionChanged, Sub(s, e)
                                                     If e.NewItems IsNot Nothing Then
                                                         For Each l In e.NewItems.OfType(Of VectorItemsLayer)()
                                                             If l.Data IsNot Nothing Then AddHandler l.Data.Items.CollectionChanged, AddressOf ItemsChanged
                                                         Next
                                                     End If
                                                     ShowItems()
                                                 End Sub
        End Sub
        Public Property CenterPoint As GeoPoint
            Get
                Return _center
            End Get
            Set(value As GeoPoint)
                _center = value
                ShowItems()
            End Set
        End Property
        Public Property ZoomLevel As Double
            Get
                Return _zoom
            End Get
            Set(value As Double)
                _zoom = value
                ShowItems()
            End Set
        End Property
        Private Sub ItemsChanged(sender As Object, e As NotifyCollectionChangedEventArgs)
            ShowItems()
        End Sub
        Private Sub ShowItems()
            Items.Clear()
            Items.Add("Centre " & _center.ToString() & ", zoom " & _zoom)
            For Each l In Layers
                Dim img = TryCast(l, ImageLayer)
                Dim osm = TryCast(img?.DataProvider, OpenStreetMapDataProvider)
                If osm IsNot Nothing Then Items.Add("Tiles: " & osm.TileUriTemplate)
                Dim vec = TryCast(l, VectorItemsLayer)
                If vec?.Data IsNot Nothing Then
                    For Each it In vec.Data.Items
                        Items.Add(it)
                    Next
                End If
            Next
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
