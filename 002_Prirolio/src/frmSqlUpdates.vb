' Maintains a grid of SQL statements stored in the sqlupdates table and applies them to the
' current company and instance, logging each outcome in sqlupdateresults. On load both tables are
' read into DataTables and bound to their grids, and edits or deletions in the statements grid are
' written straight back through the same adapter. Running updates walks every statement and looks
' up its result row by statement id, company and instance. It executes only the statements that
' have no result row yet. Each executed statement leaves a status of 3 on success, or 2 with the
' exception text on failure.
Imports DevExpress.Data
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex
Imports CaltaBex.modPrirolio


Public Class frmSqlUpdates
    Dim dsSqlUpdates As New DataSet
    Dim dtSqlUpdates As New DataTable
    Dim taSqlUpdates As New MySqlDataAdapter
    ''' <summary>
    ''' The adapter filled here is kept in a field so UpdateSql can write grid changes back with it.
    ''' The handlers are attached after binding, so each committed or deleted row is saved at once.
    ''' </summary>
    Private Sub frmSqlUpdates_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadDataTableSystem(dtSqlUpdates, taSqlUpdates, "SELECT * FROM sqlupdates", True)
        SetupAutoIncrement(taSqlUpdates, "AlvariaSqlId")
        grcSqlUpdates.DataSource = dtSqlUpdates
        LoadDataTableSystem(dtSqlUpdateResultEntry, taSqlUpdateResultEntry, "SELECT * FROM sqlupdateresults", True)
        grcSqlUpdateResults.DataSource = dtSqlUpdateResultEntry
        With dgvSqlUpdates
            AddHandler .RowUpdated, Sub() UpdateSql()
            AddHandler .RowDeleted, Sub() UpdateSql()
            AddHandler .KeyDown, AddressOf devGridDeleteKey
        End With

        colAlvariaCompany.ColumnEdit = DropDowns.rilAddCompany
    End Sub

    Private Sub UpdateSql()
        UpdateSystemDatatable(dtSqlUpdates, taSqlUpdates, "")


    End Sub

    Private Sub dgvSqlUpdates_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles dgvSqlUpdates.InitNewRow


    End Sub

    ''' <summary>
    ''' Statements that already hold a result row for this company and instance are skipped, so
    ''' clicking again runs only the new ones. The new result row is saved with status 1 before its
    ''' statement executes, so the attempt stays recorded even if the run never reaches the status
    ''' update.
    ''' </summary>
    Private Sub btnRunSqlUpdate_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRunSqlUpdate.ItemClick


        Using cn As New MySqlConnection(modPrirolio.csPrirolioSystem)
            cn.Open()
            Dim dtFocusedSql As New DataTable
            Dim taFocusedSql As New MySqlDataAdapter
            Dim focusedId As Integer = dgvSqlUpdates.GetFocusedRowCellValue(colAlvariaSqlId)
            Dim sql As String = "SELECT * FROM sqlupdates WHERE AlvariaSqlId=" & focusedId
            Dim cmd As New MySqlCommand(sql, cn)
            LoadDataTableCmdPar(dtFocusedSql, taFocusedSql, cmd, True)
            For Each dr In dtSqlUpdates.Rows
                Dim newRow As Boolean = False
                Dim needstoRunUpdate As Boolean = True
                ' Find takes the primary key of dtSqlUpdateResultEntry, so that key must be
                ' AlvariaSqlId, company and instance in this order, or the lookup fails.
                Dim drFind As DataRow = dtSqlUpdateResultEntry.Rows.Find({dr("AlvariaSqlId"), curCompany, curInstance})
                If IsNothing(drFind) Then
                    newRow = True
                    drFind = dtSqlUpdateResultEntry.NewRow
                    drFind("AlvariaSqlId") = dr("AlvariaSqlId")
                    drFind("AlvariaSqlVersion") = dr("AlvariaSqlVersion")
                    drFind("AlvariaSqlDesc") = dr("AlvariaSqlDesc")
                    drFind("AlvariaSqlStatement") = dr("AlvariaSqlStatement")
                    drFind("AlvariaSqlNotes") = dr("AlvariaSqlNotes")
                    drFind("AlvariaUser") = curUser
                    drFind("AlvariaCompany") = curCompany
                    drFind("AlvariaInstance") = curInstance
                    drFind("AlvariaSqlStatus") = 1
                    drFind("AlvariaSqlDateUpdated") = Now
                    drFind("AlvariaUser") = curUser
                    dtSqlUpdateResultEntry.Rows.Add(drFind)
                End If
                modPrirolio.UpdateSystemDatatable(dtSqlUpdateResultEntry, taSqlUpdateResultEntry, "")
                If newRow Then
                    Try
                        Dim sqlCmd As String = dr("AlvariaSqlStatement")
                        Dim cmdRun As New MySqlCommand(sqlCmd, cn)
                        cmdRun.ExecuteNonQuery()
                        drFind("AlvariaSqlStatus") = 3
                        modPrirolio.UpdateSystemDatatable(dtSqlUpdateResultEntry, taSqlUpdateResultEntry, "")
                    Catch ex As Exception
                        ' The notes copied from the statement are overwritten with the full
                        ' exception text, which puts the failure details in the results grid.
                        drFind("AlvariaSqlStatus") = 2
                        drFind("AlvariaSqlNotes") = ex.ToString
                        modPrirolio.UpdateSystemDatatable(dtSqlUpdateResultEntry, taSqlUpdateResultEntry, "")

                    End Try
                End If

            Next
        End Using
    End Sub

    Private Sub dgvSqlUpdateResults_RowDeleted(sender As Object, e As RowDeletedEventArgs) Handles dgvSqlUpdateResults.RowDeleted
        UpdateSqlUpdateResults()
    End Sub

    Private Sub UpdateSqlUpdateResults()
    End Sub

    ''' <summary>
    ''' Tab on the last visible column of the new-item row commits that row instead of letting the
    ''' grid move focus. PostEditor first pushes the open editor's value so the last cell is not
    ''' lost. UpdateCurrentRow then raises RowUpdated, which saves the row through UpdateSql.
    ''' </summary>
    Private Sub grcSqlUpdates_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles grcSqlUpdates.ProcessGridKey
        If e.KeyCode = Keys.Tab AndAlso e.Modifiers = Keys.None Then
            Dim grid As GridControl = CType(sender, GridControl)
            Dim view As GridView = CType(grid.FocusedView, GridView)
            If view.FocusedRowHandle = GridControl.NewItemRowHandle Then
                If view.FocusedColumn.VisibleIndex = view.VisibleColumns.Count - 1 Then
                    view.PostEditor()
                    view.UpdateCurrentRow()
                    e.Handled = True
                End If
            End If
        End If
    End Sub
End Class
