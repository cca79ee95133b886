' Shows the scope definitions held in dtDefScopes in a grid, and saves each committed row edit or
' deletion back through taDefScopes straight away. When formType is "Dialog", the grid is bound to
' a copy that has an extra "Selected" column driving checkbox row selection, and each save first
' merges that copy into dtDefScopes. A new row gets the next scope number for the type chosen in
' it, and validation rejects rows that have no scope number. formType must be set before the form
' loads, because the load handler reads it once to choose the binding.
Imports System.Data.OleDb
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports CaltaBex
Imports CaltaBex.modGeneral
Imports CaltaBex.modPrirolio

Public Class frmScopes

    ''' <summary>
    ''' Only the value "Dialog" changes behaviour, both at load and on every save; any other value
    ''' binds the grid directly to dtDefScopes.
    ''' </summary>
    Public formType As String = ""
    Private dcSelected As DataColumn
    ''' <summary>
    ''' Filled only in dialog mode, where it holds the scope rows plus their Selected flags; in any
    ''' other mode it stays Nothing.
    ''' </summary>
    Public dtDefScopesImport As DataTable

    Private Sub frmScopes_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Called before the copy is taken below, so the copy starts from whatever this loads.
        LoadDefScopes()
        Select Case formType
            Case "Dialog"
                dtDefScopesImport = dtDefScopes.Copy
                pgrDialog.Visible = True
                'Add a Select column to the datatable and use it as the grid's checkbox selection field
                dcSelected = New DataColumn("Selected", Type.GetType("System.Int32"))
                With dcSelected
                    .DefaultValue = False
                    .AllowDBNull = False
                End With
                dtDefScopesImport.Columns.Add(dcSelected)
                With dgvScopes.OptionsSelection
                    .MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
                    .CheckBoxSelectorField = "Selected"
                    .ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.True
                    .ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.True
                End With
                grcScopes.DataSource = dtDefScopesImport


            Case Else
                grcScopes.DataSource = dtDefScopes

        End Select


        ' Both handlers call UpdateScopes, so every row the grid commits or deletes is written to
        ' the data source at once rather than on OK.
        AddHandler dgvScopes.KeyDown, AddressOf modGridView.devGridDeleteKey
        AddHandler dgvScopes.RowUpdated, Sub() UpdateScopes()
        AddHandler dgvScopes.RowDeleted, Sub() UpdateScopes()
        ' Clears any existing sort so that only the two sorts set below apply.
        dgvScopes.ClearSorting()

        ' Copies the settings of rilScopeGroup into the local repository item used by this grid.
        rilScopeGroupLocal.Assign(rilScopeGroup)

        ' Type is sorted by its shown text, not its stored value, with scope number as the second
        ' key, so rows read alphabetically by type and then by number.
        With colPrjProScopeStdType
            .SortMode = ColumnSortMode.DisplayText
            .SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            .SortIndex = 0
        End With
        With colPrjProScopeStdNu
            .SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            .SortIndex = 1
        End With

    End Sub

    Private Sub btnSelectGroup_ItemClick(sender As Object, e As ItemClickEventArgs)
        Dim focusedView As GridView = grcScopes.FocusedView
        SelectGroup(focusedView, 1)
    End Sub

    Private Sub btnUnSelectGroup_ItemClick(sender As Object, e As ItemClickEventArgs)
        Dim focusedView As GridView = grcScopes.FocusedView
        SelectGroup(focusedView, 0)
    End Sub

    ''' <summary>
    ''' Cancelling validation keeps focus on the row until it has a scope number, which
    ''' CellValueChanged normally fills in when a type is picked.
    ''' </summary>
    Private Sub dgvScopes_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles dgvScopes.ValidateRow
        Dim dgv As ColumnView = sender
        If IsDBNull(dgv.GetRowCellValue(e.RowHandle, colPrjProScopeStdNu)) Then
            e.Valid = False
            dgv.SetColumnError(colPrjProScopeStdNu, "No Scope Group was selected, please select a Scope Group and try again.")
        End If
    End Sub

    ''' <summary>
    ''' Writes selected (1 or 0) into the Selected column of every selected row, a column that
    ''' exists only in dialog mode. Refuses to act when the filter row is focused or no data row is
    ''' focused.
    ''' </summary>
    Private Sub SelectGroup(ByVal dgv As GridView, selected As Integer)

        If dgv.IsFilterRow(dgv.FocusedRowHandle) = True Then
            XtraMessageBox.Show("This is a Filter Row, please select a grid row and try again.", "Assign Phases")
            Exit Sub
        End If

        If IsNothing(dgv.GetFocusedDataRow) = True Then
            XtraMessageBox.Show("No row is selected, please select a grid row and try again.", "Assign Phases")
            Exit Sub
        End If

        Dim arrRowsArray As Integer() = dgv.GetSelectedRows()
        For i = 0 To dgv.GetSelectedRows.Count - 1
            Dim drFocusedRow As DataRow = dgv.GetDataRow(arrRowsArray(i))
            drFocusedRow.Item("Selected") = selected
        Next


    End Sub

    ''' <summary>
    ''' If the save throws, the local table is cleared and refilled from the source, so all unsaved
    ''' edits are lost.
    ''' </summary>
    Private Sub UpdateScopes()
        Try
            If formType = "Dialog" Then
                ' In dialog mode the grid edits the copy, so its changes are carried into dtDefScopes first.
                dtDefScopes.Merge(dtDefScopesImport, False, MissingSchemaAction.Ignore)
                ' Marks the copy's rows as unchanged once their changes have been handed to
                ' dtDefScopes.
                dtDefScopesImport.AcceptChanges()
            End If
            UpdateDatatable(dtDefScopes, taDefScopes, "")
        Catch ex As Exception
            XtraMessageBox.Show("Could not Update Scope, refreshing data.", "Scope Update")
            dtDefScopes.Clear()
            FillDatatable(dtDefScopes, taDefScopes, False)
        End Try

    End Sub

#Region "Grid Control"
    ''' <summary>
    ''' Hands the new row and the id column to modDevGrid.dgvNewRow to set up its initial values.
    ''' </summary>
    Private Sub dgvScopes_InitNewRow(ByVal sender As Object, ByVal e As InitNewRowEventArgs) Handles dgvScopes.InitNewRow
        Dim view As GridView = CType(sender, GridView)
        Dim dr As DataRow = view.GetDataRow(e.RowHandle)
        modDevGrid.dgvNewRow(view, colPrjProScopeStdId, dr)
    End Sub

    Private Sub dgvScopes_InvalidValueException(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.InvalidValueExceptionEventArgs) Handles dgvScopes.InvalidValueException
        Dim dgv As ColumnView = CType(sender, ColumnView)
        If dgv Is Nothing Then Exit Sub
        ' Shows the error text in a message window, and HideEditor then closes the cell editor
        ' without keeping the rejected value.
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.DisplayError
        e.WindowCaption = "Input Error"
        e.ErrorText = "Please enter a value and try again."
        dgv.HideEditor()
        Return
    End Sub

    Private Sub dgvScopes_CellValueChanging(sender As Object, e As CellValueChangedEventArgs) Handles dgvScopes.CellValueChanging
        Dim dgv As GridView = CType(sender, GridView)
        If dgv.IsNewItemRow(dgv.FocusedRowHandle) = True Then
        ElseIf dgv.IsFilterRow(dgv.FocusedRowHandle) Then
            Exit Sub
        ElseIf IsNothing(dgv.GetFocusedDataRow) = True Then
            XtraMessageBox.Show("No row is selected, please select a grid row and try again.", "New Scope")
            Exit Sub
        End If

        Dim dr As DataRow = dgvScopes.GetDataRow(e.RowHandle)
    End Sub
#End Region

    Private Sub btnOK_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOK.ItemClick
        ' Commits any cell edit still open, so a value that is still being typed reaches the bound
        ' table before the form closes.
        dgvScopes.PostEditor()
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCancel.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Scope groups are reloaded before scopes, and unsaved edits in both tables are discarded.
    ''' </summary>
    Private Sub btnRefreshScopeGroups_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRefreshScopeGroups.ItemClick
        dtDefScopes.Clear()
        dtScopeGroup.Clear()
        FillDatatable(dtScopeGroup, taScopeGroup, False)
        FillDatatable(dtDefScopes, taDefScopes, False)
    End Sub

    Private Sub grcScopes_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles grcScopes.ProcessGridKey

    End Sub

    Private Sub dgvScopes_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvScopes.CellValueChanged
        Dim dgv As GridView = CType(sender, GridView)

        ' Only a type change on the new-item row picks a number. NextScopeNumber works it out from
        ' the existing rows in dtDefScopes for that type, and the result goes into the number
        ' column, which satisfies ValidateRow.
        If dgv.IsNewItemRow(e.RowHandle) Then
            If e.Column.Name = colPrjProScopeStdType.Name Then
                Dim nextScopeNumber As Integer = CInt(modProposals.NextScopeNumber(dtDefScopes, colPrjProScopeStdNu.FieldName, CInt(e.Value), "PrjProScopeStdType"))
                dgv.SetRowCellValue(e.RowHandle, colPrjProScopeStdNu, nextScopeNumber)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Each deletion raises RowDeleted, which saves it through UpdateScopes.
    ''' </summary>
    Private Sub btnDelete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDelete.ItemClick
        dgvScopes.DeleteSelectedRows()
    End Sub

End Class
