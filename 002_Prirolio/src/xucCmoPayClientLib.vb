' Shows the cmopaycl table in an editable grid bound to the shared DropDowns table, with lookup
' editors on the trade and Um columns. Each committed row edit or deletion is written straight
' back through the shared table adapter. New rows get their CmoPayClId in the grid's RowUpdated
' handler before the save.
Imports DevExpress.XtraEditors

Public Class xucCmoPayClientLib
    Dim lastRow As Integer
    Private Sub xucCmoPayClientLib_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetupDropDownTrades()
        Me.grcCmoPayCl.DataSource = DropDowns.dt_cmopaycl
        DevGridDefaults(dgvCmoPayCl, False, True, True, True, False)
        colCmoPayClTdeId.ColumnEdit = (rilTrades)
        colCmoPayClUm.ColumnEdit = (DropDowns.rilUm)

        With dgvCmoPayCl
            ' Both events save the whole table, so every committed change goes to the database at
            ' once, and a failure only shows a message.
            AddHandler .RowUpdated, AddressOf UpdateCmoPayClientLib
            AddHandler .RowDeleted, AddressOf UpdateCmoPayClientLib
            AddHandler .KeyDown, AddressOf devGridDeleteKey

        End With

    End Sub

    Private Sub dgvCmoPayCl_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvCmoPayCl.RowUpdated
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView
        view = sender

        If view.IsNewItemRow(e.RowHandle) Then
            Dim newId As Integer
            ' The id is set before UpdateCmoPayClientLib runs because the Handles subscription
            ' exists before Load adds the save handler.
            newId = MySqlConnections.GetMaxValue("cmopaycl", "CmoPayClId", 10000)
            e.Row("CmoPayClId") = newId
        End If

    End Sub

    Private Sub UpdateCmoPayClientLib()
        Try
            DropDowns.ta_cmopaycl.Update(DropDowns.dt_cmopaycl)
        Catch ex As Exception
            XtraMessageBox.Show(Me, "Could Not update Row: " + ex.Message, "Update Row", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub dgvCmoPayCl_BeforeLeaveRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles dgvCmoPayCl.BeforeLeaveRow
        lastRow = e.RowHandle
    End Sub

    Private Sub btnDeletRows_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDeleteRows.ItemClick
        If XtraMessageBox.Show(Me, "Are you sure you want to Delete all the selected rows?", "Delete Selected Rows", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' Each removed row raises RowDeleted, which triggers a save.
            dgvCmoPayCl.DeleteSelectedRows()
        End If
    End Sub

End Class
