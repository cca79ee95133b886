''' <summary>
''' Shows UM records from dtUm in an editable grid with lookup editors on the employee and type
''' columns. Each saved or deleted row calls DropDowns.UpdateUm so the shared dropdown data is
''' rebuilt, and the delete button removes the selected rows.
''' </summary>
Public Class xucUmLibrary
    Private Sub xucUmLibrary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        grcUm.DataSource = dtUm

        ' Add event handlers for grid updates to refresh the UM dropdown data
        With dgvUm
            AddHandler .RowUpdated, Sub() DropDowns.UpdateUm()
            AddHandler .RowDeleted, Sub() DropDowns.UpdateUm()
        End With

        ' Both audit columns display through rilEmployees, and the type column through rilUmType.
        colAlvariaCrBy.ColumnEdit = rilEmployees
        colAlvariaMoBy.ColumnEdit = rilEmployees
        colUmTypeId.ColumnEdit = rilUmType
    End Sub

    Private Sub dgvUm_ShowingEditor(sender As Object, e As ComponentModel.CancelEventArgs) Handles dgvUm.ShowingEditor
        ' Don't allow editing of ID or audit fields (AlvariaCrBy, AlvariaMoBy)
        'https://supportcenter.devexpress.com/ticket/details/t592966/winforms-allowrowupdated-gridcolumn-for-create-on-creating-new-rows
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' The new-item row is exempt, so ID and audit values can still be entered while creating a
        ' record; on existing rows those three columns never open an editor.
        If Not view.IsNewItemRow(view.FocusedRowHandle) Then
            Select Case view.FocusedColumn.Name
                Case colUmId.Name
                    e.Cancel = True
                Case colAlvariaCrBy.Name
                    e.Cancel = True
                Case colAlvariaMoBy.Name
                    e.Cancel = True
            End Select
        End If
    End Sub

    Private Sub dgvUm_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles dgvUm.InitNewRow
        Dim dr As DataRow = dgvUm.GetDataRow(e.RowHandle)

    End Sub

    Private Sub dgvUm_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvUm.RowUpdated
        Dim dr As DataRow = dgvUm.GetDataRow(e.RowHandle)
    End Sub

    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick
        ' Deleting raises RowDeleted, which triggers the dropdown refresh attached at load.
        dgvUm.DeleteSelectedRows()
    End Sub
End Class
