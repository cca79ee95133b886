' A user control that shows the task table as tiles grouped by a chosen column, and passes the
' table and adapter to UpdateDatatable after each tile edit or drag. dtTasks and taTasks are
' public and must be set before Load binds dtTasks to the grid. A drop runs BeforeItemDrop, which
' rewrites and moves the row and calls UpdateDatatable twice, then ItemDrop, which calls it again.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Tile
Imports MySqlConnector
Imports CaltaBex
Public Class xucTaskBoard
    Public dtTasks As DataTable
    Public taTasks As MySqlDataAdapter

    Private Sub btnGroupByCategory_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGroupByCategory.ItemClick
        ' The current group column also decides which field a drag between groups rewrites.
        tvwTaskBoard.ColumnSet.GroupColumn = tvcCategory
    End Sub

    Private Sub btnGroupByType_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGroupByType.ItemClick
        tvwTaskBoard.ColumnSet.GroupColumn = tvcType
    End Sub

    Private Sub tvwTaskBoard_EditFormHidden(sender As Object, e As EditFormHiddenEventArgs) Handles tvwTaskBoard.EditFormHidden
        ' Only an accepted edit is saved, and the table is then reloaded with FillDatatable.
        If e.Result = EditFormResult.Update Then
            UpdateDatatable(dtTasks, taTasks, "")
            FillDatatable(dtTasks, taTasks, True)
        End If
    End Sub

    Private Sub xucTaskBoard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.grcTaskBoard.DataSource = dtTasks
    End Sub

    Private Sub tvwTaskBoard_ItemDrop(sender As Object, e As ItemDropEventArgs) Handles tvwTaskBoard.ItemDrop
        UpdateDatatable(dtTasks, taTasks, "")
    End Sub

    Private Sub TileView_BeforeItemDrop(ByVal sender As Object, ByVal e As BeforeItemDropEventArgs) Handles tvwTaskBoard.BeforeItemDrop
        Dim view As TileView = TryCast(sender, TileView)
        ' The new group value is written first so the copied values below already carry it.
        view.SetRowCellValue(e.RowHandle, view.ColumnSet.GroupColumn, e.NewGroupColumnValue)
        Dim bs As BindingSource = TryCast(view.DataSource, BindingSource)
        ' Falls back to dtTasks.DefaultView when the grid is not bound through a BindingSource.
        Dim dv As DataView = If(bs IsNot Nothing, CType(bs.List, DataView), dtTasks.DefaultView)

        Dim oldRow As DataRow = view.GetDataRow(e.RowHandle)

        ' The values are copied before Delete, because a deleted row's values can no longer be
        ' read.
        Dim originalRowItemArray() As Object = oldRow.ItemArray.ToArray()

        Dim newRow As DataRow = dv.Table.NewRow()
        newRow.ItemArray = originalRowItemArray

        ' The row is moved by deleting it and inserting a copy at NewListSourceRowIndex.
        oldRow.Delete()
        UpdateDataSource()

        dv.Table.Rows.InsertAt(newRow, e.NewListSourceRowIndex)
        UpdateDataSource()

        ' Marks the drop as handled, since the row has already been moved here.
        e.Handled = True
    End Sub
    Private Sub UpdateDataSource()
        UpdateDatatable(dtTasks, taTasks, "")
    End Sub
End Class
