' Shared helpers for DevExpress grid views: default view options, column setup from a
' column-metadata table, repository editor assignment, key handlers and bulk edits of selected
' rows. Column metadata for a table is chosen through parColumnName, fetched through ta_columnData
' and filled into dt_columnData by FillDatatable. AssignXtraGridColumnSettings and GetColumnData
' then read that table. dgv_GotFocus keeps ActiveGridView and ActiveGridControl pointing at the
' grid that last got focus. The key handlers act on the view passed as sender.
Imports System.Collections
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports MySqlConnector
Imports CaltaBex

Module modGridView
    Public ActiveGridControl As New GridControl
    Public ActiveGridView As New GridView
    ''' <summary>
    ''' Holds the column metadata for the table last named in parColumnName, loaded through
    ''' ta_columnData.
    ''' </summary>
    Public dt_columnData As New DataTable
    Public ta_columnData As New MySqlDataAdapter
    Public parColumnName As New MySqlParameter
    ''' <summary>
    ''' Posts the open editor's value to the data source, ends the row edit, then closes the editor;
    ''' posting before closing keeps the typed value. A Nothing view is ignored.
    ''' </summary>
    Public Sub CommitCellChanges(ByVal dgv As GridView)
        If IsNothing(dgv) Then Exit Sub
        dgv.PostEditor()
        dgv.UpdateCurrentRow()
        dgv.CloseEditor()
    End Sub
    ''' <summary>
    ''' Focus event handler: sender must be a GridView, and that view's GridControl becomes
    ''' ActiveGridControl.
    ''' </summary>
    Public Sub dgv_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If IsNothing(ActiveGridView) Then Exit Sub
        If IsNothing(ActiveGridView.CustomizationForm) Then
        End If
        ' Assign the current grid control of the customization form 
        ' to the one that just received focus.
        ActiveGridView = sender
        ActiveGridControl = ActiveGridView.GridControl
    End Sub
    Public Sub UpdateSelectedRows(ByVal dgv As GridView, ByVal colUpdate As String, ByVal updateValue As Object,
                                  Optional UpdateStatus As Boolean = False, Optional UpdateALVARIAValues As Boolean = True)

        ' Selected rows are turned into DataRows before any value is written, because changing a
        ' value can re-sort or re-filter the view and shift row handles. Negative handles are
        ' group rows with no DataRow, so they are skipped.
        Dim SelRows As New ArrayList
        Dim intRows() As Integer = dgv.GetSelectedRows
        For i = 0 To intRows.Length - 1
            If intRows(i) < 0 Then
                Continue For
            Else
                SelRows.Add(dgv.GetDataRow(intRows(i)))
            End If
        Next
        Try
            ' BeginUpdate holds repainting for the batch. EndUpdate sits in Finally so the view
            ' repaints even if a write throws.
            dgv.BeginUpdate()
            For i As Integer = 0 To SelRows.Count - 1
                Dim DataRow As DataRow = SelRows(i)
                DataRow(colUpdate) = updateValue
                If UpdateALVARIAValues Then ALVARIAValues(DataRow, False)
                If UpdateStatus Then
                End If
            Next
        Finally
            dgv.EndUpdate()
        End Try
    End Sub
    ''' <summary>
    ''' Assigns shared repository editors by field name, and columns with other field names keep
    ''' their editors. EmpMaId reuses the same editor as CmoResLiId.
    ''' </summary>
    Public Sub SetupResourceTrackingColumnEdits(ByRef dgv As GridView)
        For Each col As GridColumn In dgv.Columns
            Select Case col.FieldName
                Case "PrjMaId"
                    col.ColumnEdit = rilPrj
                Case "CmoResLiId"
                    col.ColumnEdit = rilResLibCodeDesc
                Case "CmoCosAccId"
                    ' The project cost account editor is prepared each time the cost account
                    ' column is found, before it is attached.
                    SetupPrjCostAccounts()
                    col.ColumnEdit = rilPrjCostAccounts
                Case "CorMaId"
                    col.ColumnEdit = rilWorkOrders
                Case "EmpMaId"
                    col.ColumnEdit = rilResLibCodeDesc
                Case Else
            End Select
        Next
    End Sub
    Public Function GetColumnData(ByVal columnName As String) As DataRow
        ' Find looks up dt_columnData by its primary key and returns Nothing when the column name
        ' is absent. LoadColumnData must already have run for the right table.
        Dim dr As DataRow = dt_columnData.Rows.Find(columnName)

        Return dr
    End Function
    Public Sub LoadColumnData(tableName As String)
        parColumnName.Value = tableName
        FillDatatable(dt_columnData, ta_columnData, True)
    End Sub
    ''' <summary>
    ''' Expects the view to hold all four Alvaria audit columns; a missing one comes back as Nothing
    ''' and the setup throws. All four end up hidden, read-only and 175 wide, and the two date
    ''' columns use the general date with long time pattern.
    ''' </summary>
    Public Sub SetupAlvariaGridColumns(ByRef dgv As GridView)
        Dim dgvAlvariaCrBy As GridColumn = dgv.Columns("AlvariaCrBy")
        Dim dgvAlvariaMoBy As GridColumn = dgv.Columns("AlvariaMoBy")
        Dim dgvAlvariaCrByDa As GridColumn = dgv.Columns("AlvariaCrByDa")
        Dim dgvAlvariaMoByDa As GridColumn = dgv.Columns("AlvariaMoByDa")
        FormatGridColumn(dgvAlvariaCrByDa, FormatType.DateTime, "G")
        FormatGridColumn(dgvAlvariaMoByDa, FormatType.DateTime, "G")
        dgvAlvariaCrByDa.Width = 175
        dgvAlvariaMoByDa.Width = 175
        With dgvAlvariaCrBy
            .Width = 175
            .Caption = "Created By"
            .ColumnEdit = rilAddUsers
            .Visible = False
            .OptionsColumn.ReadOnly = True
        End With

        With dgvAlvariaCrByDa
            .Width = 175
            .Caption = "Created"
            .Visible = False
            .OptionsColumn.ReadOnly = True
        End With
        With dgvAlvariaMoBy
            .Width = 175
            .Caption = "Modified By"
            .Visible = False
            .OptionsColumn.ReadOnly = True
            .ColumnEdit = rilAddUsers
        End With
        With dgvAlvariaMoByDa
            .Width = 175
            .Caption = "Modified"
            .Visible = False
            .OptionsColumn.ReadOnly = True
        End With
    End Sub
    Public Sub FormatGridColumn(col As GridColumn, formatType As FormatType, formatString As String)
        col.DisplayFormat.FormatType = formatType
        col.DisplayFormat.FormatString = formatString
    End Sub
    ''' <summary>
    ''' Loads the table's column metadata the same way LoadColumnData does. It then adds one new
    ''' column per metadata row with that row's caption, order, width and visibility, and leaves
    ''' existing columns as they are.
    ''' </summary>
    Public Sub AssignXtraGridColumnSettings(grid As GridView, tableName As String)
        parColumnName.Value = tableName
        FillDatatable(dt_columnData, ta_columnData, True)

        For Each dr In dt_columnData.Rows
            Dim colNew As New GridColumn
            Dim fieldName As String = dr("alvaria_column_name")
            colNew.FieldName = fieldName
            colNew.Caption = dr("alvaria_column_caption")
            colNew.VisibleIndex = dr("alvaria_column_def_visible_index")
            colNew.Width = dr("alvaria_column_def_width")
            colNew.Visible = dr("alvaria_column_def_view")
            ' Without a format type the column keeps its default display format, and the format
            ' string is read only when a type is set.
            If IsDBNull(dr("alvaria_column_format_type")) Then
            Else
                colNew.DisplayFormat.FormatType = dr("alvaria_column_format_type")
                colNew.DisplayFormat.FormatString = dr("alvaria_column_format_string")
            End If
            grid.Columns.Add(colNew)
        Next
    End Sub
    Public Sub devGridEnterKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim dgv As GridView = sender

        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter moves focus down one row and wraps from the last visible row back to the
                ' first; other keys pass through.
                If dgv.IsLastVisibleRow Then
                    dgv.MoveFirst()
                Else
                    dgv.MoveNext()
                End If
                Exit Sub
        End Select
    End Sub
    Public Sub devGridDeleteKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim dgv As GridView = sender
        Select Case e.KeyCode
            Case Keys.Delete
                If XtraMessageBox.Show("Delete rows?", "Confirmation", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    StartWaitForm("Prirolio", "Loading...")
                    dgv.DeleteSelectedRows()
                    StopWaitForm()
                Else
                    Exit Sub
                End If
            ' Enter gets the same wrap-around move as in devGridEnterKey, so a view wired only to
            ' this handler still steps through its rows.
            Case Keys.Enter
                If dgv.IsLastVisibleRow Then
                    dgv.MoveFirst()
                Else
                    dgv.MoveNext()
                End If
        End Select
    End Sub
    Public Sub DevGridDefaults(grid As GridView, Optional grpPanel As Boolean = False, Optional addNew As Boolean = True, Optional allowDelete As Boolean = True, Optional filterRow As Boolean = True, Optional hideColumns As Boolean = False)
        ' Automatic column population is off, so columns come from code such as
        ' AssignXtraGridColumnSettings rather than from the data source.
        grid.OptionsBehavior.AutoPopulateColumns = False
        With grid
            .OptionsView.ShowDetailButtons = False
            ' Multi-row selection lets UpdateSelectedRows and the Delete handler act on several
            ' rows at once.
            .OptionsSelection.MultiSelect = True
            .OptionsSelection.MultiSelectMode = GridMultiSelectMode.RowSelect
            .OptionsView.ShowGroupPanel = grpPanel
            .OptionsBehavior.AllowDeleteRows = If(allowDelete, DefaultBoolean.True, DefaultBoolean.False)
            .GridControl.UseEmbeddedNavigator = True
            .OptionsDetail.ShowDetailTabs = False
            .OptionsDetail.SmartDetailExpand = True
            .DetailHeight = 3000
            .OptionsView.ColumnAutoWidth = False
            .OptionsBehavior.AllowAddRows = If(addNew, DefaultBoolean.True, DefaultBoolean.False)
            If addNew Then
                .OptionsView.NewItemRowPosition = NewItemRowPosition.Top
            Else
            End If
            .OptionsView.ShowAutoFilterRow = filterRow
            .OptionsMenu.ShowAutoFilterRowItem = filterRow
        End With
        ' Only columns already in the view are hidden; columns added after this call keep their
        ' own visibility.
        If hideColumns Then
            For Each col As GridColumn In grid.Columns
                col.Visible = False
            Next
        End If

    End Sub
End Module
