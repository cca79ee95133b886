' Gives DevExpress grids their shared behavior: per-layout column widths stored in MySQL, dynamic
' per-project setting columns, audit stamps and new-row ids, bulk edits on selected cells, and
' saving and restoring grid, ribbon and quick-access-toolbar layouts. Column widths go out through
' SaveGridLayoutColumnWidths, which upserts each column and then prunes stale rows in the same
' transaction, and come back through RestoreGridLayoutColumnWidths. Both divide or multiply by
' GetDpiScale so widths survive a change of monitor scaling. Module-level fields such as
' dtAlvariaGridColumns are shared by every caller, so they must be filled before helpers like
' GridColumnCustomizations read them.
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Container
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.Spreadsheet
Imports System.IO
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars.Ribbon
Imports MySqlConnector
Imports System.Configuration
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraSpreadsheet.Commands
Imports System.ComponentModel
Imports DevExpress.DirectX.Common.Direct2D
Imports DevExpress.XtraSpreadsheet.Design
Imports DevExpress.Charts.Native
Imports DevExpress.DataAccess.Net.DataStore.Excel
Imports DevExpress.DXperience.Demos.LabelsEditor
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.Expressions
Imports DevExpress.Export
Imports DevExpress.DashboardCommon.ViewModel
Imports DevExpress.DashboardCommon
Imports DevExpress.CodeParser
Imports System.Drawing.Printing
Imports DevExpress.Data.Filtering.Helpers
Imports CaltaBex

''' <summary>
''' Public fields here are module-wide state, so every form that uses these helpers sees and changes
''' the same instances.
''' </summary>
Module modDevGrid
    Public parGridId As MySqlParameter
    Public curCmo As frmPrjCmo
    Public curGrc As GridControl
    Public curGridId As Integer
    Public _lastMonitorScale As Double
    Public dt_AlvariaLayouts As New DataTable
    Public ta_AlvariaLayouts As New MySqlDataAdapter
    Public parLayoutControl As New MySqlParameter

    Public parGrc As New MySqlParameter
    Public dtGridColumns As New DataTable
    Public rilGridColumns As New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    ''' <summary>
    ''' GridColumnCustomizations looks up rows in dtAlvariaGridColumns by field name, so the table
    ''' needs a primary key on that column before that call.
    ''' </summary>
    Public dtAlvariaGridColumns As New DataTable, taAlvariaGridColumns As New MySqlDataAdapter
    Public checkEdit As New RepositoryItemCheckEdit
    Private ReadOnly _cs As String = "YOUR_MYSQL_CONNECTION_STRING"

    ''' <summary>
    ''' Returns False for Nothing, DBNull or text that doesn't parse as an Integer, and result is
    ''' zeroed first so a failed call never leaves a stale value. Example: the string "42" gives
    ''' True and 42, and "4.5" gives False and 0.
    ''' </summary>
    Public Function TryGetIntegerValue(value As Object, ByRef result As Integer) As Boolean
        result = 0

        Return value IsNot Nothing AndAlso
           value IsNot DBNull.Value AndAlso
           Integer.TryParse(Convert.ToString(value), result)
    End Function

    ''' <summary>
    ''' Writes each named column's width as a DPI-independent logical width, so a layout saved at
    ''' one scaling restores at the same visual size on another. Example: a 150-pixel column at 144
    ''' DPI has a scale of 1.5 and is stored as 100.
    ''' </summary>
    Public Sub SaveGridLayoutColumnWidths(layoutId As Integer, gridView As GridView)
        Using conn As New MySqlConnection(modPrirolio.csPrirolio)
            conn.Open()

            If conn Is Nothing Then Throw New ArgumentNullException("connection")
            If gridView Is Nothing Then Throw New ArgumentNullException(NameOf(gridView))

            ' A non-positive scale falls back to 1 so the division below can't divide by zero or
            ' flip the sign.
            Dim dpiScale As Single = GetDpiScale(gridView)
            If dpiScale <= 0 Then dpiScale = 1

            ' Collects every field name that was saved so the pruning step knows which rows to
            ' keep.
            Dim fieldNames As New List(Of String)

            ' Upserts and pruning share one transaction, so either the whole new set of widths is
            ' written or none of it is.
            Using tx As MySqlTransaction = conn.BeginTransaction()
                For Each col As GridColumn In gridView.Columns
                    ' Columns without a field name (for example unbound helper columns) can't be
                    ' matched on restore, so they are neither saved nor kept.
                    If String.IsNullOrWhiteSpace(col.FieldName) Then Continue For

                    fieldNames.Add(col.FieldName)

                    Dim logicalWidth As Integer = CInt(col.Width / dpiScale)

                    ' ON DUPLICATE KEY UPDATE turns a second save of the same layout and column
                    ' into an overwrite instead of a key error, and the timestamp is refreshed
                    ' either way.
                    Using cmd As New MySqlCommand("
                INSERT INTO grid_layout_column_widths
                    (layout_id, column_field_name, logical_width, updated_at)
                VALUES
                    (@layout_id, @column_field_name, @logical_width, UTC_TIMESTAMP())
                ON DUPLICATE KEY UPDATE
                    logical_width = VALUES(logical_width),
                    updated_at = UTC_TIMESTAMP();", conn, tx)

                        cmd.Parameters.Add("@layout_id", MySqlDbType.Int32).Value = layoutId
                        cmd.Parameters.Add("@column_field_name", MySqlDbType.VarChar).Value = col.FieldName
                        cmd.Parameters.Add("@logical_width", MySqlDbType.Int32).Value = logicalWidth

                        cmd.ExecuteNonQuery()
                    End Using
                Next

                ' Runs after all upserts so rows for columns that still exist are never deleted,
                ' then the commit makes both steps visible together.
                DeleteRemovedGridLayoutColumns(conn, tx, layoutId, fieldNames)

                tx.Commit()
            End Using
        End Using

    End Sub

    Private Sub DeleteRemovedGridLayoutColumns(connection As MySqlConnection, transaction As MySqlTransaction, layoutId As Integer, fieldNames As List(Of String))
        ' Remove columns only when the current grid no longer exposes them,
        Using cmd As New MySqlCommand()
            cmd.Connection = connection
            cmd.Transaction = transaction
            cmd.Parameters.Add("@layout_id", MySqlDbType.Int32).Value = layoutId

            ' With no named columns, every stored width for the layout is removed rather than
            ' building an empty NOT IN list, which MySQL rejects.
            If fieldNames.Count = 0 Then
                cmd.CommandText = "
                DELETE FROM grid_layout_column_widths
                WHERE layout_id = @layout_id;"
            Else
                ' Each field name gets its own numbered parameter, so names reach the server as
                ' values rather than as SQL text. Example: three columns produce "NOT IN
                ' (@field_name_0, @field_name_1, @field_name_2)".
                Dim placeholders As New List(Of String)

                For i As Integer = 0 To fieldNames.Count - 1
                    Dim paramName As String = "@field_name_" & i.ToString()
                    placeholders.Add(paramName)
                    cmd.Parameters.Add(paramName, MySqlDbType.VarChar).Value = fieldNames(i)
                Next

                cmd.CommandText = "
                DELETE FROM grid_layout_column_widths
                WHERE layout_id = @layout_id
                  AND column_field_name NOT IN (" & String.Join(", ", placeholders) & ");"
            End If

            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Reverses SaveGridLayoutColumnWidths: logical widths are multiplied by the current DPI scale.
    ''' Example: a stored 100 on a 120 DPI screen (scale 1.25) becomes 125 pixels.
    ''' </summary>
    Public Sub RestoreGridLayoutColumnWidths(layoutId As Integer, gridView As GridView)
        Using conn As New MySqlConnection(modPrirolio.csPrirolio)
            conn.Open()

            If conn Is Nothing Then Throw New ArgumentNullException("connection")
            If gridView Is Nothing Then Throw New ArgumentNullException(NameOf(gridView))

            Dim widths As Dictionary(Of String, Integer) = GetGridLayoutColumnWidths(conn, layoutId)
            ' With nothing stored for this layout the grid keeps its current widths and the scale
            ' is never measured.
            If widths.Count = 0 Then Return

            Dim dpiScale As Single = GetDpiScale(gridView)
            If dpiScale <= 0 Then dpiScale = 1

            For Each col As GridColumn In gridView.Columns
                If String.IsNullOrWhiteSpace(col.FieldName) Then Continue For

                Dim logicalWidth As Integer
                ' Columns with no stored width are left untouched, and Math.Max keeps any restored
                ' width at least 1 pixel even when a tiny value rounds to 0.
                If widths.TryGetValue(col.FieldName, logicalWidth) Then
                    col.Width = Math.Max(1, CInt(logicalWidth * dpiScale))
                End If
            Next
        End Using
    End Sub

    ''' <summary>
    ''' The dictionary ignores case, so a column restores its width even if its field name's casing
    ''' differs from what was saved; if two stored names differ only by case, the last one read
    ''' wins.
    ''' </summary>
    Private Function GetGridLayoutColumnWidths(connection As MySqlConnection, layoutId As Integer) As Dictionary(Of String, Integer)
        Dim widths As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)

        Using cmd As New MySqlCommand("
        SELECT column_field_name, logical_width
        FROM grid_layout_column_widths
        WHERE layout_id = @layout_id;", connection)

            cmd.Parameters.Add("@layout_id", MySqlDbType.Int32).Value = layoutId

            Using reader As MySqlDataReader = cmd.ExecuteReader()
                While reader.Read()
                    Dim fieldName As String = reader.GetString("column_field_name")
                    Dim logicalWidth As Integer = reader.GetInt32("logical_width")

                    If Not String.IsNullOrWhiteSpace(fieldName) Then
                        widths(fieldName) = logicalWidth
                    End If
                End While
            End Using
        End Using

        Return widths
    End Function

    ''' <summary>
    ''' Measures the horizontal DPI of the grid's control against the 96 DPI baseline. Example: 144
    ''' DPI gives 1.5, 96 DPI gives 1. A view not yet attached to a GridControl is treated as
    ''' unscaled.
    ''' </summary>
    Public Function GetDpiScale(gridView As GridView) As Single
        If gridView.GridControl Is Nothing Then
            Return 1
        End If

        ' The Graphics object is disposed right after reading DpiX, so no device context is held.
        Using g As Graphics = gridView.GridControl.CreateGraphics()
            Return g.DpiX / 96.0F
        End Using
    End Function

    ''' <summary>
    ''' Rebuilds the grid's dynamic columns from the settings_project definitions, picking an editor
    ''' from each setting's data type. The query is not filtered by projectId, so every defined
    ''' setting becomes a column, and each column's FieldName must match a column of that name in
    ''' the grid's data source.
    ''' </summary>
    Public Sub AddSettingColumns(projectId As Integer, dgv As GridView)
        Dim dt As New DataTable
        Dim ta As New MySqlDataAdapter("SELECT s.SettingId, s.SettingDataType FROM settings_project s", modPrirolio.csPrirolio)
        FillDatatable(dt, ta, False)

        ' 2) Remove old dynamic setting columns, if the user returns to the same project later, so we drop *all* settings-generated columns
        For i = dgv.Columns.Count - 1 To 0 Step -1
            If dgv.Columns(i).Tag IsNot Nothing AndAlso dgv.Columns(i).Tag.ToString() = "DynamicSetting" Then
                dgv.Columns.RemoveAt(i)
            End If
        Next

        ' 3) Create new columns based on the settings definitions
        For Each drSetting As DataRow In dt.Rows
            Dim settingId As String = drSetting("SettingId").ToString()
            ' Lowercasing makes the match below case-insensitive, so "INT" and "Int" both get an
            ' integer spin editor.
            Dim dataType As String = drSetting("SettingDataType").ToString().ToLower()

            Dim col As New GridColumn()
            col.FieldName = settingId                      ' Dataset/SP column alias
            col.Caption = settingId                      ' You might support a separate caption column if you want
            col.Visible = True
            ' This Tag marker is what the removal loop above and dgv_CellValueChanged use to tell
            ' setting columns from ordinary ones.
            col.Tag = "DynamicSetting"                    ' Mark this column as dynamic

            ' Example data-type handling
            Select Case dataType
                Case "int", "integer"
                    Dim ed As New RepositoryItemSpinEdit()
                    ed.IsFloatValue = False
                    col.ColumnEdit = ed

                Case "decimal", "numeric", "float", "double"
                    Dim ed As New RepositoryItemSpinEdit()
                    ed.IsFloatValue = True
                    ed.Mask.EditMask = "f2"
                    col.ColumnEdit = ed

                Case "bool", "boolean"
                    Dim ed As New RepositoryItemCheckEdit()
                    col.ColumnEdit = ed

                Case "date"
                    Dim ed As New RepositoryItemDateEdit()
                    col.ColumnEdit = ed

                Case "datetime"
                    Dim ed As New RepositoryItemDateEdit()
                    ' Only "datetime" enables time editing in the calendar, while "date" keeps a
                    ' date-only picker.
                    ed.CalendarTimeEditing = True
                    ed.CalendarView = CalendarView.TouchUI
                    col.ColumnEdit = ed

                ' Any unrecognized or empty type falls back to a plain text editor.
                Case Else
                    Dim ed As New RepositoryItemTextEdit()
                    col.ColumnEdit = ed
            End Select

            ' 5) Finally, add the column to the grid
            dgv.Columns.Add(col)
        Next

    End Sub

    ''' <summary>
    ''' Inserts or replaces one project setting value; a Nothing value is sent as DBNull so the
    ''' database stores NULL rather than an empty string.
    ''' </summary>
    Private Sub UpsertSettingValue(projectId As Integer, settingId As String, settingValue As String)
        ' Use ON DUPLICATE KEY or an existence check. I’ll give a simple example:
        Using conn As New MySqlConnection(modPrirolio.csPrirolio)
            conn.Open()
            Using cmd As New MySqlCommand("INSERT INTO settings_project_values (ProjectId, SettingId, SettingValue) VALUES (@ProjectId, @SettingId, @SettingValue) ON DUPLICATE KEY UPDATE SettingValue = VALUES(SettingValue);", conn)
                cmd.Parameters.Add("@ProjectId", MySqlDbType.Int32).Value = projectId
                cmd.Parameters.Add("@SettingId", MySqlDbType.VarChar).Value = settingId
                cmd.Parameters.Add("@SettingValue", MySqlDbType.VarChar).Value = If(settingValue, CType(DBNull.Value, Object))
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Persists an edit as soon as a dynamic setting cell changes; edits in other columns are
    ''' ignored.
    ''' </summary>
    Private Sub dgv_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)
        Dim dgv As GridView = CType(sender, GridView)
        Dim col As GridColumn = e.Column

        ' Check if the edited column is one of our dynamic settings columns
        If col.Tag Is Nothing OrElse col.Tag.ToString() <> "DynamicSetting" Then Exit Sub

        ' If it is, we can get the project ID from the current row, if it isn't certain which column has the project id, we need to get it from the col!
        Dim projectIdObj As Object = dgv.GetRowCellValue(e.RowHandle, "PrjMaId")
        ' A row without a PrjMaId value (for example a new row not yet keyed) can't be tied to a
        ' project, so the edit is not saved.
        If projectIdObj Is Nothing OrElse projectIdObj Is DBNull.Value Then Exit Sub
        Dim currentProjectId As Integer = Convert.ToInt32(projectIdObj)

        ' Get the SettingId from the column’s FieldName
        ' or something that matches the underlying ID
        Dim settingId As String = col.FieldName

        ' The new value is in e.Value
        Dim newValue As String = If(e.Value IsNot Nothing AndAlso e.Value IsNot DBNull.Value,
                                e.Value.ToString(),
                                Nothing)

        ' Upsert into your DB
        UpsertSettingValue(currentProjectId, settingId, newValue)

    End Sub
    ''' <summary>
    ''' Puts focus, selection and scroll position on the first row handle, clearing any earlier
    ''' multi-selection first.
    ''' </summary>
    Public Sub SetRowsOnGridOpen(dgv As GridView)
        With dgv
            .ClearSelection()
            .FocusedRowHandle = 0
            .SelectRow(0)
            .TopRowIndex = 0
        End With
    End Sub

    ''' <summary>
    ''' Turns on the advanced customization form with alphabetical sorting and a search box, so
    ''' users can find hidden columns by name.
    ''' </summary>
    Public Sub SetupGridCustomizationForm(dgv As GridView)
        With dgv
            .OptionsCustomization.AdvancedCustomizationFormSortMode = CustomizationFormSortMode.Alphabetical
            .OptionsCustomization.UseAdvancedCustomizationForm = DefaultBoolean.[True]
            .OptionsCustomization.CustomizationFormSearchBoxVisible = True
        End With
    End Sub
    ''' <summary>
    ''' Only for admin users: every column becomes editable, whatever ReadOnly setting it had.
    ''' </summary>
    Public Sub EnableAdminColumns(dgv As GridView)
        If Not UserAdmin Then Exit Sub
        For Each col As GridColumn In dgv.Columns
            ' This overwrites every column's Tag except the "DynamicSetting" marker that
            ' AddSettingColumns and dgv_CellValueChanged look for.
            If col.Tag Is Nothing OrElse col.Tag.ToString() <> "DynamicSetting" Then col.Tag = 1
            col.OptionsColumn.ReadOnly = False
        Next
    End Sub
    ''' <summary>
    ''' The edit form only opens in an edit-form editing mode, so the mode is switched for the call
    ''' and then set back to in-place editing for normal cell edits.
    ''' </summary>
    Public Sub ShowGridPopupForm(ByRef dgv As GridView)
        dgv.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.EditFormInplaceHideCurrentRow
        dgv.ShowPopupEditForm()
        dgv.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.Inplace
    End Sub

    ''' <summary>
    ''' PostEditor must come first so the value still in an open cell editor reaches the row before
    ''' UpdateCurrentRow commits that row to the data source.
    ''' </summary>
    Public Sub PostGridChanges(dgv As GridView)
        With dgv
            .PostEditor()
            .UpdateCurrentRow()
        End With
    End Sub

    ''' <summary>
    ''' Stamps audit columns on the row behind rh: created-by and created-at only when newRow is
    ''' True, modified-by and modified-at on every call. rh must point to a data row, because group
    ''' and other non-data handles have no DataRow to stamp.
    ''' </summary>
    Public Sub dgvAlvariaValues(dgv As GridView, rh As Integer, Optional newRow As Boolean = False)
        Dim dr As DataRow = dgv.GetDataRow(rh)

        If newRow Then
            dr("AlvariaCrByDa") = MySqlConnections.DateTimeMySqlFormat(Now)
            dr("AlvariaCrBy") = curUser
        End If

        dr("AlvariaMoByDa") = MySqlConnections.DateTimeMySqlFormat(Now)
        dr("AlvariaMoBy") = curUser

    End Sub

    ''' <summary>
    ''' Looks up the stored layout id for the view by its ViewCaption and returns it through
    ''' GridLayoutId, so renaming a view's caption makes it get a new layout.
    ''' </summary>
    Public Sub SystemGridLayout(dgv As GridView, ByRef GridLayoutId As Object)

        Using conn As New MySqlConnection(modPrirolio.csPrirolio)
            conn.Open()

            Dim strSql As String = "SELECT alvaria_grid_Id FROM alvaria_grid WHERE AlvariaGridName=@AlvariaGridName"
            Dim cmd As MySqlCommand = New MySqlCommand(strSql, conn)
            cmd.Parameters.AddWithValue("@AlvariaGridName", dgv.ViewCaption)
            ' ExecuteScalar returns Nothing when no alvaria_grid row has this view caption. A new
            ' layout is then created and saved, otherwise the stored one is loaded.
            GridLayoutId = cmd.ExecuteScalar()

            If IsNothing(GridLayoutId) Then
                modProjects.CreateDevGridLayout(dgv, GridLayoutId, True)
                modProjects.SaveGridLayout(dgv, GridLayoutId, False)
            Else
                modProjects.LoadDevGridPrjLayout(GridLayoutId, dgv)
            End If

            ' Filters are cleared after the layout is applied, so any filter or find text saved in
            ' the layout does not carry into the newly opened grid.
            dgv.ActiveFilter.Clear()
            dgv.ClearFindFilter()

        End Using

    End Sub

    ''' <summary>
    ''' Writes the same entered text into every selected cell. BeginDataUpdate and EndDataUpdate
    ''' batch the changes so the grid redraws once, and a cell that rejects the value is reported on
    ''' its own while the loop goes on.
    ''' </summary>
    Public Sub UpdateCells(dgv As GridView)
        Dim strText As String = XtraInputBox.Show("Update Cells with:", "Find and Replace", "")
        dgv.BeginDataUpdate()

        For Each cell As DevExpress.XtraGrid.Views.Base.GridCell In dgv.GetSelectedCells()
            Try
                Dim val As String = strText
                dgv.SetRowCellValue(cell.RowHandle, cell.Column, val)
            Catch ex As Exception
                XtraMessageBox.Show("Could not update: " + dgv.GetRowCellDisplayText(cell.RowHandle, cell.Column))
            End Try
        Next

        dgv.EndDataUpdate()
    End Sub

    ''' <summary>
    ''' Numbers the selected cells' rows in column colFieldName, starting at the entered value and
    ''' stepping by the increment. Example: start 1000, increment 5, three selected cells give 1000,
    ''' 1005 and 1010. The target column is always colFieldName, whichever column the selection is
    ''' in.
    ''' </summary>
    Public Sub dgvFillDownAndCount(dgv As GridView, colFieldName As String)
        Dim IncBy As Integer
        Dim start As New XtraInputBoxArgs()
        start.Caption = "Fill Down"
        start.Prompt = "Begin at:"
        start.DefaultResponse = 1000

        ' Show the dialog.  
        Dim response As Object = XtraInputBox.Show(start)

        ' See whether the user cancelled.  
        If response Is Nothing Then
            ' A cancelled start prompt returns Nothing and stops before any row changes.
            Exit Sub
        End If

        ' Read the starting value the user entered.  
        If Not Integer.TryParse(Convert.ToString(response), IncBy) Then IncBy = CInt(start.DefaultResponse)
        Dim incrementBy As Integer = XtraInputBox.Show(Of Integer)("Increment by:", "Fill Down", 1).Value

        Dim nextVal As Integer = IncBy
        bidcrm.StartWaitForm("Prirolio", "Loading...")
        dgv.BeginDataUpdate()

        ' Values follow the order GetSelectedCells returns, and two selected cells in the same row
        ' both draw a number, so that row keeps the later one.
        For Each cell As DevExpress.XtraGrid.Views.Base.GridCell In dgv.GetSelectedCells()
            Dim dw As DataRow = dgv.GetDataRow(cell.RowHandle)
            dw.Item(colFieldName) = nextVal
            nextVal += incrementBy
        Next

        dgv.EndDataUpdate()
        bidcrm.StopWaitForm()
    End Sub


    ''' <summary>
    ''' Writes the entered value straight into the DataRow behind each selected cell, in that cell's
    ''' own column; cancelling the prompt changes nothing.
    ''' </summary>
    Public Sub dgvFillDown(dgv As GridView)
        Dim val As Object = XtraInputBox.Show("Fill Value:", "Fill Down", "")
        If val Is Nothing Then Exit Sub
        bidcrm.StartWaitForm("Prirolio", "Loading...")
        dgv.BeginDataUpdate()

        For Each cell As DevExpress.XtraGrid.Views.Base.GridCell In dgv.GetSelectedCells()
            Dim fd As String = cell.Column.FieldName
            Dim dw As DataRow = dgv.GetDataRow(cell.RowHandle)
            dw.Item(fd) = val
        Next

        dgv.EndDataUpdate()
        bidcrm.StopWaitForm()
    End Sub

    ''' <summary>
    ''' Offers clipboard text as the default search string, then replaces it within each selected
    ''' cell's value. String.Replace matches case-sensitively, and a cell whose value can't be read
    ''' as text or replaced is reported and skipped.
    ''' </summary>
    Public Sub dgvFindReplace(dgv As GridView)
        Dim str As String = ""
        If My.Computer.Clipboard.ContainsText Then
            str = My.Computer.Clipboard.GetText
        End If

        Dim strFind As String = XtraInputBox.Show("Find:", "Find and Replace", str)
        Dim strText As String = XtraInputBox.Show("Replace with:", "Find and Replace", "")
        bidcrm.StartWaitForm("Prirolio", "Loading...")
        dgv.BeginDataUpdate()

        For Each cell As DevExpress.XtraGrid.Views.Base.GridCell In dgv.GetSelectedCells()
            Try
                Dim val As String = dgv.GetRowCellValue(cell.RowHandle, cell.Column)
                Dim val2 As String = val.Replace(strFind, strText)
                dgv.SetRowCellValue(cell.RowHandle, cell.Column, val2)
            Catch ex As Exception
                XtraMessageBox.Show("Could not update: " + dgv.GetRowCellDisplayText(cell.RowHandle, cell.Column))
            End Try
        Next

        dgv.EndDataUpdate()
        bidcrm.StopWaitForm()
    End Sub

    ''' <summary>
    ''' Gives a new row its key from the table's first primary-key column, using GetMaxValue on the
    ''' DataTable's name. The DataTable must have a primary key and a TableName matching the
    ''' database table.
    ''' </summary>
    Public Sub DevGridNewRowAutoId(dt As DataTable, dgv As GridView, rowHandle As Integer)
        Dim tableName As String = dt.TableName
        Dim keyField As String = dt.PrimaryKey(0).ColumnName
        Dim nextId As Integer = MySqlConnections.GetMaxValue(tableName, keyField, 10000)

        Dim dtRow As DataRow = dgv.GetDataRow(rowHandle)
        ' Failures while setting the ALVARIA values are ignored, and the key is still assigned.
        Try
            ALVARIAValues(dtRow, True)
        Catch ex As Exception

        End Try

        ' The key is set after the ALVARIA values, with the value GetMaxValue returned.
        dtRow(keyField) = nextId
    End Sub

    ''' <summary>
    ''' Replaces grid column captions with the ColCaption values from dtAlvariaGridColumns, and
    ''' gives the same caption to any ribbon item whose Tag equals the column's field name, so grid
    ''' and ribbon labels stay in step.
    ''' </summary>
    Public Sub GridColumnCustomizations(dgv As GridView, rib As RibbonControl)
        For Each col As GridColumn In dgv.Columns
            ' Rows.Find needs dtAlvariaGridColumns to have a primary key on the field-name column.
            ' Columns with no matching row keep their caption.
            Dim dr As DataRow = dtAlvariaGridColumns.Rows.Find(col.FieldName)
            If IsNothing(dr) Then Continue For
            col.Caption = dr.Item("ColCaption")
            Dim col_fieldName As String = col.FieldName

            For Each itm As DevExpress.XtraBars.BarItem In rib.Items
                If itm.Tag = col_fieldName Then
                    itm.Caption = dr.Item("ColCaption")
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Returns False, optionally with a message titled by procedure, when focus is on the
    ''' auto-filter row or there is no focused data row; otherwise returns True. Callers check this
    ''' before acting on GetFocusedDataRow.
    ''' </summary>
    Public Function ValidateGridRow(curView As GridView, procedure As String, Optional ShowMessage As Boolean = True) As Boolean
        ValidateGridRow = True
        If curView.IsFilterRow(curView.FocusedRowHandle) Then
            If ShowMessage Then XtraMessageBox.Show("This is a Filter Row, please select a grid row and try again.", procedure)
            Return False
        Else
            If IsNothing(curView.GetFocusedDataRow) Then
                If ShowMessage Then XtraMessageBox.Show("No row is selected, please select a grid row and try again.", procedure)
                Return False
            Else
            End If
        End If
        Return ValidateGridRow
    End Function

    ''' <summary>
    ''' Meant for a GridView's KeyDown event: Enter commits the current row at once, and other keys
    ''' pass through untouched.
    ''' </summary>
    Public Sub devSingleRowEnterKey(sender As Object, e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyCode
            Case Keys.Enter
                Dim view As GridView = sender
                view.UpdateCurrentRow()
        End Select
    End Sub

    ''' <summary>
    ''' Writes GetMaxValue's result for col's field into row, with the table name taken from the
    ''' DataView bound to the grid. The grid's DataSource must be a DataView.
    ''' </summary>
    Public Sub dgvNewRow(ByVal dgv As GridView, col As GridColumn, ByRef row As DataRow)
        'For dgv's, the built in add row field will be the actual field and the column will be PrjM
        Dim odv As DataView = dgv.DataSource
        Dim tn As String = odv.Table.TableName
        Dim fn As String = col.FieldName
        Dim nextId As Integer = MySqlConnections.GetMaxValue(tn, fn, 10000)

        row(fn) = nextId

    End Sub
    ''' <summary>
    ''' A new-item row first gets its id from dgvNewRowId; every row, new or not, then gets audit
    ''' stamps, with created-by values only for the new-item row.
    ''' </summary>
    Public Sub dgvValidateRow(dgv As GridView, colId As GridColumn, rh As Integer)
        If dgv.IsNewItemRow(rh) Then
            Dim dr_id As Integer = dgvNewRowId(dgv, colId)
            dgv.SetRowCellValue(rh, colId, dr_id)
        Else

        End If
        dgvAlvariaValues(dgv, rh, dgv.IsNewItemRow(rh))

    End Sub

    ''' <summary>
    ''' Same lookup as dgvNewRow, but returns one more than GetMaxValue's result instead of writing
    ''' it. Example: a result of 10050 gives 10051.
    ''' </summary>
    Public Function dgvNewRowId(dgv As GridView, col As GridColumn)
        'For dgv's, the built in add row field will be the actual field and the column will be PrjM
        Dim odv As DataView = dgv.DataSource
        Dim tn As String = odv.Table.TableName
        Dim fn As String = col.FieldName
        Dim nextId As Integer = MySqlConnections.GetMaxValue(tn, fn, 10000)
        Return nextId + 1

    End Function

    ''' <summary>
    ''' Fills a "Status" group with an "All" item tagged "%" followed by one item per status row,
    ''' then selects the item whose Tag equals curStatusId. Passing "%" selects "All", and with no
    ''' match nothing is selected.
    ''' </summary>
    Public Sub SetupNavBar(ByRef navBar As DevExpress.XtraNavBar.NavBarControl, dt_status As DataTable, tagField As String, descField As String, ByRef curStatusId As Object)
        ' OneInGroup allows just one selected link in the group at a time.
        navBar.LinkSelectionMode = DevExpress.XtraNavBar.LinkSelectionModeType.OneInGroup
        ' Create a Group from a simple element:
        Dim grStatus As DevExpress.XtraNavBar.NavBarGroup
        Dim itmLnk As DevExpress.XtraNavBar.NavBarItemLink
        grStatus = navBar.Groups.Add()
        grStatus.Caption = "Status"
        grStatus.Expanded = True

        ' Create an Item in the group from a simple element:
        Dim itm As New DevExpress.XtraNavBar.NavBarItem()
        itm.Tag = "%"
        itm.Caption = "All"
        grStatus.ItemLinks.Add(itm)

        For Each rowStatus In dt_status.Rows
            Dim itmStatus = New DevExpress.XtraNavBar.NavBarItem()
            itmStatus.Tag = rowStatus(tagField)
            itmStatus.Caption = rowStatus(descField)
            grStatus.ItemLinks.Add(itmStatus)
        Next

        For Each itmLnk In grStatus.ItemLinks
            If itmLnk.Item.Tag = curStatusId Then
                navBar.SelectedLink = itmLnk
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Restores the quick access toolbar from the layout text in the row chosen by
    ''' UserQatCostModel; a value of 0 means no saved toolbar. Any failure is swallowed, so the
    ''' toolbar keeps its current layout.
    ''' </summary>
    Public Sub LoadQatLayout(ribbon As RibbonControl, userSetting As String)

        Try
            If UserQatCostModel = 0 Then Exit Sub
            Dim strLayout As String = ""
            Dim tempFile As String = System.IO.Path.GetTempFileName()
            Try
                Using writer = New StreamWriter(tempFile)
                    Dim dr = bidcrm.GetLayoutRow(UserQatCostModel)
                    strLayout = dr("AlvariaLayoutFile")
                    writer.Write(strLayout)
                    writer.Close()
                End Using
            Finally
                System.IO.File.Delete(tempFile)
            End Try
            ' The layout text is turned into UTF-8 bytes in memory and rewound, so
            ' RestoreLayoutFromStream reads from the start.
            Dim Stream As Stream = New MemoryStream(System.Text.Encoding.UTF8.GetBytes(strLayout))
            Stream.Seek(0, SeekOrigin.Begin)
            ribbon.Toolbar.RestoreLayoutFromStream(Stream)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves the toolbar layout into the same layout row that LoadQatLayout reads, then calls
    ''' UpdateGridLayout. Errors are swallowed, and nothing happens if the row isn't found.
    ''' </summary>
    Public Sub SaveRibbonQat(ribbon As RibbonControl, userSetting As String)
        Try
            Dim ms As New MemoryStream()
            ribbon.Toolbar.SaveLayoutToStream(ms)
            Dim stream As New StreamReader(ms)
            ' The stream has to be rewound after SaveLayoutToStream, or ReadToEnd starts at the
            ' end and returns an empty layout.
            ms.Seek(0, SeekOrigin.Begin)
            Dim Layout As String = stream.ReadToEnd()
            Dim dr = bidcrm.GetLayoutRow(UserQatCostModel)
            If IsNothing(dr) Then Exit Sub
            dr("AlvariaLayoutFile") = Layout
            UpdateGridLayout()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Writes the whole ribbon layout to an XML file; write failures are ignored, so the caller
    ''' gets no signal.
    ''' </summary>
    Public Sub SaveRibbonLayout(ribbon As RibbonControl, FileNamePath As String)
        Try
            ribbon.SaveLayoutToXml(FileNamePath)
        Catch ex As System.Exception

        End Try
    End Sub

    ''' <summary>
    ''' Always reads the same fixed file under pathLayouts, and a missing or bad file is not caught
    ''' here.
    ''' </summary>
    Public Sub LoadRibbonLayout(ribbon As RibbonControl, userSetting As String)
        Dim filePath As String = pathLayouts & "\PriroLio_CostModelQat.xml"
        ribbon.RestoreLayoutFromXml(filePath)
    End Sub

    ''' <summary>
    ''' Loads the grid layout text from the row's alvaria_grid_Layout column into the grid's focused
    ''' view. The writer is flushed and the stream rewound before the restore, or the view would
    ''' read nothing. A failed restore is passed to SubmitException.
    ''' </summary>
    Public Sub LoadDevGridLayout(grc As GridControl, dr_CmoLayoutDevGrid As DataRow)
        Dim stream As Stream = New MemoryStream
        Dim writer = New StreamWriter(stream)
        Dim layout = dr_CmoLayoutDevGrid("alvaria_grid_Layout")
        writer.Write(layout)
        writer.Flush()
        stream.Position = 0
        Try
            grc.FocusedView.RestoreLayoutFromStream(stream)
        Catch ex As System.Exception
            Dim stackTrace As New StackTrace(ex, True)
            SubmitException("modGridView", ex, "Layout could not be loaded.  Please contact support.", "")
        End Try

    End Sub

    ''' <summary>
    ''' Fills the lookup's popup view with columns from its data source, then hides them all, so
    ''' only columns made visible afterwards show. Null text and prompt are blank and null input is
    ''' turned off.
    ''' </summary>
    Public Sub DefaultRepGridItemLookup(ByRef gluLookup As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit, Optional ShowAutoFilterRow As Boolean = False)
        With gluLookup
            .PopulateViewColumns()
            .View.OptionsView.ShowAutoFilterRow = False
            .NullText = ""
            .NullValuePrompt = ""
            .AllowNullInput = 0
        End With
        For Each col As GridColumn In gluLookup.View.Columns
            col.Visible = False
        Next
    End Sub

    ''' <summary>
    ''' Same pattern for a plain lookup: create the columns from the data source, blank the null
    ''' text, then hide every column.
    ''' </summary>
    Public Sub DefaultRepositoryItemLookup(ByRef riLookup As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit)
        riLookup.PopulateColumns()
        riLookup.NullText = ""
        For Each col As DevExpress.XtraEditors.Controls.LookUpColumnInfo In riLookup.Columns
            col.Visible = False
        Next
    End Sub

    ' 1. Returns a list of all selected DATA ROWS (not just the currently focused row!)
    Public Function GetSelectedGridRows(ByRef dgv As GridView) As List(Of DataRow)
        Dim selectedRows As New List(Of DataRow)
        Dim rowHandles As Integer() = dgv.GetSelectedRows()
        For Each rowHandle In rowHandles
            ' Ignore group rows
            If rowHandle < 0 OrElse dgv.IsGroupRow(rowHandle) Then Continue For
            Dim dr As DataRow = dgv.GetDataRow(rowHandle)
            If dr IsNot Nothing Then
                selectedRows.Add(dr)
            End If
        Next
        Return selectedRows
    End Function

    ' 2. Recursively collects all child detail (data) rows of a group row handle
    Public Sub GetGridGroupChildRows(View As GridView, groupRowHandle As Integer, childRows As ArrayList)
        ' Visits nested groups depth-first, so leaf rows arrive in the view's display order. The
        ' Contains check keeps a row from being added twice when the same list is reused across
        ' several groups, at the cost of a linear search per row.
        If Not View.IsGroupRow(groupRowHandle) Then Exit Sub

        Dim childCount As Integer = View.GetChildRowCount(groupRowHandle)
        Dim i As Integer
        For i = 0 To childCount - 1
            Dim childRowHandle As Integer = View.GetChildRowHandle(groupRowHandle, i)
            If View.IsGroupRow(childRowHandle) Then
                ' Recursively get nested group rows
                GetGridGroupChildRows(View, childRowHandle, childRows)
            Else
                ' Add detail (leaf) rows
                Dim childDataRow As Object = View.GetDataRow(childRowHandle)
                If Not childRows.Contains(childDataRow) Then
                    childRows.Add(childDataRow)
                End If
            End If
        Next
    End Sub

End Module
