' Stand-in for DevExpress (DevExpress.XtraGrid.Views.Tile): only what the project's files use.
' A tile view shows its rows like the grid view does (one row a tile), grouped by ColumnSet.GroupColumn.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Tile
    ''' <summary>
    ''' TileView turns the column view's row clicks into ItemClick and sets GroupIndex on the column
    ''' chosen as ColumnSet.GroupColumn. Unlike DevExpress, this stub only stores the tile template,
    ''' tile rows, columns, spans and tile options and never uses them for layout. It never raises
    ''' ItemDrop or BeforeItemDrop, so setting AllowDrag does not let tiles be dragged.
    ''' </summary>
    Public Enum TileViewLayoutMode
        [Default] = 0
        List = 1
        Kanban = 2
        Table = 3
        ItemSize = 4
    End Enum
    Public Enum TileViewEditingMode
        [Default] = 0
        Inplace = 1
        EditForm = 2
        InplaceCurrentItem = 3
    End Enum

    Public Class TileView
        Inherits ColumnView
        Public ReadOnly Property ColumnSet As TileViewColumns
        Public ReadOnly Property OptionsTiles As New TileViewOptionsTiles()
        Public ReadOnly Property OptionsDragDrop As New TileViewOptionsDragDrop()
        Public ReadOnly Property TileTemplate As New List(Of TileViewItemElement)
        Public ReadOnly Property TileColumns As New List(Of Object)
        Public ReadOnly Property TileRows As New List(Of Object)
        Public ReadOnly Property TileSpans As New List(Of Object)
        Public Event ItemClick(sender As Object, e As TileViewItemClickEventArgs)
        Public Event ItemDrop(sender As Object, e As ItemDropEventArgs)
        Public Event BeforeItemDrop(sender As Object, e As BeforeItemDropEventArgs)
        Public Sub New()
            ColumnSet = New TileViewColumns(Me)
        End Sub
        Friend Overrides ReadOnly Property UsesEditForm As Boolean
            Get
                Return True
            End Get
        End Property
        Friend Overrides Sub OnRowClick(rowHandle As Integer, e As MouseEventArgs)
            RaiseEvent ItemClick(Me, New TileViewItemClickEventArgs(rowHandle))
        End Sub
        Public Function CalcHitInfo(pt As Point) As ViewInfo.TileViewHitInfo
            Dim hit = HitTest(pt)
            Return New ViewInfo.TileViewHitInfo(HandleAt(hit))
        End Function
    End Class

    ' GroupColumn groups (sorts) the tiles by that column.
    Public Class TileViewColumns
        Private ReadOnly _view As TileView
        Private _group As GridColumn
        Public Sub New(view As TileView)
            _view = view
        End Sub
        Public Property GroupColumn As GridColumn
            Get
                Return _group
            End Get
            Set(value As GridColumn)
                If _group IsNot Nothing Then _group.GroupIndex = -1
                _group = value
                If value IsNot Nothing Then value.GroupIndex = 0
            End Set
        End Property
    End Class
    Public Class TileViewOptionsTiles
        Public Property HorizontalContentAlignment As HorzAlignment
        Public Property VerticalContentAlignment As VertAlignment
        Public Property ItemSize As Size
        Public Property LayoutMode As TileViewLayoutMode
        Public Property RowCount As Integer
    End Class
    Public Class TileViewOptionsDragDrop
        Public Property AllowDrag As Boolean
    End Class
    Public Class TileViewItemElementImageOptions
        Public Property ImageAlignment As Object
        Public Property ImageScaleMode As Object
    End Class
    Public Class TileViewItemElementAppearance
        Public ReadOnly Property Selected As New AppearanceObject()
    End Class
    Public Class TileViewItemElement
        Public Property Column As GridColumn
        Public Property ColumnIndex As Integer
        Public Property RowIndex As Integer
        Public Property Text As String = ""
        Public Property TextAlignment As Object
        Public ReadOnly Property ImageOptions As New TileViewItemElementImageOptions()
        Public ReadOnly Property Appearance As New TileViewItemElementAppearance()
    End Class

    Public Class TileViewItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
    End Class
    Public Class ItemDropEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
    End Class
    Public Class BeforeItemDropEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property NewGroupColumnValue As Object
        Public ReadOnly Property NewListSourceRowIndex As Integer
        Public Property Handled As Boolean
        Public Sub New(rowHandle As Integer, newGroupColumnValue As Object, newListSourceRowIndex As Integer)
            Me.RowHandle = rowHandle : Me.NewGroupColumnValue = newGroupColumnValue : Me.NewListSourceRowIndex = newListSourceRowIndex
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Tile.ViewInfo
    Public Class TileViewHitInfo
        Public ReadOnly Property RowHandle As Integer
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property InItem As Boolean
            Get
                Return RowHandle >= 0
            End Get
        End Property
    End Class
End Namespace
