' Stand-in for DevExpress (DevExpress.XtraGrid: GridControl, levels, summaries, format rules): only what the project's files use.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid
    Public Enum ColumnSortMode
        [Default] = 0
        Value = 1
        DisplayText = 2
        Custom = 3
    End Enum
    Public Enum ColumnFilterMode
        Value = 0
        DisplayText = 1
    End Enum
    Public Enum ColumnGroupInterval
        [Default] = 0
        Value = 1
        [Date] = 2
        DateMonth = 3
        DateYear = 4
        Alphabetical = 5
        DisplayText = 6
    End Enum

    ' Shows its MainView (the view's rows in a DataGridView); a first level's template view shows the
    ' focused row's detail rows below it.
    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize
        Public Const InvalidRowHandle As Integer = -2147483648
        Public Const NewItemRowHandle As Integer = -2147483647
        Public Const AutoFilterRowHandle As Integer = -2147483646
        Private _dataSource As Object, _dataMember As String = "", _mainView As BaseView, _focusedView As BaseView
        Friend Initializing As Boolean
        Private ReadOnly _split As New SplitContainer With {.Dock = DockStyle.Fill, .Orientation = Orientation.Horizontal, .Panel2Collapsed = True}
        Private ReadOnly _registered As New HashSet(Of BaseView)
        Public ReadOnly Property ViewCollection As New GridViewCollection(Me)
        Public ReadOnly Property LevelTree As New GridLevelNode()
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection()
        Public ReadOnly Property EmbeddedNavigator As New ControlNavigatorSettings()
        Public Property MenuManager As Object
        Public Property UseEmbeddedNavigator As Boolean
        Public Property ShowOnlyPredefinedDetails As Boolean
        Public Event FocusedViewChanged(sender As Object, e As ViewFocusEventArgs)
        Public Event ProcessGridKey As KeyEventHandler
        Public Event ViewRegistered(sender As Object, e As ViewOperationEventArgs)

        Public Sub New()
            Controls.Add(_split)
            _split.SplitterDistance = 1
        End Sub
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                If TypeOf _mainView Is ColumnView Then DirectCast(_mainView, ColumnView).RefreshAll()
            End Set
        End Property
        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                If TypeOf _mainView Is ColumnView Then DirectCast(_mainView, ColumnView).RefreshAll()
            End Set
        End Property
        ' A grid made in code (no designer view) gets a grid view as its main view, as the grid does.
        Public Property MainView As BaseView
            Get
                If _mainView Is Nothing AndAlso Not Initializing Then Me.MainView = New DevExpress.XtraGrid.Views.Grid.GridView()
                Return _mainView
            End Get
            Set(value As BaseView)
                If value Is _mainView Then Return
                _mainView = value
                _split.Panel1.Controls.Clear()
                If value Is Nothing Then Return
                If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                value.GridControl = Me
                If TypeOf value Is ColumnView Then
                    Dim cv = DirectCast(value, ColumnView)
                    _split.Panel1.Controls.Add(cv.Host)
                    cv.RefreshAll()
                End If
                _focusedView = value
            End Set
        End Property
        Public Property DefaultView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                MainView = value
            End Set
        End Property
        Public Property FocusedView As BaseView
            Get
                Return If(_focusedView, _mainView)
            End Get
            Set(value As BaseView)
                If value Is _focusedView Then Return
                ' The view left posts its edited row first; a row that fails validation keeps the focus.
                If _focusedView IsNot Nothing AndAlso Not _focusedView.UpdateCurrentRow() Then Return
                _focusedView = value
                RaiseEvent FocusedViewChanged(Me, New ViewFocusEventArgs(value))
            End Set
        End Property
        Public ReadOnly Property Views As GridViewCollection
            Get
                Return ViewCollection
            End Get
        End Property

        ' The level of the tree a view shows: the tree itself for the main view, else the node whose template it is.
        Friend Function NodeOf(view As BaseView) As GridLevelNode
            If view Is Nothing Then Return Nothing
            If view Is _mainView Then Return LevelTree
            Return FindNode(LevelTree, view)
        End Function
        Private Shared Function FindNode(parent As GridLevelNode, view As BaseView) As GridLevelNode
            For Each n In parent.Nodes
                If n.LevelTemplate Is view Then Return n
                Dim found = FindNode(n, view)
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function

        ' A view's focused row changed: below the view, one tab per level under it shows that row's detail rows
        ' (the level's relation), and each detail view shows its own levels below it in turn. A row shown anew is
        ' expanded as a master row: MasterRowExpanding before each of its details, MasterRowExpanded after.
        Private ReadOnly _detailTabs As New Dictionary(Of BaseView, TabControl)
        Private ReadOnly _detailSplits As New Dictionary(Of BaseView, SplitContainer)
        Private ReadOnly _expandedRows As New Dictionary(Of BaseView, DataRow)
        Private ReadOnly _detailKeys As New Dictionary(Of BaseView, KeyValuePair(Of DataRow, String))
        ' The shown row's key is no longer the one its detail rows were taken for: rows added under the new key show once shown anew.
        Friend Function DetailKeyChanged(master As ColumnView) As Boolean
            Dim k As KeyValuePair(Of DataRow, String) = Nothing
            Return _detailKeys.TryGetValue(master, k) AndAlso k.Key IsNot Nothing AndAlso KeyOf(k.Key) <> k.Value
        End Function
        Private Shared Function KeyOf(row As DataRow) As String
            If row.RowState = DataRowState.Detached OrElse row.RowState = DataRowState.Deleted Then Return Nothing
            Return String.Join(vbTab, row.Table.ChildRelations.Cast(Of DataRelation)().SelectMany(Function(r) r.ParentColumns).Select(Function(c) Convert.ToString(row(c))))
        End Function
        Friend Sub ShowDetail(master As ColumnView)
            Dim node = NodeOf(master)
            If node Is Nothing OrElse node.Nodes.Count = 0 Then Return
            Dim split = If(master Is _mainView, _split, SplitOf(master))
            Dim drv = TryCast(master.GetRow(master.FocusedRowHandle), DataRowView)
            If drv IsNot Nothing AndAlso (drv.Row.RowState = DataRowState.Detached OrElse drv.Row.RowState = DataRowState.Deleted) Then drv = Nothing
            Dim gv = TryCast(master, DevExpress.XtraGrid.Views.Grid.GridView), shownRow As DataRow = Nothing, expanded As New List(Of Integer)
            Dim expanding = gv IsNot Nothing AndAlso drv IsNot Nothing AndAlso Not (_expandedRows.TryGetValue(master, shownRow) AndAlso shownRow Is drv.Row)
            _expandedRows(master) = drv?.Row
            _detailKeys(master) = New KeyValuePair(Of DataRow, String)(drv?.Row, If(drv Is Nothing, Nothing, KeyOf(drv.Row)))
            Dim tabs As TabControl = Nothing
            If Not _detailTabs.TryGetValue(master, tabs) Then
                tabs = New TabControl With {.Dock = DockStyle.Fill}
                _detailTabs(master) = tabs
                split.Panel2.Controls.Add(tabs)
            End If
            Dim pages As New List(Of TabPage)
            For Each n In node.Nodes
                Dim detail = TryCast(n.LevelTemplate, ColumnView)
                If detail Is Nothing Then Continue For
                Dim child As DataView = Nothing
                If drv IsNot Nothing Then
                    Dim relName = n.RelationName
                    If Not drv.Row.Table.ChildRelations.Contains(relName) AndAlso node.Nodes.Count = 1 AndAlso drv.Row.Table.ChildRelations.Count > 0 Then relName = drv.Row.Table.ChildRelations(0).RelationName
                    Dim ri = drv.Row.Table.ChildRelations.IndexOf(relName)
                    If ri >= 0 AndAlso expanding AndAlso Not gv.OnMasterRowExpanding(master.FocusedRowHandle, ri) Then
                        _expandedRows(master) = Nothing   ' refused: asked again when shown next
                    ElseIf ri >= 0 Then
                        child = drv.CreateChildView(relName)
                        If expanding Then expanded.Add(ri)
                    End If
                End If
                ' The level's template view itself receives the detail rows and is shown, so it is
                ' one view for every master row. DevExpress instead keeps the template as a
                ' pattern and shows details in clone views made from it, so ViewRegistered here
                ' fires once per template and passes the template, not a clone.
                detail.GridControl = Me
                detail.SetDetailSource(child, master, master.FocusedRowHandle)
                If child Is Nothing Then Continue For
                Dim content As Control = If(n.Nodes.Count > 0, SplitOf(detail), detail.Host)
                Dim page = TryCast(content.Parent, TabPage)
                If page Is Nothing Then
                    page = New TabPage(If(detail.ViewCaption <> "", detail.ViewCaption, n.RelationName))
                    page.Controls.Add(content)
                End If
                pages.Add(page)
                If _registered.Add(detail) Then RaiseEvent ViewRegistered(Me, New ViewOperationEventArgs(detail))
                ShowDetail(detail)
            Next
            If Not pages.SequenceEqual(tabs.TabPages.Cast(Of TabPage)()) Then
                Dim i = tabs.SelectedIndex
                Dim selected = If(i >= 0 AndAlso i < tabs.TabPages.Count, tabs.TabPages(i), Nothing)
                If tabs.ContainsFocus Then tabs.Tag = True   ' (Mono shows no page emptied with the focus in it, once refilled, unless selected anew)
                If pages.Count = 0 AndAlso tabs.ContainsFocus Then master.Focus()   ' (Mono's empty tab control fails when the focus leaves it)
                tabs.TabPages.Clear()
                tabs.TabPages.AddRange(pages.ToArray())
                If pages.Count > 0 AndAlso tabs.Tag IsNot Nothing Then tabs.SelectedIndex = -1 : tabs.Tag = Nothing
                If pages.Count > 0 Then tabs.SelectedIndex = Math.Max(0, pages.IndexOf(selected))
            End If
            If pages.Count = 0 Then
                split.Panel2Collapsed = True
            ElseIf split.Panel2Collapsed Then
                split.Panel2Collapsed = False
                ShowMasterRows(split)
            End If
            For Each ri In expanded
                gv.OnMasterRowExpanded(master.FocusedRowHandle, ri)
            Next
        End Sub
        ' The master keeps three fifths of the height, also when the grid is laid out only after its detail showed.
        Private Sub ShowMasterRows(split As SplitContainer)
            Try
                split.SplitterDistance = Math.Max(1, split.Height * 3 \ 5)
            Catch ex As InvalidOperationException
            End Try
            If split.Height >= 100 Then Return
            Dim later As EventHandler = Nothing
            later = Sub(sender, e)
                        If split.Height < 100 Then Return
                        RemoveHandler split.SizeChanged, later
                        ShowMasterRows(split)
                    End Sub
            AddHandler split.SizeChanged, later
        End Sub
        ' A detail view with levels of its own: the view above, its detail tabs below.
        Private Function SplitOf(view As ColumnView) As SplitContainer
            Dim s As SplitContainer = Nothing
            If Not _detailSplits.TryGetValue(view, s) Then
                s = New SplitContainer With {.Dock = DockStyle.Fill, .Orientation = Orientation.Horizontal, .Panel2Collapsed = True}
                s.Panel1.Controls.Add(view.Host)
                _detailSplits(view) = s
            End If
            Return s
        End Function
        Friend Sub OnProcessGridKey(e As KeyEventArgs)
            RaiseEvent ProcessGridKey(Me, e)
        End Sub
        Friend Sub OnGridClick(e As EventArgs)
            OnClick(e)
        End Sub
        Friend Sub OnGridMouseWheel(e As MouseEventArgs)
            OnMouseWheel(e)
        End Sub

        ''' <summary>
        ''' This is always True in this stub; the DevExpress grid reports whether its printing
        ''' library can be loaded.
        ''' </summary>
        Public ReadOnly Property IsPrintingAvailable As Boolean
            Get
                Return True
            End Get
        End Property
        ' The view under a point of the grid (client coordinates): the detail view when the point is on it.
        Public Function GetViewAt(pt As Point) As BaseView
            For Each v In ViewCollection.OfType(Of ColumnView)()
                If v.IsHostAt(PointToScreen(pt)) Then Return v
            Next
            Return _mainView
        End Function
        Public Sub ForceInitialize()
            If TypeOf _mainView Is ColumnView Then DirectCast(_mainView, ColumnView).RefreshAll()
        End Sub
        Public Sub BeginUpdate()
            _mainView?.BeginUpdate()
        End Sub
        Public Sub EndUpdate()
            _mainView?.EndUpdate()
        End Sub
        Public Sub ShowPrintPreview()
            _mainView?.ShowPrintPreview()
        End Sub
        ''' <summary>
        ''' This opens the same preview as ShowPrintPreview; DevExpress shows a ribbon-style preview
        ''' window here.
        ''' </summary>
        Public Sub ShowRibbonPrintPreview()
            _mainView?.ShowPrintPreview()
        End Sub
        Public Sub Print()
            _mainView?.Print()
        End Sub
        Public Sub ExportToXlsx(filePath As String)
            _mainView?.ExportToXlsx(filePath)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            Initializing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Initializing = False
            If TypeOf _mainView Is ColumnView Then DirectCast(_mainView, ColumnView).RefreshAll()
        End Sub
    End Class

    ' Layout options for RestoreLayoutFromXml and the like: kept values.
    Public Class OptionsLayoutGrid
        Public ReadOnly Property Columns As New DevExpress.XtraGrid.Views.Base.ViewOptionsLayoutColumns()
        Public Property StoreAllOptions As Boolean
        Public Property StoreAppearance As Boolean
    End Class

    Public Class ControlNavigatorSettings
        Public Property Margin As Padding
    End Class

    Public Class GridViewCollection
        Inherits Collection(Of BaseView)
        Private ReadOnly _grid As GridControl
        Public Sub New(grid As GridControl)
            _grid = grid
        End Sub
        Public Sub AddRange(views As BaseView())
            For Each v In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseView)
            MyBase.InsertItem(index, item)
            If item.GridControl Is Nothing Then item.GridControl = _grid
        End Sub
    End Class

    ' One level of the grid's master-detail tree: the relation and the view that shows its rows.
    Public Class GridLevelNode
        Public Property RelationName As String = ""
        Public Property LevelTemplate As BaseView
        Public ReadOnly Property Nodes As New GridLevelNodeCollection()
    End Class
    Public Class GridLevelNodeCollection
        Inherits Collection(Of GridLevelNode)
        Public Sub AddRange(nodes As GridLevelNode())
            For Each n In nodes
                Add(n)
            Next
        End Sub
    End Class

    Public Class ViewFocusEventArgs
        Inherits EventArgs
        Public ReadOnly Property View As BaseView
        Public Sub New(view As BaseView)
            Me.View = view
        End Sub
    End Class
    Public Class ViewOperationEventArgs
        Inherits EventArgs
        Public ReadOnly Property View As BaseView
        Public Sub New(view As BaseView)
            Me.View = view
        End Sub
    End Class

    ' A summary computed from the view's rows (or group rows) on request.
    Public Class GridSummaryItem
        Friend Owner As GridColumn
        Friend OwnerView As ColumnView
        Public Property SummaryType As SummaryItemType = SummaryItemType.None
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Public Property Tag As Object
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType : Me.FieldName = If(fieldName, "") : Me.DisplayFormat = If(displayFormat, "")
        End Sub
        Public ReadOnly Property SummaryValue As Object
            Get
                Dim v = If(OwnerView, Owner?.View)
                If v Is Nothing Then Return Nothing
                Return v.ComputeSummary(SummaryType, If(FieldName <> "", FieldName, Owner?.FieldName), Enumerable.Range(0, v.DataRowCount), Me)
            End Get
        End Property
        Public Function GetDisplayText() As String
            Return FormatValue(SummaryValue)
        End Function
        Friend Function FormatValue(value As Object) As String
            If SummaryType = SummaryItemType.None Then Return ""
            Dim f = DisplayFormat
            If f = "" Then f = If(SummaryType = SummaryItemType.Count, "Count={0}", SummaryType.ToString() & "={0}")
            Try
                Return String.Format(If(f.Contains("{"), f, "{0:" & f & "}"), value)
            Catch ex As FormatException
                Return Convert.ToString(value)
            End Try
        End Function
    End Class
    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class
    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        ''' <summary>
        ''' The showInGroupColumnFooter column is ignored and not stored; DevExpress uses it to
        ''' choose the column under which the group summary is shown in the group footer.
        ''' </summary>
        Public Sub New(summaryType As SummaryItemType, fieldName As String, showInGroupColumnFooter As GridColumn, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class
    Public Class GridColumnSummaryItemCollection
        Inherits Collection(Of GridColumnSummaryItem)
        Private ReadOnly _owner As GridColumn
        Public Sub New(owner As GridColumn)
            _owner = owner
        End Sub
        Public Sub AddRange(items As GridSummaryItem())
            For Each i In items
                Dim ci = TryCast(i, GridColumnSummaryItem)
                If ci Is Nothing Then ci = New GridColumnSummaryItem(i.SummaryType, i.FieldName, i.DisplayFormat)
                Add(ci)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As GridColumnSummaryItem)
            item.Owner = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class
    Public Class GridGroupSummaryItemCollection
        Inherits Collection(Of GridGroupSummaryItem)
        Private ReadOnly _view As ColumnView
        Public Sub New(view As ColumnView)
            _view = view
        End Sub
        Public Sub AddRange(items As GridSummaryItem())
            For Each i In items
                Dim gi = TryCast(i, GridGroupSummaryItem)
                If gi Is Nothing Then gi = New GridGroupSummaryItem(i.SummaryType, i.FieldName, Nothing, i.DisplayFormat)
                Add(gi)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As GridGroupSummaryItem)
            item.OwnerView = _view
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    ' Conditional formatting rules are kept; the view applies a rule's appearance to the rows it fits.
    Public Class GridFormatRule
        Public Property Name As String = ""
        Public Property Column As GridColumn
        Public Property ColumnApplyTo As GridColumn
        Public Property ApplyToRow As Boolean
        Public Property Enabled As Boolean = True
        Public Property Rule As Object
        Public Property Tag As Object
    End Class
    Public Class GridFormatRuleCollection
        Inherits Collection(Of GridFormatRule)
        Public Sub New()
        End Sub
        Public Sub New(view As ColumnView)
        End Sub
        Public Sub AddRange(rules As GridFormatRule())
            For Each r In rules
                Add(r)
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.EditForm
    Public Enum EditFormColumnCaptionLocation
        [Default] = 0
        Near = 1
        Far = 2
        Top = 3
    End Enum
End Namespace
