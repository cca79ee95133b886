' Stand-in for DevExpress (DevExpress.XtraPivotGrid): only what the project's files use.
' Groups the data source's rows by the row-area fields (one grid row each) and the column-area fields (one
' grid column per value and data field) and shows the data fields' sums plainly in a DataGridView.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid

Namespace DevExpress.XtraPivotGrid
    ''' <summary>
    ''' Changing the data source, data member, a field's area, index or visibility, or the bound
    ''' list (when it is an IBindingList) rebuilds a plain DataGridView through RefreshData, which
    ''' groups the rows by the row and column fields and sums each data field for every row and
    ''' column key. Unlike DevExpress, this stub only sums and never applies summary types, format
    ''' rules, appearances, field editors or look and feel. It draws no field headers, group
    ''' subtotals or column grand totals, and of the option classes it reads only
    ''' ShowRowGrandTotals.
    ''' </summary>
    Public Enum PivotArea
        RowArea = 0
        ColumnArea = 1
        FilterArea = 2
        DataArea = 3
    End Enum
    Public Enum PivotSortOrder
        Ascending = 0
        Descending = 1
    End Enum
    Public Enum PivotGridBestFitMode
        [Default] = 0
        None = 1
    End Enum
    Public Enum PivotDataProcessingEngine
        [Default] = 0
        Legacy = 1
        Optimized = 2
    End Enum

    Public Class PivotGridControl
        Inherits UserControl
        Implements ISupportInitialize
        Private _source As Object, _member As String = "", _init As Boolean
        Private ReadOnly _dgv As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .ReadOnly = True, .RowHeadersVisible = False, .BackgroundColor = SystemColors.Window, .AllowUserToResizeRows = False}
        Private _list As IList
        Private ReadOnly _rowKeys As New List(Of Object())
        Private ReadOnly _colKeys As New List(Of Object())
        Public ReadOnly Property Fields As PivotGridFieldCollection
        Public ReadOnly Property FormatRules As New List(Of PivotGridFormatRule)
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection()
        Public ReadOnly Property OptionsView As New PivotGridOptionsView()
        Public ReadOnly Property OptionsBehavior As New PivotGridOptionsBehavior()
        Public ReadOnly Property OptionsData As New PivotGridOptionsData()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property MenuManager As Object
        Public Event CellClick(sender As Object, e As PivotCellEventArgs)

        Public Sub New()
            Fields = New PivotGridFieldCollection(Me)
            Controls.Add(_dgv)
            AddHandler _dgv.CellClick, AddressOf Dgv_CellClick
            AddHandler _dgv.Click, Sub(s, e) OnClick(e)
        End Sub
        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                _source = value : RefreshData()
            End Set
        End Property
        Public Property DataMember As String
            Get
                Return _member
            End Get
            Set(value As String)
                _member = If(value, "") : RefreshData()
            End Set
        End Property
        Private Function Area(a As PivotArea) As List(Of PivotGridField)
            Return Fields.Where(Function(f) f.Visible AndAlso f.Area = a).OrderBy(Function(f) f.AreaIndex).ToList()
        End Function
        Private Shared Function KeyText(k As Object()) As String
            Return String.Join(" | ", k.Select(Function(v) Convert.ToString(v)))
        End Function
        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            RefreshData()
        End Sub
        Public Sub BestFit()
            _dgv.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        End Sub
        Public Sub RefreshData()
            If _init Then Return
            If TypeOf _list Is IBindingList Then RemoveHandler DirectCast(_list, IBindingList).ListChanged, AddressOf OnListChanged
            Dim list = GridData.ListOf(_source, _member)
            _list = list
            If TypeOf _list Is IBindingList Then AddHandler DirectCast(_list, IBindingList).ListChanged, AddressOf OnListChanged
            Dim rf = Area(PivotArea.RowArea), cf = Area(PivotArea.ColumnArea), df = Area(PivotArea.DataArea)
            Dim sums As New Dictionary(Of String, Decimal)
            Dim rows As New Dictionary(Of String, Object()), cols As New Dictionary(Of String, Object())
            For Each item In list
                Dim rk = rf.Select(Function(f) GridData.GetField(item, f.DataFieldName)).ToArray()
                Dim ck = cf.Select(Function(f) GridData.GetField(item, f.DataFieldName)).ToArray()
                rows(KeyText(rk)) = rk : cols(KeyText(ck)) = ck
                For i = 0 To df.Count - 1
                    Dim v = GridData.GetField(item, df(i).DataFieldName)
                    Dim k = KeyText(rk) & ChrW(1) & KeyText(ck) & ChrW(1) & i
                    Dim d As Decimal = 0
                    sums.TryGetValue(k, d)
                    If v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso IsNumeric(v) Then d += CDec(v)
                    sums(k) = d
                Next
            Next
            _rowKeys.Clear() : _rowKeys.AddRange(Sorted(rows.Values, rf))
            _colKeys.Clear() : _colKeys.AddRange(Sorted(cols.Values, cf))
            _dgv.Columns.Clear()
            _dgv.Rows.Clear()
            For Each f In rf
                _dgv.Columns.Add("r" & _dgv.Columns.Count, f.HeaderText)
            Next
            For Each ck In _colKeys
                For i = 0 To df.Count - 1
                    Dim colText = String.Join(" | ", cf.Select(Function(f, j) f.ValueFormat.GetDisplayText(ck(j))))
                    _dgv.Columns.Add("c" & _dgv.Columns.Count, If(cf.Count = 0, df(i).HeaderText, colText & If(df.Count > 1, " - " & df(i).HeaderText, "")))
                Next
            Next
            If df.Count > 0 AndAlso OptionsView.ShowRowGrandTotals Then _dgv.Columns.Add("t", "Grand Total")
            If _dgv.Columns.Count = 0 Then Return
            For Each rk In _rowKeys
                Dim cells As New List(Of Object)
                For i = 0 To rf.Count - 1
                    cells.Add(rf(i).ValueFormat.GetDisplayText(rk(i)))
                Next
                Dim total As Decimal = 0
                For Each ck In _colKeys
                    For i = 0 To df.Count - 1
                        Dim d As Decimal = 0
                        If sums.TryGetValue(KeyText(rk) & ChrW(1) & KeyText(ck) & ChrW(1) & i, d) Then cells.Add(df(i).CellFormat.GetDisplayText(d)) : total += d Else cells.Add("")
                    Next
                Next
                If df.Count > 0 AndAlso OptionsView.ShowRowGrandTotals Then cells.Add(total.ToString("N2"))
                _dgv.Rows.Add(cells.ToArray())
            Next
        End Sub
        Private Shared Function Sorted(keys As IEnumerable(Of Object()), fields As List(Of PivotGridField)) As IEnumerable(Of Object())
            Dim q = keys.OrderBy(Function(k) 0)
            For i = 0 To fields.Count - 1
                Dim j = i
                q = If(fields(j).SortOrder = PivotSortOrder.Descending,
                    q.ThenByDescending(Function(k) k(j), Comparer(Of Object).Create(AddressOf CompareValues)),
                    q.ThenBy(Function(k) k(j), Comparer(Of Object).Create(AddressOf CompareValues)))
            Next
            Return q.ToList()
        End Function
        Private Shared Function CompareValues(a As Object, b As Object) As Integer
            If TypeOf a Is DBNull Then a = Nothing
            If TypeOf b Is DBNull Then b = Nothing
            Return Comparer.Default.Compare(a, b)
        End Function
        Private Sub Dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 OrElse e.RowIndex >= _rowKeys.Count Then Return
            Dim rf = Area(PivotArea.RowArea), df = Area(PivotArea.DataArea)
            Dim ci = e.ColumnIndex - rf.Count
            Dim ck = If(ci >= 0 AndAlso df.Count > 0 AndAlso ci \ df.Count < _colKeys.Count, _colKeys(ci \ df.Count), Nothing)
            RaiseEvent CellClick(Me, New PivotCellEventArgs(Me, _rowKeys(e.RowIndex), ck))
        End Sub
        Friend Function FieldValue(field As PivotGridField, rowKey As Object(), colKey As Object()) As Object
            Dim i = Area(PivotArea.RowArea).IndexOf(field)
            If i >= 0 Then Return rowKey(i)
            i = Area(PivotArea.ColumnArea).IndexOf(field)
            If i >= 0 AndAlso colKey IsNot Nothing Then Return colKey(i)
            Return Nothing
        End Function
        Friend Function ColumnFields() As PivotGridField()
            Return Area(PivotArea.ColumnArea).ToArray()
        End Function
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init = False
            RefreshData()
        End Sub
    End Class

    Public Class PivotGridOptionsView
        Public Property ShowColumnGrandTotalHeader As Boolean = True
        Public Property ShowColumnGrandTotals As Boolean = True
        Public Property ShowColumnHeaders As Boolean = True
        Public Property ShowColumnTotals As Boolean = True
        Public Property ShowDataHeaders As Boolean = True
        Public Property ShowFilterHeaders As Boolean = True
        Public Property ShowRowGrandTotals As Boolean = True
    End Class
    Public Class PivotGridOptionsBehavior
        Public Property BestFitMode As PivotGridBestFitMode
    End Class
    Public Class PivotGridOptionsData
        Public Property DataProcessingEngine As PivotDataProcessingEngine
    End Class

    Public Class DataSourceColumnBinding
        Public Property ColumnName As String = ""
    End Class
    Public Class PivotGridFieldOptions
        Public Property AllowDrag As DefaultBoolean
        Public Property AllowExpand As DefaultBoolean
        Public Property AllowSort As DefaultBoolean
        Public Property ShowGrandTotal As Boolean = True
        Public Property ShowTotals As Boolean = True
    End Class
    Public Class PivotGridFieldAppearances
        Public ReadOnly Property Cell As New AppearanceObject()
        Public ReadOnly Property Header As New AppearanceObject()
        Public ReadOnly Property Value As New AppearanceObject()
    End Class
    Public Class PivotGridField
        Inherits Component
        Friend Grid As PivotGridControl
        Private _area As PivotArea, _areaIndex As Integer = -1, _visible As Boolean = True
        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        ' Moving or showing a field lays the grid out anew.
        Public Property Area As PivotArea
            Get
                Return _area
            End Get
            Set(value As PivotArea)
                _area = value : Grid?.RefreshData()
            End Set
        End Property
        Public Property AreaIndex As Integer
            Get
                Return _areaIndex
            End Get
            Set(value As Integer)
                _areaIndex = value : Grid?.RefreshData()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Grid?.RefreshData()
            End Set
        End Property
        ' The header shows the caption, else the field name.
        Friend ReadOnly Property HeaderText As String
            Get
                Return If(Caption <> "", Caption, FieldName)
            End Get
        End Property
        Public Property SortOrder As PivotSortOrder
        Public Property DataBinding As DataSourceColumnBinding
        Public Property FieldEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public ReadOnly Property CellFormat As New FormatInfo()
        Public ReadOnly Property ValueFormat As New FormatInfo()
        Public ReadOnly Property Options As New PivotGridFieldOptions()
        Public ReadOnly Property Appearance As New PivotGridFieldAppearances()
        Friend ReadOnly Property DataFieldName As String
            Get
                Return If(DataBinding IsNot Nothing AndAlso DataBinding.ColumnName <> "", DataBinding.ColumnName, FieldName)
            End Get
        End Property
    End Class
    Public Class PivotGridFieldCollection
        Inherits Collection(Of PivotGridField)
        Private ReadOnly _grid As PivotGridControl
        Public Sub New(grid As PivotGridControl)
            _grid = grid
        End Sub
        Public Sub AddRange(fields As PivotGridField())
            For Each f In fields
                Add(f)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As PivotGridField)
            MyBase.InsertItem(index, item)
            item.Grid = _grid
            _grid.RefreshData()
        End Sub
    End Class

    Public Class FormatRuleTotalTypeSettings
    End Class
    Public Class PivotGridFormatRule
        Public Property Name As String = ""
        Public Property Measure As PivotGridField
        Public Property Rule As Object
        Public Property Settings As Object
    End Class

    Public Class PivotCellEventArgs
        Inherits EventArgs
        Private ReadOnly _grid As PivotGridControl, _rowKey As Object(), _colKey As Object()
        Public Sub New(grid As PivotGridControl, rowKey As Object(), colKey As Object())
            _grid = grid : _rowKey = rowKey : _colKey = colKey
        End Sub
        Public Function GetFieldValue(field As PivotGridField) As Object
            Return _grid.FieldValue(field, _rowKey, _colKey)
        End Function
        Public Function GetColumnFields() As PivotGridField()
            Return _grid.ColumnFields()
        End Function
    End Class
End Namespace
