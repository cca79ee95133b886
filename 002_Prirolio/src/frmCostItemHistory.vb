' Loads cost item history rows from a MySQL view into a DevExpress grid, filtered by a LIKE
' pattern on the CmoCosMaDe column, and lets the user set the trade or library item on many
' selected rows at once. Load builds the select command around the single parDescription
' parameter; LoadCostItemHistory later changes only that parameter's value and refills, so Load
' must run first. Bulk edits build one parameterized UPDATE with SetupBatchUpdateFieldCommand, run
' BatchUpdateField once per selected row, and then refill the grid's table through
' FillCostItemHistory.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports MySqlConnector
Imports CaltaBex
Imports CaltaBex.modPrirolio
Public Class frmCostItemHistory
    ''' <summary>
    ''' Grid data source; it is created in Load and refilled in place afterwards, so the grid
    ''' binding stays valid.
    ''' </summary>
    Public dtCostItemHistory As DataTable
    Public taCostItemHistory As MySqlDataAdapter
    Public cmdCostItemHistory As MySqlCommand
    Public dtResourceHistory As New DataTable
    Public taResourceHistory As New MySqlDataAdapter
    Public dtCostItemQuoteHistory As New DataTable
    Public taCostItemQuoteHistory As New MySqlDataAdapter
    ''' <summary>
    ''' The one parameter object attached to cmdCostItemHistory; changing its Value changes what
    ''' every later refill selects.
    ''' </summary>
    Private parDescription As MySqlParameter
    Private Sub frmCostItemHistory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        StartWaitForm("Work Tasks", "Loading...")
        DropDowns.SetupResourceLibrary()
        SetupDropDownTrades()
        ' LIKE with a pattern means the description filter is a substring match once
        ' LoadCostItemHistory wraps the text in wildcards.
        Dim sql As String = "SELECT * FROM vwcostitemhistory c WHERE c.CmoCosMaDe LIKE @Desc"
        Dim sqlresource As String = "SELECT * FROM cmoresma WHERE CmoCosMaId=@CostItem"
        Using con As New MySqlConnection(csPrirolio)
            con.Open()
            cmdCostItemHistory = New MySqlCommand(sql, con)
            parDescription = New MySqlParameter("@Desc", MySqlDbType.VarChar)
            ' "%" matches every non-null description, so the first load lists all rows whose
            ' CmoCosMaDe is not NULL.
            parDescription.Value = "%"
            cmdCostItemHistory.Parameters.Add(parDescription)
            dtCostItemHistory = New DataTable
            LoadDataTableCmd(taCostItemHistory, cmdCostItemHistory, dtCostItemHistory, False)
        End Using
        grcCostItem.DataSource = dtCostItemHistory
        colCmoCosSource.ColumnEdit = DropDowns.rilCostSource
        colCmoPaySt_Cos.ColumnEdit = DropDowns.rilCmoPayStatus
        tlcTradeId.ColumnEdit = rilTrades
        ' Each listed numeric column gets three footer summaries built by AddSummaryItemAvgMinMax.
        AddSummaryItemAvgMinMax(colCmoCosMaQ1)
        AddSummaryItemAvgMinMax(colDirectCostUnit)
        AddSummaryItemAvgMinMax(colCmoCosLabCount)
        AddSummaryItemAvgMinMax(colCmoCosEqpCount)
        AddSummaryItemAvgMinMax(colCmoCosQtyHr)
        AddSummaryItemAvgMinMax(colCmoCosQtyDay)
        AddSummaryItemAvgMinMax(colCmoCostQuoteMatUp)
        AddSummaryItemAvgMinMax(colCmoCostQuoteSubUp)
        AddSummaryItemAvgMinMax(colCmoCosResUp)
        AddSummaryItemAvgMinMax(colCmoCosQtyMH)
        AddSummaryItemAvgMinMax(colCmoCosMHQty)
        AddSummaryItemAvgMinMax(colCmoCostPlugLabUp)
        AddSummaryItemAvgMinMax(colCmoCostPlugEqpUp)
        StopWaitForm()
    End Sub
    Public Sub AddSummaryItemAvgMinMax(col As GridColumn)
        ' Adds average, minimum and maximum footers for the column's field with two decimals; for
        ' values 2, 4 and 9 the footer reads AVG 5.00, MIN 2.00, MAX 9.00.
        col.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, col.FieldName, "AVG {0:n2}"),
                                                            New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Min, col.FieldName, "MIN {0:n2}"),
                                                            New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Max, col.FieldName, "MAX {0:n2}")})
    End Sub
    Private Sub dgvCostItem_RowUpdated(sender As Object, e As Views.Base.RowObjectEventArgs) Handles dgvCostItem.RowUpdated

    End Sub

    ''' <summary>
    ''' Opens the trade setup form as a single-select dialog and, on OK, writes the chosen trade id
    ''' into TdeId of every selected cost item.
    ''' </summary>
    Private Sub btnAssignTrade_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAssignTrade.ItemClick
        Dim dgv As GridView = dgvCostItem
        Using frmtrades As New frmTdeSetup
        frmtrades.formType = "Dialog"
        frmtrades.tlsTrades.OptionsSelection.MultiSelect = False
        frmtrades.ShowDialog()
        If frmtrades.DialogResult = DialogResult.OK Then
            Dim Id As Integer = frmtrades.tlsTrades.GetFocusedRowCellValue(frmtrades.tlcTradeId)
            StartWaitForm("Updating Work Tasks", "Loading...")
            Dim cmdUpdate As MySqlCommand
            Dim UpdateValue As New MySqlParameter("@UpdateValue", MySqlDbType.Int32)
            ' cmdUpdate is passed ByRef and comes back as UPDATE cmocosma SET TdeId=@UpdateValue
            ' WHERE CmoCosMaId=@Id.
            SetupBatchUpdateFieldCommand(cmdUpdate, UpdateValue, "cmocosma", "TdeId", "CmoCosMaId")
            Dim al As New ArrayList
            ' Negative handles are group or special rows with no DataRow behind them, so they are
            ' skipped; DataRows are collected first so the update loop does not depend on row
            ' handles.
            For Each dgvrow As Integer In dgv.GetSelectedRows
                If Not dgvrow < 0 Then
                    al.Add(dgv.GetDataRow(dgvrow))
                End If
            Next
            Try
                ' Repaints are suspended during the updates; the Finally block restores them and
                ' refills the table even if an update throws.
                dgv.BeginUpdate()
                For i = 0 To al.Count - 1
                    Dim dr As DataRow = al(i)
                    Dim ide As Integer = dr("CmoCosMaId")
                    BatchUpdateField(cmdUpdate, Id, ide)
                Next
            Finally
                dgv.EndUpdate()
                FillCostItemHistory(False)
            End Try
        Else
            Exit Sub
        End If
        End Using
    End Sub
    Public Sub BatchUpdateField(cmdUpdate As MySqlCommand, UpdateValue As Object, IdValue As Integer)
        Using con As New MySqlConnection(csPrirolio)
            con.Open()
            cmdUpdate.Connection = con
            cmdUpdate.Parameters("@UpdateValue").Value = UpdateValue
            cmdUpdate.Parameters("@Id").Value = IdValue
            cmdUpdate.ExecuteNonQuery()
        End Using
    End Sub
    ''' <summary>
    ''' Table and column names go into the SQL text while the new value and the id stay parameters.
    ''' The connection opened here is disposed at End Using, which is why BatchUpdateField attaches
    ''' its own connection before each execute.
    ''' </summary>
    Public Sub SetupBatchUpdateFieldCommand(ByRef cmdUpdate As MySqlCommand, parUpdateValue As MySqlParameter, TableName As String, UpdateField As String, IdField As String)
        Using con As New MySqlConnection(csPrirolio)
            con.Open()
            cmdUpdate = New MySqlCommand("UPDATE " & TableName & " SET " & UpdateField & "=@UpdateValue WHERE " & IdField & "=@Id", con)
            Dim parId As New MySqlParameter("@Id", MySqlDbType.Int32)
            cmdUpdate.Parameters.Add(parId)
            cmdUpdate.Parameters.Add(parUpdateValue)
        End Using
    End Sub

    ''' <summary>
    ''' Needs a focused data row that is not the filter row, then opens the work task library in
    ''' Assign mode; on OK each selected row gets both the library item id and that item's trade.
    ''' </summary>
    Private Sub btnAssignLibraryItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAssignLibraryItem.ItemClick
        Dim dgv As GridView = dgvCostItem
        If dgv.IsFilterRow(dgv.FocusedRowHandle) = True Then
            XtraMessageBox.Show("This is a Filter Row, please select a grid row and try again.", "Assign Cost Codes")
            Exit Sub
        End If
        If IsNothing(dgv.GetFocusedDataRow()) Then
            XtraMessageBox.Show("No row is selected, please select a grid row and try again.", "Assign Cost Codes")
            Exit Sub
        End If
        Using frmCosts = New frmWorkTasks
            frmCosts.formType = "Assign"
            frmCosts.ShowDialog()
            If frmCosts.DialogResult = DialogResult.OK Then
                ' The trade id comes from the chosen library item's CmoCosLibTde cell.
                Dim Id As Integer = frmCosts.dgvCostItemLibrary.GetFocusedRowCellValue("CmoCosLibTde")
                StartWaitForm("Updating Work Tasks", "Loading...")
                Dim cmdUpdateTde As MySqlCommand
                Dim parUpdateTde As New MySqlParameter("@UpdateValue", MySqlDbType.Int32)
                SetupBatchUpdateFieldCommand(cmdUpdateTde, parUpdateTde, "cmocosma", "TdeId", "CmoCosMaId")
                Dim cmdUpdateCosLib As MySqlCommand
                Dim parUpdateCosLib As New MySqlParameter("@UpdateValue", MySqlDbType.Int32)
                SetupBatchUpdateFieldCommand(cmdUpdateCosLib, parUpdateCosLib, "cmocosma", "CmoCosLibId", "CmoCosMaId")
                parUpdateCosLib.Value = frmCosts.cosLibAssignId
                Dim al As New ArrayList
                For Each dgvrow As Integer In dgv.GetSelectedRows
                    If Not dgvrow < 0 Then
                        al.Add(dgv.GetDataRow(dgvrow))
                    End If
                Next
                Try
                    dgv.BeginUpdate()
                    For i = 0 To al.Count - 1
                        Dim dr As DataRow = al(i)
                        ' The DataRow is changed as well, so the grid shows the new library id
                        ' even before the refill.
                        dr("CmoCosLibId") = frmCosts.cosLibAssignId
                        Dim ide As Integer = dr("CmoCosMaId")
                        ' Two UPDATEs per row, each on its own connection; if the second fails the
                        ' first stays written.
                        BatchUpdateField(cmdUpdateCosLib, frmCosts.cosLibAssignId, ide)
                        BatchUpdateField(cmdUpdateTde, Id, ide)
                    Next
                Finally
                    dgv.EndUpdate()
                    FillCostItemHistory(False)
                End Try
            Else
                Exit Sub
            End If

        End Using
    End Sub
    ''' <summary>
    ''' Refills dtCostItemHistory through the shared adapter behind a wait form, passing ClearData
    ''' through to FillDatatable.
    ''' </summary>
    Private Sub FillCostItemHistory(Optional ClearData As Boolean = False)
        StartWaitForm("Work Tasks", "Loading...")
        modPrirolio.FillDatatable(dtCostItemHistory, taCostItemHistory, ClearData)
        StopWaitForm()
    End Sub

    Private Sub btnGoToProject_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGoToItem.ItemClick
        ' The four ids come from the focused row; only rows whose colCorMaId_Cos value is 0 open
        ' the cost model, and other rows do nothing.
        Dim prjMaId As Integer = dgvCostItem.GetFocusedRowCellValue(colProjectNo)
        Dim corMaId As Integer = dgvCostItem.GetFocusedRowCellValue(colCorMaId_Cos)
        Dim cmoPayId As Integer = dgvCostItem.GetFocusedRowCellValue(colCmoPayId_Cos)
        Dim cmoCosMaId As Integer = dgvCostItem.GetFocusedRowCellValue(colCmoCosMaId)
        If corMaId = 0 Then
            Prirolio.OpenCostModel(prjMaId, cmoPayId, cmoCosMaId)
        End If
    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
        LoadCostItemHistory()
    End Sub
    ''' <summary>
    ''' Builds the LIKE pattern from the text box: empty text keeps "%", and "pipe" becomes
    ''' "%pipe%". It then refills with ClearData True so rows outside the new filter are dropped.
    ''' </summary>
    Public Sub LoadCostItemHistory()
        StartWaitForm("Work Tasks", "Loading...")
        Dim desc As String = "%"
        Select Case txtDescription.Text
            Case ""
            Case Else
                desc = "%" & txtDescription.Text & "%"
        End Select
        parDescription.Value = desc
        modPrirolio.FillDatatable(dtCostItemHistory, taCostItemHistory, True)
        StopWaitForm()
    End Sub
    ''' <summary>
    ''' Switches to the popup edit form only long enough to show it, then returns the view to
    ''' in-place editing.
    ''' </summary>
    Private Sub btnEditCostItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        dgvCostItem.OptionsBehavior.EditingMode = GridEditingMode.EditFormInplaceHideCurrentRow
        dgvCostItem.ShowPopupEditForm()
        dgvCostItem.OptionsBehavior.EditingMode = GridEditingMode.Inplace
    End Sub
    Private Sub dgvCostItem_EditFormPrepared(sender As Object, e As DevExpress.XtraGrid.Views.Grid.EditFormPreparedEventArgs) Handles dgvCostItem.EditFormPrepared
        ' Centers the popup edit form's hosting window on screen.
        TryCast(e.Panel.Parent, Form).StartPosition = FormStartPosition.CenterScreen
    End Sub

    Private Sub btnLoadCostItems_Click(sender As Object, e As EventArgs) Handles btnLoadCostItems.Click
        LoadCostItemHistory()
    End Sub

    Private Sub btnSendToLibrary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdateCostDb.ItemClick
        ' Acts only when ValidateGridRow accepts the grid's row for this button's caption; the
        ' sending itself works from the grid view passed to SendCosItemToLibraryFromHistory.
        If modDevGrid.ValidateGridRow(dgvCostItem, e.Item.Caption, True) = True Then
            Dim dgv As GridView = dgvCostItem
            Dim batchrows() As Integer = dgv.GetSelectedRows
            Dim al As New ArrayList
            For Each dgvrow As Integer In batchrows
                If Not dgvrow < 0 Then
                    al.Add(dgv.GetDataRow(dgvrow))
                End If
            Next
            dgv.BeginUpdate()
            Try
                SendCosItemToLibraryFromHistory(dgvCostItem)
            Finally
            End Try
            ' The refill runs while grid updates are still suspended, and EndUpdate repaints once
            ' with the new data.
            FillCostItemHistory()
            dgv.EndUpdate()
        End If
    End Sub


    Private Sub btnUnassignCostDb_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUnassignCostDb.ItemClick
        ' Works on the focused view, which must be a GridView for the DirectCast to succeed.
        Dim dgv As GridView = DirectCast(grcCostItem.FocusedView, GridView)
        If modDevGrid.ValidateGridRow(dgv, "Remove Cost Database Assignment", True) = False Then Exit Sub
        Dim costItem As DataRow = dgv.GetFocusedDataRow
        ' Only the focused row loses its library link; the change is written through
        ' CostModel.UpdateCosLibrary.
        costItem(colCmoCosLibId.FieldName) = System.DBNull.Value
        CostModel.UpdateCosLibrary()
    End Sub
End Class
