' Stand-in for DevExpress (DevExpress.XtraVerticalGrid): only what the project's files use.
' Shows the editor rows (caption, value) of the data source's focused record in a DataGridView and edits them.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraVerticalGrid.Events
Imports DevExpress.XtraVerticalGrid.Rows

Namespace DevExpress.XtraVerticalGrid
    Public Enum LayoutViewStyle
        BandsView = 0
        SingleRecordView = 1
        MultiRecordView = 2
    End Enum

    Public Class VGridControl
        Inherits UserControl
        Implements ISupportInitialize
        Private _source As Object, _member As String = "", _init As Boolean, _sync As Boolean, _record As Integer, _modified As Boolean
        Private _form As Form
        Private _list As IList = New ArrayList()
        Private ReadOnly _rowsShown As New List(Of BaseRow)
        Private ReadOnly _dgv As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .RowHeadersVisible = False, .ColumnHeadersVisible = False, .BackgroundColor = SystemColors.Window, .AllowUserToResizeRows = False,
            .SelectionMode = DataGridViewSelectionMode.CellSelect, .MultiSelect = False}
        Public ReadOnly Property Rows As VGridRows
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection()
        Public ReadOnly Property OptionsView As New VGridOptionsView()
        ''' <summary>
        ''' LayoutStyle, RecordWidth and BandsInterval are never read here. The stub always shows
        ''' one record as a caption column and a value column, unlike DevExpress, whose
        ''' MultiRecordView shows several records side by side.
        ''' </summary>
        Public Property LayoutStyle As LayoutViewStyle
        Public Property RecordWidth As Integer = 100
        Public Property RowHeaderWidth As Integer = 100
        Public Property MenuManager As Object
        Public Property Caption As String = ""
        Public Property BandsInterval As Integer
        Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Event CellValueChanged(sender As Object, e As CellValueChangedEventArgs)
        Public Event RecordUpdated(sender As Object, e As RecordObjectEventArgs)

        Public Sub New()
            Rows = New VGridRows(Me)
            _dgv.Columns.Add(New DataGridViewTextBoxColumn With {.ReadOnly = True, .Width = 100, .SortMode = DataGridViewColumnSortMode.NotSortable, .DefaultCellStyle = New DataGridViewCellStyle With {.BackColor = SystemColors.Control}})
            _dgv.Columns.Add(New DataGridViewTextBoxColumn With {.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill, .SortMode = DataGridViewColumnSortMode.NotSortable})
            Controls.Add(_dgv)
            AddHandler _dgv.CellBeginEdit, AddressOf Dgv_CellBeginEdit
            AddHandler _dgv.CellEndEdit, AddressOf Dgv_CellEndEdit
            AddHandler _dgv.DataError, Sub(s, e) e.ThrowException = False
        End Sub
        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                If TypeOf _source Is BindingSource Then RemoveHandler DirectCast(_source, BindingSource).PositionChanged, AddressOf OnPosition
                _source = value
                If TypeOf value Is BindingSource Then AddHandler DirectCast(value, BindingSource).PositionChanged, AddressOf OnPosition
                RefreshDataSource()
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
        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If Not _sync AndAlso Not _dgv.IsCurrentCellInEditMode Then ShowRecord()
        End Sub
        Private Sub OnPosition(sender As Object, e As EventArgs)
            FocusedRecord = DirectCast(_source, BindingSource).Position
        End Sub
        Friend Property FocusedRecord As Integer
            Get
                Return _record
            End Get
            Set(value As Integer)
                _record = value : ShowRecord()
            End Set
        End Property
        Public ReadOnly Property RecordCount As Integer
            Get
                Return _list.Count
            End Get
        End Property
        Private ReadOnly Property Record As Object
            Get
                Return If(_record >= 0 AndAlso _record < _list.Count, _list(_record), Nothing)
            End Get
        End Property
        Friend Sub RefreshDataSource()
            If _init Then Return
            If TypeOf _list Is IBindingList Then RemoveHandler DirectCast(_list, IBindingList).ListChanged, AddressOf OnListChanged
            _list = GridData.ListOf(_source, _member)
            If TypeOf _list Is IBindingList Then AddHandler DirectCast(_list, IBindingList).ListChanged, AddressOf OnListChanged
            If TypeOf _source Is BindingSource Then _record = DirectCast(_source, BindingSource).Position
            If _record >= _list.Count Then _record = 0
            ShowRecord()
        End Sub
        ' One grid row per visible row of the tree (category rows as headers, editor rows with their value). The same
        ' rows are updated in place: the grid may still be handling a key in one of them (Return after an edit).
        Friend Sub ShowRecord()
            If _init Then Return
            _sync = True
            Dim shown As New List(Of BaseRow)
            Dim add As Action(Of IEnumerable(Of BaseRow)) = Nothing
            add = Sub(rows)
                      For Each r In rows.Where(Function(x) x.Visible)
                          shown.Add(r)
                          add(r.ChildRows)
                      Next
                  End Sub
            add(Rows)
            If Not shown.SequenceEqual(_rowsShown) OrElse _dgv.RowCount <> shown.Count Then
                _dgv.Rows.Clear()
                _rowsShown.Clear()
                _rowsShown.AddRange(shown)
                If shown.Count > 0 Then _dgv.Rows.Add(shown.Count)
            End If
            _dgv.Columns(0).Width = RowHeaderWidth
            For i = 0 To shown.Count - 1
                Dim r = shown(i)
                _dgv.Rows(i).SetValues(r.Properties.Caption, If(TypeOf r Is CategoryRow, "", CellText(r)))
                If TypeOf r Is CategoryRow Then
                    _dgv.Rows(i).DefaultCellStyle.Font = New Font(_dgv.Font, FontStyle.Bold)
                    _dgv.Rows(i).ReadOnly = True
                End If
                If r.AppearanceCell.Options.UseFont Then _dgv.Rows(i).Cells(1).Style.Font = r.AppearanceCell.Font
            Next
            _sync = False
        End Sub
        Private Function CellText(r As BaseRow) As String
            Dim v = GridData.GetField(Record, r.Properties.FieldName)
            If r.Properties.RowEdit IsNot Nothing Then Return r.Properties.RowEdit.GetDisplayText(v)
            Return r.Properties.DisplayFormat.GetDisplayText(v)
        End Function
        Private Sub Dgv_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            Dim r = _rowsShown(e.RowIndex)
            e.Cancel = TypeOf r Is CategoryRow OrElse Record Is Nothing OrElse Not r.Properties.AllowEdit OrElse r.Properties.ReadOnly
            If Not e.Cancel Then _dgv.Rows(e.RowIndex).Cells(1).Value = Convert.ToString(GridData.GetField(Record, r.Properties.FieldName))
        End Sub
        Private Sub Dgv_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs)
            If _sync OrElse e.RowIndex >= _rowsShown.Count Then Return
            Dim r = _rowsShown(e.RowIndex)
            Dim v = _dgv.Rows(e.RowIndex).Cells(1).Value
            Dim old = GridData.GetField(Record, r.Properties.FieldName)
            _sync = True
            Try
                GridData.SetField(Record, r.Properties.FieldName, v)
                _modified = _modified OrElse Not Object.Equals(old, GridData.GetField(Record, r.Properties.FieldName))
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is ArgumentException
                MessageBox.Show(ex.Message, "Invalid value")
            End Try
            _dgv.Rows(e.RowIndex).Cells(1).Value = CellText(r)
            _sync = False
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(r, GridData.GetField(Record, r.Properties.FieldName)))
        End Sub
        Public Function PostEditor() As Boolean
            Return Not _dgv.IsCurrentCellInEditMode OrElse _dgv.EndEdit()
        End Function
        Public Function CloseEditor() As Boolean
            Return PostEditor()
        End Function
        ' Ends the record's edit and, when it was modified, raises RecordUpdated.
        Public Function UpdateFocusedRecord() As Boolean
            PostEditor()
            Dim drv = TryCast(Record, DataRowView)
            Dim modified = _modified OrElse (drv IsNot Nothing AndAlso (drv.IsEdit OrElse drv.IsNew))
            If drv IsNot Nothing AndAlso (drv.IsEdit OrElse drv.IsNew) Then drv.EndEdit()
            _modified = False
            If modified AndAlso Record IsNot Nothing Then RaiseEvent RecordUpdated(Me, New RecordObjectEventArgs(Record))
            Return True
        End Function
        ' The focused record loses the focus when the user clicks outside the grid or its form closes: a modified
        ' record is saved then, as DevExpress does when a record loses focus.
        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            LeaveRecord()
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If _form IsNot Nothing Then RemoveHandler _form.FormClosing, AddressOf FormClosing
            _form = FindForm()
            If _form IsNot Nothing Then AddHandler _form.FormClosing, AddressOf FormClosing
        End Sub
        Private Sub FormClosing(sender As Object, e As FormClosingEventArgs)
            LeaveRecord()
        End Sub
        Private Sub LeaveRecord()
            PostEditor()
            If _modified Then UpdateFocusedRecord()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init = False
            RefreshDataSource()
        End Sub
    End Class

    Public Class VGridOptionsView
        Public Property MinRowAutoHeight As Integer
        Public Property ShowCaption As Boolean
        Public Property FixedLineWidth As Integer
    End Class
    Public Class VGridRows
        Inherits Collection(Of BaseRow)
        Private ReadOnly _grid As VGridControl
        Public Sub New(grid As VGridControl)
            _grid = grid
        End Sub
        Public Sub AddRange(rows As BaseRow())
            For Each r In rows
                Add(r)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As BaseRow
            Get
                Return All().FirstOrDefault(Function(r) r.Name = name OrElse r.Properties.FieldName = name)
            End Get
        End Property
        Private Function All() As IEnumerable(Of BaseRow)
            Dim list As New List(Of BaseRow)
            Dim walk As Action(Of IEnumerable(Of BaseRow)) = Nothing
            walk = Sub(rs)
                       For Each r In rs
                           list.Add(r) : walk(r.ChildRows)
                       Next
                   End Sub
            walk(Me)
            Return list
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As BaseRow)
            MyBase.InsertItem(index, item)
            item.Grid = _grid
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraVerticalGrid.Rows
    Public Class RowProperties
        Private ReadOnly _row As BaseRow
        Private _edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Friend Sub New(row As BaseRow)
            _row = row
        End Sub
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
        ''' <summary>
        ''' ToolTip is stored but never shown by this stub, whereas DevExpress displays it as the
        ''' row header's hint.
        ''' </summary>
        Public Property ToolTip As String = ""
        ' The row shows its value through its editor (a look-up's display text) as soon as it is given one.
        Public Property RowEdit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return _edit
            End Get
            Set(value As DevExpress.XtraEditors.Repository.RepositoryItem)
                _edit = value
                _row.Grid?.ShowRecord()
            End Set
        End Property
        Public ReadOnly Property DisplayFormat As New FormatInfo()
    End Class
    Public MustInherit Class BaseRow
        Inherits Component
        Friend Grid As VGridControl
        Private _visible As Boolean = True
        Public Property Name As String = ""
        Public Property Tag As Object
        ''' <summary>
        ''' Height is never applied to the grid rows here, unlike DevExpress, which uses it as the
        ''' row's height.
        ''' </summary>
        Public Property Height As Integer
        Public ReadOnly Property Properties As RowProperties
        Public ReadOnly Property AppearanceCell As New AppearanceObject()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceHeader As New AppearanceObject()
        ''' <summary>
        ''' Child rows are kept in a collection with no grid, so their Grid stays Nothing. Changing
        ''' a child row's Visible or RowEdit therefore does not redraw in this stub, unlike
        ''' DevExpress, which updates the control.
        ''' </summary>
        Public ReadOnly Property ChildRows As New VGridRows(Nothing)
        Public Sub New()
            Properties = New RowProperties(Me)
        End Sub
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Grid?.ShowRecord()
            End Set
        End Property
    End Class
    Public Class EditorRow
        Inherits BaseRow
    End Class
    ''' <summary>
    ''' A category row here is always shown with its children, with no way to collapse it.
    ''' DevExpress lets category rows be expanded and collapsed.
    ''' </summary>
    Public Class CategoryRow
        Inherits BaseRow
    End Class
End Namespace

Namespace DevExpress.XtraVerticalGrid.Events
    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As BaseRow
        Public ReadOnly Property Value As Object
        Public Sub New(row As BaseRow, value As Object)
            Me.Row = row : Me.Value = value
        End Sub
    End Class
    Public Class RecordObjectEventArgs
        Inherits EventArgs
        Public ReadOnly Property Record As Object
        Public Sub New(record As Object)
            Me.Record = record
        End Sub
    End Class
End Namespace
