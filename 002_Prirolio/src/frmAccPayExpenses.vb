Imports CaltaBex

Public Class frmAccPayExpenses
    Private dsExpenseItem As New DataSet
    Private dtExpenseItem As New DataTable
    Private taExpenseItem As New MySqlConnector.MySqlDataAdapter
    Public parExpenseStatus As MySqlConnector.MySqlParameter
    Private rilPrjLookup As New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Private rilExpenseStatus As New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Private dtExpenseStatus As New DataTable
    Private taExpenseStatus As New MySqlConnector.MySqlDataAdapter

    Private Sub frmAccPayExpenses_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Load the expense items
        LoadExpenseItems()
        SetupEntity(29, dtExpenseStatus, taExpenseStatus, rilExpenseStatus, "")

        With dgvExpenseItem
            ' Every committed row edit or delete saves the whole table at once.
            AddHandler .RowUpdated, Sub() UpdateExpenseItems()
            AddHandler .RowDeleted, Sub() UpdateExpenseItems()
            AddHandler .KeyDown, AddressOf devGridDeleteKey
        End With

        colVendorId.ColumnEdit = RilAddCompany
        colAlvariaMoBy.ColumnEdit = RilAddFnLnCo
        colAlvariaCrBy.ColumnEdit = RilAddFnLnCo
        colExpenseItemStatus.ColumnEdit = rilExpenseStatus

        'Call PrjDropDown Sub from DropDowns Module
        SetupPrjDropDown()
        'Call Drop Down Cost Account Sub from DropDowns Module
        SetupDropDownCostAccounts()
        'Call Project Cost Account Sub from DropDowns Module
        SetupPrjCostAccounts()
        'Set the Project ril
        rilPrjLookup = rilPrj
        colPrjMaId.ColumnEdit = rilPrj
        colCmoCosAccId.ColumnEdit = rilCostAccounts
    End Sub

    Sub LoadExpenseItems()

        Dim strSQL As String

        'Populate expense item view
        strSQL = "SELECT * FROM expenseitem " &
                    "WHERE ExpenseItemStatus LIKE @Status"

        Using Sqlcnxx As New MySqlConnector.MySqlConnection(csPrirolio)
            Sqlcnxx.Open()
            Dim cmd As New MySqlConnector.MySqlCommand(strSQL, Sqlcnxx)

            parExpenseStatus = New MySqlConnector.MySqlParameter("@Status",
                                                           MySqlConnector.MySqlDbType.VarChar)
            ' The '%' lets the LIKE match every status, so all expense items load.
            parExpenseStatus.Value = "%"
            cmd.Parameters.Add(parExpenseStatus)

            ' The default-value lines below need LoadDataTableCmd to have created these columns
            ' already. The defaults apply only to rows added in the grid, never to rows brought in
            ' by Fill.
            LoadDataTableCmd(taExpenseItem, cmd, dtExpenseItem, False)


            'Add default value to Status
            dtExpenseItem.Columns(colExpenseItemStatus.FieldName).DefaultValue = 1
            'Add default value to Unit Price
            dtExpenseItem.Columns(colExpenseItemUnitPrice.FieldName).DefaultValue = 0
            'Add default value to Qty
            dtExpenseItem.Columns(colExpenseItemQuantity.FieldName).DefaultValue = 1
            'Add default value to total
            dtExpenseItem.Columns(colExpenseItemTotal.FieldName).DefaultValue = 0
            'Add default value to Um
            dtExpenseItem.Columns(colExpenseItemUm.FieldName).DefaultValue = "EA"
            'Add default value to expense date
            dtExpenseItem.Columns(colExpenseItemDate.FieldName).DefaultValue = Today

            'Bind data table to grid
            grcExpenseItem.DataSource = dtExpenseItem

            taExpenseItem.Fill(dtExpenseItem)

        End Using
    End Sub

    Private Sub dgvExpenseItem_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles dgvExpenseItem.ValidateRow
        dgvValidateRow(sender, colExpenseItemId, e.RowHandle)
    End Sub

    Private Sub UpdateExpenseItems()

        UpdateDatatable(dtExpenseItem, taExpenseItem, "")

    End Sub

    Private Sub dgvExpenseItem_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvExpenseItem.CellValueChanged
        Dim GV As DevExpress.XtraGrid.Views.Grid.GridView = sender
        Dim dblQty As Decimal = 0
        Dim dblUnitPrice As Decimal = 0
        Dim dblTotal As Decimal = 0
        Dim drDetail As DataRow = CType(GV.GetDataRow(e.RowHandle), DataRow)
        GV.BeginDataUpdate()
        'Check which cell value changed
        Select Case e.Column.FieldName
            Case colExpenseItemQuantity.FieldName

                dblQty = e.Value
                ' The other factor comes from the row. A DBNull there fails the Decimal
                ' conversion, which is why new rows get default quantity and price values.
                dblUnitPrice = GV.GetRowCellValue(e.RowHandle, colExpenseItemUnitPrice)
                'Calculate the document line total
                dblTotal = dblQty * dblUnitPrice
                'Update the document line total cell for that line item rows
                drDetail(colExpenseItemTotal.FieldName) = dblTotal.ToString("n4")
            Case colExpenseItemUnitPrice.FieldName

                dblUnitPrice = e.Value
                dblQty = GV.GetRowCellValue(e.RowHandle, colExpenseItemQuantity)
                'Calculate the document line total
                dblTotal = dblQty * dblUnitPrice
                'Update the document line total cell for that line item rows
                drDetail(colExpenseItemTotal.FieldName) = dblTotal.ToString("n4")
            Case colExpenseItemTotal.FieldName
                dblTotal = e.Value
                dblQty = GV.GetRowCellValue(e.RowHandle, colExpenseItemQuantity)
                ' Decimal division, skipped when the quantity is 0 so the unit price stays as it is. For
                ' example, a total of 10 over a quantity of 4 gives a unit price of 2.5000.
                If dblQty <> 0 Then
                    dblUnitPrice = dblTotal / dblQty
                    drDetail(colExpenseItemUnitPrice.FieldName) = dblUnitPrice.ToString("n4")
                End If
        End Select
        GV.EndDataUpdate()
    End Sub

    Private Sub btnApproveExpense_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnApproveExpense.ItemClick
        ' Approve sets status 3 on the selected rows and saves straight away. New rows start at
        ' status 1 and Submit sets 2.
        UpdateSelectedRows(dgvExpenseItem, colExpenseItemStatus.FieldName, 3, False, True)
        UpdateExpenseItems()
    End Sub

    Private Sub btnSubmit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSubmit.ItemClick
        ' Submit sets status 2 on the selected rows and saves straight away.
        UpdateSelectedRows(dgvExpenseItem, colExpenseItemStatus.FieldName, 2, False, True)
        UpdateExpenseItems()
    End Sub

    Private Sub dgvExpenseItem_BeforeLeaveRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles dgvExpenseItem.BeforeLeaveRow
        Dim GV = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)

        ' UpdateCurrentRow returns False when the row fails validation, so focus stays on that
        ' row.
        If Not GV.UpdateCurrentRow Then
            e.Allow = False
        End If
    End Sub

End Class
