' Lets the user give takeoff quantities for work tasks from the active cost library (cmocoslib,
' joined to trade) and attach them to the pay item row passed to the constructor. On load, the
' grid shows either every active task or only those for a trade picked in frmTdeSetup, depending
' on a user setting. The main import path sends the whole table to ImportCostItemFromTakeoff. The
' btnPlanswift path sends a single focused task to the Prirolio_CostItemTakeoff stored procedure
' instead. The caller reads DialogResult, TakoffInPlanswift and NewCostItemId after the dialog
' closes. The grid layout is saved under GridLayoutId whenever the form or its panel closes.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports System.Windows.Forms
Imports Prirolio.modTrades
Imports Prirolio.modGridView
Imports Prirolio.modDevGrid
Imports Prirolio.modHistoricalData
Imports CaltaBex.modPrirolio
Imports Prirolio.modProjects
Imports Prirolio.CostModel
Imports MySqlConnector
Imports CaltaBex.clsCostModel


Public Class diaWorkTaskTakeoff
    ''' <summary>
    ''' Key for restoring the grid layout in Load and saving it in Panel_Closed and FormClosing.
    ''' </summary>
    Dim GridLayoutId
    Dim formLoaded As Boolean = False

    'Pay Item
    Dim drPayItemTarget As DataRow
    'PlanSwift
    Public TakoffInPlanswift As Boolean
    ''' <summary>
    ''' Results for the caller. TakoffInPlanswift is set only after the stored procedure succeeds,
    ''' and NewCostItemId only when the procedure returns a non-null id.
    ''' </summary>
    Public NewCostItemId As Integer
    'Datatable 
    Dim dtWorkTaskTakeoff As New DataTable
    'DataAdapter
    Dim taWorkTaskTakeoff As MySqlDataAdapter

    ''' <summary>
    ''' The argument is stored in a DataRow field, so it has to be a DataRow or Nothing.
    ''' </summary>
    Sub New(ByVal drPayItem As Object)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        drPayItemTarget = drPayItem

    End Sub

    Private Sub btnAddToProject_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddToPayItem.ItemClick

        ' Committing first pushes a quantity still being edited in a cell into dtWorkTaskTakeoff
        ' before the import reads it.
        CommitCellChanges(dgvTakeoffTemplate)
        StartWaitForm("Work Tasks", "Importing")

        ' A False result means nothing was imported, so the dialog stays open and asks for
        ' quantities.
        If ImportCostItemFromTakeoff(drPayItemTarget, dtWorkTaskTakeoff) = True Then

            Me.DialogResult = DialogResult.OK

            Me.Close()

        Else
            XtraMessageBox.Show("No Work Task Qty's entered, please enter qty's to import and try again.", "Work Task Takeoff")

        End If
    End Sub

    ''' <summary>
    ''' The layout is applied before the data loads, and the table is bound afterwards. Only the
    ''' exact setting value "1" loads all tasks; any other value opens the trade picker.
    ''' </summary>
    Private Sub diaCostItemTakeoff_Load(sender As Object, e As EventArgs) Handles Me.Load

        'Set gridview layout and settings
        SystemGridLayout(dgvTakeoffTemplate, GridLayoutId)
        dgvTakeoffTemplate.OptionsSelection.MultiSelect = True

        'Choose load method
        If GetUserSetting("Load All Work Tasks") = "1" Then
            LoadAllWorkTasks()
        Else
            ShowTradeSelection()
        End If

        'Bind Datatable
        grcTakeoffTemplate.DataSource = dtWorkTaskTakeoff

        'Set form loaded True
        formLoaded = True

    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so whatever hosts the panel has to attach it. It saves
    ''' the layout the same way FormClosing does.
    ''' </summary>
    Public Sub Panel_Closed(sender As Object, e As EventArgs)

        SaveGridLayout(dgvTakeoffTemplate, GridLayoutId, True)

    End Sub

    Sub btnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick

        CommitCellChanges(dgvTakeoffTemplate)
        RefreshCostItemLibrary(True)

    End Sub

    Sub btnExpand_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExpand.ItemClick

        CommitCellChanges(dgvTakeoffTemplate)

        dgvTakeoffTemplate.ExpandAllGroups()

    End Sub

    Sub btnCollapseAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCollapseAll.ItemClick

        CommitCellChanges(dgvTakeoffTemplate)

        dgvTakeoffTemplate.CollapseAllGroups()

    End Sub

    Sub btnClearFilter_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClearFilter.ItemClick

        CommitCellChanges(dgvTakeoffTemplate)

        dgvTakeoffTemplate.ActiveFilter.Clear()


    End Sub

    ''' <summary>
    ''' Ctrl+Insert runs the import button's handler. Setting Handled stops the grid from also
    ''' processing the key.
    ''' </summary>
    Private Sub dgvCostItemTakeoff_KeyDown(sender As Object, e As KeyEventArgs) Handles dgvTakeoffTemplate.KeyDown
        Dim view As GridView = sender

        If e.Control = True AndAlso e.KeyCode = Keys.Insert Then 'Insert
            Dim focusedValue = view.GetFocusedValue
            btnAddToPayItem.PerformClick()
            e.Handled = True
        End If


    End Sub

    Private Sub diaCostItemTakeoff_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        SaveGridLayout(dgvTakeoffTemplate, GridLayoutId, True)
    End Sub

    Private Sub grcCostItemTakeoff_Click(sender As Object, e As EventArgs) Handles grcTakeoffTemplate.Click

    End Sub

    Private Sub tlsTrades_FocusedNodeChanged(sender As Object, e As FocusedNodeChangedEventArgs)

        If e.Node Is Nothing Then Return

        Dim strTradeCode As String = e.Node.GetDisplayText("TdeCode")
        Dim strTradeDescription As String = e.Node.GetDisplayText("TdeDesc")

        Dim strTdeFilter As String = strTradeCode & " - " & strTradeDescription

    End Sub

    Sub btnShowAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnShowAll.ItemClick

        LoadAllWorkTasks()

    End Sub

    ''' <summary>
    ''' The LEFT JOIN keeps tasks whose trade id matches no trade row; their TdeDesc and TdeCode
    ''' come back null. Because TakeoffQty is selected as the literal 0, every reload discards
    ''' quantities already entered.
    ''' </summary>
    Private Sub LoadAllWorkTasks()

        StartWaitForm("Work Tasks", "Loading...")

        Dim strSelect As String =
        "SELECT wt.CmoCosLibId,wt.CmoCosLibCc,wt.CmoCosLibDe,wt.CmoCosLibUm, 0 AS 'TakeoffQty',wt.CmoCosLibTde,t.TdeDesc,t.TdeCode

FROM cmocoslib wt
LEFT JOIN trade t ON t.TdeId=wt.CmoCosLibTde

WHERE wt.Active = 1"

        FillDatatableSql(dtWorkTaskTakeoff, strSelect)

        StopWaitForm()

    End Sub

    Sub btnShowTrades_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnShowTrades.ItemClick

        ShowTradeSelection()

    End Sub

    ''' <summary>
    ''' Shows the trade form as a single-select, read-only picker. If the user cancels,
    ''' dtWorkTaskTakeoff keeps its current rows, which on first load means no rows at all.
    ''' </summary>
    Private Sub ShowTradeSelection()

        Using frm As New frmTdeSetup
            frm.Text = "Select Trade for Takeoff"
            frm.formType = "Dialog"
            frm.tlsTrades.OptionsSelection.MultiSelect = False
            frm.tlsTrades.OptionsBehavior.Editable = False
            frm.ShowDialog()

            If frm.DialogResult = DialogResult.OK Then
                Dim strTradeID As Integer = frm.tlsTrades.GetFocusedRowCellValue(frm.tlcTradeId)

                StartWaitForm("Prirolio", "Loading...")

                Dim strTradeCostItems As String
                ' The result is pasted directly into the IN(...) list below, so it has to be valid
                ' SQL list text.
                strTradeCostItems = SyncTreeToGridTradeCostItemLibrary(frm.tlsTrades.FocusedNode)

                Dim strSelect As String = "SELECT wt.CmoCosLibId,wt.CmoCosLibCc,wt.CmoCosLibDe,wt.CmoCosLibUm, 0 AS 'TakeoffQty',wt.CmoCosLibTde,t.TdeDesc,t.TdeCode

FROM cmocoslib wt
LEFT JOIN trade t ON t.TdeId=wt.CmoCosLibTde

WHERE wt.Active = 1 AND CmoCosLibTde IN(" & strTradeCostItems & ")"


                FillDatatableSql(dtWorkTaskTakeoff, strSelect)

                StopWaitForm()

            Else

            End If

        End Using

    End Sub

    ''' <summary>
    ''' The Cancel result tells the caller that nothing was imported.
    ''' </summary>
    Private Sub btnCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancel.ItemClick

        'Cancel TakeOffet
        Me.DialogResult = DialogResult.Cancel

        Me.Close()
    End Sub

    ''' <summary>
    ''' Acts only when ValidateGridRow passes and exactly one row is selected. The dialog then
    ''' closes with OK, except when the procedure throws; in that case the Catch returns and the
    ''' dialog stays open.
    ''' </summary>
    Private Sub btnPlanswift_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPlanswift.ItemClick

        'Takeoff Via PlanSwift
        Dim dgvView As GridView = dgvTakeoffTemplate

        If ValidateGridRow(dgvView, "Takeoff in Planswift", True) = False Then

        ElseIf dgvView.SelectedRowsCount = 1 Then
            Dim drTakeoff As DataRow = dgvView.GetFocusedDataRow
            ' Zeroes the quantity on the takeoff grid row before anything is sent.
            drTakeoff.Item("TakeoffQty") = 0

            'Get IDs
            Dim intPayItemId As Integer = drPayItemTarget.Item("CmoPayId")
            Dim intProjectId As Integer = drPayItemTarget.Item("PrjMaId")
            Dim intChangeOrderId As Integer = drPayItemTarget.Item("CorMaId")
            ' Rows.Find searches dtCostItemLibrary by its primary key using the task's
            ' CmoCosLibId. It returns Nothing if no library row matches.
            Dim drCostItemLib As DataRow = dtCostItemLibrary.Rows.Find(drTakeoff.Item("CmoCosLibId"))
            Dim intCostItemLibId As Integer = drCostItemLib.Item("CmoCosLibId")

            'Send Values 
            Dim decValue As Decimal = 0

            Dim intCostItemId As Integer = drCostItemLib.Item("CmoCosLibId")
            Dim decNewQuantity As Decimal = drCostItemLib.Item("TakeoffQty")

            ''''''''''''''''''''''''''
            ' Import Cost Item
            ''''''''''''''''''''''''''

            Try

                Using cnPrirolio As New MySqlConnection(csPrirolio)
                    cnPrirolio.Open()
                    ' The procedure takes the pay item, project, change order, library item,
                    ' quantity and current user. It reports the id of the created cost item
                    ' through the @NewCmoCosMaId output parameter.
                    Using cmd As New MySqlCommand("Prirolio_CostItemTakeoff", cnPrirolio)
                        cmd.CommandType = CommandType.StoredProcedure

                        ' Pass Parameters
                        cmd.Parameters.AddWithValue("@PayItemId", intPayItemId)
                        cmd.Parameters.AddWithValue("@CostItemLibId", intCostItemId)
                        cmd.Parameters.AddWithValue("@ProjectId", intProjectId)
                        cmd.Parameters.AddWithValue("@ChangeOrderId", intChangeOrderId)
                        cmd.Parameters.AddWithValue("@NewQuantity", decNewQuantity)
                        cmd.Parameters.AddWithValue("@UserId", CurUserId)

                        Dim oParam As New MySqlParameter("@NewCmoCosMaId", MySqlDbType.Int32)
                        oParam.Direction = ParameterDirection.Output
                        cmd.Parameters.Add(oParam)

                        ' Execute
                        cmd.ExecuteNonQuery()

                        'Item Added
                        If oParam.Value IsNot DBNull.Value Then
                            NewCostItemId = Convert.ToInt32(oParam.Value)
                        End If

                    End Using

                End Using

            Catch ex As Exception
                Dim strError As String = ex.Message
                XtraMessageBox.Show("Calculation Error: " & strError, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' After showing the error, the project details are recalculated for this project
                ' and change order before leaving.
                ExecuteCalcProjectDetails(intProjectId, intChangeOrderId, "%")
                Return
            End Try


            ' Library quantities are cleared once the procedure has succeeded.
            SetQtyToZero(dtCostItemLibrary, "TakeoffQty")

            'Update Cost Item Library
            UpdateCosLibrary()

            ' Set last, so the caller sees True only after the procedure, the library reset and
            ' UpdateCosLibrary have all run.
            TakoffInPlanswift = True
        End If

        Me.DialogResult = DialogResult.OK

        Me.Close()


    End Sub

    ''' <summary>
    ''' Applies the value in beiTakeoffQty to every selected data row. For example, if two task rows
    ''' and one group row are selected and the editor holds 5, the group row has a negative handle
    ''' and is skipped, so both task rows get 5.
    ''' </summary>
    Private Sub btnUpdateQuantity_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdateQuantity.ItemClick

        Dim selectedRows As Integer() = dgvTakeoffTemplate.GetSelectedRows()

        If selectedRows.Length = 0 Then

            StopWaitForm()

            XtraMessageBox.Show("No rows selected, please select rows to import and try again.", "Pay Item Takeoff")




        Else
            For Each rowHandle As Integer In selectedRows
                If rowHandle >= 0 Then
                    Dim row As DataRow = dgvTakeoffTemplate.GetDataRow(rowHandle)
                    If row IsNot Nothing Then
                        ' Update row with new quantity
                        Dim quantity As Decimal = Convert.ToDecimal(beiTakeoffQty.EditValue)
                        row.Item("TakeoffQty") = quantity
                    End If
                End If
            Next
        End If

    End Sub
End Class
