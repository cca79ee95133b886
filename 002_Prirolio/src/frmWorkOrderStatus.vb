' Shows the work order status table in a grid and saves each edited row back through its table
' adapter. Load runs both setup calls before binding the grid, then wires the row events that
' trigger saving.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports CaltaBex.modPrirolio

Public Class frmWorkOrderStatus

    Private Sub frmWorkOrderStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call SetupWorkOrderStatus()
        Call SetupCmoPayStatus()
        grcWorkOrderStatus.DataSource = dtWorkOrderStatus

        dgvWorkOrderStatus.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.False
        ' Both row events share one handler; VB lets it omit the event arguments.
        AddHandler dgvWorkOrderStatus.RowUpdated, AddressOf UpdateWorkOrderStatus
        AddHandler dgvWorkOrderStatus.RowDeleted, AddressOf UpdateWorkOrderStatus
        AddHandler dgvWorkOrderStatus.KeyDown, AddressOf devGridDeleteKey

        colCmoPaySt.ColumnEdit = rilCmoPayStatus

        Call SetupAlvariaGridColumns(dgvWorkOrderStatus)
    End Sub

    Private Sub UpdateWorkOrderStatus()

        ' The row comes from grid focus, not from the event.
        Dim CurrentRow = dgvWorkOrderStatus.GetFocusedDataRow
        AlvariaMoByValuesDataRow(CurrentRow)
        ' Runs after the row's values are adjusted, so the save includes them.
        UpdateDatatable(dtWorkOrderStatus, taWorkOrderStatus, "")

    End Sub

End Class
