' Binds the project-type grid to DT_PrjType and writes changes back through TA_PrjType. Updated
' and deleted rows each go through ALVARIAValues before UpdateDatatable runs, and a new row gets
' its id from GetMaxValue during validation.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports CaltaBex

Public Class frmPrjType
    Private Sub frmPrjType_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        grcPrjTypes.DataSource = DT_PrjType
        DefALVARIAValues(DT_PrjType)
        With dgvPrjTypes
            AddHandler .KeyDown, AddressOf modGridView.devGridDeleteKey
            AddHandler .RowUpdated, Sub() UpdateData()
            ' RowDeleting fires while the row still exists, so its DataRow can be read here; by
            ' RowDeleted it is gone.
            AddHandler .RowDeleting, Sub(s As Object, args As DevExpress.Data.RowDeletingEventArgs) ALVARIAValues(dgvPrjTypes.GetDataRow(args.RowHandle), False)
            AddHandler .RowDeleted, Sub() UpdateDatatable(DT_PrjType, TA_PrjType, "")
        End With
    End Sub
    Private Sub UpdateData()
        Dim dr As DataRow = dgvPrjTypes.GetFocusedDataRow
        ALVARIAValues(dr, False) ' Call before updating!
        UpdateDatatable(DT_PrjType, TA_PrjType, "")
    End Sub
    Private Sub btnDelete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDelete.ItemClick
        dgvPrjTypes.DeleteSelectedRows()
    End Sub
    Private Sub dgvPrjTypes_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles dgvPrjTypes.ValidateRow
        Dim view As GridView = sender
        Dim TableName As String = view.GridControl.DataSource.tablename
        Dim idFIeld As String = colPrjTyId.FieldName
        If view.IsNewItemRow(e.RowHandle) Then
            ' Only the new-item row gets an id, from GetMaxValue with this table, the id column
            ' and 10000.
            e.Row(idFIeld) = GetMaxValue(TableName, idFIeld, 10000)
        End If
    End Sub
End Class
