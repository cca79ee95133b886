' Stand-in for DevExpress (DevExpress.XtraGrid.Views.Grid and the views' option and event types): only what the project's files use.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid.Views.Base
    ' Options are kept values; the grid reads them when it shows the view.
    Public Class ViewOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowAddRows As DefaultBoolean
        Public Property AllowDeleteRows As DefaultBoolean
        Public Property AllowFixedGroups As DefaultBoolean
        Public Property AlignGroupSummaryInGroupRow As DefaultBoolean
        Public Property AutoExpandAllGroups As Boolean
        Public Property KeepFocusedRowOnUpdate As Boolean = True
        Public Property KeepGroupExpandedOnSorting As Boolean = True
        Public Property SummariesIgnoreNullValues As Boolean
        Public Property EditingMode As GridEditingMode
        Public Property AutoPopulateColumns As Boolean = True
        Public Property SmartVertScrollBar As Boolean = True
        Public Property AllowPixelScrolling As DefaultBoolean
    End Class
    Public Enum EditorShowMode
        [Default] = 0
        MouseDown = 1
        MouseUp = 2
        Click = 3
        MouseDownFocused = 4
        DoubleClick = 5
    End Enum
    Public Class ViewOptionsView
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowGroupedColumns As Boolean
        Public Property ShowGroupPanelColumnsAsSingleRow As Boolean
        Public Property ShowViewCaption As Boolean
        Public Property ShowFooter As Boolean
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowColumnHeaders As Boolean = True
        Public Property ShowButtonMode As ShowButtonModeEnum
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ColumnAutoWidth As Boolean = True
        Public Property ColumnHeaderAutoHeight As DefaultBoolean
        Public Property RowAutoHeight As Boolean
        Public Property AllowHtmlDrawHeaders As Boolean
        Public Property BestFitMode As GridBestFitMode
        Public Property GroupFooterShowMode As GroupFooterShowMode
        Public Property NewItemRowPosition As NewItemRowPosition
    End Class
    Public Class ViewOptionsSelection
        Public Property MultiSelect As Boolean
        Public Property MultiSelectMode As GridMultiSelectMode
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property CheckBoxSelectorField As String = ""
        Public Property ShowCheckBoxSelectorInColumnHeader As DefaultBoolean
        Public Property ShowCheckBoxSelectorInGroupRow As DefaultBoolean
    End Class
    Public Class ViewOptionsCustomization
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowMergedGrouping As DefaultBoolean
        Public Property AllowQuickHideColumns As Boolean = True
        Public Property CustomizationFormSearchBoxVisible As Boolean
        Public Property UseAdvancedCustomizationForm As DefaultBoolean
        Public Property CustomizationFormSortMode As CustomizationFormSortMode
        Public Property AdvancedCustomizationFormSortMode As CustomizationFormSortMode
        Public Property CustomizationFormSnapMode As DevExpress.Utils.Controls.SnapMode
    End Class
    Public Class ViewOptionsFilter
        Public Property AllowFilterEditor As Boolean = True
        Public Property AllowMRUFilterList As Boolean = True
    End Class
    Public Class ViewOptionsFind
        Public Property AllowFindPanel As Boolean = True
        Public Property AlwaysVisible As Boolean
        Public Property ShowClearButton As Boolean = True
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowFindButton As Boolean = True
    End Class
    Public Class ViewOptionsLayoutColumns
        Public Property AddNewColumns As Boolean = True
        Public Property RemoveOldColumns As Boolean = True
        Public Property StoreAllOptions As Boolean
        Public Property StoreAppearance As Boolean
    End Class
    Public Class ViewOptionsLayout
        Public ReadOnly Property Columns As New ViewOptionsLayoutColumns()
        Public Property StoreAllOptions As Boolean
        Public Property StoreAppearance As Boolean
        Public Property StoreFormatRules As Boolean
        Public Property StoreDataSettings As Boolean = True
    End Class
    Public Class ViewOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableGroupPanelMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
        Public Property ShowAutoFilterRowItem As Boolean = True
        Public Property ShowConditionalFormattingItem As Boolean
        Public Property ShowDateTimeGroupIntervalItems As Boolean = True
        Public Property ShowFooterItem As Boolean
        Public Property ShowGroupSummaryEditorItem As Boolean
        Public Property ShowGroupSortSummaryItems As Boolean = True
    End Class
    Public Class ViewOptionsDetail
        Public Property AllowExpandEmptyDetails As Boolean
        Public Property AutoZoomDetail As Boolean
        Public Property EnableMasterViewMode As Boolean = True
        Public Property ShowDetailTabs As Boolean = True
        Public Property SmartDetailExpand As Boolean = True
    End Class
    Public Class ViewOptionsEditForm
        Public Property EditFormColumnCount As Integer = 3
        Public Property PopupEditFormWidth As Integer = 600
    End Class
    Public Class ViewOptionsNavigation
        Public Property AutoFocusNewRow As Boolean
    End Class
    Public Class ViewOptionsClipboard
        Public Property PasteMode As DevExpress.Export.PasteMode
    End Class
    Public Class ViewOptionsPrint
        Public Property PrintDetails As Boolean
    End Class
    Public Class ViewAppearances
        Public ReadOnly Property Row As New AppearanceObject()
        Public ReadOnly Property HeaderPanel As New AppearanceObject()
        Public ReadOnly Property GroupRow As New AppearanceObject()
        Public ReadOnly Property ViewCaption As New AppearanceObject()
    End Class

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property FocusedRowHandle As Integer
        Public Sub New(focusedRowHandle As Integer)
            Me.FocusedRowHandle = focusedRowHandle
        End Sub
    End Class
    Public Class RowEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
    End Class
    Public Class RowObjectEventArgs
        Inherits RowEventArgs
        Public ReadOnly Property Row As Object
        Public Sub New(rowHandle As Integer, row As Object)
            MyBase.New(rowHandle)
            Me.Row = row
        End Sub
    End Class
    Public Class RowAllowEventArgs
        Inherits RowEventArgs
        Public Property Allow As Boolean
        Public Sub New(rowHandle As Integer, allow As Boolean)
            MyBase.New(rowHandle)
            Me.Allow = allow
        End Sub
    End Class
    Public Class CellValueChangedEventArgs
        Inherits RowEventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public ReadOnly Property OldValue As Object
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object, oldValue As Object)
            MyBase.New(rowHandle)
            Me.Column = column : Me.Value = value : Me.OldValue = oldValue
        End Sub
    End Class
    Public Class ValidateRowEventArgs
        Inherits RowObjectEventArgs
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
        Public Sub New(rowHandle As Integer, row As Object)
            MyBase.New(rowHandle, row)
        End Sub
    End Class
    Public Class InvalidRowExceptionEventArgs
        Inherits RowObjectEventArgs
        Public Property ErrorText As String
        Public Property WindowCaption As String = "Error"
        Public Property ExceptionMode As DevExpress.XtraEditors.Controls.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.DisplayError
        Public Sub New(rowHandle As Integer, row As Object, errorText As String)
            MyBase.New(rowHandle, row)
            Me.ErrorText = errorText
        End Sub
    End Class
    Public Class CustomColumnDataEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public ReadOnly Property Row As Object
        Public Property Value As Object
        Public ReadOnly Property IsGetData As Boolean
        Public Sub New(column As GridColumn, listSourceRowIndex As Integer, row As Object, value As Object, isGet As Boolean)
            Me.Column = column : Me.ListSourceRowIndex = listSourceRowIndex : Me.Row = row : Me.Value = value
            IsGetData = isGet
        End Sub
    End Class
    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public Sub New(column As GridColumn, value As Object, displayText As String, listSourceRowIndex As Integer)
            Me.Column = column : Me.Value = value : Me.DisplayText = displayText : Me.ListSourceRowIndex = listSourceRowIndex
        End Sub
    End Class
    Public Class RowFilterEventArgs
        Inherits EventArgs
        Public ReadOnly Property ListSourceRow As Integer
        Public Property Visible As Boolean
        Public Property Handled As Boolean
        Public Sub New(listSourceRow As Integer, visible As Boolean)
            Me.ListSourceRow = listSourceRow : Me.Visible = visible
        End Sub
    End Class
    Public Class PrintInitializeEventArgs
        Inherits EventArgs
        Public Property PrintingSystem As Object
        Public Property Link As Object
    End Class
    Public Class CustomColumnSortEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property ListSourceRowIndex1 As Integer
        Public ReadOnly Property ListSourceRowIndex2 As Integer
        Public Property Result As Integer
        Public Property Handled As Boolean
        Public Sub New(column As GridColumn, index1 As Integer, index2 As Integer)
            Me.Column = column : ListSourceRowIndex1 = index1 : ListSourceRowIndex2 = index2
        End Sub
    End Class
    Public Class RowCellCustomDrawEventArgs
        Inherits RowEventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property DisplayText As String
        Public Property Handled As Boolean
        Public Sub New(rowHandle As Integer, column As GridColumn, cellValue As Object, displayText As String)
            MyBase.New(rowHandle)
            Me.Column = column : Me.CellValue = cellValue : Me.DisplayText = displayText
        End Sub
    End Class
    Public Class CustomDrawEventArgs
        Inherits EventArgs
        Public Property Handled As Boolean
    End Class
    Public Class RowObjectCustomDrawEventArgs
        Inherits CustomDrawEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
    End Class
    Public Class DragObjectDropEventArgs
        Inherits EventArgs
    End Class
    Public Class GridCell
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public Sub New(rowHandle As Integer, column As GridColumn)
            Me.RowHandle = rowHandle : Me.Column = column
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum NewItemRowPosition
        None = 0
        Top = 1
        Bottom = 2
    End Enum
    Public Enum GridMultiSelectMode
        RowSelect = 0
        CellSelect = 1
        CheckBoxRowSelect = 2
    End Enum
    Public Enum DrawFocusRectStyle
        None = 0
        CellFocus = 1
        RowFocus = 2
        RowFullFocus = 3
        RowSelected = 4
    End Enum
    <Flags>
    Public Enum ScrollStyleFlags
        None = 0
        LiveVertScroll = 1
        LiveHorzScroll = 2
    End Enum
    Public Enum GroupFooterShowMode
        Hidden = 0
        VisibleIfExpanded = 1
        VisibleAlways = 2
    End Enum
    Public Enum GridEditingMode
        [Default] = 0
        Inplace = 1
        EditForm = 2
        EditFormInplace = 3
        EditFormInplaceHideCurrentRow = 4
    End Enum
    Public Enum GridBestFitMode
        [Default] = 0
        Fast = 1
        Full = 2
    End Enum
    Public Enum CustomizationFormSortMode
        [Default] = 0
        Alphabetical = 1
    End Enum
    Public Enum GridMenuType
        User = 0
        Column = 1
        Group = 2
        Summary = 3
        Row = 4
        AutoFilter = 5
    End Enum

    ' The grid view: the data core of ColumnView plus the grid's own events and master-detail members.
    Public Class GridView
        Inherits ColumnView
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property ScrollStyle As ScrollStyleFlags
        Public Property DetailHeight As Integer = 350
        Public Property FixedLineWidth As Integer = 2
        Public Property LevelIndent As Integer = -1
        Public Property PreviewIndent As Integer = -1
        Public Property RowHeight As Integer = -1
        Public Property GroupRowHeight As Integer = -1
        Public Property FooterPanelHeight As Integer = -1
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property NewItemRowText As String = ""
        Public Property GroupFormat As String = ""
        Public Property CustomizationFormBounds As Rectangle
        ' The column chooser: a small window listing the columns to show or hide (open while not Nothing).
        Private _customization As Form
        Public ReadOnly Property CustomizationForm As Form
            Get
                Return _customization
            End Get
        End Property
        Public Property AutoFillColumn As GridColumn
        ''' <summary>
        ''' GetViewInfo returns a new, empty GridViewInfo on every call in this stub, with no layout
        ''' data, unlike DevExpress, where the view hands back its own view info object holding the
        ''' computed row and column bounds.
        ''' </summary>
        Public Function GetViewInfo() As Object
            Return New GridViewInfo()
        End Function


        Public Event RowClick(sender As Object, e As RowClickEventArgs)
        Public Event RowStyle(sender As Object, e As RowStyleEventArgs)
        Public Event RowCellStyle(sender As Object, e As RowCellStyleEventArgs)
        Public Event PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs)
        Public Event MasterRowExpanded(sender As Object, e As CustomMasterRowEventArgs)
        Public Event MasterRowExpanding(sender As Object, e As MasterRowCanExpandEventArgs)
        Public Event MasterRowGetRelationDisplayCaption(sender As Object, e As MasterRowGetRelationNameEventArgs)
        Public Event CustomRowCellEdit(sender As Object, e As CustomRowCellEditEventArgs)
        Public Event RowLoaded(sender As Object, e As RowEventArgs)
        Public Event CustomDrawRowPreview(sender As Object, e As RowObjectCustomDrawEventArgs)
        Public Event CustomDrawEmptyForeground(sender As Object, e As CustomDrawEventArgs)
        Public Event ShowCustomizationForm As EventHandler
        Public Event CustomizationFormSearch(sender As Object, e As CustomizationFormSearchEventArgs)
        Public Event DetailTabStyle(sender As Object, e As DetailTabStyleEventArgs)
        Public Event DragObjectDrop(sender As Object, e As DragObjectDropEventArgs)


        ' ---- grouping (rows are sorted by the group columns; no group rows are made) ----
        ' Setting it groups by the first sorted columns (as the designer writes it after SortInfo).
        Public Property GroupCount As Integer
            Get
                Return Columns.Where(Function(c) c.GroupIndex >= 0).Count()
            End Get
            Set(value As Integer)
                Dim sorted = SortInfo.Select(Function(s) s.Column).ToList()
                BeginSort()
                For Each c In Columns
                    c.GroupIndex = -1
                Next
                For i = 0 To Math.Min(value, sorted.Count) - 1
                    sorted(i).GroupIndex = i
                Next
                EndSort()
            End Set
        End Property
        ''' <summary>
        ''' The stub makes no group rows, so this always gives the invalid handle, whereas
        ''' DevExpress returns the handle of the given child of a group row.
        ''' </summary>
        Public Function GetChildRowHandle(rowHandle As Integer, childIndex As Integer) As Integer
            Return GridControl.InvalidRowHandle
        End Function
        Public Function IsGroupRow(rowHandle As Integer) As Boolean
            Return rowHandle < 0 AndAlso rowHandle > GridControl.AutoFilterRowHandle
        End Function
        ''' <summary>
        ''' Does nothing in this stub, while DevExpress expands every group row (and
        ''' CollapseAllGroups below collapses them).
        ''' </summary>
        Public Sub ExpandAllGroups()
        End Sub
        Public Sub CollapseAllGroups()
        End Sub
        ''' <summary>
        ''' Always 0 here, as there are no group rows; DevExpress returns how many child rows a
        ''' group row holds.
        ''' </summary>
        Public Function GetChildRowCount(rowHandle As Integer) As Integer
            Return 0
        End Function

        ' ---- master-detail: the levels under this view's level show the focused master row's detail rows ----
        Private Function Level() As GridLevelNode
            Dim n = _grid?.NodeOf(Me)
            Return If(n Is Nothing OrElse n.Nodes.Count = 0, Nothing, n)
        End Function
        Public Function IsMasterRow(rowHandle As Integer) As Boolean
            Return GetRelationCount(rowHandle) > 0
        End Function
        ''' <summary>
        ''' Only DataRow items count, through their table's ChildRelations, and only while this
        ''' view's level has child levels; DevExpress also treats collection properties of list
        ''' objects as detail relations.
        ''' </summary>
        Public Function GetRelationCount(rowHandle As Integer) As Integer
            Dim r = GetDataRow(rowHandle)
            If r Is Nothing OrElse Level() Is Nothing Then Return 0
            Return r.Table.ChildRelations.Count
        End Function
        Public Function GetRelationName(rowHandle As Integer, relationIndex As Integer) As String
            Dim r = GetDataRow(rowHandle)
            If r Is Nothing OrElse relationIndex < 0 OrElse relationIndex >= r.Table.ChildRelations.Count Then Return ""
            Return r.Table.ChildRelations(relationIndex).RelationName
        End Function
        ''' <summary>
        ''' Gives the level's LevelTemplate itself, and only for the focused row, unlike DevExpress,
        ''' which never displays the template and instead returns the detail clone made for an
        ''' expanded master row.
        ''' </summary>
        Public Function GetDetailView(rowHandle As Integer, relationIndex As Integer) As BaseView
            Dim lv = Level()
            If lv Is Nothing OrElse rowHandle <> FocusedRowHandle Then Return Nothing
            Dim relName = GetRelationName(rowHandle, relationIndex)
            Dim n = If(lv.Nodes.FirstOrDefault(Function(x) x.RelationName = relName), If(relationIndex >= 0 AndAlso relationIndex < lv.Nodes.Count, lv.Nodes(relationIndex), Nothing))
            Return TryCast(n?.LevelTemplate, ColumnView)
        End Function
        ''' <summary>
        ''' Expansion is just focus here: only the focused row counts as expanded, whereas
        ''' DevExpress keeps each master row's expanded state on its own, so several details can be
        ''' open at once.
        ''' </summary>
        Public Function GetMasterRowExpanded(rowHandle As Integer) As Boolean
            Return Level() IsNot Nothing AndAlso rowHandle = FocusedRowHandle
        End Function
        Public Sub SetMasterRowExpanded(rowHandle As Integer, expand As Boolean)
            SetMasterRowExpanded(rowHandle, 0, expand)
        End Sub
        ''' <summary>
        ''' A collapse request (expand False) is ignored in this stub, while DevExpress closes the
        ''' row's detail.
        ''' </summary>
        Public Sub SetMasterRowExpanded(rowHandle As Integer, relationIndex As Integer, expand As Boolean)
            If Not expand OrElse Level() Is Nothing Then Return
            FocusedRowHandle = rowHandle
            GridControl?.ShowDetail(Me)   ' the row's details as they are now (a task just added under it)
        End Sub
        ' The grid shows a row's detail: MasterRowExpanding before, MasterRowExpanded after.
        Friend Function OnMasterRowExpanding(rowHandle As Integer, relationIndex As Integer) As Boolean
            Dim ce As New MasterRowCanExpandEventArgs(rowHandle, relationIndex)
            RaiseEvent MasterRowExpanding(Me, ce)
            Return ce.Allow
        End Function
        Friend Sub OnMasterRowExpanded(rowHandle As Integer, relationIndex As Integer)
            RaiseEvent MasterRowExpanded(Me, New CustomMasterRowEventArgs(rowHandle, relationIndex))
        End Sub
        Public Sub ExpandMasterRow(rowHandle As Integer)
            SetMasterRowExpanded(rowHandle, 0, True)
        End Sub
        Public Sub ExpandMasterRow(rowHandle As Integer, relationIndex As Integer)
            SetMasterRowExpanded(rowHandle, relationIndex, True)
        End Sub
        ''' <summary>
        ''' The relation name is ignored and relation 0 is opened, unlike DevExpress, which expands
        ''' the relation with that name.
        ''' </summary>
        Public Sub ExpandMasterRow(rowHandle As Integer, relationName As String)
            SetMasterRowExpanded(rowHandle, 0, True)
        End Sub
        ''' <summary>
        ''' This and the next two do nothing here; DevExpress collapses every open detail, or zooms
        ''' a detail view to fill the grid and restores it.
        ''' </summary>
        Public Sub CollapseAllDetails()
        End Sub
        Public Sub ZoomView()
        End Sub
        Public Sub NormalView()
        End Sub

        Public Sub ShowPopupEditForm()
            ShowEditForm()
        End Sub
        Public Sub ShowCustomization()
            If _customization IsNot Nothing Then _customization.Activate() : Return
            Dim cols = Columns.Where(Function(c) c.OptionsColumn.ShowInCustomizationForm).ToList()
            Dim list As New CheckedListBox With {.Dock = DockStyle.Fill, .CheckOnClick = True}
            For Each c In cols
                list.Items.Add(c.GetCaption(), c.Visible)
            Next
            AddHandler list.ItemCheck, Sub(s, e) cols(e.Index).Visible = e.NewValue = CheckState.Checked
            ' Only the Size of CustomizationFormBounds is used and the window is centred on its
            ' parent, whereas DevExpress places the form at those bounds.
            _customization = New Form With {.Text = "Customization", .FormBorderStyle = FormBorderStyle.SizableToolWindow, .ShowInTaskbar = False,
                .Size = If(CustomizationFormBounds.IsEmpty, New Size(220, 300), CustomizationFormBounds.Size), .StartPosition = FormStartPosition.CenterParent}
            _customization.Controls.Add(list)
            AddHandler _customization.FormClosed, Sub() _customization = Nothing
            RaiseEvent ShowCustomizationForm(Me, EventArgs.Empty)
            _customization.Show(_grid?.FindForm())
        End Sub
        Public Sub HideCustomization()
            _customization?.Close()
        End Sub
        ' Cells are selected only in cell selection (MultiSelect with CellSelect); a row selection selects none.
        Public Function GetSelectedCells() As GridCell()
            If _dgv Is Nothing OrElse Not (OptionsSelection.MultiSelect AndAlso OptionsSelection.MultiSelectMode = GridMultiSelectMode.CellSelect) Then Return New GridCell() {}
            Return _dgv.SelectedCells.Cast(Of DataGridViewCell).Where(Function(c) TypeOf _dgv.Columns(c.ColumnIndex).Tag Is GridColumn).
                Select(Function(c) New GridCell(c.RowIndex, DirectCast(_dgv.Columns(c.ColumnIndex).Tag, GridColumn))).ToArray()
        End Function
        Public Function CalcHitInfo(pt As Point) As GridHitInfo
            Dim hit = HitTest(pt)
            Return New GridHitInfo(hit, HandleAt(hit), ColumnAt(hit))
        End Function
        Public Function CalcHitInfo(x As Integer, y As Integer) As GridHitInfo
            Return CalcHitInfo(New Point(x, y))
        End Function
        ''' <summary>
        ''' Copies only the column properties listed below, sort order and two options, and
        ''' copyEvents is ignored, unlike DevExpress, which copies the view's settings and, when
        ''' copyEvents is True, its event handlers as well.
        ''' </summary>
        Public Sub Assign(source As BaseView, copyEvents As Boolean)
            Dim v = TryCast(source, ColumnView)
            If v Is Nothing Then Return
            BeginUpdate()
            Columns.Clear()
            For Each c In v.Columns
                Dim n As New GridColumn() With {.Name = c.Name, .FieldName = c.FieldName, .Caption = c.Caption, .Width = c.Width, .ColumnEdit = c.ColumnEdit, .Tag = c.Tag}
                n.DisplayFormat.FormatType = c.DisplayFormat.FormatType : n.DisplayFormat.FormatString = c.DisplayFormat.FormatString
                n.OptionsColumn.AllowEdit = c.OptionsColumn.AllowEdit : n.OptionsColumn.ReadOnly = c.OptionsColumn.ReadOnly
                Columns.Add(n)
                n.VisibleIndex = c.VisibleIndex
                n.SortOrder = c.SortOrder
            Next
            OptionsBehavior.Editable = v.OptionsBehavior.Editable
            OptionsView.ShowGroupPanel = v.OptionsView.ShowGroupPanel
            EndUpdate()
        End Sub

        ' ---- check-box row selection (MultiSelect with CheckBoxRowSelect): a check column before the columns; a ticked
        ' row is selected. With a CheckBoxSelectorField the check is that field of the row, else the view keeps it. ----
        Private _selector As DataGridViewCheckBoxColumn
        Private ReadOnly _checked As New HashSet(Of Object)
        Private ReadOnly Property ChecksRows As Boolean
            Get
                Return OptionsSelection.MultiSelect AndAlso OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
            End Get
        End Property
        Friend Overrides Sub ApplyOptions()
            MyBase.ApplyOptions()
            If _dgv Is Nothing OrElse ChecksRows = (_selector IsNot Nothing AndAlso _dgv.Columns.Contains(_selector)) Then Return
            If _selector Is Nothing Then
                _selector = New DataGridViewCheckBoxColumn With {.Name = "CheckBoxSelector", .HeaderText = "", .Width = 30, .ReadOnly = True,
                    .SortMode = DataGridViewColumnSortMode.NotSortable, .Resizable = DataGridViewTriState.False}
                AddHandler _dgv.CellValueNeeded, Sub(s, e) If e.ColumnIndex = _selector.Index AndAlso _dgv.Columns.Contains(_selector) Then e.Value = IsRowChecked(e.RowIndex)
                AddHandler _dgv.CellMouseClick, Sub(s, e)
                                                    If e.Button = MouseButtons.Left AndAlso _dgv.Columns.Contains(_selector) AndAlso e.ColumnIndex = _selector.Index Then ToggleRow(e.RowIndex)
                                                End Sub
                AddHandler _dgv.KeyDown, Sub(s, e)
                                             If e.KeyCode = Keys.Space AndAlso ChecksRows AndAlso Not _dgv.IsCurrentCellInEditMode AndAlso _dgv.CurrentCell IsNot Nothing Then ToggleRow(_dgv.CurrentCell.RowIndex) : e.Handled = True
                                         End Sub
            End If
            If ChecksRows Then
                _dgv.Columns.Insert(0, _selector)
                _selector.DisplayIndex = 0
            Else
                _dgv.Columns.Remove(_selector)
            End If
        End Sub
        Private Function IsRowChecked(rowHandle As Integer) As Boolean
            Dim item = GetRow(rowHandle)
            If item Is Nothing OrElse rowHandle >= RowCount Then Return False
            If OptionsSelection.CheckBoxSelectorField = "" Then Return _checked.Contains(If(TryCast(item, DataRowView)?.Row, item))
            Dim v = ValueOf(item, OptionsSelection.CheckBoxSelectorField)
            Return v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso CBool(v)
        End Function
        Private Sub ToggleRow(rowHandle As Integer)
            SetRowChecked(rowHandle, Not IsRowChecked(rowHandle))
        End Sub
        Friend Overrides Function CheckedRows() As Integer()
            If Not ChecksRows Then Return Nothing
            Return Enumerable.Range(0, RowCount).Where(AddressOf IsRowChecked).ToArray()
        End Function
        Friend Overrides Sub SetRowChecked(rowHandle As Integer, value As Boolean)
            Dim item = GetRow(rowHandle)
            If Not ChecksRows OrElse item Is Nothing OrElse rowHandle >= RowCount OrElse IsRowChecked(rowHandle) = value Then Return
            If OptionsSelection.CheckBoxSelectorField <> "" Then
                StoreValue(item, OptionsSelection.CheckBoxSelectorField, value)
            ElseIf value Then
                _checked.Add(If(TryCast(item, DataRowView)?.Row, item))
            Else
                _checked.Remove(If(TryCast(item, DataRowView)?.Row, item))
            End If
            RefreshRow(rowHandle)
            RaiseSelectionChanged(If(value, CollectionChangeAction.Add, CollectionChangeAction.Remove), rowHandle)
        End Sub

        Friend Overrides Sub RaiseRowStyle(rowHandle As Integer, appearance As AppearanceObject)
            RaiseEvent RowStyle(Me, New RowStyleEventArgs(rowHandle, appearance))
        End Sub
        Friend Overrides Sub RaiseRowCellStyle(rowHandle As Integer, column As GridColumn, value As Object, appearance As AppearanceObject)
            RaiseEvent RowCellStyle(Me, New RowCellStyleEventArgs(rowHandle, column, value, appearance))
        End Sub
        Friend Overrides Sub OnRowClick(rowHandle As Integer, e As MouseEventArgs)
            Dim hit = CalcHitInfo(If(_grid Is Nothing, e.Location, _grid.PointToClient(Control.MousePosition)))
            RaiseEvent RowClick(Me, New RowClickEventArgs(e, hit, rowHandle))
        End Sub
        Friend Overrides Sub OnContextMenu(hit As DataGridView.HitTestInfo, location As Point)
            Dim kind = GridMenuType.User
            Select Case hit.Type
                Case DataGridViewHitTestType.ColumnHeader : kind = GridMenuType.Column
                Case DataGridViewHitTestType.Cell, DataGridViewHitTestType.RowHeader : kind = GridMenuType.Row
            End Select
            Dim info As New GridHitInfo(hit, HandleAt(hit), ColumnAt(hit))
            ' The menu passed to PopupMenuShowing starts empty for every menu type, unlike
            ' DevExpress, which fills the column header menu with its own sort, group and column
            ' items; kind is only User, Column or Row here.
            Dim e As New PopupMenuShowingEventArgs(kind, New GridViewMenu(Me), info, location)
            RaiseEvent PopupMenuShowing(Me, e)
            If e.Allow AndAlso e.Menu IsNot Nothing AndAlso e.Menu.Items.Count > 0 AndAlso _dgv IsNot Nothing Then
                Dim m As New ContextMenuStrip()
                For Each i In e.Menu.Items
                    m.Items.Add(i)
                Next
                m.Show(_dgv, location)
            End If
        End Sub
        ' Lets the code pick the editor of one cell.
        Friend Overrides Function CellEditor(rowHandle As Integer, column As GridColumn) As DevExpress.XtraEditors.Repository.RepositoryItem
            Dim e As New CustomRowCellEditEventArgs(rowHandle, column, column.ColumnEdit)
            RaiseEvent CustomRowCellEdit(Me, e)
            Return e.RepositoryItem
        End Function
    End Class

    Public Class EditFormPreparedEventArgs
        Inherits RowEventArgs
        Public ReadOnly Property Panel As Control
        Public Sub New(rowHandle As Integer, panel As Control)
            MyBase.New(rowHandle)
            Me.Panel = panel
        End Sub
    End Class
    Public Class ShowingPopupEditFormEventArgs
        Inherits RowEventArgs
        Public ReadOnly Property EditForm As Form
        Public Property Allow As Boolean = True
        Public Sub New(rowHandle As Integer, editForm As Form)
            MyBase.New(rowHandle)
            Me.EditForm = editForm
        End Sub
    End Class
    Public Class CustomizationFormSearchEventArgs
        Inherits EventArgs
        Public Property SearchText As String = ""
        Public Property Handled As Boolean
    End Class
    Public Class DetailTabStyleEventArgs
        Inherits RowEventArgs
        Public Property Caption As String = ""
        Public Sub New(rowHandle As Integer)
            MyBase.New(rowHandle)
        End Sub
    End Class
    Public Class EditFormValidateEditorEventArgs
        Inherits DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs
        Public ReadOnly Property Column As GridColumn
        Public Sub New(column As GridColumn, value As Object)
            MyBase.New(value)
            Me.Column = column
        End Sub
    End Class
    Public Class DragDropGridEventArgs
        Inherits DevExpress.Utils.DragDrop.DragDropEventArgs
        Public ReadOnly Property DataRows As Object()
        Public Sub New(source As Object, target As Object, dataRows As Object(), location As Point)
            MyBase.New(source, target, dataRows, location)
            Me.DataRows = dataRows
        End Sub
    End Class
    Public Enum EditFormResult
        None = 0
        Update = 1
        Cancel = 2
    End Enum
    Public Class EditFormHiddenEventArgs
        Inherits RowEventArgs
        Public ReadOnly Property Result As EditFormResult
        Public Sub New(rowHandle As Integer, result As EditFormResult)
            MyBase.New(rowHandle)
            Me.Result = result
        End Sub
    End Class
    Public Class InitNewRowEventArgs
        Inherits RowEventArgs
        Public Sub New(rowHandle As Integer)
            MyBase.New(rowHandle)
        End Sub
    End Class
    Public Class RowClickEventArgs
        Inherits MouseEventArgs
        Public ReadOnly Property HitInfo As GridHitInfo
        Public ReadOnly Property RowHandle As Integer
        Public Property Handled As Boolean
        Public Sub New(e As MouseEventArgs, hitInfo As GridHitInfo, rowHandle As Integer)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.HitInfo = hitInfo : Me.RowHandle = rowHandle
        End Sub
    End Class
    Public Class RowStyleEventArgs
        Inherits RowEventArgs
        Public ReadOnly Property Appearance As AppearanceObject
        ''' <summary>
        ''' State is never set and stays 0 in this stub, where DevExpress reports the row's state
        ''' (focused, selected and so on) as flags.
        ''' </summary>
        Public ReadOnly Property State As Integer
        Public Sub New(rowHandle As Integer, appearance As AppearanceObject)
            MyBase.New(rowHandle)
            Me.Appearance = appearance
        End Sub
    End Class
    Public Class RowCellStyleEventArgs
        Inherits RowEventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public ReadOnly Property Appearance As AppearanceObject
        Public Sub New(rowHandle As Integer, column As GridColumn, cellValue As Object, appearance As AppearanceObject)
            MyBase.New(rowHandle)
            Me.Column = column : Me.CellValue = cellValue : Me.Appearance = appearance
        End Sub
    End Class
    Public Class CustomMasterRowEventArgs
        Inherits RowEventArgs
        Public ReadOnly Property RelationIndex As Integer
        Public Sub New(rowHandle As Integer, relationIndex As Integer)
            MyBase.New(rowHandle)
            Me.RelationIndex = relationIndex
        End Sub
    End Class
    Public Class MasterRowCanExpandEventArgs
        Inherits CustomMasterRowEventArgs
        Public Property Allow As Boolean = True
        Public Sub New(rowHandle As Integer, relationIndex As Integer)
            MyBase.New(rowHandle, relationIndex)
        End Sub
    End Class
    Public Class MasterRowGetRelationNameEventArgs
        Inherits CustomMasterRowEventArgs
        Public Property RelationName As String = ""
        Public Sub New(rowHandle As Integer, relationIndex As Integer)
            MyBase.New(rowHandle, relationIndex)
        End Sub
    End Class
    Public Class CustomRowCellEditEventArgs
        Inherits RowEventArgs
        Public ReadOnly Property Column As GridColumn
        Public Property RepositoryItem As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Sub New(rowHandle As Integer, column As GridColumn, item As DevExpress.XtraEditors.Repository.RepositoryItem)
            MyBase.New(rowHandle)
            Me.Column = column : RepositoryItem = item
        End Sub
    End Class
    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs
        Public ReadOnly Property MenuType As GridMenuType
        Public Property Menu As GridViewMenu
        Public ReadOnly Property HitInfo As GridHitInfo
        Public ReadOnly Property Point As Point
        Public Property Allow As Boolean = True
        Public Sub New(menuType As GridMenuType, menu As GridViewMenu, hitInfo As GridHitInfo, point As Point)
            Me.MenuType = menuType : Me.Menu = menu : Me.HitInfo = hitInfo : Me.Point = point
        End Sub
    End Class
    ' The grid's context menu: empty until the code adds items.
    Public Class GridViewMenu
        Public ReadOnly Property Items As New List(Of ToolStripItem)
        Public ReadOnly Property View As GridView
        Public Sub New(view As GridView)
            Me.View = view
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
    Public Enum GridHitTest
        None = 0
        Column = 1
        ColumnEdge = 2
        ColumnPanel = 3
        RowCell = 4
        RowIndicator = 5
        Row = 6
        GroupPanel = 7
        EmptyRow = 8
        Footer = 9
    End Enum
    Public Class GridHitInfo
        Public ReadOnly Property RowHandle As Integer = GridControl.InvalidRowHandle
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property HitTest As GridHitTest
        Public Sub New()
        End Sub
        Friend Sub New(hit As DataGridView.HitTestInfo, rowHandle As Integer, column As GridColumn)
            Me.RowHandle = rowHandle : Me.Column = column
            Select Case hit.Type
                Case DataGridViewHitTestType.Cell : HitTest = GridHitTest.RowCell
                Case DataGridViewHitTestType.RowHeader : HitTest = GridHitTest.RowIndicator
                Case DataGridViewHitTestType.ColumnHeader : HitTest = GridHitTest.Column
                Case DataGridViewHitTestType.TopLeftHeader : HitTest = GridHitTest.ColumnPanel
                Case Else : HitTest = GridHitTest.EmptyRow
            End Select
        End Sub
        ''' <summary>
        ''' Always False because the stub makes no group rows.
        ''' </summary>
        Public ReadOnly Property InGroupRow As Boolean
            Get
                Return False
            End Get
        End Property
        Public ReadOnly Property IsValid As Boolean
            Get
                Return True
            End Get
        End Property
    End Class
    Public Class GridViewInfo
    End Class
End Namespace
