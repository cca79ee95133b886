' Stand-in for DevExpress (DevExpress.XtraTreeList): only what the project's files use.
' The tree's nodes come from DataSource by KeyFieldName/ParentFieldName; they are shown depth first in a
' DataGridView, the hierarchy column indented by level, and edited there.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes

Namespace DevExpress.XtraTreeList
    Public Enum TreeListMultiSelectMode
        RowSelect = 0
        CellSelect = 1
        CheckBoxRowSelect = 2
    End Enum
    Public Enum TreeListNewItemRowPosition
        None = 0
        Top = 1
        Bottom = 2
    End Enum

    Public Class TreeList
        Inherits UserControl
        Implements ISupportInitialize
        Private _source As Object, _member As String = "", _init As Boolean, _update As Integer, _sync As Boolean
        Private _list As IList = New ArrayList()
        Private _focused As TreeListNode
        Private ReadOnly _order As New List(Of TreeListNode)
        Private ReadOnly _dgv As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .RowHeadersWidth = 24, .BackgroundColor = SystemColors.Window, .AllowUserToResizeRows = False}
        Private ReadOnly _find As New TextBox With {.Dock = DockStyle.Top, .Visible = False}
        Private _findText As String = ""
        Public ReadOnly Property Columns As TreeListColumnCollection
        Public ReadOnly Property Nodes As New TreeListNodes(Nothing)
        Public ReadOnly Property OptionsBehavior As New TreeListOptionsBehavior()
        Public ReadOnly Property OptionsView As New TreeListOptionsView()
        Public ReadOnly Property OptionsFind As New TreeListOptionsFind()
        Public ReadOnly Property OptionsSelection As New TreeListOptionsSelection()
        Public ReadOnly Property ActiveFilter As New TreeListFilter(Me)
        Private _keyField As String = "ID", _parentField As String = "ParentID"
        ' The nodes are built anew by the key and parent fields they are given (also after DataSource).
        Public Property KeyFieldName As String
            Get
                Return _keyField
            End Get
            Set(value As String)
                _keyField = value : RefreshDataSource()
            End Set
        End Property
        Public Property ParentFieldName As String
            Get
                Return _parentField
            End Get
            Set(value As String)
                _parentField = value : RefreshDataSource()
            End Set
        End Property
        ''' <summary>
        ''' RootValue is never read in this stub: an item goes to the root when its parent value is
        ''' empty, matches no key or is its own key. DevExpress, by contrast, uses RootValue to mark
        ''' the root-level nodes.
        ''' </summary>
        Public Property RootValue As Object = 0
        Public Property HierarchyColumn As TreeListColumn
        ''' <summary>
        ''' TreeLevelWidth is ignored here. CellText indents the hierarchy column by four spaces per
        ''' level, unlike DevExpress, which indents each level by this many pixels.
        ''' </summary>
        Public Property TreeLevelWidth As Integer = 18
        Public Property MenuManager As Object
        Public Property CustomizationFormBounds As Rectangle
        Public Property ActiveEditor As DevExpress.XtraEditors.BaseEdit
        Public Event FocusedNodeChanged(sender As Object, e As FocusedNodeChangedEventArgs)
        Public Event BeforeFocusNode(sender As Object, e As BeforeFocusNodeEventArgs)
        Public Event CellValueChanged(sender As Object, e As CellValueChangedEventArgs)

        Public Sub New()
            Columns = New TreeListColumnCollection(Me)
            Controls.Add(_dgv)
            Controls.Add(_find)
            AddHandler _find.TextChanged, Sub() ApplyFindFilter(_find.Text)
            AddHandler _dgv.CurrentCellChanged, AddressOf Dgv_CurrentCellChanged
            AddHandler _dgv.CellBeginEdit, Sub(s, e) e.Cancel = Not OptionsBehavior.Editable OrElse OptionsBehavior.ReadOnly OrElse ColumnAt(e.ColumnIndex) Is Nothing OrElse Not ColumnAt(e.ColumnIndex).OptionsColumn.AllowEdit OrElse ColumnAt(e.ColumnIndex).OptionsColumn.ReadOnly
            AddHandler _dgv.CellEndEdit, AddressOf Dgv_CellEndEdit
            AddHandler _dgv.DataError, Sub(s, e) e.ThrowException = False
        End Sub

        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                _source = value : RefreshDataSource()
            End Set
        End Property
        Public Property DataMember As String
            Get
                Return _member
            End Get
            Set(value As String)
                _member = If(value, "") : RefreshDataSource()
            End Set
        End Property
        ' Builds the nodes: each item under the item whose key is its parent value; the rest at the root.
        Friend Sub RefreshDataSource()
            If _init OrElse _update > 0 Then Return
            Dim keep = If(_focused Is Nothing, Nothing, GridData.GetField(_focused.DataItem, KeyFieldName))
            If TypeOf _list Is IBindingList Then RemoveHandler DirectCast(_list, IBindingList).ListChanged, AddressOf OnListChanged
            _list = GridData.ListOf(_source, _member)
            If TypeOf _list Is IBindingList Then AddHandler DirectCast(_list, IBindingList).ListChanged, AddressOf OnListChanged
            Nodes.Clear()
            If Columns.Count = 0 Then
                For Each pd As PropertyDescriptor In ListBindingHelper.GetListItemProperties(_list)
                    If OptionsBehavior.PopulateServiceColumns OrElse (pd.Name <> KeyFieldName AndAlso pd.Name <> ParentFieldName) Then Columns.AddField(pd.Name).Visible = True
                Next
            End If
            Dim byKey As New Dictionary(Of String, TreeListNode)
            Dim all As New List(Of TreeListNode)
            For i = 0 To _list.Count - 1
                Dim n As New TreeListNode(Me, _list(i), i)
                all.Add(n)
                Dim k = Convert.ToString(GridData.GetField(_list(i), KeyFieldName))
                If k <> "" AndAlso Not byKey.ContainsKey(k) Then byKey(k) = n
            Next
            For Each n In all
                Dim p = Convert.ToString(GridData.GetField(n.DataItem, ParentFieldName))
                Dim parent As TreeListNode = Nothing
                If p <> "" AndAlso byKey.TryGetValue(p, parent) AndAlso parent IsNot n Then parent.Nodes.Add(n) Else Nodes.Add(n)
            Next
            _focused = Nothing
            ShowNodes()
            Dim f = If(keep Is Nothing, Nothing, _order.FirstOrDefault(Function(n) Equals(GridData.GetField(n.DataItem, KeyFieldName), keep)))
            FocusedNode = If(f, _order.FirstOrDefault())
        End Sub
        ' Changes of the data source show at once: a changed item's texts, otherwise the nodes anew.
        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If _sync Then Return
            If e.ListChangedType = ListChangedType.ItemChanged Then ShowNodes() Else RefreshDataSource()
        End Sub
        Private Function Matches(n As TreeListNode) As Boolean
            If _findText = "" Then Return True
            Return Columns.Any(Function(c) c.Visible AndAlso Convert.ToString(n.GetValue(c)).IndexOf(_findText, StringComparison.CurrentCultureIgnoreCase) >= 0) OrElse
                n.Nodes.Any(Function(c) Matches(c))
        End Function
        Private Sub ShowNodes()
            _sync = True
            _order.Clear()
            _dgv.Rows.Clear()
            Dim cols = Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
            If _dgv.Columns.Count <> cols.Count OrElse Enumerable.Range(0, cols.Count).Any(Function(i) _dgv.Columns(i).Tag IsNot cols(i)) Then
                _dgv.Columns.Clear()
                For Each c In cols
                    _dgv.Columns.Add(New DataGridViewTextBoxColumn With {.Tag = c, .HeaderText = c.GetCaption(), .Width = c.Width, .SortMode = DataGridViewColumnSortMode.NotSortable})
                Next
            End If
            _dgv.AutoSizeColumnsMode = If(OptionsView.AutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            _dgv.MultiSelect = OptionsSelection.MultiSelect
            _find.Visible = OptionsFind.AlwaysVisible
            Dim walk As Action(Of TreeListNodes) = Nothing
            walk = Sub(ns)
                       For Each n In ns
                           If Not Matches(n) Then Continue For
                           _order.Add(n)
                           _dgv.Rows.Add(cols.Select(Function(c) CObj(CellText(n, c, cols))).ToArray())
                           If n.Expanded OrElse _findText <> "" Then walk(n.Nodes)
                       Next
                   End Sub
            walk(Nodes)
            _sync = False
        End Sub
        Private Function CellText(n As TreeListNode, c As TreeListColumn, cols As List(Of TreeListColumn)) As String
            Dim t = n.GetDisplayText(c)
            If c Is If(HierarchyColumn, cols.FirstOrDefault()) Then t = New String(" "c, n.Level * 4) & t
            Return t
        End Function
        Private Function ColumnAt(index As Integer) As TreeListColumn
            Return If(index >= 0 AndAlso index < _dgv.Columns.Count, TryCast(_dgv.Columns(index).Tag, TreeListColumn), Nothing)
        End Function
        Private Sub Dgv_CurrentCellChanged(sender As Object, e As EventArgs)
            If _sync OrElse _dgv.CurrentCell Is Nothing OrElse _dgv.CurrentCell.RowIndex >= _order.Count Then Return
            FocusedNode = _order(_dgv.CurrentCell.RowIndex)
        End Sub
        Private Sub Dgv_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs)
            Dim c = ColumnAt(e.ColumnIndex)
            If c Is Nothing OrElse e.RowIndex >= _order.Count Then Return
            Dim n = _order(e.RowIndex)
            Dim v = _dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            _sync = True
            Try
                n.SetValue(c, v)
            Finally
                _sync = False
            End Try
            If IsHandleCreated Then BeginInvoke(New Action(AddressOf ShowNodes))
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(n, c, v))
        End Sub

        Public Property FocusedNode As TreeListNode
            Get
                Return _focused
            End Get
            Set(value As TreeListNode)
                If value Is _focused Then Return
                ' The stub's BeforeFocusNodeEventArgs has no CanFocus, so a handler can never keep
                ' the focus from moving. DevExpress lets a handler set CanFocus to False to stop
                ' the move.
                Dim b As New BeforeFocusNodeEventArgs(value)
                RaiseEvent BeforeFocusNode(Me, b)
                Dim old = _focused
                _focused = value
                Dim i = _order.IndexOf(value)
                If i >= 0 AndAlso _dgv.ColumnCount > 0 AndAlso (_dgv.CurrentCell Is Nothing OrElse _dgv.CurrentCell.RowIndex <> i) Then
                    _sync = True
                    Try
                        _dgv.CurrentCell = _dgv.Rows(i).Cells(0)
                    Catch ex As InvalidOperationException
                    End Try
                    _sync = False
                End If
                ' DevExpress's FocusedNodeChangedEventArgs also carries the previously focused
                ' node as OldNode. Here the args hold only the new node.
                RaiseEvent FocusedNodeChanged(Me, New FocusedNodeChangedEventArgs(value))
            End Set
        End Property
        Public Function GetDataRow(nodeId As Integer) As DataRow
            Return If(nodeId >= 0 AndAlso nodeId < _list.Count, GridData.RowOf(_list(nodeId)), Nothing)
        End Function
        Public Function GetFocusedDataRow() As DataRow
            Return If(_focused Is Nothing, Nothing, GridData.RowOf(_focused.DataItem))
        End Function
        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return _focused?.GetValue(fieldName)
        End Function
        Public Function GetFocusedRowCellValue(column As TreeListColumn) As Object
            Return _focused?.GetValue(column)
        End Function
        Public Function IsNewItemRow(node As Object) As Boolean
            ' This always returns False because the stub never shows a new-item row, whatever
            ' OptionsView.NewItemRowPosition says. DevExpress shows one at the top or bottom when
            ' that option asks for it.
            Return False
        End Function
        Public ReadOnly Property Selection As List(Of TreeListNode)
            Get
                Dim s = _dgv.SelectedRows.Cast(Of DataGridViewRow).Where(Function(r) r.Index < _order.Count).OrderBy(Function(r) r.Index).Select(Function(r) _order(r.Index)).ToList()
                If s.Count = 0 AndAlso _focused IsNot Nothing Then s.Add(_focused)
                Return s
            End Get
        End Property
        ' A deleted parent's child nodes are deleted with it.
        Public Sub DeleteSelectedNodes()
            Dim doomed As New List(Of TreeListNode)
            Dim take As Action(Of TreeListNode) = Nothing
            take = Sub(n)
                       If doomed.Contains(n) Then Return
                       doomed.Add(n)
                       For Each c In n.Nodes
                           take(c)
                       Next
                   End Sub
            Selection.ForEach(take)
            For Each n In doomed
                Dim drv = TryCast(n.DataItem, DataRowView)
                If drv IsNot Nothing Then drv.Delete() Else GridData.RowOf(n.DataItem)?.Delete()
            Next
            RefreshDataSource()
        End Sub
        Public Sub ApplyFindFilter(text As String)
            _findText = If(text, "")
            If _find.Text <> _findText Then _find.Text = _findText
            ShowNodes()
        End Sub
        Public Sub ClearFindFilter()
            ApplyFindFilter("")
        End Sub
        Public ReadOnly Property FindFilterText As String
            Get
                Return _findText
            End Get
        End Property
        Public Function PostEditor() As Boolean
            Return Not _dgv.IsCurrentCellInEditMode OrElse _dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Function
        Public Function CloseEditor() As Boolean
            Return Not _dgv.IsCurrentCellInEditMode OrElse _dgv.EndEdit()
        End Function
        Public Sub BeginUpdate()
            _update += 1
        End Sub
        Public Sub EndUpdate()
            _update = Math.Max(0, _update - 1)
            If _update = 0 Then RefreshDataSource()
        End Sub
        Friend Sub ColumnsChanged()
            If Not _init AndAlso _update = 0 AndAlso IsHandleCreated Then ShowNodes()
        End Sub
        Friend Sub NodeExpandedChanged()
            If Not _init AndAlso _update = 0 Then ShowNodes()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init = False
            RefreshDataSource()
        End Sub
    End Class

    Public Class TreeListFilter
        Private ReadOnly _tree As TreeList
        Public Sub New(tree As TreeList)
            _tree = tree
        End Sub
        ''' <summary>
        ''' Here this clears the find-panel text. In DevExpress, ActiveFilter is the column filter,
        ''' which is separate from the find panel's search text.
        ''' </summary>
        Public Sub Clear()
            _tree.ClearFindFilter()
        End Sub
    End Class
    Public Class TreeListOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property PopulateServiceColumns As Boolean
    End Class
    Public Class TreeListOptionsView
        Public Property AutoWidth As Boolean = True
        Public Property NewItemRowPosition As TreeListNewItemRowPosition
        ''' <summary>
        ''' ShowAutoFilterRow, ShowIndentAsRowStyle and OptionsFind.AllowIncrementalSearch are
        ''' stored but never read by this stub. DevExpress does act on each of them.
        ''' </summary>
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowIndentAsRowStyle As Boolean
    End Class
    Public Class TreeListOptionsFind
        Public Property AllowIncrementalSearch As Boolean
        Public Property AlwaysVisible As Boolean
    End Class
    Public Class TreeListOptionsSelection
        Public Property MultiSelect As Boolean
        ''' <summary>
        ''' MultiSelectMode is never read here, so CheckBoxRowSelect shows no check boxes and node
        ''' Checked values are never displayed. DevExpress shows a check box per row in that mode.
        ''' </summary>
        Public Property MultiSelectMode As TreeListMultiSelectMode
    End Class

    Public Class FocusedNodeChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Node As TreeListNode
        Public Sub New(node As TreeListNode)
            Me.Node = node
        End Sub
    End Class
    Public Class BeforeFocusNodeEventArgs
        Inherits EventArgs
        Public ReadOnly Property Node As TreeListNode
        Public Sub New(node As TreeListNode)
            Me.Node = node
        End Sub
    End Class
    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Node As TreeListNode
        Public ReadOnly Property Column As TreeListColumn
        Public ReadOnly Property Value As Object
        Public Sub New(node As TreeListNode, column As TreeListColumn, value As Object)
            Me.Node = node : Me.Column = column : Me.Value = value
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTreeList.Columns
    Public Class TreeListColumn
        Inherits Component
        Friend Tree As TreeList
        Private _visible As Boolean, _visibleIndex As Integer = -1
        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 75
        ''' <summary>
        ''' SortOrder is ignored because the grid columns are NotSortable. Nodes keep the order of
        ''' the data source's list, unlike DevExpress, which sorts nodes by a column's SortOrder.
        ''' </summary>
        Public Property SortOrder As SortOrder
        Public ReadOnly Property OptionsColumn As New DevExpress.XtraGrid.Columns.OptionsColumn()
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Friend Function GetCaption() As String
            Return If(Caption <> "", Caption, FieldName)
        End Function
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If value AndAlso _visibleIndex < 0 Then _visibleIndex = If(Tree Is Nothing, 0, Tree.Columns.Where(Function(c) c.Visible AndAlso c IsNot Me).Count())
                If Not value Then _visibleIndex = -1
                Tree?.ColumnsChanged()
            End Set
        End Property
        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = value : _visible = value >= 0
                Tree?.ColumnsChanged()
            End Set
        End Property
    End Class
    Public Class TreeListColumnCollection
        Inherits Collection(Of TreeListColumn)
        Private ReadOnly _tree As TreeList
        Public Sub New(tree As TreeList)
            _tree = tree
        End Sub
        Public Sub AddRange(columns As TreeListColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub
        Friend Function AddField(fieldName As String) As TreeListColumn
            Dim c As New TreeListColumn With {.FieldName = fieldName, .Name = "col" & fieldName}
            Add(c)
            Return c
        End Function
        Default Public Overloads ReadOnly Property Item(fieldName As String) As TreeListColumn
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, item As TreeListColumn)
            MyBase.InsertItem(index, item)
            item.Tree = _tree
            _tree.ColumnsChanged()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTreeList.Nodes
    Public Class TreeListNode
        ''' <summary>
        ''' Nodes start expanded in this stub, so the whole tree is shown at first. DevExpress nodes
        ''' start collapsed unless expanded in code.
        ''' </summary>
        Private _expanded As Boolean = True
        Public ReadOnly Property TreeList As TreeList
        Friend ReadOnly Property DataItem As Object
        Public ReadOnly Property Id As Integer
        Public Property ParentNode As TreeListNode
        Public ReadOnly Property Nodes As TreeListNodes
        Public Property Tag As Object
        Public Property Checked As Boolean
        Public Sub New(tree As TreeList, item As Object, id As Integer)
            TreeList = tree : DataItem = item : Me.Id = id
            Nodes = New TreeListNodes(Me)
        End Sub
        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                _expanded = value : TreeList?.NodeExpandedChanged()
            End Set
        End Property
        Public ReadOnly Property Level As Integer
            Get
                Return If(ParentNode Is Nothing, 0, ParentNode.Level + 1)
            End Get
        End Property
        Public ReadOnly Property HasChildren As Boolean
            Get
                Return Nodes.Count > 0
            End Get
        End Property
        Default Public ReadOnly Property Item(fieldName As String) As Object
            Get
                Return GetValue(fieldName)
            End Get
        End Property
        Public Function GetValue(fieldName As String) As Object
            Return GridData.GetField(DataItem, fieldName)
        End Function
        Public Function GetValue(column As TreeListColumn) As Object
            Return If(column Is Nothing, Nothing, GridData.GetField(DataItem, column.FieldName))
        End Function
        Public Function GetDisplayText(column As TreeListColumn) As String
            If column Is Nothing Then Return ""
            Dim v = GetValue(column)
            If column.ColumnEdit IsNot Nothing Then Return column.ColumnEdit.GetDisplayText(v)
            Return column.DisplayFormat.GetDisplayText(v)
        End Function
        Public Function GetDisplayText(fieldName As String) As String
            Return GetDisplayText(TreeList?.Columns(fieldName))
        End Function
        Friend Sub SetValue(column As TreeListColumn, value As Object)
            Dim drv = TryCast(DataItem, DataRowView)
            GridData.SetField(DataItem, column.FieldName, value)
            If drv IsNot Nothing AndAlso drv.IsEdit Then drv.EndEdit()
        End Sub
    End Class
    Public Class TreeListNodes
        Inherits Collection(Of TreeListNode)
        Private ReadOnly _owner As TreeListNode
        Public Sub New(owner As TreeListNode)
            _owner = owner
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As TreeListNode)
            item.ParentNode = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class
End Namespace
