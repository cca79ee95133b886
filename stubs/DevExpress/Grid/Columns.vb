' Stand-in for DevExpress (DevExpress.XtraGrid.Columns): only what the project's files use.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns
    Public Enum FixedStyle
        None = 0
        Left = 1
        Right = 2
    End Enum
    Public Enum AutoFilterCondition
        [Default] = 0
        [Like] = 1
        [Equals] = 2
        Contains = 3
        BeginsWith = 4
        EndsWith = 5
        Greater = 6
        GreaterOrEqual = 7
        Less = 8
        LessOrEqual = 9
    End Enum
    Public Enum FilterPopupMode
        [Default] = 0
        List = 1
        CheckedList = 2
    End Enum

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowGroup As DefaultBoolean
        Public Property AllowMove As Boolean = True
        Public Property AllowShowHide As Boolean = True
        Public Property AllowSort As DefaultBoolean
        Public Property ShowInCustomizationForm As Boolean = True
        Public Property FixedWidth As Boolean
    End Class
    Public Class OptionsColumnFilter
        Public Property AllowFilter As Boolean = True
        Public Property FilterPopupMode As FilterPopupMode
        Public Property AllowFilterModeChanging As DefaultBoolean
        Public Property AutoFilterCondition As AutoFilterCondition
    End Class
    Public Class OptionsColumnEditForm
        Public Property ColumnSpan As Integer = 1
        Public Property StartNewRow As Boolean
        Public Property Visible As DefaultBoolean
        Public Property CaptionLocation As DevExpress.XtraGrid.EditForm.EditFormColumnCaptionLocation
    End Class

    ' A column filter kept as a criteria string; the view turns it into a row filter.
    Public Class ColumnFilterInfo
        Public ReadOnly Property FilterString As String = ""
        ''' <summary>
        ''' The display text is dropped and only the criteria string is kept; the DevExpress class
        ''' keeps it as the filter's DisplayText.
        ''' </summary>
        Public Sub New()
        End Sub
        ''' <summary>
        ''' A null criteria string becomes "" here, so FilterString is never null.
        ''' </summary>
        Public Sub New(filterString As String)
            Me.FilterString = If(filterString, "")
        End Sub
        ''' <summary>
        ''' The second argument is ignored.
        ''' </summary>
        Public Sub New(filterString As String, displayText As String)
            Me.New(filterString)
        End Sub
        Public Sub New(column As GridColumn, value As Object)
            If value IsNot Nothing AndAlso column IsNot Nothing Then FilterString = "[" & column.FieldName & "] = '" & value.ToString().Replace("'", "''") & "'"
        End Sub
    End Class

    Public Class GridColumn
        Inherits Component
        Friend View As ColumnView
        Private _visible As Boolean, _visibleIndex As Integer = -1, _caption As String = "", _fieldName As String = ""
        Private _width As Integer = 75, _sortOrder As ColumnSortOrder, _groupIndex As Integer = -1, _filter As New ColumnFilterInfo()
        Private _edit As RepositoryItem
        Friend SortIndexValue As Integer = -1

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property ToolTip As String = ""
        Public Property MinWidth As Integer = 20
        Public Property MaxWidth As Integer
        Public Property Fixed As FixedStyle
        Public Property SortMode As ColumnSortMode
        Public Property FilterMode As ColumnFilterMode
        Public Property GroupInterval As ColumnGroupInterval
        Public Property UnboundType As UnboundColumnType
        Public Property UnboundExpression As String = ""
        Public Property UnboundDataType As Type
        Public Property ShowUnboundExpressionMenu As Boolean
        Public Property ShowButtonMode As ShowButtonModeEnum
        Public ReadOnly Property AppearanceCell As New AppearanceObject()
        Public ReadOnly Property AppearanceHeader As New AppearanceObject()
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public ReadOnly Property GroupFormat As New FormatInfo()
        Public ReadOnly Property OptionsColumn As New OptionsColumn()
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter()
        Public ReadOnly Property OptionsEditForm As New OptionsColumnEditForm()
        Public ReadOnly Property Summary As New GridColumnSummaryItemCollection(Me)

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "") : Changed(True)
            End Set
        End Property
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "") : Changed(False)
            End Set
        End Property
        Friend Function GetCaption() As String
            Return If(_caption <> "", _caption, _fieldName)
        End Function
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If value = _visible Then Return
                _visible = value
                If value AndAlso _visibleIndex < 0 Then
                    _visibleIndex = If(View Is Nothing, 0, View.Columns.Cast(Of GridColumn).Count(Function(c) c._visible AndAlso c IsNot Me))
                ElseIf Not value Then
                    _visibleIndex = -1
                End If
                Changed(False)
            End Set
        End Property
        ' Visible columns show in VisibleIndex order; -1 hides the column.
        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = value : _visible = value >= 0 : Changed(False)
            End Set
        End Property
        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value : Changed(False)
            End Set
        End Property
        Public Property SortOrder As ColumnSortOrder
            Get
                Return _sortOrder
            End Get
            Set(value As ColumnSortOrder)
                If value = _sortOrder Then Return
                _sortOrder = value
                If value = ColumnSortOrder.None Then
                    SortIndexValue = -1
                ElseIf SortIndexValue < 0 AndAlso View IsNot Nothing Then
                    SortIndexValue = View.Columns.Cast(Of GridColumn).Where(Function(c) c IsNot Me).Select(Function(c) c.SortIndexValue).DefaultIfEmpty(-1).Max() + 1
                ElseIf SortIndexValue < 0 Then
                    SortIndexValue = 0
                End If
                Changed(True)
            End Set
        End Property
        Public Property SortIndex As Integer
            Get
                Return SortIndexValue
            End Get
            Set(value As Integer)
                SortIndexValue = value
                If value < 0 Then _sortOrder = ColumnSortOrder.None Else If _sortOrder = ColumnSortOrder.None Then _sortOrder = ColumnSortOrder.Ascending
                Changed(True)
            End Set
        End Property
        Public Property GroupIndex As Integer
            Get
                Return _groupIndex
            End Get
            Set(value As Integer)
                _groupIndex = value : Changed(True)
            End Set
        End Property
        Friend Property FilterInfo As ColumnFilterInfo
            Get
                Return _filter
            End Get
            Set(value As ColumnFilterInfo)
                _filter = If(value, New ColumnFilterInfo()) : Changed(True)
            End Set
        End Property
        Public Property ColumnEdit As RepositoryItem
            Get
                Return _edit
            End Get
            Set(value As RepositoryItem)
                _edit = value : Changed(False)
            End Set
        End Property
        Public ReadOnly Property SummaryItem As GridColumnSummaryItem
            Get
                If Summary.Count = 0 Then Summary.Add(New GridColumnSummaryItem())
                Return Summary(0)
            End Get
        End Property
        ' The type of the column's values (the data source's, else the unbound type).
        Public ReadOnly Property ColumnType As Type
            Get
                Dim t = View?.FieldType(FieldName)
                If t IsNot Nothing Then Return t
                If UnboundDataType IsNot Nothing Then Return UnboundDataType
                Select Case UnboundType
                    Case UnboundColumnType.Integer : Return GetType(Integer)
                    Case UnboundColumnType.Decimal : Return GetType(Decimal)
                    Case UnboundColumnType.DateTime : Return GetType(DateTime)
                    Case UnboundColumnType.Boolean : Return GetType(Boolean)
                    Case UnboundColumnType.String : Return GetType(String)
                End Select
                Return GetType(Object)
            End Get
        End Property
        ' Groups the view by this column (after the columns already grouped).
        Public Sub Group()
            If GroupIndex >= 0 Then Return
            GroupIndex = If(View Is Nothing, 0, View.Columns.Select(Function(c) c.GroupIndex).DefaultIfEmpty(-1).Max() + 1)
        End Sub
        ''' <summary>
        ''' This does nothing in this stub, so the column keeps its set Width; DevExpress's BestFit
        ''' resizes the column to fit its header and cell contents.
        ''' </summary>
        Public Sub BestFit()
        End Sub
        Private Sub Changed(data As Boolean)
            If View IsNot Nothing Then View.OnColumnChanged(data)
        End Sub
        Public Overrides Function ToString() As String
            Return GetCaption()
        End Function
    End Class

    Public Class TileViewColumn
        Inherits GridColumn
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)
        Private ReadOnly _view As ColumnView
        Public Sub New(view As ColumnView)
            _view = view
        End Sub
        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub
        Friend Function AddField(fieldName As String) As GridColumn
            Dim c As New GridColumn() With {.FieldName = fieldName, .Name = "col" & fieldName}
            Add(c)
            Return c
        End Function
        Public Function AddVisible(fieldName As String) As GridColumn
            Dim c = AddField(fieldName)
            c.Visible = True
            Return c
        End Function
        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
        End Function
        Friend Function ColumnByName(columnName As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) String.Equals(c.Name, columnName, StringComparison.OrdinalIgnoreCase))
        End Function
        ' By field name first, then by name (the designer's column names).
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return If(ColumnByFieldName(fieldName), ColumnByName(fieldName))
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = _view
            If item.Visible AndAlso item.VisibleIndex < 0 Then item.VisibleIndex = Me.Where(Function(c) c.Visible).Count() - 1
            _view.OnColumnChanged(True)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).View = Nothing
            MyBase.RemoveItem(index)
            _view.OnColumnChanged(True)
        End Sub
        Protected Overrides Sub ClearItems()
            For Each c In Me
                c.View = Nothing
            Next
            MyBase.ClearItems()
            _view.OnColumnChanged(True)
        End Sub
    End Class

    Public Class GridColumnSortInfo
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property SortOrder As ColumnSortOrder
        Public Sub New(column As GridColumn, sortOrder As ColumnSortOrder)
            Me.Column = column : Me.SortOrder = sortOrder
        End Sub
    End Class

    ' The view's sort, kept on the columns (SortOrder, SortIndex), so the grid and the layout read one place.
    Public Class GridColumnSortInfoCollection
        Implements IEnumerable(Of GridColumnSortInfo)
        Private ReadOnly _view As ColumnView
        Public Sub New(view As ColumnView)
            _view = view
        End Sub
        Private Function Sorted() As List(Of GridColumn)
            Return _view.Columns.Where(Function(c) c.SortOrder <> ColumnSortOrder.None).OrderBy(Function(c) c.SortIndex).ToList()
        End Function
        Public ReadOnly Property Count As Integer
            Get
                Return Sorted().Count
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As GridColumnSortInfo
            Get
                Dim c = Sorted()(index)
                Return New GridColumnSortInfo(c, c.SortOrder)
            End Get
        End Property
        Public Sub Add(info As GridColumnSortInfo)
            Add(info.Column, info.SortOrder)
        End Sub
        Public Sub Add(column As GridColumn, sortOrder As ColumnSortOrder)
            If column Is Nothing Then Return
            If column.View Is Nothing Then _view.Columns.Add(column)
            column.SortIndexValue = -1
            column.SortOrder = ColumnSortOrder.None
            column.SortOrder = sortOrder
        End Sub
        Public Sub AddRange(infos As GridColumnSortInfo())
            For Each i In infos
                Add(i)
            Next
        End Sub
        Public Sub Clear()
            _view.BeginSort()
            For Each c In _view.Columns
                c.SortOrder = ColumnSortOrder.None
            Next
            _view.EndSort()
        End Sub
        Public Function GetEnumerator() As IEnumerator(Of GridColumnSortInfo) Implements IEnumerable(Of GridColumnSortInfo).GetEnumerator
            Return Sorted().Select(Function(c) New GridColumnSortInfo(c, c.SortOrder)).GetEnumerator()
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class
End Namespace
