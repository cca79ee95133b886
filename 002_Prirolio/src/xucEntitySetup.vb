' Shows entity rows and entity item rows in two DevExpress grids, and saves both tables through
' their table adapters whenever a row in either grid is updated. On load it calls
' LoadPrirolioEntityItems, binds the entity grid to dtEntity and attaches the update and
' delete-key handlers. New rows in each grid are prepared through dgvNewRow with that grid's id
' column.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid
Imports CaltaBex
Public Class xucEntitySetup
    Public entityId As String = "'%'"
    Private Sub xucEntitySetup_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call LoadPrirolioEntityItems()
        grcEntity.DataSource = dtEntity
        With dgvEntity
            ' Both grids call the same method, so an edit in either grid saves pending changes in
            ' both tables.
            AddHandler .RowUpdated, Sub()
                                        UpdateEntities()
                                    End Sub
            AddHandler .KeyDown, AddressOf modGridView.devGridDeleteKey
        End With

        With dgvAlvariaEntityItems
            AddHandler .RowUpdated, Sub()
                                        UpdateEntities()
                                    End Sub
            AddHandler .KeyDown, AddressOf modGridView.devGridDeleteKey
        End With
    End Sub
    Private Sub UpdateEntities()
        UpdateDatatable(dtEntity, taEntity, "")
        UpdateDatatable(dtEntityItems, taEntityItems, "")
    End Sub

    Private Sub dgvEntity_ShowingEditor(sender As Object, e As CancelEventArgs) Handles dgvEntity.ShowingEditor
        Dim view As GridView = DirectCast(sender, GridView)
        ' The new-item row is skipped, so an id can still be entered there; only existing rows
        ' lock their id.
        If view.IsNewItemRow(view.FocusedRowHandle) Then Return
        Dim focusCol = view.FocusedColumn.Name
        Select Case focusCol
            Case colEntityId.Name 'prevent edit of id
                e.Cancel = True
            Case Else
        End Select
    End Sub
    Private Sub dgvEntity_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles dgvEntity.InitNewRow
        Dim view As GridView = DirectCast(sender, GridView)
        dgvNewRow(view, colEntityId, view.GetDataRow(e.RowHandle))
    End Sub

    Private Sub dgvAlvariaEntitySysItems_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles dgvAlvariaEntityItems.InitNewRow
        Dim view As GridView = DirectCast(sender, GridView)
        dgvNewRow(view, colEntityId_Sys, view.GetDataRow(e.RowHandle))
    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
        ' Only the items table is reloaded; dtEntity is left as it is.
        FillDatatable(dtEntityItems, taEntityItems, True)
    End Sub
End Class
