' Stand-in for DevExpress (DevExpress.XtraGrid.Views.Base: BaseView, ColumnView): only what the project's files use.
' One data core for every grid view: the rows of the data source in view order (filtered, sorted), shown and
' edited in a DataGridView; row handles are indexes into that order.
Imports System.ComponentModel
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Xml.Linq
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base
    Public Enum ShowButtonModeEnum
        [Default] = 0
        ShowAlways = 1
        ShowForFocusedRow = 2
        ShowForFocusedCell = 3
        ShowOnlyInEditor = 4
    End Enum
    Public Enum ShowFilterPanelMode
        [Default] = 0
        ShowAlways = 1
        Never = 2
    End Enum

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Friend _grid As GridControl
        Friend InitCount As Integer
        Friend UpdateCount As Integer
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property ViewCaption As String = ""
        Public Property ViewCaptionHeight As Integer = -1
        Public Property ParentView As BaseView
        Public Property SourceRowHandle As Integer = GridControl.InvalidRowHandle
        Public Event KeyDown As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event GotFocus As EventHandler
        Public Event LostFocus As EventHandler
        Public Event MouseEnter As EventHandler
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseUp As MouseEventHandler
        Public Event Layout As EventHandler
        Public Event LayoutUpgrade(sender As Object, e As DevExpress.Utils.LayoutUpgradeEventArgs)
        Public Event PrintInitialize(sender As Object, e As PrintInitializeEventArgs)

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                _grid = value
            End Set
        End Property
        Public ReadOnly Property IsDetailView As Boolean
            Get
                Return ParentView IsNot Nothing
            End Get
        End Property
        Public Overridable Sub BeginUpdate()
            UpdateCount += 1
        End Sub
        Public Overridable Sub EndUpdate()
            UpdateCount = Math.Max(0, UpdateCount - 1)
            If UpdateCount = 0 Then LayoutChanged()
        End Sub
        Public Sub BeginDataUpdate()
            BeginUpdate()
        End Sub
        Public Sub EndDataUpdate()
            EndUpdate()
            RefreshData()
        End Sub
        Friend Overridable Sub LayoutChanged()
        End Sub
        Public Overridable Function CloseEditor() As Boolean
            Return True
        End Function
        Public Overridable Function UpdateCurrentRow() As Boolean
            Return True
        End Function
        ' The relation name of the level this view shows (detail views).
        Public ReadOnly Property LevelName As String
            Get
                If _grid Is Nothing Then Return ""
                Dim n = _grid.LevelTree.Nodes.FirstOrDefault(Function(x) x.LevelTemplate Is Me)
                Return If(n Is Nothing, "", n.RelationName)
            End Get
        End Property
        Public Property PaintStyleName As String = ""
        Public Overridable Sub RefreshData()
        End Sub
        ''' <summary>
        ''' Here Invalidate goes through LayoutChanged, which in ColumnView applies the filters and
        ''' sort again and syncs the grid, unless the view is initializing or inside BeginUpdate.
        ''' DevExpress's Invalidate only repaints the view.
        ''' </summary>
        Public Sub Invalidate()
            LayoutChanged()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            InitCount += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            InitCount = Math.Max(0, InitCount - 1)
            If InitCount = 0 Then OnEndInit()
        End Sub
        Protected Overridable Sub OnEndInit()
        End Sub

        ' Layouts: the columns (visible, order, width, caption, sort, group, filter) and the view filter as XML.
        Friend MustOverride Function SaveLayout() As XElement
        Friend MustOverride Sub RestoreLayout(layout As XElement)
        Public Sub SaveLayoutToXml(xmlFile As String)
            SaveLayout().Save(xmlFile)
        End Sub
        ''' <summary>
        ''' The options argument is ignored here and in the other layout overloads that take one, so
        ''' the whole layout is always written and read. In DevExpress, a layout options object
        ''' chooses which parts of the layout are stored and restored.
        ''' </summary>
        Public Sub SaveLayoutToXml(xmlFile As String, options As Object)
            SaveLayoutToXml(xmlFile)
        End Sub
        Public Sub RestoreLayoutFromXml(xmlFile As String)
            If File.Exists(xmlFile) Then RestoreLayout(LoadLayout(Function() XElement.Load(xmlFile)))
        End Sub
        Public Sub RestoreLayoutFromXml(xmlFile As String, options As Object)
            RestoreLayoutFromXml(xmlFile)
        End Sub
        Public Sub SaveLayoutToStream(stream As Stream)
            SaveLayout().Save(stream)
        End Sub
        Public Sub SaveLayoutToStream(stream As Stream, options As Object)
            SaveLayoutToStream(stream)
        End Sub
        Public Sub RestoreLayoutFromStream(stream As Stream)
            If stream Is Nothing OrElse (stream.CanSeek AndAlso stream.Position >= stream.Length) Then Return
            RestoreLayout(LoadLayout(Function() XElement.Load(stream)))
        End Sub
        ' A layout this stand-in did not write (another format) restores nothing.
        Private Shared Function LoadLayout(load As Func(Of XElement)) As XElement
            Try
                Return load()
            Catch ex As Xml.XmlException
                Return New XElement("XtraSerializer")
            End Try
        End Function
        Public Sub RestoreLayoutFromStream(stream As Stream, options As Object)
            RestoreLayoutFromStream(stream)
        End Sub

        ' Exports and printing: the view's visible rows and columns.
        Public MustOverride Sub ExportToXlsx(filePath As String)
        ''' <summary>
        ''' The options are ignored, so the export always uses the defaults of
        ''' ExportToXlsx(filePath). In DevExpress, an export options object changes how the file is
        ''' written.
        ''' </summary>
        Public Sub ExportToXlsx(filePath As String, options As Object)
            ExportToXlsx(filePath)
        End Sub
        Public MustOverride Sub ShowPrintPreview()
        ''' <summary>
        ''' This shows the same preview as ShowPrintPreview. In DevExpress, the ribbon variant opens
        ''' a preview form with a ribbon instead of toolbars.
        ''' </summary>
        Public Sub ShowRibbonPrintPreview()
            ShowPrintPreview()
        End Sub
        Public MustOverride Sub Print()

        Protected Sub RaiseKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub
        Protected Sub RaiseKeyPress(e As KeyPressEventArgs)
            RaiseEvent KeyPress(Me, e)
        End Sub
        Protected Sub RaiseGotFocus()
            RaiseEvent GotFocus(Me, EventArgs.Empty)
        End Sub
        Protected Sub RaiseLostFocus()
            RaiseEvent LostFocus(Me, EventArgs.Empty)
        End Sub
        Protected Sub RaiseMouseEnter()
            RaiseEvent MouseEnter(Me, EventArgs.Empty)
        End Sub
        Protected Sub RaiseClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
        Protected Sub RaiseDoubleClick(e As EventArgs)
            ' DevExpress passes DXMouseEventArgs (handlers read its Location)
            Dim m = TryCast(e, MouseEventArgs)
            If m Is Nothing Then
                Dim p = If(_grid Is Nothing, Point.Empty, _grid.PointToClient(Control.MousePosition))
                e = New DXMouseEventArgs(MouseButtons.Left, 2, p.X, p.Y, 0)
            ElseIf Not TypeOf e Is DXMouseEventArgs Then
                e = New DXMouseEventArgs(m.Button, m.Clicks, m.X, m.Y, m.Delta)
            End If
            RaiseEvent DoubleClick(Me, e)
        End Sub
        Protected Sub RaiseMouseDown(e As MouseEventArgs)
            RaiseEvent MouseDown(Me, e)
        End Sub
        Protected Sub RaiseMouseUp(e As MouseEventArgs)
            RaiseEvent MouseUp(Me, e)
        End Sub
        ' The code may change the print settings (landscape) before the view is printed.
        Protected Function RaisePrintInitialize() As DevExpress.XtraPrinting.PrintingSystemBase
            Dim ps As New DevExpress.XtraPrinting.PrintingSystem()
            RaiseEvent PrintInitialize(Me, New PrintInitializeEventArgs() With {.PrintingSystem = ps, .Link = New DevExpress.XtraPrinting.PrintableComponentLink(ps) With {.Component = _grid}})
            Return ps
        End Function
        Protected Sub RaiseLayout()
            RaiseEvent Layout(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ColumnView
        Inherits BaseView
        Private _list As IList = New ArrayList()
        Private _srcList As IList
        Private _ownsList As Boolean, _childSource As Boolean
        Private _source As Object, _hasOwnSource As Boolean
        Private _baseFilter As String = ""
        Private _filter As String = ""
        Private _findText As String = ""
        Private _focused As Integer = GridControl.InvalidRowHandle
        Private _focusedColumn As GridColumn
        Private _dirty As Boolean
        Private _sortLock As Integer
        Private _inGrid As Integer, _rowCountPending As Boolean
        Private _editOldValue As Object
        Private _posting As Boolean, _discard As Boolean, _newItemRow As Boolean, _editModified As Boolean, _showingEditor As Boolean, _showingError As Boolean
        Private ReadOnly _unbound As New Dictionary(Of Object, Dictionary(Of String, Object))
        Friend _dgv As DataGridView
        Private _host As Panel, _footer As Label, _find As TextBox, _sync As Boolean
        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection
        Public ReadOnly Property GroupSummary As GridGroupSummaryItemCollection
        Public ReadOnly Property FormatRules As New GridFormatRuleCollection()
        Public ReadOnly Property ActiveFilter As ViewFilter
        Public ReadOnly Property Appearance As New ViewAppearances()
        Public ReadOnly Property OptionsBehavior As New ViewOptionsBehavior()
        Public ReadOnly Property OptionsView As New ViewOptionsView()
        Public ReadOnly Property OptionsSelection As New ViewOptionsSelection()
        Public ReadOnly Property OptionsCustomization As New ViewOptionsCustomization()
        Public ReadOnly Property OptionsFilter As New ViewOptionsFilter()
        Public ReadOnly Property OptionsFind As New ViewOptionsFind()
        Public ReadOnly Property OptionsLayout As New ViewOptionsLayout()
        Public ReadOnly Property OptionsMenu As New ViewOptionsMenu()
        Public ReadOnly Property OptionsDetail As New ViewOptionsDetail()
        Public ReadOnly Property OptionsEditForm As New ViewOptionsEditForm()
        Public ReadOnly Property OptionsNavigation As New ViewOptionsNavigation()
        Public ReadOnly Property OptionsClipboard As New ViewOptionsClipboard()
        Public ReadOnly Property OptionsPrint As New ViewOptionsPrint()

        Public Event FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs)
        Public Event CellValueChanged(sender As Object, e As CellValueChangedEventArgs)
        Public Event CellValueChanging(sender As Object, e As CellValueChangedEventArgs)
        Public Event InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs)
        Public Event ValidateRow(sender As Object, e As ValidateRowEventArgs)
        Public Event InvalidRowException(sender As Object, e As InvalidRowExceptionEventArgs)
        Public Event BeforeLeaveRow(sender As Object, e As RowAllowEventArgs)
        Public Event RowUpdated(sender As Object, e As RowObjectEventArgs)
        Public Event RowDeleting(sender As Object, e As RowDeletingEventArgs)
        Public Event RowDeleted(sender As Object, e As RowDeletedEventArgs)
        Public Event SelectionChanged(sender As Object, e As SelectionChangedEventArgs)
        Public Event ShowingEditor(sender As Object, e As CancelEventArgs)
        Public Event ShownEditor As EventHandler
        Public Event ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs)
        Public Event InvalidValueException(sender As Object, e As DevExpress.XtraEditors.Controls.InvalidValueExceptionEventArgs)
        Public Event CustomUnboundColumnData(sender As Object, e As CustomColumnDataEventArgs)
        Public Event CustomColumnDisplayText(sender As Object, e As CustomColumnDisplayTextEventArgs)
        Public Event CustomRowFilter(sender As Object, e As RowFilterEventArgs)
        Public Event EndSorting As EventHandler
        Public Event CustomSummaryCalculate(sender As Object, e As CustomSummaryEventArgs)
        Public Event CustomColumnSort(sender As Object, e As CustomColumnSortEventArgs)
        Public Event CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs)
        Public Event ShowingPopupEditForm(sender As Object, e As DevExpress.XtraGrid.Views.Grid.ShowingPopupEditFormEventArgs)
        Public Event EditFormPrepared(sender As Object, e As DevExpress.XtraGrid.Views.Grid.EditFormPreparedEventArgs)
        Public Event EditFormHidden(sender As Object, e As DevExpress.XtraGrid.Views.Grid.EditFormHiddenEventArgs)

        Public Sub New()
            Columns = New GridColumnCollection(Me)
            SortInfo = New GridColumnSortInfoCollection(Me)
            GroupSummary = New GridGroupSummaryItemCollection(Me)
            ActiveFilter = New ViewFilter(Me)
        End Sub

        ' ---- data ----
        Public Property DataSource As Object
            Get
                Dim s = If(Not _hasOwnSource AndAlso _grid IsNot Nothing AndAlso _grid.MainView Is Me, _grid.DataSource, _source)
                Return If(TypeOf s Is DataTable, DirectCast(s, DataTable).DefaultView, s)   ' a table's rows come as its view
            End Get
            Set(value As Object)
                _source = value : _hasOwnSource = True : _childSource = False : RefreshAll()
            End Set
        End Property
        Friend Sub SetDetailSource(child As DataView, parent As BaseView, parentHandle As Integer)
            _source = child : _hasOwnSource = True : _childSource = True
            ParentView = parent : SourceRowHandle = parentHandle
            RefreshAll()
        End Sub
        Private ReadOnly Property Initializing As Boolean
            Get
                Return InitCount > 0 OrElse (_grid IsNot Nothing AndAlso _grid.Initializing)
            End Get
        End Property
        Protected Overrides Sub OnEndInit()
            RefreshAll()
        End Sub

        ' Takes the data source anew: the list in view order, the columns (made when none exist), the grid.
        Friend Sub RefreshAll()
            If Initializing Then Return
            Dim keep = GetRow(_focused)
            Dim src As Object = Nothing, member As String = ""
            If _hasOwnSource Then
                src = _source
            ElseIf _grid IsNot Nothing AndAlso _grid.MainView Is Me Then
                src = _grid.DataSource : member = _grid.DataMember
            End If
            If TypeOf src Is DataTable AndAlso Not DirectCast(src, DataTable).ChildRelations.Contains(member) Then member = ""   ' a member left from the designer's source
            Dim lst As IList = Nothing
            If src IsNot Nothing Then
                Try
                    lst = TryCast(ListBindingHelper.GetList(src, member), IList)
                Catch ex As ArgumentException
                    ' a member the source's items do not have (a grid on a BindingSource of that table): the source itself
                    lst = TryCast(ListBindingHelper.GetList(src), IList)
                End Try
            End If
            If _cm IsNot Nothing Then RemoveHandler _cm.PositionChanged, AddressOf OnCurrencyPosition
            _cm = Nothing
            If Not _hasOwnSource AndAlso src IsNot Nothing AndAlso _grid?.Parent IsNot Nothing Then
                Try
                    _cm = TryCast(_grid.Parent.BindingContext(src, member), CurrencyManager)
                Catch ex As ArgumentException
                End Try
                If _cm IsNot Nothing Then AddHandler _cm.PositionChanged, AddressOf OnCurrencyPosition
            End If
            If _parentCm IsNot Nothing Then RemoveHandler _parentCm.PositionChanged, AddressOf OnParentPosition
            If _parentTable IsNot Nothing Then RemoveHandler _parentTable.RowChanged, AddressOf OnParentRow
            _childBs = TryCast(src, BindingSource)
            If _childBs IsNot Nothing AndAlso (_childBs.DataMember = "" OrElse Not TypeOf _childBs.DataSource Is BindingSource) Then _childBs = Nothing
            _parentCm = If(_childBs Is Nothing, Nothing, DirectCast(_childBs.DataSource, BindingSource).CurrencyManager)
            If _parentCm IsNot Nothing Then AddHandler _parentCm.PositionChanged, AddressOf OnParentPosition
            _parentTable = If(_childBs Is Nothing, Nothing, TryCast(DirectCast(_childBs.DataSource, BindingSource).List, DataView)?.Table)
            If _parentTable IsNot Nothing Then AddHandler _parentTable.RowChanged, AddressOf OnParentRow
            If TypeOf _list Is IBindingList Then RemoveHandler DirectCast(_list, IBindingList).ListChanged, AddressOf OnListChanged
            _srcList = lst
            _baseFilter = ""
            _ownsList = False
            If TypeOf lst Is DataView AndAlso Not _childSource Then
                Dim sv = DirectCast(lst, DataView)
                _baseFilter = sv.RowFilter
                _list = New DataView(sv.Table) : _ownsList = True
            ElseIf lst IsNot Nothing Then
                _list = lst : _ownsList = TypeOf lst Is DataView
            Else
                _list = New ArrayList()
            End If
            If TypeOf _list Is IBindingList Then AddHandler DirectCast(_list, IBindingList).ListChanged, AddressOf OnListChanged
            If Columns.Count = 0 AndAlso lst IsNot Nothing AndAlso OptionsBehavior.AutoPopulateColumns Then PopulateColumns()
            ApplyFilterAndSort()
            SyncGrid()
            Dim h = If(keep Is Nothing, -1, IndexOfItem(keep))
            If h < 0 Then h = If(_focused >= 0 AndAlso _focused < RowCount, _focused, 0)
            MoveFocus(If(RowCount = 0, GridControl.InvalidRowHandle, h), True, False)
        End Sub
        ' The focused row follows the form's currency manager of the data source, and the other way round,
        ' so controls bound to the same source show the focused row.
        Private _cm As CurrencyManager, _cmSync As Boolean
        ' Mono's BindingSource on a parent BindingSource and a relation (a detail grid) follows the parent's current
        ' row only now and then: it is bound to the relation anew at each move of the parent, so it lists that row's children.
        Private _parentCm As CurrencyManager, _childBs As BindingSource, _rebinding As Boolean
        Private _parentTable As DataTable
        Private Sub OnParentRow(sender As Object, e As DataRowChangeEventArgs)   ' the current parent row's key given by the database
            If _parentCm.Position >= 0 AndAlso _parentCm.Position < _parentCm.Count AndAlso TryCast(_parentCm.Current, DataRowView)?.Row Is e.Row Then OnParentPosition(sender, e)
        End Sub
        Private Sub OnParentPosition(sender As Object, e As EventArgs)
            If _parentCm.Position < 0 OrElse _parentCm.Position >= _parentCm.Count Then Return   ' no parent row (its table refilled)
            Dim member = _childBs.DataMember, sort = _childBs.Sort
            _rebinding = True   ' the view waits for the relation's rows
            Try
                _childBs.Sort = Nothing : _childBs.DataMember = "" : _childBs.DataMember = member : _childBs.Sort = sort
            Finally
                _rebinding = False
            End Try
            OnListChanged(_childBs, New ListChangedEventArgs(ListChangedType.Reset, -1))
        End Sub
        Private Sub OnCurrencyPosition(sender As Object, e As EventArgs)
            If _cmSync OrElse _cm.Position < 0 OrElse _cm.Position >= _cm.Count Then Return
            Dim h = IndexOfItem(_cm.List(_cm.Position))
            If h < 0 OrElse h = _focused Then Return
            _cmSync = True
            Try
                MoveFocus(h, True, True)
            Finally
                _cmSync = False
            End Try
        End Sub
        Private Sub SyncCurrency()
            Dim bs = TryCast(_list, BindingSource)   ' a BindingSource under a member it lacks has no currency manager of the form's
            If _cm Is Nothing AndAlso bs IsNot Nothing AndAlso bs.IndexOf(GetRow(_focused)) >= 0 Then
                Try
                    bs.Position = bs.IndexOf(GetRow(_focused))
                Catch ex As IndexOutOfRangeException   ' (Mono: a BindingSource chained under it finds no current row of its own parent)
                End Try
            End If
            If _cm Is Nothing OrElse _cmSync Then Return
            Dim row = GetDataRow(_focused)
            Dim item = GetRow(_focused)
            For i = 0 To _cm.Count - 1
                Dim o = _cm.List(i)
                If o Is item OrElse (row IsNot Nothing AndAlso TypeOf o Is DataRowView AndAlso DirectCast(o, DataRowView).Row Is row) Then
                    If _cm.Position = i Then Return
                    _cmSync = True
                    Try
                        _cm.Position = i
                    Finally
                        _cmSync = False
                    End Try
                    Return
                End If
            Next
        End Sub
        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If _rebinding Then Return
            If e.ListChangedType = ListChangedType.PropertyDescriptorAdded OrElse e.ListChangedType = ListChangedType.PropertyDescriptorDeleted Then
                If _dgv IsNot Nothing Then SyncColumns()
            End If
            SyncRowCount()
            _ruleRows.Clear()
            If _focused <> GridControl.InvalidRowHandle AndAlso _focused >= _list.Count Then MoveFocus(If(_list.Count = 0, GridControl.InvalidRowHandle, _list.Count - 1), True, False)
            If _focused = GridControl.InvalidRowHandle AndAlso _list.Count > 0 Then MoveFocus(0, True, False)
            If _grid IsNot Nothing AndAlso _grid.DetailKeyChanged(Me) Then ShowDetail()   ' (a new row numbered by the database)
            UpdateFooter()
        End Sub
        Public Sub PopulateColumns()
            BeginUpdate()
            Columns.Clear()
            Dim i = 0
            For Each pd As PropertyDescriptor In ListBindingHelper.GetListItemProperties(_list)
                If GetType(IList).IsAssignableFrom(pd.PropertyType) Then Continue For
                Dim c As New GridColumn() With {.FieldName = pd.Name, .Name = "col" & pd.Name}
                Columns.Add(c)
                c.VisibleIndex = i : i += 1
            Next
            UpdateCount -= 1
        End Sub
        Public Overrides Sub RefreshData()
            If UpdateCount > 0 Then Return
            ApplyFilterAndSort()
            ApplyOptions()
            _dgv?.Refresh()
            UpdateFooter()
        End Sub
        Friend Sub RefreshRow(rowHandle As Integer)
            If _dgv IsNot Nothing AndAlso rowHandle >= 0 AndAlso rowHandle < _dgv.RowCount Then _dgv.InvalidateRow(rowHandle)
        End Sub
        Public Sub BeginSort()
            _sortLock += 1
        End Sub
        Public Sub EndSort()
            _sortLock = Math.Max(0, _sortLock - 1)
            If _sortLock = 0 Then OnColumnChanged(True) : RaiseEvent EndSorting(Me, EventArgs.Empty)
        End Sub
        Friend Overrides Sub LayoutChanged()
            If Initializing OrElse UpdateCount > 0 Then Return
            ApplyFilterAndSort()
            SyncGrid()
        End Sub
        Friend Sub OnColumnChanged(dataRelated As Boolean)
            If Initializing OrElse UpdateCount > 0 OrElse _sortLock > 0 Then Return
            If dataRelated Then ApplyFilterAndSort()
            If _dgv IsNot Nothing Then SyncColumns() : SyncRowCount()   ' (the grid drops its rows with its last column)
        End Sub

        ' The view's own DataView gets the filters (data source's, view's, columns', find panel's) and the sort.
        Private Sub ApplyFilterAndSort()
            Dim bs = TryCast(_list, BindingSource)
            If bs IsNot Nothing AndAlso bs.SupportsSorting AndAlso TypeOf bs.List Is DataView Then
                ' (Mono's BindingSource takes no [ ] around names)
                Dim bsSort = SortString(DirectCast(bs.List, DataView).Table).Replace("[", "").Replace("]", "")
                If bsSort <> "" AndAlso bs.Sort <> bsSort Then bs.Sort = bsSort
            End If
            Dim dv = TryCast(_list, DataView)
            If dv Is Nothing OrElse Not _ownsList Then Return
            Dim keep = GetRow(_focused)
            Dim parts As New List(Of String)
            If Not String.IsNullOrEmpty(_baseFilter) AndAlso Not _childSource Then parts.Add(_baseFilter)
            If _filter <> "" AndAlso ActiveFilter.Enabled Then parts.Add(CriteriaToRowFilter(_filter))
            For Each c In Columns
                If c.FilterInfo.FilterString <> "" Then parts.Add(CriteriaToRowFilter(c.FilterInfo.FilterString))
            Next
            If _findText <> "" Then
                Dim t = _findText.Replace("'", "''").Replace("[", "").Replace("]", "").Replace("*", "").Replace("%", "")
                Dim ors = Columns.Where(Function(c) c.Visible AndAlso dv.Table.Columns.Contains(c.FieldName)).Select(Function(c) "CONVERT([" & c.FieldName & "], 'System.String') LIKE '%" & t & "%'").ToList()
                If ors.Count > 0 Then parts.Add(String.Join(" OR ", ors))
            End If
            Dim f = String.Join(" AND ", parts.Select(Function(p) "(" & p & ")"))
            Try
                If dv.RowFilter <> f Then dv.RowFilter = f
            Catch ex As Exception When TypeOf ex Is EvaluateException OrElse TypeOf ex Is SyntaxErrorException
                dv.RowFilter = If(_childSource, "", _baseFilter)
            End Try
            Dim s = SortString(dv.Table)
            If dv.Sort <> s Then dv.Sort = s
            Dim h = If(keep Is Nothing, -1, IndexOfItem(keep))
            If h >= 0 AndAlso h <> _focused Then MoveFocus(h, True, False)
            UpdateFooter()
        End Sub
        ''' <summary>
        ''' Grouping only sorts here: group columns come first in the sort key, ordered by
        ''' GroupIndex, and no group rows are made. Every handle from 0 up is a data row. In
        ''' DevExpress, grouping adds group rows with negative handles.
        ''' </summary>
        Private Function SortString(table As DataTable) As String
            Dim bound = Columns.Where(Function(c) table.Columns.Contains(c.FieldName)).ToList()
            Dim keys = bound.Where(Function(c) c.GroupIndex >= 0).OrderBy(Function(c) c.GroupIndex).
                Concat(bound.Where(Function(c) c.GroupIndex < 0 AndAlso c.SortOrder <> ColumnSortOrder.None).OrderBy(Function(c) c.SortIndex))
            Return String.Join(", ", keys.Select(Function(c) "[" & c.FieldName & "]" & If(c.SortOrder = ColumnSortOrder.Descending, " DESC", " ASC")))
        End Function
        ' Criteria text (DevExpress filter syntax) to DataView row filter syntax, for the forms the project writes.
        Friend Shared Function CriteriaToRowFilter(criteria As String) As String
            Dim s = criteria
            s = Regex.Replace(s, "Contains\(\s*(\[[^\]]+\])\s*,\s*'((?:[^']|'')*)'\s*\)", "$1 LIKE '%$2%'", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "StartsWith\(\s*(\[[^\]]+\])\s*,\s*'((?:[^']|'')*)'\s*\)", "$1 LIKE '$2%'", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "EndsWith\(\s*(\[[^\]]+\])\s*,\s*'((?:[^']|'')*)'\s*\)", "$1 LIKE '%$2'", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "IsNullOrEmpty\(\s*(\[[^\]]+\])\s*\)", "($1 IS NULL OR CONVERT($1, 'System.String') = '')", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "IsNull\(\s*(\[[^\]]+\])\s*\)", "$1 IS NULL", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "(\[[^\]]+\])\s+Between\s*\(\s*([^,]+),\s*([^)]+)\)", "($1 >= $2 AND $1 <= $3)", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "#(\d{4}-\d{2}-\d{2})[^#]*#", "#$1#")
            s = s.Replace("==", "=")
            Return s
        End Function

        Public Property ActiveFilterString As String
            Get
                Return _filter
            End Get
            Set(value As String)
                _filter = If(value, "")
                ApplyFilterAndSort()
            End Set
        End Property
        Public Sub ClearColumnsFilter()
            BeginUpdate()
            For Each c In Columns
                c.FilterInfo = Nothing
            Next
            _filter = ""
            UpdateCount -= 1
            ApplyFilterAndSort()
        End Sub
        Public Sub ApplyFindFilter(text As String)
            _findText = If(text, "")
            If _find IsNot Nothing AndAlso _find.Text <> _findText Then _find.Text = _findText
            ApplyFilterAndSort()
        End Sub
        Public Sub ClearFindFilter()
            ApplyFindFilter("")
        End Sub
        Public Sub ShowFindPanel()
            OptionsFind.AlwaysVisible = True
            If _find IsNot Nothing Then _find.Visible = True : _find.Focus()
        End Sub
        Public Sub HideFindPanel()
            OptionsFind.AlwaysVisible = False
            ClearFindFilter()
            If _find IsNot Nothing Then _find.Visible = False
        End Sub
        Public ReadOnly Property FindFilterText As String
            Get
                Return _findText
            End Get
        End Property
        Public Sub ClearSorting()
            SortInfo.Clear()
        End Sub
        Public Sub ClearGrouping()
            BeginSort()
            For Each c In Columns
                c.GroupIndex = -1
            Next
            EndSort()
        End Sub

        ' ---- rows ----
        Private Function PendingNewIndex() As Integer
            If _list.Count > 0 Then
                Dim drv = TryCast(_list(_list.Count - 1), DataRowView)
                If drv IsNot Nothing AndAlso drv.IsNew Then Return _list.Count - 1
            End If
            Return -1
        End Function
        Public ReadOnly Property RowCount As Integer
            Get
                Return If(PendingNewIndex() >= 0, _list.Count - 1, _list.Count)
            End Get
        End Property
        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property
        Public Function GetRow(rowHandle As Integer) As Object
            If rowHandle >= 0 AndAlso rowHandle < _list.Count Then Return _list(rowHandle)
            If rowHandle = GridControl.NewItemRowHandle Then
                Dim i = PendingNewIndex()
                If i >= 0 Then Return _list(i)
            End If
            Return Nothing
        End Function
        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim r = GetRow(rowHandle)
            If TypeOf r Is DataRowView Then Return DirectCast(r, DataRowView).Row
            Return TryCast(r, DataRow)
        End Function
        Public Function GetFocusedRow() As Object
            Return GetRow(_focused)
        End Function
        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(_focused)
        End Function
        Private Function IndexOfItem(item As Object) As Integer
            Dim row = If(TypeOf item Is DataRowView, DirectCast(item, DataRowView).Row, Nothing)
            For i = 0 To _list.Count - 1
                Dim o = _list(i)
                If o Is item OrElse (row IsNot Nothing AndAlso TypeOf o Is DataRowView AndAlso DirectCast(o, DataRowView).Row Is row) Then Return i
            Next
            Return -1
        End Function
        Public Function GetRowHandle(dataSourceIndex As Integer) As Integer
            If _srcList Is Nothing OrElse dataSourceIndex < 0 OrElse dataSourceIndex >= _srcList.Count Then Return GridControl.InvalidRowHandle
            Dim h = IndexOfItem(_srcList(dataSourceIndex))
            Return If(h < 0, GridControl.InvalidRowHandle, h)
        End Function
        Friend Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            Dim item = GetRow(rowHandle)
            If item Is Nothing OrElse _srcList Is Nothing Then Return -1
            If _srcList Is _list Then Return rowHandle
            Dim row = If(TypeOf item Is DataRowView, DirectCast(item, DataRowView).Row, Nothing)
            For i = 0 To _srcList.Count - 1
                Dim o = _srcList(i)
                If o Is item OrElse (row IsNot Nothing AndAlso TypeOf o Is DataRowView AndAlso DirectCast(o, DataRowView).Row Is row) Then Return i
            Next
            Return -1
        End Function
        Public Function GetVisibleRowHandle(rowVisibleIndex As Integer) As Integer
            Return If(rowVisibleIndex >= 0 AndAlso rowVisibleIndex < RowCount, rowVisibleIndex, GridControl.InvalidRowHandle)
        End Function
        Public Function GetVisibleIndex(rowHandle As Integer) As Integer
            Return If(rowHandle >= 0 AndAlso rowHandle < RowCount, rowHandle, -1)
        End Function
        ' The row being added answers to NewItemRowHandle, as the grid's new-item row does.
        Private Function PublicHandle(index As Integer) As Integer
            Return If(index >= 0 AndAlso index = PendingNewIndex(), GridControl.NewItemRowHandle, index)
        End Function
        Public Function IsNewItemRow(rowHandle As Integer) As Boolean
            If rowHandle = GridControl.NewItemRowHandle Then Return True
            Return rowHandle >= 0 AndAlso rowHandle = PendingNewIndex()
        End Function
        Public ReadOnly Property IsLastVisibleRow As Boolean
            Get
                Return _focused >= 0 AndAlso _focused = RowCount - 1
            End Get
        End Property
        Public Function IsFilterRow(rowHandle As Integer) As Boolean
            Return rowHandle = GridControl.AutoFilterRowHandle
        End Function

        Friend Function FieldType(fieldName As String) As Type
            Return ListBindingHelper.GetListItemProperties(_list).Find(If(fieldName, ""), True)?.PropertyType
        End Function
        Friend Function IsHostAt(screenPoint As Point) As Boolean
            Return _host IsNot Nothing AndAlso _host.Visible AndAlso _host.RectangleToScreen(_host.ClientRectangle).Contains(screenPoint)
        End Function
        ' Detail rows of a master row (the data controller's GetDetailList).
        Public ReadOnly Property DataController As DevExpress.Data.DataController
            Get
                Return New ViewDataController(Me)
            End Get
        End Property
        Private Class ViewDataController
            Inherits DevExpress.Data.DataController
            Private ReadOnly _view As ColumnView
            Public Sub New(view As ColumnView)
                _view = view
            End Sub
            Public Overrides Function GetDetailList(controllerRow As Integer, relationIndex As Integer) As IList
                Dim drv = TryCast(_view.GetRow(controllerRow), DataRowView)
                If drv Is Nothing OrElse relationIndex < 0 OrElse relationIndex >= drv.Row.Table.ChildRelations.Count Then Return Nothing
                Return drv.CreateChildView(drv.Row.Table.ChildRelations(relationIndex))
            End Function
        End Class

        ' ---- values ----
        Friend Function ValueOf(item As Object, fieldName As String) As Object
            If item Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then
                If drv.Row.Table.Columns.Contains(fieldName) Then
                    If drv.Row.RowState = DataRowState.Deleted Then Return drv.Row(fieldName, DataRowVersion.Original)
                    Return drv(fieldName)
                End If
            ElseIf TypeOf item Is DataRow Then
                If DirectCast(item, DataRow).Table.Columns.Contains(fieldName) Then Return DirectCast(item, DataRow)(fieldName)
            Else
                Dim pd = TypeDescriptor.GetProperties(item).Find(fieldName, True)
                If pd IsNot Nothing Then Return pd.GetValue(item)
            End If
            Return UnboundValue(item, fieldName)
        End Function
        Private Function UnboundKey(item As Object) As Object
            Return If(TypeOf item Is DataRowView, DirectCast(item, DataRowView).Row, item)
        End Function
        Private Function UnboundValue(item As Object, fieldName As String) As Object
            Dim d As Dictionary(Of String, Object) = Nothing, v As Object = Nothing
            If _unbound.TryGetValue(UnboundKey(item), d) Then d.TryGetValue(fieldName, v)
            Dim col = Columns.ColumnByFieldName(fieldName)
            If col IsNot Nothing Then
                Dim e As New CustomColumnDataEventArgs(col, IndexOfItem(item), item, v, True)
                RaiseEvent CustomUnboundColumnData(Me, e)
                v = e.Value
            End If
            Return v
        End Function
        Friend Sub StoreValue(item As Object, fieldName As String, value As Object)
            If item Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return
            Dim drv = TryCast(item, DataRowView)
            Dim row = If(drv IsNot Nothing, drv.Row, TryCast(item, DataRow))
            If row IsNot Nothing AndAlso row.Table.Columns.Contains(fieldName) Then
                Dim dc = row.Table.Columns(fieldName)
                Dim v = value
                If v Is Nothing OrElse (TypeOf v Is String AndAlso CStr(v) = "" AndAlso dc.DataType IsNot GetType(String)) Then
                    v = DBNull.Value
                ElseIf Not TypeOf v Is DBNull AndAlso Not dc.DataType.IsInstanceOfType(v) Then
                    v = Convert.ChangeType(v, dc.DataType, Globalization.CultureInfo.CurrentCulture)
                End If
                If drv IsNot Nothing Then
                    Dim editing = drv.IsEdit OrElse drv.IsNew
                    drv(fieldName) = v
                    If Not editing Then drv.EndEdit()
                Else
                    row(fieldName) = v
                End If
                Return
            End If
            Dim pd = If(row Is Nothing, TypeDescriptor.GetProperties(item).Find(fieldName, True), Nothing)
            If pd IsNot Nothing AndAlso Not pd.IsReadOnly Then
                pd.SetValue(item, value)
                Return
            End If
            Dim d As Dictionary(Of String, Object) = Nothing
            If Not _unbound.TryGetValue(UnboundKey(item), d) Then d = New Dictionary(Of String, Object) : _unbound(UnboundKey(item)) = d
            d(fieldName) = value
            Dim col = Columns.ColumnByFieldName(fieldName)
            If col IsNot Nothing Then RaiseEvent CustomUnboundColumnData(Me, New CustomColumnDataEventArgs(col, IndexOfItem(item), item, value, False))
        End Sub
        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Return ValueOf(GetRow(rowHandle), fieldName)
        End Function
        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            Return ValueOf(GetRow(rowHandle), column.FieldName)
        End Function
        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(_focused, fieldName)
        End Function
        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(_focused, column)
        End Function
        Public Function GetFocusedValue() As Object
            If _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode AndAlso _dgv.EditingControl IsNot Nothing Then Return _dgv.CurrentCell.EditedFormattedValue
            Return GetRowCellValue(_focused, FocusedColumn)
        End Function
        Public Function GetListSourceRowCellValue(listSourceRowIndex As Integer, fieldName As String) As Object
            If _srcList Is Nothing OrElse listSourceRowIndex < 0 OrElse listSourceRowIndex >= _srcList.Count Then Return Nothing
            Return ValueOf(_srcList(listSourceRowIndex), fieldName)
        End Function
        Public Function GetListSourceRowCellValue(listSourceRowIndex As Integer, column As GridColumn) As Object
            Return GetListSourceRowCellValue(listSourceRowIndex, column?.FieldName)
        End Function
        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            If column Is Nothing Then Return ""
            Return DisplayText(rowHandle, column, GetRowCellValue(rowHandle, column))
        End Function
        Public Function GetRowCellDisplayText(rowHandle As Integer, fieldName As String) As String
            Dim c = Columns.ColumnByFieldName(fieldName)
            If c Is Nothing Then Return Convert.ToString(GetRowCellValue(rowHandle, fieldName))
            Return GetRowCellDisplayText(rowHandle, c)
        End Function
        Public Function GetFocusedRowCellDisplayText(column As GridColumn) As String
            Return GetRowCellDisplayText(_focused, column)
        End Function
        Public Function GetFocusedRowCellDisplayText(fieldName As String) As String
            Return GetRowCellDisplayText(_focused, fieldName)
        End Function
        ' Text of a cell: the cell's editor (lookups give the display member), its format, then CustomColumnDisplayText.
        Friend Function DisplayText(rowHandle As Integer, column As GridColumn, value As Object) As String
            Dim t As String
            Dim editor = CellEditor(rowHandle, column)
            If editor IsNot Nothing Then
                t = editor.GetDisplayText(value)
            ElseIf column.DisplayFormat.FormatType <> FormatType.None OrElse column.DisplayFormat.FormatString <> "" Then
                t = column.DisplayFormat.GetDisplayText(value)
            Else
                t = If(value Is Nothing OrElse TypeOf value Is DBNull, "", value.ToString())
            End If
            If CustomColumnDisplayTextEvent Is Nothing Then Return t
            Dim e As New CustomColumnDisplayTextEventArgs(column, value, t, GetDataSourceRowIndex(rowHandle))
            RaiseEvent CustomColumnDisplayText(Me, e)
            Return e.DisplayText
        End Function
        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            If column Is Nothing Then Return
            Dim item = GetRow(rowHandle)
            If item Is Nothing Then Return
            Dim old = ValueOf(item, column.FieldName)
            StoreValue(item, column.FieldName, value)
            ' a value set in the focused row marks it modified, so UpdateCurrentRow (or leaving it) validates and posts it (RowUpdated)
            If IsNewItemRow(rowHandle) OrElse item Is GetRow(_focused) OrElse TypeOf item Is DataRowView AndAlso DirectCast(item, DataRowView).IsEdit Then _dirty = True
            RefreshRow(rowHandle)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(PublicHandle(rowHandle), column, value, old))
        End Sub
        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            Dim c = Columns.ColumnByFieldName(fieldName)
            If c IsNot Nothing Then
                SetRowCellValue(rowHandle, c, value)
            Else
                StoreValue(GetRow(rowHandle), fieldName, value)
                RefreshRow(rowHandle)
            End If
        End Sub
        Public Sub SetFocusedRowCellValue(column As GridColumn, value As Object)
            SetRowCellValue(_focused, column, value)
        End Sub
        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            SetRowCellValue(_focused, fieldName, value)
        End Sub

        ' ---- focus ----
        Public Property FocusedRowHandle As Integer
            Get
                Return PublicHandle(_focused)
            End Get
            Set(value As Integer)
                If value = GridControl.NewItemRowHandle AndAlso PendingNewIndex() >= 0 Then value = PendingNewIndex()
                If value <> GridControl.InvalidRowHandle AndAlso GetRow(value) Is Nothing AndAlso Not (value = GridControl.NewItemRowHandle AndAlso _newItemRow) Then
                    If value = GridControl.NewItemRowHandle OrElse RowCount = 0 Then Return
                    value = Math.Max(0, Math.Min(value, RowCount - 1))
                End If
                MoveFocus(value, True, True)
            End Set
        End Property
        Public Property FocusedColumn As GridColumn
            Get
                Return If(_focusedColumn, VisibleColumnsOrdered().FirstOrDefault())
            End Get
            Set(value As GridColumn)
                If value Is _focusedColumn Then Return
                _focusedColumn = value
                Dim r = GridRowOf(_focused)
                If _dgv IsNot Nothing AndAlso value IsNot Nothing AndAlso r >= 0 AndAlso r < _dgv.RowCount AndAlso _dgv.Columns.Contains(DgvName(value)) Then
                    _sync = True
                    Try
                        _dgv.CurrentCell = _dgv.Rows(r).Cells(DgvName(value))
                    Catch ex As InvalidOperationException
                    End Try
                    _sync = False
                End If
            End Set
        End Property
        ' Moves the focus; the row left raises BeforeLeaveRow and, when edited, is validated and posted (ValidateRow, RowUpdated).
        Private Sub MoveFocus(handle As Integer, moveGrid As Boolean, commit As Boolean)
            If handle = _focused Then Return
            Dim old = _focused
            Dim target = If(handle = GridControl.NewItemRowHandle, Nothing, GetRow(handle))   ' the row asked for, wherever posting the row left moves it
            If commit AndAlso Not LeaveRow(old) Then Return
            If commit AndAlso target IsNot Nothing Then
                Dim h = IndexOfItem(target)
                If h >= 0 Then handle = h
            End If
            _focused = handle
            If moveGrid Then MoveGridToFocus()
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(PublicHandle(handle)))
            SyncCurrency()
            ShowDetail()
        End Sub
        Private Sub ShowDetail()
            If _grid Is Nothing Then Return
            ' Inside the grid's own row update the detail is shown afterwards (its layout must not change midway).
            If (_sync OrElse _inGrid > 0) AndAlso _grid.IsHandleCreated Then
                _grid.BeginInvoke(New Action(Sub() _grid.ShowDetail(Me)))
            Else
                _grid.ShowDetail(Me)
            End If
        End Sub
        Private Sub MoveGridToFocus()
            Dim r = GridRowOf(_focused)
            If _dgv Is Nothing OrElse r < 0 OrElse r >= _dgv.RowCount Then Return
            Dim colName = If(_dgv.CurrentCell IsNot Nothing, _dgv.Columns(_dgv.CurrentCell.ColumnIndex).Name, Nothing)
            Dim col = If(colName IsNot Nothing AndAlso _dgv.Columns.Contains(colName), _dgv.Columns(colName), _dgv.Columns.GetFirstColumn(DataGridViewElementStates.Visible))
            If col Is Nothing Then Return
            _sync = True
            Try
                _dgv.CurrentCell = _dgv.Rows(r).Cells(col.Index)
            Catch ex As InvalidOperationException
            End Try
            _sync = False
        End Sub
        Public Sub MoveFirst()
            FocusedRowHandle = 0
        End Sub
        Public Sub MoveNext()
            If _focused < RowCount - 1 Then FocusedRowHandle = _focused + 1
        End Sub
        Public Sub Focus()
            _dgv?.Focus()
        End Sub
        Public Property TopRowIndex As Integer
            Get
                Return If(_dgv Is Nothing, 0, Math.Max(0, _dgv.FirstDisplayedScrollingRowIndex))
            End Get
            Set(value As Integer)
                MakeRowVisible(value)
            End Set
        End Property
        ''' <summary>
        ''' This always scrolls so the row becomes the first displayed row. A negative handle, such
        ''' as the new-item row, does nothing. DevExpress's MakeRowVisible scrolls only as far as
        ''' needed to bring the row into view.
        ''' </summary>
        Public Sub MakeRowVisible(rowHandle As Integer)
            If _dgv IsNot Nothing AndAlso rowHandle >= 0 AndAlso rowHandle < _dgv.RowCount Then
                Try
                    _dgv.FirstDisplayedScrollingRowIndex = rowHandle
                Catch ex As InvalidOperationException
                End Try
            End If
        End Sub
        Public Function LocateByValue(fieldName As String, value As Object) As Integer
            For i = 0 To RowCount - 1
                If Equals(GetRowCellValue(i, fieldName), value) OrElse Convert.ToString(GetRowCellValue(i, fieldName)) = Convert.ToString(value) Then Return i
            Next
            Return GridControl.InvalidRowHandle
        End Function
        ''' <summary>
        ''' This finds the first match from row 0 and returns InvalidRowHandle when that match lies
        ''' before startRowHandle, even if a later row also matches. For example, with matches at
        ''' rows 2 and 7 and startRowHandle 5, it returns InvalidRowHandle. DevExpress starts the
        ''' search at startRowHandle.
        ''' </summary>
        Public Function LocateByValue(startRowHandle As Integer, column As GridColumn, value As Object) As Integer
            Dim h = LocateByValue(column.FieldName, value)
            Return If(h >= startRowHandle, h, GridControl.InvalidRowHandle)
        End Function

        ' ---- editing ----
        Private Function EditableRow(rowHandle As Integer) As DataRowView
            Return TryCast(GetRow(rowHandle), DataRowView)
        End Function
        ' Validates and posts a row that was edited or added; False when ValidateRow refused it.
        ' Leaving a row on screen posts it after the grid has moved (a re-sort must not happen inside the move).
        Private Function CommitRow(rowHandle As Integer, Optional deferred As Boolean = False) As Boolean
            Dim drv = EditableRow(rowHandle)
            If drv Is Nothing OrElse Not _dirty Then Return True
            If Not ValidateRowAt(rowHandle, drv) Then Return False
            If drv.IsNew OrElse drv.IsEdit Then
                Try
                    drv.EndEdit()
                Catch ex As DataException   ' the data source refuses the row (a column that takes no null): as an invalid row
                    Return RowRefused(rowHandle, drv, ex.Message)
                End Try
            End If
            _dirty = False
            If deferred AndAlso _dgv IsNot Nothing AndAlso _dgv.IsHandleCreated Then
                _dgv.BeginInvoke(New Action(Sub() PostRow(drv, True)))
            Else
                PostRow(drv, False)
            End If
            Return True
        End Function
        Private Sub PostRow(drv As DataRowView, refocus As Boolean)
            Dim keep = GetRow(_focused)
            If drv.IsNew OrElse drv.IsEdit Then drv.EndEdit()
            RaiseEvent RowUpdated(Me, New RowObjectEventArgs(IndexOfItem(drv), drv))
            Dim h = If(keep Is Nothing OrElse Not refocus, -1, IndexOfItem(keep))
            If h >= 0 AndAlso h <> _focused Then MoveFocus(h, True, False)
            UpdateFooter()
        End Sub
        ' A row about to lose focus: BeforeLeaveRow may keep the focus on it (not on the new-item row), then the row is posted.
        Private Function LeaveRow(rowHandle As Integer) As Boolean
            If rowHandle >= 0 OrElse rowHandle = GridControl.NewItemRowHandle Then
                Dim leave As New RowAllowEventArgs(PublicHandle(rowHandle), True)
                RaiseEvent BeforeLeaveRow(Me, leave)
                If Not leave.Allow AndAlso Not IsNewItemRow(rowHandle) Then Return False
            End If
            Return CommitRow(rowHandle)
        End Function
        Private Function ValidateRowAt(rowHandle As Integer, row As Object) As Boolean
            Dim e As New ValidateRowEventArgs(PublicHandle(rowHandle), row)
            RaiseEvent ValidateRow(Me, e)
            If e.Valid Then Return True
            Return RowRefused(rowHandle, row, e.ErrorText)
        End Function
        ' An error shown from inside the grid's events: owned by the grid's form, the keyboard back on the grid after it.
        Private Sub ShowError(text As String, caption As String, Optional icon As MessageBoxIcon = MessageBoxIcon.None)
            Dim f = _grid?.FindForm()
            _showingError = True   ' neither the focus leaving for the message nor coming back is a leaving of the row (it would refuse it again, endlessly)
            Try
                If f Is Nothing Then MessageBox.Show(text, caption, MessageBoxButtons.OK, icon) Else MessageBox.Show(f, text, caption, MessageBoxButtons.OK, icon)
                If _dgv Is Nothing OrElse Not _dgv.IsHandleCreated Then Return
                f?.Activate()
                If _dgv.EditingControl IsNot Nothing Then _dgv.EditingControl.Focus() Else _dgv.Focus()
            Finally
                _showingError = False
            End Try
        End Sub
        Private Function RowRefused(rowHandle As Integer, row As Object, errorText As String) As Boolean
            Dim ex As New InvalidRowExceptionEventArgs(rowHandle, row, errorText)
            RaiseEvent InvalidRowException(Me, ex)
            Select Case ex.ExceptionMode
                Case DevExpress.XtraEditors.Controls.ExceptionMode.DisplayError
                    ShowError(If(String.IsNullOrEmpty(ex.ErrorText), "Invalid row.", ex.ErrorText), ex.WindowCaption, MessageBoxIcon.Warning)
                Case DevExpress.XtraEditors.Controls.ExceptionMode.Ignore
                    CancelUpdateCurrentRow()
                    Return True
                Case DevExpress.XtraEditors.Controls.ExceptionMode.ThrowException
                    Throw New InvalidOperationException(ex.ErrorText)
            End Select
            Return False
        End Function
        Public Overrides Function UpdateCurrentRow() As Boolean
            CloseEditor()
            Return CommitRow(_focused)
        End Function
        Public Sub CancelUpdateCurrentRow()
            If _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode Then _dgv.CancelEdit()
            Dim drv = EditableRow(_focused)
            If drv IsNot Nothing AndAlso drv.IsNew AndAlso _newItemRow Then _focused = GridControl.NewItemRowHandle   ' back on the empty new-item row
            If drv IsNot Nothing AndAlso (drv.IsNew OrElse drv.IsEdit) Then drv.CancelEdit()
            _dirty = False
            If _focused >= _list.Count Then MoveFocus(If(_list.Count = 0, GridControl.InvalidRowHandle, _list.Count - 1), True, False)
        End Sub
        ' While the editor's value is being posted (the grid's CellValueChanged handlers) it is not posted again.
        Public Function PostEditor() As Boolean
            If _posting Then Return True
            If _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode Then Return _dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
            Return True
        End Function
        Public Overrides Function CloseEditor() As Boolean
            If _posting Then Return True
            If _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode Then
                PostEditor()
                Return _dgv.EndEdit()
            End If
            Return True
        End Function
        Public Sub HideEditor()
            If _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode Then _dgv.CancelEdit() : _dgv.EndEdit()
        End Sub
        Public ReadOnly Property IsEditing As Boolean
            Get
                Return _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode
            End Get
        End Property
        ' While a cell is edited: an editor of the column's kind holding the edited and the old value.
        Private _activeEditor As DevExpress.XtraEditors.BaseEdit
        Public ReadOnly Property ActiveEditor As DevExpress.XtraEditors.BaseEdit
            Get
                Return _activeEditor
            End Get
        End Property
        Private Sub OpenEditor(item As RepositoryItem, value As Object)
            Dim ed As DevExpress.XtraEditors.BaseEdit
            If TypeOf item Is RepositoryItemGridLookUpEdit Then
                ed = New DevExpress.XtraEditors.GridLookUpEdit()
            ElseIf TypeOf item Is RepositoryItemLookUpEdit Then
                ed = New DevExpress.XtraEditors.LookUpEdit()
            Else
                ed = New DevExpress.XtraEditors.TextEdit()
            End If
            If item IsNot Nothing Then ed.Properties.Assign(item)
            ed.EditValue = value
            ed.OldEditValue = value
            _activeEditor = ed
        End Sub
        Private Sub CloseActiveEditor()
            _activeEditor?.Dispose()
            _activeEditor = Nothing
        End Sub
        Public Sub AddNewRow()
            CloseEditor()
            If Not CommitRow(_focused) Then Return
            Dim bl = TryCast(_list, IBindingList)
            If bl Is Nothing OrElse Not bl.AllowNew Then Return
            Dim item = bl.AddNew()
            Dim h = IndexOfItem(item)
            _dirty = True
            RaiseEvent InitNewRow(Me, New DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs(PublicHandle(h)))
            MoveFocus(h, True, False)
            RefreshRow(h)
        End Sub
        Public Sub DeleteRow(rowHandle As Integer)
            Dim item = GetRow(rowHandle)
            If item Is Nothing Then Return
            Dim e As New RowDeletingEventArgs(rowHandle, item)
            RaiseEvent RowDeleting(Me, e)
            If e.Cancel Then Return
            If TypeOf item Is DataRowView Then
                DirectCast(item, DataRowView).Delete()
            ElseIf Not _list.IsFixedSize Then
                _list.Remove(item)
            End If
            If rowHandle = _focused Then _dirty = False
            RaiseEvent RowDeleted(Me, New RowDeletedEventArgs(rowHandle, item))
            If _focused >= RowCount Then MoveFocus(If(RowCount = 0, GridControl.InvalidRowHandle, RowCount - 1), True, False)
            UpdateFooter()
        End Sub
        Public Sub DeleteSelectedRows()
            Dim items = GetSelectedRows().Select(Function(h) GetRow(h)).Where(Function(o) o IsNot Nothing).ToList()
            For Each item In items
                Dim h = IndexOfItem(item)
                If h >= 0 Then DeleteRow(h)
            Next
        End Sub

        Public Sub SetColumnError(column As GridColumn, errorText As String)
            If _dgv Is Nothing OrElse FocusedRowHandle < 0 OrElse FocusedRowHandle >= _dgv.RowCount Then Return
            Dim dc = _dgv.Columns.Cast(Of DataGridViewColumn).FirstOrDefault(Function(x) x.Tag Is column)
            If column Is Nothing Then
                _dgv.Rows(FocusedRowHandle).ErrorText = errorText
            ElseIf dc IsNot Nothing Then
                _dgv.Rows(FocusedRowHandle).Cells(dc.Index).ErrorText = errorText
            End If
        End Sub
        ' ---- selection ----
        ' Grid views that select rows by check boxes: the checked rows (Nothing for other views); a row checked or not.
        Friend Overridable Function CheckedRows() As Integer()
            Return Nothing
        End Function
        Friend Overridable Sub SetRowChecked(rowHandle As Integer, value As Boolean)
        End Sub
        Friend Sub RaiseSelectionChanged(action As CollectionChangeAction, rowHandle As Integer)
            RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs(action, rowHandle))
        End Sub
        Public Function GetSelectedRows() As Integer()
            Dim chk = CheckedRows()
            If chk IsNot Nothing Then Return chk
            If OptionsSelection.MultiSelect AndAlso _dgv IsNot Nothing AndAlso _dgv.RowCount > 0 Then
                Dim s As New SortedSet(Of Integer)
                For Each r As DataGridViewRow In _dgv.SelectedRows
                    If r.Index < RowCount Then s.Add(r.Index)
                Next
                For Each c As DataGridViewCell In _dgv.SelectedCells
                    If c.RowIndex < RowCount Then s.Add(c.RowIndex)
                Next
                If s.Count > 0 Then Return s.ToArray()
            End If
            Return If(_focused >= 0 AndAlso _focused < _list.Count, New Integer() {_focused}, New Integer() {})
        End Function
        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property
        Public Sub SelectAll()
            If CheckedRows() IsNot Nothing Then
                For h = 0 To RowCount - 1
                    SetRowChecked(h, True)
                Next
            End If
            _dgv?.SelectAll()
        End Sub
        Public Sub ClearSelection()
            For Each h In If(CheckedRows(), New Integer() {})
                SetRowChecked(h, False)
            Next
            _dgv?.ClearSelection()
        End Sub
        Public Sub SelectRow(rowHandle As Integer)
            SetRowChecked(rowHandle, True)
            If _dgv IsNot Nothing AndAlso rowHandle >= 0 AndAlso rowHandle < _dgv.RowCount Then _dgv.Rows(rowHandle).Selected = True
        End Sub

        ' ---- summaries ----
        Friend Function ComputeSummary(kind As SummaryItemType, fieldName As String, rowHandles As IEnumerable(Of Integer), Optional item As GridSummaryItem = Nothing) As Object
            If kind = SummaryItemType.Custom Then
                Dim e As New CustomSummaryEventArgs(item, GridControl.InvalidRowHandle, CustomSummaryProcess.Start, Nothing, Nothing)
                RaiseEvent CustomSummaryCalculate(Me, e)
                Dim total = e.TotalValue
                For Each h In rowHandles
                    e = New CustomSummaryEventArgs(item, h, CustomSummaryProcess.Calculate, GetRowCellValue(h, fieldName), total)
                    RaiseEvent CustomSummaryCalculate(Me, e)
                    total = e.TotalValue
                Next
                e = New CustomSummaryEventArgs(item, GridControl.InvalidRowHandle, CustomSummaryProcess.Finalize, Nothing, total)
                RaiseEvent CustomSummaryCalculate(Me, e)
                Return e.TotalValue
            End If
            Dim vals = rowHandles.Select(Function(h) GetRowCellValue(h, fieldName)).ToList()
            Dim nums = vals.Where(Function(v) v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso IsNumeric(v)).Select(Function(v) CDec(v)).ToList()
            Select Case kind
                Case SummaryItemType.Sum : Return nums.Sum()
                Case SummaryItemType.Average : Return If(nums.Count = 0, 0D, nums.Average())
                Case SummaryItemType.Count : Return vals.Count
                ' Min and Max take only numeric values here, so a date or text column gives
                ' Nothing. DevExpress compares any comparable values, dates included.
                Case SummaryItemType.Min : Return If(nums.Count = 0, Nothing, CObj(nums.Min()))
                Case SummaryItemType.Max : Return If(nums.Count = 0, Nothing, CObj(nums.Max()))
            End Select
            Return Nothing
        End Function
        Private Sub UpdateFooter()
            If _footer Is Nothing Then Return
            Dim parts As New List(Of String)
            For Each c In VisibleColumnsOrdered()
                For Each s In c.Summary
                    If s.SummaryType <> SummaryItemType.None Then parts.Add(c.GetCaption() & ": " & s.GetDisplayText())
                Next
            Next
            _footer.Text = String.Join("     ", parts)
            _footer.Visible = OptionsView.ShowFooter AndAlso parts.Count > 0
        End Sub

        ' ---- the grid on screen ----
        Public ReadOnly Property VisibleColumns As List(Of GridColumn)
            Get
                Return VisibleColumnsOrdered()
            End Get
        End Property
        Friend Function VisibleColumnsOrdered() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
        End Function
        Private Function DgvName(c As GridColumn) As String
            Return "c" & Columns.IndexOf(c).ToString()
        End Function
        Private Function ColumnOf(dgvColumnIndex As Integer) As GridColumn
            If _dgv Is Nothing OrElse dgvColumnIndex < 0 OrElse dgvColumnIndex >= _dgv.Columns.Count Then Return Nothing
            Return TryCast(_dgv.Columns(dgvColumnIndex).Tag, GridColumn)
        End Function
        Private Function HandleOf(dgvRowIndex As Integer) As Integer
            If _dgv Is Nothing OrElse dgvRowIndex < 0 OrElse dgvRowIndex >= _dgv.RowCount Then Return GridControl.InvalidRowHandle
            If dgvRowIndex >= _list.Count Then Return GridControl.NewItemRowHandle
            Return dgvRowIndex
        End Function
        ' The grid row that shows a handle (the new-item row: the new item, or the empty row under the data).
        Private Function GridRowOf(handle As Integer) As Integer
            If handle = GridControl.NewItemRowHandle Then Return If(PendingNewIndex() >= 0, PendingNewIndex(), If(_newItemRow, _list.Count, -1))
            Return handle
        End Function
        Friend ReadOnly Property Host As Panel
            Get
                If _host Is Nothing Then BuildHost()
                Return _host
            End Get
        End Property
        Private Sub BuildHost()
            _host = New Panel With {.Dock = DockStyle.Fill}
            _dgv = New DataGridView With {.Dock = DockStyle.Fill, .AutoGenerateColumns = False, .BackgroundColor = SystemColors.Window,
                .RowHeadersWidth = 24, .AllowUserToResizeRows = False, .EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2, .VirtualMode = True,
                .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}
            _footer = New Label With {.Dock = DockStyle.Bottom, .Height = 20, .Visible = False, .TextAlign = ContentAlignment.MiddleRight}
            _find = New TextBox With {.Dock = DockStyle.Top, .Visible = False}
            _host.Controls.Add(_dgv)
            _host.Controls.Add(_footer)
            _host.Controls.Add(_find)
            AddHandler _find.TextChanged, Sub() ApplyFindFilter(_find.Text)
            ' Options the code sets after the data is bound take effect when the grid is shown or entered.
            AddHandler _dgv.Enter, Sub() ApplyOptions()
            AddHandler _host.VisibleChanged, Sub() SyncGrid()
            AddHandler _dgv.HandleCreated, Sub() SyncGrid()
            AddHandler _dgv.CurrentCellChanged, AddressOf Dgv_CurrentCellChanged
            AddHandler _dgv.CellBeginEdit, AddressOf Dgv_CellBeginEdit
            AddHandler _dgv.EditingControlShowing, AddressOf Dgv_EditingControlShowing
            AddHandler _dgv.CellEndEdit, Sub() CloseActiveEditor()
            AddHandler _dgv.CurrentCellDirtyStateChanged, AddressOf Dgv_DirtyStateChanged
            ' Mono's check box cell takes a click into its edit without marking the cell dirty: the check is posted here.
            AddHandler _dgv.CellContentClick, Sub(o, e)
                                                  If TypeOf _dgv.CurrentCell Is DataGridViewCheckBoxCell AndAlso _dgv.IsCurrentCellInEditMode AndAlso ColumnOf(e.ColumnIndex) IsNot Nothing AndAlso
                                                      Not Equals(_dgv.CurrentCell.EditedFormattedValue, _dgv.CurrentCell.FormattedValue) Then PostCheck()
                                              End Sub
            AddHandler _dgv.CellValidating, AddressOf Dgv_CellValidating
            AddHandler _dgv.CellValueNeeded, AddressOf Dgv_CellValueNeeded
            AddHandler _dgv.CellValuePushed, AddressOf Dgv_CellValuePushed
            AddHandler _dgv.CancelRowEdit, AddressOf Dgv_CancelRowEdit
            AddHandler _dgv.CellFormatting, AddressOf Dgv_CellFormatting
            AddHandler _dgv.RowPrePaint, AddressOf Dgv_RowPrePaint
            AddHandler _dgv.CellParsing, AddressOf Dgv_CellParsing
            AddHandler _dgv.RowValidating, AddressOf Dgv_RowValidating
            ' An edited row is posted when the user clicks outside the view too (Mono's grid validates no row on leaving).
            AddHandler _dgv.Leave, Sub()
                                       If _dgv.CurrentCell Is Nothing OrElse _showingError Then Return
                                       _dgv.EndEdit()
                                       Dgv_RowValidating(_dgv, New DataGridViewCellCancelEventArgs(_dgv.CurrentCell.ColumnIndex, _dgv.CurrentCell.RowIndex))
                                   End Sub
            AddHandler _dgv.NewRowNeeded, AddressOf Dgv_NewRowNeeded
            AddHandler _dgv.ColumnHeaderMouseClick, AddressOf Dgv_HeaderClick
            AddHandler _dgv.ColumnWidthChanged, Sub(s, e) If Not _sync AndAlso TypeOf e.Column.Tag Is GridColumn Then DirectCast(e.Column.Tag, GridColumn).Width = e.Column.Width
            AddHandler _dgv.ColumnDisplayIndexChanged, AddressOf Dgv_ColumnMoved
            AddHandler _dgv.SelectionChanged, Sub() RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs(CollectionChangeAction.Refresh, _focused))
            AddHandler _dgv.DataError, AddressOf Dgv_DataError
            AddHandler _dgv.KeyDown, AddressOf Dgv_KeyDown
            AddHandler _dgv.KeyPress, Sub(s, e) RaiseKeyPress(e)
            AddHandler _dgv.GotFocus, Sub()
                                          If _grid IsNot Nothing Then _grid.FocusedView = Me
                                          RaiseGotFocus()
                                      End Sub
            AddHandler _dgv.LostFocus, Sub() RaiseLostFocus()
            AddHandler _dgv.MouseEnter, Sub() RaiseMouseEnter()
            AddHandler _dgv.MouseDown, AddressOf Dgv_MouseDown
            AddHandler _dgv.MouseUp, AddressOf Dgv_MouseUp
            AddHandler _dgv.MouseWheel, Sub(s, e) _grid?.OnGridMouseWheel(e)
            AddHandler _dgv.CellMouseClick, AddressOf Dgv_CellMouseClick
            AddHandler _dgv.CellMouseDoubleClick, AddressOf Dgv_CellMouseDoubleClick
            AddHandler _dgv.Click, Sub(s, e)
                                       RaiseClick(e)
                                       _grid?.OnGridClick(e)
                                   End Sub
            AddHandler _dgv.DoubleClick, Sub(s, e) If _dgv.HitTest(_dgv.PointToClient(Control.MousePosition).X, _dgv.PointToClient(Control.MousePosition).Y).RowIndex < 0 Then RaiseDoubleClick(e)
            AddHandler _dgv.Layout, Sub() RaiseLayout()
            SyncGrid()
        End Sub
        ' Puts columns, options and rows on the DataGridView.
        Friend Sub SyncGrid()
            If _dgv Is Nothing Then Return
            _sync = True
            Try
                SyncColumns()
                ApplyOptions()
                SyncRowCount()
            Finally
                _sync = False
            End Try
            MoveGridToFocus()
            UpdateFooter()
        End Sub
        ' The grid runs in virtual mode: one grid row per list item (plus the new-item row), values asked for.
        Private Sub SyncRowCount()
            If _dgv Is Nothing Then Return
            If _inGrid > 0 AndAlso _dgv.IsHandleCreated Then _rowCountPending = True : Return   ' made once the grid's event is over (LeaveGrid)
            _rowCountPending = False
            ' the new-item row: an empty row under the data (a new item the user started is the last data row; going to
            ' the empty row posts it)
            Dim n = If(_dgv.ColumnCount = 0, 0, _list.Count + If(_newItemRow, 1, 0))
            Dim was = _sync, changed = False
            _sync = True
            Try
                If _dgv.RowCount <> n Then
                    If n < _dgv.RowCount AndAlso _dgv.IsCurrentCellInEditMode Then _dgv.CancelEdit()
                    _dgv.RowCount = n
                    changed = True
                End If
            Catch ex As InvalidOperationException
            Finally
                _sync = was
            End Try
            _dgv.Invalidate()
            ' rows came or went: the grid's current row is the focused row again (it was set before the rows were there)
            If changed AndAlso Not _dgv.IsCurrentCellInEditMode AndAlso If(_dgv.CurrentCell Is Nothing, -1, _dgv.CurrentCell.RowIndex) <> GridRowOf(_focused) Then MoveGridToFocus()
        End Sub
        ' The grid's own event is over: a row count change asked for meanwhile follows (once, also when a message box
        ' shown inside the event kept it open).
        Private Sub LeaveGrid()
            _inGrid -= 1
            If _inGrid = 0 AndAlso _rowCountPending AndAlso _dgv IsNot Nothing AndAlso _dgv.IsHandleCreated Then _dgv.BeginInvoke(New Action(AddressOf SyncRowCount))
        End Sub
        Friend Overridable Sub ApplyOptions()
            If _dgv Is Nothing Then Return
            Dim editable = OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly
            Dim newRow = editable AndAlso OptionsBehavior.AllowAddRows <> DefaultBoolean.False AndAlso OptionsView.NewItemRowPosition <> DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.None
            If _newItemRow <> newRow Then _newItemRow = newRow : SyncRowCount()
            _dgv.AllowUserToOrderColumns = OptionsCustomization.AllowColumnMoving
            _dgv.AllowUserToResizeColumns = OptionsCustomization.AllowColumnResizing
            _dgv.MultiSelect = OptionsSelection.MultiSelect
            Dim fullRow = Not editable OrElse (OptionsSelection.MultiSelect AndAlso OptionsSelection.MultiSelectMode <> DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect)
            Dim mode = If(fullRow, DataGridViewSelectionMode.FullRowSelect, DataGridViewSelectionMode.RowHeaderSelect)
            If _dgv.SelectionMode <> mode Then _dgv.SelectionMode = mode
            _dgv.ColumnHeadersVisible = OptionsView.ShowColumnHeaders
            _dgv.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            _dgv.AutoSizeRowsMode = If(OptionsView.RowAutoHeight, DataGridViewAutoSizeRowsMode.AllCells, DataGridViewAutoSizeRowsMode.None)
            _dgv.DefaultCellStyle.WrapMode = If(OptionsView.RowAutoHeight, DataGridViewTriState.True, DataGridViewTriState.NotSet)
            If Appearance.Row.Options.UseFont Then _dgv.DefaultCellStyle.Font = Appearance.Row.Font
            ' Mono paints no cell text taller than its row: a row is as tall as its font at least, as in DevExpress.
            _dgv.RowTemplate.Height = Math.Max(_dgv.RowTemplate.Height, If(_dgv.DefaultCellStyle.Font, _dgv.Font).Height + 7)
            If Appearance.HeaderPanel.Options.UseFont Then _dgv.ColumnHeadersDefaultCellStyle.Font = Appearance.HeaderPanel.Font
            If _find IsNot Nothing Then _find.Visible = OptionsFind.AlwaysVisible
        End Sub
        Private Sub SyncColumns()
            If _dgv Is Nothing Then Return
            Dim was = _sync
            _sync = True
            Try
                Dim table = If(TypeOf _list Is DataView, DirectCast(_list, DataView).Table, Nothing)
                Dim props = ListBindingHelper.GetListItemProperties(_list)
                Dim wanted = VisibleColumnsOrdered()
                Dim shown = _dgv.Columns.Cast(Of DataGridViewColumn)().Where(Function(d) TypeOf d.Tag Is GridColumn).ToList()   ' (not the check-box column)
                Dim same = shown.Count = wanted.Count AndAlso Enumerable.Range(0, wanted.Count).All(Function(i) shown(i).Tag Is wanted(i) AndAlso SameKind(shown(i), wanted(i)))
                If Not same Then
                    For Each d In shown
                        _dgv.Columns.Remove(d)
                    Next
                    For Each c In wanted
                        _dgv.Columns.Add(MakeColumn(c))
                    Next
                End If
                For Each c In wanted
                    Dim dc = _dgv.Columns(DgvName(c))
                    Dim pd = props.Find(c.FieldName, True)
                    Dim bound = pd IsNot Nothing
                    If bound AndAlso Not TypeOf dc Is DataGridViewCheckBoxColumn AndAlso Not TypeOf dc Is DataGridViewComboBoxColumn Then dc.ValueType = If(Nullable.GetUnderlyingType(pd.PropertyType), pd.PropertyType)
                    dc.HeaderText = c.GetCaption()
                    dc.ToolTipText = c.ToolTip
                    If dc.Width <> c.Width AndAlso c.Width > 0 Then dc.Width = c.Width
                    dc.MinimumWidth = Math.Max(2, Math.Min(c.MinWidth, Math.Max(2, c.Width)))
                    dc.ReadOnly = Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly OrElse (bound AndAlso pd.IsReadOnly AndAlso table Is Nothing)
                    dc.Frozen = c.Fixed = FixedStyle.Left
                    dc.SortMode = If(c.OptionsColumn.AllowSort = DefaultBoolean.False OrElse Not OptionsCustomization.AllowSort, DataGridViewColumnSortMode.NotSortable, DataGridViewColumnSortMode.Programmatic)
                    dc.HeaderCell.SortGlyphDirection = If(c.SortOrder = ColumnSortOrder.Ascending, SortOrder.Ascending, If(c.SortOrder = ColumnSortOrder.Descending, SortOrder.Descending, SortOrder.None))
                    dc.DefaultCellStyle.Alignment = Align(c.AppearanceCell.TextOptions.HAlignment)
                    If c.AppearanceCell.Options.UseFont Then dc.DefaultCellStyle.Font = c.AppearanceCell.Font
                    If Not c.AppearanceCell.BackColor.IsEmpty Then dc.DefaultCellStyle.BackColor = c.AppearanceCell.BackColor
                    If Not c.AppearanceCell.ForeColor.IsEmpty Then dc.DefaultCellStyle.ForeColor = c.AppearanceCell.ForeColor
                    If c.AppearanceHeader.TextOptions.WordWrap = WordWrap.Wrap Then dc.HeaderCell.Style.WrapMode = DataGridViewTriState.True
                    dc.HeaderCell.Style.Alignment = Align(c.AppearanceHeader.TextOptions.HAlignment)
                Next
            Finally
                _sync = was
            End Try
        End Sub
        Private Shared Function Align(a As HorzAlignment) As DataGridViewContentAlignment
            Select Case a
                Case HorzAlignment.Center : Return DataGridViewContentAlignment.MiddleCenter
                Case HorzAlignment.Far : Return DataGridViewContentAlignment.MiddleRight
                Case HorzAlignment.Near : Return DataGridViewContentAlignment.MiddleLeft
            End Select
            Return DataGridViewContentAlignment.NotSet
        End Function
        Private Function SameKind(dc As DataGridViewColumn, c As GridColumn) As Boolean
            Return TypeOf dc Is DataGridViewCheckBoxColumn = TypeOf c.ColumnEdit Is RepositoryItemCheckEdit AndAlso
                TypeOf dc Is DataGridViewComboBoxColumn = (LookupOf(c.ColumnEdit) IsNot Nothing)
        End Function
        ' The editor of one cell: the column's (a GridView lets the code pick one per row).
        Friend Overridable Function CellEditor(rowHandle As Integer, column As GridColumn) As RepositoryItem
            Return column.ColumnEdit
        End Function
        Private Function EditorAt(dgvRowIndex As Integer, col As GridColumn) As RepositoryItem
            Return If(col Is Nothing, Nothing, CellEditor(HandleOf(dgvRowIndex), col))
        End Function
        ' A row's cells are of their editors' kinds before they are drawn (a check box, a look-up's list, or text).
        Private Sub Dgv_RowPrePaint(sender As Object, e As DataGridViewRowPrePaintEventArgs)
            If e.RowIndex >= _list.Count Then Return
            Dim cells = _dgv.Rows(e.RowIndex).Cells
            For i = 0 To cells.Count - 1
                Dim col = ColumnOf(i)
                If col Is Nothing OrElse _dgv.CurrentCell Is cells(i) Then Continue For   ' (the grid would go on with the old current cell)
                Dim editor = CellEditor(e.RowIndex, col)
                If If(cells(i).Tag, col.ColumnEdit) Is editor Then Continue For
                cells.RemoveAt(i)   ' (Mono's cells(i) = ... inserts the cell without taking the old one out)
                cells.Insert(i, NewCell(editor))
                cells(i).Tag = editor
            Next
        End Sub
        ' A cell of the kind its editor edits in: a check box, a look-up's list (of the items' texts), or text.
        Private Shared Function NewCell(item As RepositoryItem) As DataGridViewCell
            Dim lookup = LookupOf(item)
            If TypeOf item Is RepositoryItemCheckEdit Then Return New DataGridViewCheckBoxCell With {.ValueType = GetType(Boolean)}
            If lookup Is Nothing Then Return New DataGridViewTextBoxCell()
            Return New LookupCell With {.DataSource = GridData.ListOf(lookup.DataSource, ""), .ValueMember = lookup.ValueMember,
                .DisplayMember = If(lookup.DisplayMember <> "", lookup.DisplayMember, lookup.ValueMember), .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing}
        End Function
        ' A lookup with a data source edits in a combo box of its display texts.
        Private Shared Function LookupOf(item As RepositoryItem) As RepositoryItemLookUpEditBase
            Dim lookup = TryCast(item, RepositoryItemLookUpEditBase)
            Return If(lookup IsNot Nothing AndAlso lookup.DataSource IsNot Nothing AndAlso lookup.ValueMember <> "", lookup, Nothing)
        End Function
        Private Function MakeColumn(c As GridColumn) As DataGridViewColumn
            Dim dc As DataGridViewColumn
            Dim chk = TryCast(c.ColumnEdit, RepositoryItemCheckEdit)
            Dim lookup = LookupOf(c.ColumnEdit)
            If chk IsNot Nothing Then
                dc = New DataGridViewCheckBoxColumn()   ' its cells hold the tick (Mono's cell draws a Boolean only); EditorValue gives the row the editor's value
            ElseIf lookup IsNot Nothing Then
                dc = New DataGridViewComboBoxColumn With {.CellTemplate = NewCell(lookup)}
            Else
                dc = New DataGridViewTextBoxColumn()
            End If
            dc.Name = DgvName(c)
            dc.Tag = c
            Return dc
        End Function

        ' A look-up cell's list: the arrow keys go through its items, as in a look-up editor, not to another row.
        Private Class LookupCell
            Inherits DataGridViewComboBoxCell
            Public Overrides ReadOnly Property EditType As Type
                Get
                    Return GetType(LookupEditingControl)
                End Get
            End Property
        End Class
        Private Class LookupEditingControl
            Inherits DataGridViewComboBoxEditingControl
            Private Shared Function ListKey(keyData As Keys) As Boolean
                Dim k = keyData And Keys.KeyCode
                Return k = Keys.Up OrElse k = Keys.Down OrElse k = Keys.PageUp OrElse k = Keys.PageDown
            End Function
            Public Overrides Function EditingControlWantsInputKey(keyData As Keys, dataGridViewWantsInputKey As Boolean) As Boolean
                Return ListKey(keyData) OrElse MyBase.EditingControlWantsInputKey(keyData, dataGridViewWantsInputKey)
            End Function
            Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
                Return If(ListKey(keyData), False, MyBase.ProcessDialogKey(keyData))
            End Function
        End Class

        Private Sub Dgv_CurrentCellChanged(sender As Object, e As EventArgs)
            If _sync OrElse _dgv.CurrentCell Is Nothing Then Return
            _focusedColumn = ColumnOf(_dgv.CurrentCell.ColumnIndex)
            Dim h = HandleOf(_dgv.CurrentCell.RowIndex)
            _inGrid += 1
            Try
                If h <> _focused Then MoveFocus(h, False, True)
            Finally
                LeaveGrid()
            End Try
            ' the row kept the focus (BeforeLeaveRow, ValidateRow) or moved when posted: the grid follows the focused row
            If _dgv.CurrentCell IsNot Nothing AndAlso GridRowOf(_focused) <> _dgv.CurrentCell.RowIndex AndAlso _dgv.IsHandleCreated Then _dgv.BeginInvoke(New Action(AddressOf MoveGridToFocus))
        End Sub
        ' Views in an edit-form mode edit a row in a dialog (double-click), not in the cells.
        Friend Overridable ReadOnly Property UsesEditForm As Boolean
            Get
                Return OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.EditForm OrElse
                    OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.EditFormInplace OrElse
                    OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.EditFormInplaceHideCurrentRow
            End Get
        End Property
        ' The edit form: one editor per column shown in it; Update writes the changed values and posts the row.
        Public Sub ShowEditForm()
            Dim h = _focused
            If GetRow(h) Is Nothing OrElse Not OptionsBehavior.Editable OrElse OptionsBehavior.ReadOnly Then Return
            CloseEditor()
            Dim cols = Columns.Where(Function(c) c.OptionsEditForm.Visible = DefaultBoolean.True OrElse (c.Visible AndAlso c.OptionsEditForm.Visible <> DefaultBoolean.False)).
                OrderBy(Function(c) If(c.VisibleIndex < 0, Integer.MaxValue, c.VisibleIndex)).ToList()
            Dim per = Math.Max(1, OptionsEditForm.EditFormColumnCount)
            Using f As New Form With {.Text = If(ViewCaption <> "", ViewCaption, "Edit"), .StartPosition = FormStartPosition.CenterParent,
                    .Width = Math.Max(300, OptionsEditForm.PopupEditFormWidth), .Height = Math.Min(700, 90 + 30 * ((cols.Count + per - 1) \ per)),
                    .FormBorderStyle = FormBorderStyle.Sizable, .MinimizeBox = False, .MaximizeBox = False, .ShowInTaskbar = False}
                Dim panel As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = per * 2, .AutoScroll = True, .Padding = New Padding(6)}
                Dim editors As New Dictionary(Of GridColumn, Control)
                For Each c In cols
                    Dim v = GetRowCellValue(h, c)
                    Dim ed As Control
                    If TypeOf c.ColumnEdit Is RepositoryItemCheckEdit Then
                        ed = New CheckBox With {.Checked = IsChecked(DirectCast(c.ColumnEdit, RepositoryItemCheckEdit), v)}
                    ElseIf TypeOf c.ColumnEdit Is RepositoryItemLookUpEditBase AndAlso DirectCast(c.ColumnEdit, RepositoryItemLookUpEditBase).ValueMember <> "" Then
                        Dim lk = DirectCast(c.ColumnEdit, RepositoryItemLookUpEditBase)
                        Dim cb As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .DataSource = GridData.ListOf(lk.DataSource, ""),
                            .ValueMember = lk.ValueMember, .DisplayMember = If(lk.DisplayMember <> "", lk.DisplayMember, lk.ValueMember), .Width = 200}
                        AddHandler cb.HandleCreated, Sub() cb.SelectedValue = If(v, DBNull.Value)
                        ed = cb
                    Else
                        ed = New TextBox With {.Text = If(v Is Nothing OrElse TypeOf v Is DBNull, "", Convert.ToString(v)), .Width = 200,
                            .ReadOnly = Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly}
                    End If
                    ed.Enabled = c.OptionsColumn.AllowEdit OrElse TypeOf ed Is TextBox
                    editors(c) = ed
                    panel.Controls.Add(New Label With {.Text = c.GetCaption(), .AutoSize = True, .Anchor = AnchorStyles.Left})
                    panel.Controls.Add(ed)
                Next
                Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .Height = 34}
                Dim cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel}
                Dim ok As New Button With {.Text = "Update", .DialogResult = DialogResult.OK}
                buttons.Controls.Add(cancel) : buttons.Controls.Add(ok)
                f.Controls.Add(panel) : f.Controls.Add(buttons)
                f.AcceptButton = ok : f.CancelButton = cancel
                Dim se As New DevExpress.XtraGrid.Views.Grid.ShowingPopupEditFormEventArgs(h, f)
                RaiseEvent ShowingPopupEditForm(Me, se)
                If Not se.Allow Then Return
                RaiseEvent EditFormPrepared(Me, New DevExpress.XtraGrid.Views.Grid.EditFormPreparedEventArgs(h, panel))
                Dim result = DevExpress.XtraGrid.Views.Grid.EditFormResult.Cancel
                If f.ShowDialog(_grid?.FindForm()) = DialogResult.OK Then
                    For Each kv In editors
                        Dim nv As Object
                        If TypeOf kv.Value Is CheckBox Then
                            Dim chk = DirectCast(kv.Key.ColumnEdit, RepositoryItemCheckEdit)
                            nv = If(DirectCast(kv.Value, CheckBox).Checked, chk.ValueChecked, chk.ValueUnchecked)
                        ElseIf TypeOf kv.Value Is ComboBox Then
                            nv = DirectCast(kv.Value, ComboBox).SelectedValue
                        Else
                            If DirectCast(kv.Value, TextBox).ReadOnly Then Continue For
                            nv = DirectCast(kv.Value, TextBox).Text
                        End If
                        Dim old = GetRowCellValue(h, kv.Key)
                        If Convert.ToString(If(old Is DBNull.Value, Nothing, old)) <> Convert.ToString(nv) Then
                            Dim drv = TryCast(GetRow(h), DataRowView)
                            If drv IsNot Nothing AndAlso Not (drv.IsEdit OrElse drv.IsNew) Then drv.BeginEdit()
                            Try
                                StoreValue(GetRow(h), kv.Key.FieldName, nv)
                            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is ArgumentException
                                MessageBox.Show(kv.Key.GetCaption() & ": " & ex.Message, "Invalid value")
                                Continue For
                            End Try
                            _dirty = True
                            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(PublicHandle(h), kv.Key, GetRowCellValue(h, kv.Key), old))
                        End If
                    Next
                    If UpdateCurrentRow() Then result = DevExpress.XtraGrid.Views.Grid.EditFormResult.Update
                Else
                    CancelUpdateCurrentRow()
                End If
                RaiseEvent EditFormHidden(Me, New DevExpress.XtraGrid.Views.Grid.EditFormHiddenEventArgs(h, result))
            End Using
            RefreshData()
        End Sub
        Private Function CanEdit(rowHandle As Integer, col As GridColumn) As Boolean
            If Not OptionsBehavior.Editable OrElse OptionsBehavior.ReadOnly OrElse UsesEditForm Then Return False
            If col Is Nothing OrElse Not col.OptionsColumn.AllowEdit OrElse col.OptionsColumn.ReadOnly Then Return False
            Dim editor = CellEditor(rowHandle, col)
            Return editor Is Nothing OrElse Not editor.ReadOnly
        End Function
        Private Sub Dgv_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            Dim col = ColumnOf(e.ColumnIndex)
            If Not CanEdit(HandleOf(e.RowIndex), col) Then e.Cancel = True : Return
            Dim ce As New CancelEventArgs()
            RaiseEvent ShowingEditor(Me, ce)
            e.Cancel = ce.Cancel
            _showingEditor = Not e.Cancel
            _editOldValue = GetRowCellValue(HandleOf(e.RowIndex), col)
            If Not e.Cancel Then OpenEditor(EditorAt(e.RowIndex, col), _editOldValue)
        End Sub
        Private Sub Dgv_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs)
            Dim tb = TryCast(e.Control, TextBox)
            Dim col = ColumnOf(_dgv.CurrentCell.ColumnIndex)
            Dim editor = EditorAt(_dgv.CurrentCell.RowIndex, col)
            If tb IsNot Nothing AndAlso col IsNot Nothing AndAlso editor Is Nothing Then
                Dim v = GetRowCellValue(_dgv.CurrentCell.RowIndex, col)
                tb.Text = If(v Is Nothing OrElse TypeOf v Is DBNull, "", Convert.ToString(v))
            End If
            If tb IsNot Nothing Then
                RemoveHandler tb.TextChanged, AddressOf Editor_TextChanged
                AddHandler tb.TextChanged, AddressOf Editor_TextChanged
                RemoveHandler tb.KeyDown, AddressOf Editor_KeyDown
                AddHandler tb.KeyDown, AddressOf Editor_KeyDown
            End If
            Dim cb = TryCast(e.Control, ComboBox)
            Dim lookup = LookupOf(editor)
            If cb IsNot Nothing AndAlso lookup IsNot Nothing Then
                ' the list shows the item of the cell's value
                Dim v = GetRowCellValue(_dgv.CurrentCell.RowIndex, col)
                cb.SelectedIndex = -1
                For i = 0 To cb.Items.Count - 1
                    If RepositoryItemLookUpEditBase.ValuesEqual(lookup.GetItemValue(cb.Items(i)), v) Then cb.SelectedIndex = i : Exit For
                Next
            End If
            If cb IsNot Nothing Then
                RemoveHandler cb.DropDown, AddressOf Editor_DropDown
                AddHandler cb.DropDown, AddressOf Editor_DropDown
                RemoveHandler cb.SelectedIndexChanged, AddressOf Editor_SelectedIndexChanged
                AddHandler cb.SelectedIndexChanged, AddressOf Editor_SelectedIndexChanged
                ' the list takes the keys once shown (Mono's grid keeps them, and would move to another row on an arrow key)
                _dgv.BeginInvoke(New Action(Sub() If _dgv.EditingControl Is cb AndAlso cb.Visible Then cb.Focus()))
            End If
            _showingEditor = False : _editModified = False
            RaiseEvent ShownEditor(Me, EventArgs.Empty)
        End Sub
        ' The cell's drop-down opens: the column's item raises BeforePopup and Popup, the cell's editor the sender.
        Private Sub Editor_DropDown(sender As Object, e As EventArgs)
            Dim item = TryCast(ColumnOf(_dgv.CurrentCell.ColumnIndex)?.ColumnEdit, RepositoryItemPopupBase)
            If item IsNot Nothing Then item.RaisePopup(If(CObj(_activeEditor), sender))
        End Sub
        ' F4 (or Ctrl+Enter) in a button-edit cell presses its first button, as a click on the cell's button does.
        Private Sub Editor_KeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode <> Keys.F4 AndAlso e.KeyData <> (Keys.Control Or Keys.Enter) Then Return
            Dim item = TryCast(ColumnOf(_dgv.CurrentCell.ColumnIndex)?.ColumnEdit, RepositoryItemButtonEdit)
            If item Is Nothing OrElse TypeOf item Is RepositoryItemPopupBase OrElse item.Buttons.Count = 0 Then Return
            item.RaiseButtonClick(If(CObj(_activeEditor), sender), New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(item.Buttons(0)))
            e.Handled = True
        End Sub
        ' The user changed the editor's value: in the new-item row this starts the new item (InitNewRow), so that the
        ' value is validated (ValidatingEditor) and posted to a row of its own.
        Private Sub EditChanged()
            If _showingEditor OrElse _dgv.CurrentCell Is Nothing Then Return
            _editModified = True
            If _dgv.CurrentCell.RowIndex >= _list.Count Then AddNewFromGrid()
        End Sub
        Private Sub Editor_SelectedIndexChanged(sender As Object, e As EventArgs)
            If _dgv.IsCurrentCellInEditMode AndAlso _dgv.EditingControl Is sender Then EditChanged()
        End Sub
        Private Sub Editor_TextChanged(sender As Object, e As EventArgs)
            If _dgv.CurrentCell Is Nothing OrElse Not _dgv.IsCurrentCellInEditMode Then Return
            EditChanged()
            If _activeEditor IsNot Nothing Then _activeEditor.EditValue = DirectCast(sender, Control).Text
            ColumnOf(_dgv.CurrentCell.ColumnIndex)?.ColumnEdit?.RaiseEditValueChanged(If(CObj(_activeEditor), sender), EventArgs.Empty)
            RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs(PublicHandle(HandleOf(_dgv.CurrentCell.RowIndex)), ColumnOf(_dgv.CurrentCell.ColumnIndex), DirectCast(sender, Control).Text, _editOldValue))
        End Sub
        Private Sub Dgv_DirtyStateChanged(sender As Object, e As EventArgs)
            If Not _dgv.IsCurrentCellDirty Then Return
            If TypeOf _dgv.CurrentCell Is DataGridViewCheckBoxCell Then PostCheck() Else EditChanged()
        End Sub
        ' Check boxes post at once, as the grid's check editor does.
        Private Sub PostCheck()
            _showingEditor = False
            EditChanged()
            RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs(PublicHandle(HandleOf(_dgv.CurrentCell.RowIndex)), ColumnOf(_dgv.CurrentCell.ColumnIndex),
                EditorValue(EditorAt(_dgv.CurrentCell.RowIndex, ColumnOf(_dgv.CurrentCell.ColumnIndex)), _dgv.CurrentCell.EditedFormattedValue, Nothing), _editOldValue))
            _dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Sub
        Private Sub Dgv_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs)
            If _sync OrElse _posting OrElse Not _editModified OrElse Not _dgv.IsCurrentCellInEditMode Then Return   ' an editor left unchanged posts nothing
            Dim typed = If(TypeOf _dgv.CurrentCell Is DataGridViewTextBoxCell, TryCast(_dgv.EditingControl, TextBox)?.Text, Nothing)   ' a text cell's editor holds the text typed
            Dim v As New DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs(EditorValue(EditorAt(e.RowIndex, ColumnOf(e.ColumnIndex)), If(typed, e.FormattedValue), GetRowCellValue(HandleOf(e.RowIndex), ColumnOf(e.ColumnIndex))))
            Try
                RaiseEvent ValidatingEditor(Me, v)
            Catch ex As Exception
                Application.OnThreadException(ex)
                e.Cancel = True
                Return
            End Try
            If v.Valid Then Return
            If InvalidValue(v.ErrorText, v.Value) Then e.Cancel = True Else _discard = True
        End Sub
        ' A value refused (ValidatingEditor, or a text the cell's type does not take): InvalidValueException shows the error
        ' and keeps the editor open (True), or drops the edit.
        Private Function InvalidValue(errorText As String, value As Object) As Boolean
            Dim ie As New DevExpress.XtraEditors.Controls.InvalidValueExceptionEventArgs(errorText, value)
            RaiseEvent InvalidValueException(Me, ie)
            If ie.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.DisplayError Then ShowError(If(String.IsNullOrEmpty(ie.ErrorText), "Invalid value.", ie.ErrorText), ie.WindowCaption)
            If ie.ExceptionMode <> DevExpress.XtraEditors.Controls.ExceptionMode.Ignore Then Return True
            If _dgv.IsCurrentCellInEditMode Then _dgv.CancelEdit()
            Return False
        End Function
        Private Sub Dgv_DataError(sender As Object, e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
            If (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 AndAlso _dgv.IsCurrentCellInEditMode Then InvalidValue(e.Exception.Message, _dgv.CurrentCell.EditedFormattedValue)
        End Sub
        ' The value the cell's editor holds: for a check box, the editor's ValueChecked or ValueUnchecked (the cell holds the
        ' tick); for a look-up, the ValueMember of the item picked (the list shows its text).
        Private Function EditorValue(editor As RepositoryItem, shown As Object, current As Object) As Object
            Dim chk = TryCast(editor, RepositoryItemCheckEdit)
            If chk IsNot Nothing AndAlso TypeOf shown Is Boolean Then Return If(CBool(shown), chk.ValueChecked, chk.ValueUnchecked)
            Dim lookup = LookupOf(editor)
            If lookup Is Nothing Then Return shown
            Dim cb = TryCast(_dgv.EditingControl, ComboBox)
            If cb IsNot Nothing AndAlso cb.SelectedIndex >= 0 Then Return lookup.GetItemValue(cb.SelectedItem)
            Dim text = TryCast(shown, String)
            If text Is Nothing OrElse text = lookup.GetDisplayText(current) Then Return current
            If text = "" Then Return DBNull.Value
            For Each item In lookup.GetItems()
                If lookup.GetItemText(item) = text Then Return lookup.GetItemValue(item)
            Next
            Return shown
        End Function
        Private Shared Function IsChecked(chk As RepositoryItemCheckEdit, v As Object) As Boolean
            Return If(TypeOf v Is Boolean, CBool(v), RepositoryItemLookUpEditBase.ValuesEqual(v, chk.ValueChecked))
        End Function
        Private Sub Dgv_CellParsing(sender As Object, e As DataGridViewCellParsingEventArgs)
            If TypeOf e.Value Is String AndAlso CStr(e.Value) = "" AndAlso e.DesiredType IsNot GetType(String) Then e.Value = DBNull.Value : e.ParsingApplied = True
        End Sub
        Private Sub Dgv_CellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs)
            If e.RowIndex >= _list.Count Then Return
            Dim col = ColumnOf(e.ColumnIndex)
            If col Is Nothing Then Return
            e.Value = GetRowCellValue(e.RowIndex, col)
            Dim editor = CellEditor(e.RowIndex, col)
            Dim lookup = LookupOf(editor)
            ' a look-up's list cell holds the item's text (the text the user picks; the value is the item's)
            If lookup IsNot Nothing Then e.Value = lookup.GetDisplayText(e.Value)
            If TypeOf editor Is RepositoryItemCheckEdit Then e.Value = IsChecked(DirectCast(editor, RepositoryItemCheckEdit), e.Value)
        End Sub
        ' An edited cell: the value goes to the row at once (the row stays in edit until it is left or updated).
        ' CellValueChanged follows once per posted value: a handler's PostEditor, CloseEditor or UpdateCurrentRow does not
        ' post it again, and an editor closed without a change posts nothing.
        Private Sub Dgv_CellValuePushed(sender As Object, e As DataGridViewCellValueEventArgs)
            If _posting Then Return
            If _discard Then _discard = False : Return
            If Not _editModified AndAlso _dgv.IsCurrentCellInEditMode Then Return
            _editModified = False
            Dim col = ColumnOf(e.ColumnIndex)
            Dim item = GetRow(e.RowIndex)
            If col Is Nothing OrElse item Is Nothing Then Return
            Dim h = e.RowIndex
            Dim drv = TryCast(item, DataRowView)
            Dim old = ValueOf(item, col.FieldName)
            ' An emptied text cell is empty (Mono's grid parses "" into the type's default, 01/01/0001 for a date).
            Dim tb = TryCast(_dgv.EditingControl, TextBox)
            Dim value = EditorValue(EditorAt(h, col), If(tb IsNot Nothing AndAlso tb.Text = "" AndAlso Not TypeOf e.Value Is String, "", e.Value), old)
            _inGrid += 1
            Try
                Dim began = drv IsNot Nothing AndAlso Not (drv.IsEdit OrElse drv.IsNew)
                If began Then drv.BeginEdit()
                StoreValue(item, col.FieldName, value)
                If RepositoryItemLookUpEditBase.ValuesEqual(old, ValueOf(item, col.FieldName)) Then
                    If began Then drv.CancelEdit()
                    Return
                End If
                _dirty = True
                _posting = True
                RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(PublicHandle(h), col, ValueOf(item, col.FieldName), _editOldValue))
            Catch ex As Exception When Not _posting AndAlso (TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is ArgumentException)
                ShowError(ex.Message, "Invalid value")
            Catch ex As Exception When _posting
                Application.OnThreadException(ex)   ' a handler's fault reaches the program as from any event (the grid's commit would hide it)
            Finally
                _posting = False
                LeaveGrid()
            End Try
        End Sub
        Private Sub Dgv_NewRowNeeded(sender As Object, e As DataGridViewRowEventArgs)
            AddNewFromGrid()
        End Sub
        ' The user entered the new-item row: a new item is added and InitNewRow raised.
        Private Sub AddNewFromGrid()
            If PendingNewIndex() >= 0 Then Return
            Dim bl = TryCast(_list, IBindingList)
            If bl Is Nothing OrElse Not bl.AllowNew Then Return
            _inGrid += 1
            Try
                Dim item = bl.AddNew()
                Dim h = IndexOfItem(item)
                _dirty = True
                _focused = h
                RaiseEvent InitNewRow(Me, New DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs(PublicHandle(h)))
            Finally
                LeaveGrid()
            End Try
        End Sub
        Private Sub Dgv_CancelRowEdit(sender As Object, e As QuestionEventArgs)
            Dim i = PendingNewIndex()
            If i >= 0 Then DirectCast(_list(i), DataRowView).CancelEdit() : _dirty = False
        End Sub
        Private Sub Dgv_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 OrElse e.RowIndex >= _list.Count Then Return
            Dim col = ColumnOf(e.ColumnIndex)
            If col Is Nothing Then Return
            Dim value = GetRowCellValue(e.RowIndex, col)
            If Not TypeOf _dgv.Rows(e.RowIndex).Cells(e.ColumnIndex) Is DataGridViewCheckBoxCell Then   ' a look-up's cell shows its item's text
                Dim cd As New RowCellCustomDrawEventArgs(e.RowIndex, col, value, DisplayText(e.RowIndex, col, value))
                RaiseEvent CustomDrawCell(Me, cd)
                e.Value = cd.DisplayText
                e.FormattingApplied = True
            End If
            Dim row As New AppearanceObject()
            ApplyFormatRules(e.RowIndex, col, row)
            RaiseRowStyle(e.RowIndex, row)
            Dim cell As New AppearanceObject()
            RaiseRowCellStyle(e.RowIndex, col, value, cell)
            For Each a In {row, cell}
                If Not a.BackColor.IsEmpty Then e.CellStyle.BackColor = a.BackColor
                If Not a.ForeColor.IsEmpty Then e.CellStyle.ForeColor = a.ForeColor
                If a.Options.UseFont Then e.CellStyle.Font = a.Font
                If a.FontStyleDelta <> FontStyle.Regular Then e.CellStyle.Font = New Font(If(e.CellStyle.Font, _dgv.Font), a.FontStyleDelta)
            Next
        End Sub
        ' Format rules with an expression: the rule's appearance goes to the rows (or the rule's column) it fits.
        Private ReadOnly _ruleRows As New Dictionary(Of String, HashSet(Of DataRow))
        Private Sub ApplyFormatRules(rowHandle As Integer, column As GridColumn, appearance As AppearanceObject)
            Dim dataRow = GetDataRow(rowHandle)
            If dataRow Is Nothing OrElse FormatRules.Count = 0 Then Return
            For Each r In FormatRules
                Dim rule = TryCast(r.Rule, DevExpress.XtraEditors.FormatConditionRuleBase)
                Dim expr = If(TryCast(r.Rule, DevExpress.XtraEditors.FormatConditionRuleExpression)?.Expression, TryCast(r.Rule, DevExpress.XtraEditors.FormatConditionRuleValue)?.Expression)
                If Not r.Enabled OrElse rule Is Nothing OrElse String.IsNullOrEmpty(expr) Then Continue For
                If Not (r.ApplyToRow OrElse column Is If(r.ColumnApplyTo, r.Column)) Then Continue For
                Dim rows As HashSet(Of DataRow) = Nothing
                If Not _ruleRows.TryGetValue(expr, rows) Then
                    rows = New HashSet(Of DataRow)
                    Try
                        For Each v As DataRowView In New DataView(dataRow.Table, CriteriaToRowFilter(expr), "", DataViewRowState.CurrentRows)
                            rows.Add(v.Row)
                        Next
                    Catch ex As Exception When TypeOf ex Is EvaluateException OrElse TypeOf ex Is SyntaxErrorException
                    End Try
                    _ruleRows(expr) = rows
                End If
                If Not rows.Contains(dataRow) Then Continue For
                appearance.Assign(rule.Appearance)
                If rule.Appearance.Options.UseFont Then appearance.Font = rule.Appearance.Font
                If rule.PredefinedName.StartsWith("Red") AndAlso rule.Appearance.ForeColor.IsEmpty Then appearance.ForeColor = Color.Red
                If rule.PredefinedName.Contains("Bold") Then appearance.FontStyleDelta = FontStyle.Bold
            Next
        End Sub
        Friend Overridable Sub RaiseRowStyle(rowHandle As Integer, appearance As AppearanceObject)
        End Sub
        Friend Overridable Sub RaiseRowCellStyle(rowHandle As Integer, column As GridColumn, value As Object, appearance As AppearanceObject)
        End Sub
        Private Sub Dgv_RowValidating(sender As Object, e As DataGridViewCellCancelEventArgs)
            If _sync Then Return
            Dim h = HandleOf(e.RowIndex)
            If h < 0 Then Return
            Dim drv = EditableRow(h)
            If drv Is Nothing OrElse Not _dirty Then Return
            _inGrid += 1
            Try
                If Not CommitRow(h, True) Then e.Cancel = True
            Finally
                LeaveGrid()
            End Try
        End Sub
        Private Sub Dgv_HeaderClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If e.Button <> MouseButtons.Left Then Return
            Dim col = ColumnOf(e.ColumnIndex)
            If col Is Nothing OrElse _dgv.Columns(e.ColumnIndex).SortMode = DataGridViewColumnSortMode.NotSortable Then Return
            Dim order = If(col.SortOrder = ColumnSortOrder.Ascending, ColumnSortOrder.Descending, ColumnSortOrder.Ascending)
            BeginSort()
            If (Control.ModifierKeys And Keys.Control) = 0 Then SortInfo.Clear()
            col.SortOrder = order
            EndSort()
        End Sub
        Private Sub Dgv_ColumnMoved(sender As Object, e As DataGridViewColumnEventArgs)
            If _sync Then Return
            BeginUpdate()
            For Each dc As DataGridViewColumn In _dgv.Columns
                If TypeOf dc.Tag Is GridColumn Then DirectCast(dc.Tag, GridColumn).VisibleIndex = dc.DisplayIndex
            Next
            UpdateCount -= 1
        End Sub
        Private Sub Dgv_KeyDown(sender As Object, e As KeyEventArgs)
            _grid?.OnProcessGridKey(e)
            If Not e.Handled Then RaiseKeyDown(e)
            ' Escape out of the cells drops a new item not yet posted (the new-item row is empty again)
            If Not e.Handled AndAlso e.KeyCode = Keys.Escape AndAlso Not _dgv.IsCurrentCellInEditMode AndAlso IsNewItemRow(_focused) AndAlso PendingNewIndex() >= 0 Then
                CancelUpdateCurrentRow()
                e.Handled = True
            End If
            ' Ctrl+Delete deletes the selected rows, as the grid does when rows may be deleted.
            If Not e.Handled AndAlso e.KeyCode = Keys.Delete AndAlso e.Modifiers = Keys.Control AndAlso Not _dgv.IsCurrentCellInEditMode AndAlso
                    OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly AndAlso OptionsBehavior.AllowDeleteRows <> DefaultBoolean.False Then
                DeleteSelectedRows() : e.Handled = True
            End If
        End Sub
        Private Sub Dgv_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If e.RowIndex >= 0 Then OnRowClick(HandleOf(e.RowIndex), e)
        End Sub
        Private Sub Dgv_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If e.RowIndex < 0 Then Return
            RaiseDoubleClick(New MouseEventArgs(e.Button, 2, e.X, e.Y, 0))
            If UsesEditForm AndAlso e.Button = MouseButtons.Left AndAlso e.RowIndex < RowCount Then ShowEditForm()
        End Sub
        Private Function ToGrid(e As MouseEventArgs) As MouseEventArgs
            If _grid Is Nothing Then Return e
            Dim p = _grid.PointToClient(_dgv.PointToScreen(e.Location))
            Return New MouseEventArgs(e.Button, e.Clicks, p.X, p.Y, e.Delta)
        End Function
        ' A row selected by its header becomes the focused row (the grid moves its current cell only for a cell click).
        Private Sub Dgv_MouseDown(sender As Object, e As MouseEventArgs)
            If _grid IsNot Nothing Then _grid.FocusedView = Me   ' a click in a view focuses it
            RaiseMouseDown(ToGrid(e))
            ' a click puts the keyboard on the grid (Mono's grid takes no focus itself), once the grid has handled the click
            If Not _dgv.ContainsFocus Then _dgv.BeginInvoke(New Action(Sub() If Not _dgv.ContainsFocus Then _dgv.Focus()))
            Dim hit = _dgv.HitTest(e.X, e.Y)
            If e.Button <> MouseButtons.Left OrElse hit.Type <> DataGridViewHitTestType.RowHeader OrElse hit.RowIndex < 0 Then Return
            Dim col = If(_dgv.CurrentCell IsNot Nothing, _dgv.Columns(_dgv.CurrentCell.ColumnIndex), _dgv.Columns.GetFirstColumn(DataGridViewElementStates.Visible))
            If col Is Nothing OrElse (_dgv.CurrentCell IsNot Nothing AndAlso _dgv.CurrentCell.RowIndex = hit.RowIndex) Then Return
            Dim kept = _dgv.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) r.Index).ToList()
            Try
                _dgv.CurrentCell = _dgv.Rows(hit.RowIndex).Cells(col.Index)
            Catch ex As InvalidOperationException
            End Try
            ' with Ctrl or Shift the selection is the grid's to change: it is as before the click
            If (Control.ModifierKeys And (Keys.Control Or Keys.Shift)) <> 0 Then
                _dgv.ClearSelection()
                kept.ForEach(Sub(i) _dgv.Rows(i).Selected = True)
            End If
        End Sub
        Private Sub Dgv_MouseUp(sender As Object, e As MouseEventArgs)
            RaiseMouseUp(ToGrid(e))
            If e.Button = MouseButtons.Right Then
                Dim hit = _dgv.HitTest(e.X, e.Y)
                If hit.RowIndex >= 0 AndAlso hit.RowIndex <> _focused AndAlso hit.ColumnIndex >= 0 Then
                    Try
                        _dgv.CurrentCell = _dgv.Rows(hit.RowIndex).Cells(hit.ColumnIndex)
                    Catch ex As InvalidOperationException
                    End Try
                End If
                OnContextMenu(hit, e.Location)
            End If
        End Sub
        Friend Overridable Sub OnRowClick(rowHandle As Integer, e As MouseEventArgs)
        End Sub
        Friend Overridable Sub OnContextMenu(hit As DataGridView.HitTestInfo, location As Point)
        End Sub
        ' Hit test in GridControl client coordinates.
        Friend Function HitTest(pt As Point) As DataGridView.HitTestInfo
            If _dgv Is Nothing OrElse _grid Is Nothing Then Return DataGridView.HitTestInfo.Nowhere
            Dim p = _dgv.PointToClient(_grid.PointToScreen(pt))
            Return _dgv.HitTest(p.X, p.Y)
        End Function
        Friend Function HandleAt(hit As DataGridView.HitTestInfo) As Integer
            Return HandleOf(hit.RowIndex)
        End Function
        Friend Function ColumnAt(hit As DataGridView.HitTestInfo) As GridColumn
            Return ColumnOf(hit.ColumnIndex)
        End Function
        Public Sub BestFitColumns()
            _dgv?.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        End Sub

        ' ---- layouts ----
        Friend Overrides Function SaveLayout() As XElement
            Dim x As New XElement("XtraSerializer", New XAttribute("version", "1.0"), New XAttribute("application", "View"),
                New XElement("ActiveFilterString", _filter))
            For Each c In Columns
                x.Add(New XElement("Column", New XAttribute("Name", c.Name), New XAttribute("FieldName", c.FieldName),
                    New XAttribute("Caption", c.Caption), New XAttribute("Visible", c.Visible), New XAttribute("VisibleIndex", c.VisibleIndex),
                    New XAttribute("Width", c.Width), New XAttribute("SortOrder", c.SortOrder.ToString()), New XAttribute("SortIndex", c.SortIndex),
                    New XAttribute("GroupIndex", c.GroupIndex), New XAttribute("Filter", c.FilterInfo.FilterString)))
            Next
            Return x
        End Function
        Friend Overrides Sub RestoreLayout(layout As XElement)
            BeginUpdate()
            For Each e In layout.Elements("Column")
                Dim name = If(CStr(e.Attribute("Name")), ""), field = If(CStr(e.Attribute("FieldName")), "")
                Dim c = If(If(name = "", Nothing, Columns.ColumnByName(name)), If(field = "", Nothing, Columns.ColumnByFieldName(field)))
                If c Is Nothing Then Continue For
                c.Caption = CStr(e.Attribute("Caption"))
                c.VisibleIndex = CInt(e.Attribute("VisibleIndex"))
                c.Visible = CBool(e.Attribute("Visible"))
                c.Width = CInt(e.Attribute("Width"))
                c.SortOrder = CType([Enum].Parse(GetType(ColumnSortOrder), CStr(e.Attribute("SortOrder"))), ColumnSortOrder)
                c.SortIndex = CInt(e.Attribute("SortIndex"))
                c.GroupIndex = CInt(e.Attribute("GroupIndex"))
                c.FilterInfo = New ColumnFilterInfo(CStr(e.Attribute("Filter")))
            Next
            If layout.Element("ActiveFilterString") IsNot Nothing Then _filter = CStr(layout.Element("ActiveFilterString"))
            EndUpdate()

        End Sub

        ' ---- exports and printing: the visible rows and columns ----
        Friend Function ExportTable() As List(Of String())
            Dim cols = VisibleColumnsOrdered()
            Dim rows As New List(Of String()) From {cols.Select(Function(c) c.GetCaption()).ToArray()}
            For h = 0 To RowCount - 1
                Dim hh = h
                rows.Add(cols.Select(Function(c) GetRowCellDisplayText(hh, c)).ToArray())
            Next
            Return rows
        End Function
        Public Overrides Sub ExportToXlsx(filePath As String)
            Dim cols = VisibleColumnsOrdered()
            Using wb As New ClosedXML.Excel.XLWorkbook()
                Dim ws = wb.Worksheets.Add(If(String.IsNullOrEmpty(ViewCaption), "Sheet1", Left(Regex.Replace(ViewCaption, "[\\/\?\*\[\]:]", ""), 31)))
                For i = 0 To cols.Count - 1
                    ws.Cell(1, i + 1).Value = cols(i).GetCaption()
                    ws.Cell(1, i + 1).Style.Font.Bold = True
                Next
                For h = 0 To RowCount - 1
                    For i = 0 To cols.Count - 1
                        Dim v = GetRowCellValue(h, cols(i))
                        Dim cell = ws.Cell(h + 2, i + 1)
                        If cols(i).ColumnEdit IsNot Nothing AndAlso Not TypeOf cols(i).ColumnEdit Is RepositoryItemCheckEdit Then v = DisplayText(h, cols(i), v)
                        If v Is Nothing OrElse TypeOf v Is DBNull Then Continue For
                        If TypeOf v Is DateTime Then
                            cell.Value = CDate(v)
                        ElseIf TypeOf v Is Boolean Then
                            cell.Value = CBool(v)
                        ElseIf TypeOf v Is String Then
                            cell.Value = CStr(v)
                        ElseIf IsNumeric(v) Then
                            cell.Value = CDbl(v)
                        Else
                            cell.Value = v.ToString()
                        End If
                    Next
                Next
                ws.Columns().AdjustToContents()
                wb.SaveAs(filePath)
            End Using
        End Sub
        Private Function PrintDocument(ps As DevExpress.XtraPrinting.PrintingSystemBase) As Printing.PrintDocument
            Dim rows = ExportTable()
            Dim doc As New Printing.PrintDocument With {.DocumentName = If(ViewCaption <> "", ViewCaption, Name)}
            doc.DefaultPageSettings.Landscape = ps.PageSettings.Landscape
            Dim index = 0
            AddHandler doc.BeginPrint, Sub() index = 0
            AddHandler doc.PrintPage, Sub(s, e)
                                          Dim f = SystemFonts.DefaultFont
                                          Dim bounds = e.MarginBounds
                                          Dim w = CSng(bounds.Width) / Math.Max(1, rows(0).Length)
                                          Dim lh = f.GetHeight(e.Graphics) + 2
                                          Dim y = CSng(bounds.Top)
                                          Using bold As New Font(f, FontStyle.Bold)
                                              For i = 0 To rows(0).Length - 1
                                                  e.Graphics.DrawString(rows(0)(i), bold, Brushes.Black, New RectangleF(bounds.Left + i * w, y, w, lh))
                                              Next
                                          End Using
                                          y += lh
                                          If index = 0 Then index = 1
                                          While index < rows.Count AndAlso y + lh <= bounds.Bottom
                                              For i = 0 To rows(index).Length - 1
                                                  e.Graphics.DrawString(rows(index)(i), f, Brushes.Black, New RectangleF(bounds.Left + i * w, y, w, lh))
                                              Next
                                              y += lh : index += 1
                                          End While
                                          e.HasMorePages = index < rows.Count
                                      End Sub
            Return doc
        End Function
        ' The preview shows the grid's rows as text, with its exports, as a printable link's preview does.
        Public Overrides Sub ShowPrintPreview()
            Dim ps = RaisePrintInitialize()
            Call New DevExpress.XtraPrinting.PrintableComponentLink(ps) With {.Component = Host, .Landscape = ps.PageSettings.Landscape}.ShowPreview()
        End Sub
        Public Overrides Sub Print()
            PrintDocument(RaisePrintInitialize()).Print()
        End Sub
    End Class

    Public Class ViewFilter
        Private ReadOnly _view As ColumnView
        Public Property Enabled As Boolean = True
        Public Sub New(view As ColumnView)
            _view = view
        End Sub
        Public Sub Clear()
            _view.ClearColumnsFilter()
        End Sub
        Public Sub Add(column As GridColumn, filter As ColumnFilterInfo)
            If column IsNot Nothing Then column.FilterInfo = filter
        End Sub
    End Class
End Namespace
