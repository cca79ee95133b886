' Backs the project cost-account dialog: the grid of a project's cost accounts, their assigned pay
' items, cost items and estimated and actual resources, the unassigned totals and two charts, all
' filtered by prjNu. LoadPrjCostAcc builds dsCostAccounts and its relations, and LoadCharts fills
' the chart tables. RefreshCostAccountTables then refills both sets through the same table
' adapters on every activation and after a recalculation. The relation names tie the load to the
' delete check, and LayoutId ties the layout restore on load to the layout save on closing.
Option Explicit On
Imports DevExpress.Pdf.Native
Imports DevExpress.Utils.Serializing.Helpers
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex

Partial Public Class frmPrjCosAcc
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Each committed edit or deletion in the account grid is written straight back through
    ''' taCostAccounts, so the dialog has no separate save step for account rows.
    ''' </summary>
    Private Sub UpdateCostAccounts() Handles dgvAccountCodes.RowUpdated, dgvAccountCodes.RowDeleted
        UpdateDatatable(dtCostAccounts, taCostAccounts, "")
    End Sub

    ''' <summary>
    ''' Both chart queries share one open connection. The adapters keep their select commands, which
    ''' lets RefreshCostAccountTables refill these tables later without rebuilding the SQL.
    ''' </summary>
    Private Sub LoadCharts()

        Using cnPrirolio As New MySqlConnection(csPrirolio)

            cnPrirolio.Open()

            Dim cmResAssignmentSelect As New MySqlCommand("SELECT * FROM vwprjrescostaccountassignment WHERE PrjMaId=" & prjNu, cnPrirolio)
            devart_mysql.LoadDataTableCmd(taPrjResAssignment, cmResAssignmentSelect, dtPrjResAssginment, True)
            chtResourceAssignment.DataSource = dtPrjResAssginment

            Dim cmEstVsActSelect As New MySqlCommand("SELECT * FROM vwprjestvsact WHERE PrjMaId=" & prjNu, cnPrirolio)
            devart_mysql.LoadDataTableCmd(taPrjEstVsAct, cmEstVsActSelect, dtPrjEstVsAct, True)

        End Using

        chtPrjEstVsAct.DataSource = dtPrjEstVsAct

    End Sub
    ''' <summary>
    ''' Runs once per form, from Load: a second call would add a table and relation names that
    ''' dsCostAccounts already holds, and a DataSet rejects duplicate names.
    ''' </summary>
    Public Sub LoadPrjCostAcc()

        CostModel.LoadCostAccountsTable(dtCostAccounts, taCostAccounts, prjNu)
        ' The table must be in dsCostAccounts before the relations below, because a DataRelation
        ' can only join tables of one DataSet.
        dsCostAccounts.Tables.Add(dtCostAccounts)

        ' Only rows with status 1 that already carry a cost account are loaded here; actual
        ' resources are filtered by project alone.
        Dim cmoPayItems_Str As String = "SELECT * FROM cmopayma WHERE CmoPaySt=1 AND CmoCosAccId IS NOT NULL AND PrjMaId=" & prjNu
        Dim cmoCostItems_Str As String = "SELECT * FROM cmocosma WHERE CmoPaySt=1 AND CmoCosAccId IS NOT NULL AND PrjMaId=" & prjNu
        Dim cmoResources_Str As String = "SELECT * FROM cmoresma WHERE CmoPaySt=1 AND CmoCosAccId IS NOT NULL AND  PrjMaId=" & prjNu
        Dim cmoResourcesAct_Str As String = "SELECT * FROM resourceactual WHERE Project=" & prjNu

        devart_mysql.LoadData(dsCostAccounts, dtPayItems, taPayItems, cmoPayItems_Str, "cmopayma", True)
        devart_mysql.LoadData(dsCostAccounts, dtCostItems, taCostItems, cmoCostItems_Str, "cmocosma", True)
        devart_mysql.LoadData(dsCostAccounts, dtResources, taResources, cmoResources_Str, "cmoresma", True)
        devart_mysql.LoadData(dsCostAccounts, dtResourcesAct, taResourcesAct, cmoResourcesAct_Str, "resourceactual", True)

        ' Every relation has the account's CmoCosAccId as parent and creates constraints, so each
        ' loaded child key must match a loaded account. The grid shows these relations as detail
        ' levels, and btnDelete_ItemClick looks them up by these names.
        Dim relResources_Est As New DataRelation("Resources_Est", dtCostAccounts.Columns("CmoCosAccId"), dtResources.Columns("CmoCosAccId"), True)
        dsCostAccounts.Relations.Add(relResources_Est)

        ' Actual resources name their account in CostAccount, not CmoCosAccId.
        Dim relResources_Act As New DataRelation("Resources_Act", dtCostAccounts.Columns("CmoCosAccId"), dtResourcesAct.Columns("CostAccount"), True)
        dsCostAccounts.Relations.Add(relResources_Act)

        Dim relPayItems As New DataRelation("PayItems", dtCostAccounts.Columns("CmoCosAccId"), dtPayItems.Columns("CmoCosAccId"), True)
        dsCostAccounts.Relations.Add(relPayItems)

        Dim relCostItems As New DataRelation("CostItems", dtCostAccounts.Columns("CmoCosAccId"), dtCostItems.Columns("CmoCosAccId"), True)
        dsCostAccounts.Relations.Add(relCostItems)

        ' Rows with no cost account have no parent key, so they are loaded as separate tables with
        ' no relations.
        Dim cmoPayItemsUnAssigned_Str As String = "SELECT * FROM cmopayma WHERE CmoPaySt=1 AND CmoCosAccId IS NULL AND PrjMaId=" & prjNu
        Dim cmoCostItemsUnAssigned_Str As String = "SELECT * FROM cmocosma WHERE CmoPaySt=1 AND CmoCosAccId IS NULL AND PrjMaId=" & prjNu
        Dim cmoResourcesUnAssigned_Str As String = "SELECT * FROM cmoresma WHERE CmoPaySt=1 AND CmoCosAccId IS NULL AND  PrjMaId=" & prjNu

        devart_mysql.LoadData(dsCostAccounts, dtPayItemsUnAssigned, taPayItemsUnAssigned, cmoPayItemsUnAssigned_Str, "cmopayma_unassigned", True)
        devart_mysql.LoadData(dsCostAccounts, dtCostItemsUnAssigned, taCostItemsUnAssigned, cmoCostItemsUnAssigned_Str, "cmocosma_unassigned", True)
        devart_mysql.LoadData(dsCostAccounts, dtResourcesUnAssigned, taResourcesUnAssigned, cmoResourcesUnAssigned_Str, "cmoresma_unassigned", True)

    End Sub
    Private Sub CalcCostAccounts()
        ExecuteCalcProjectCostAccounts(prjNu)
    End Sub
    ''' <summary>
    ''' The table is refilled first so the total reflects current data. For example, rows of 120.50
    ''' and 79.50 sum to 200.00 and show as "$200.00 of resources are unassigned" under an en-US
    ''' culture.
    ''' </summary>
    Private Sub UnassignedCostCalc()
        FillDatatable(dtResourcesUnAssigned, taResourcesUnAssigned, True)
        Dim amt = CostModel.ValidateDecimal(dtResourcesUnAssigned.Compute("SUM(CmoResTotal)", "CmoCosAccId IS NULL"))

        XtraMessageBox.Show(amt.ToString("c2") & " of resources are unassigned", "Calc Cost Accounts")
    End Sub
    Private Sub btnPrintGrid_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintGrid.ItemClick
        dgvAccountCodes.ShowRibbonPrintPreview()
    End Sub

    Private Sub dgvAccountCodes_PrintInitialize(sender As Object, e As DevExpress.XtraGrid.Views.Base.PrintInitializeEventArgs) Handles dgvAccountCodes.PrintInitialize
        Dim pcs As DevExpress.XtraPrinting.PrintingSystemBase = CType(e.PrintingSystem, DevExpress.XtraPrinting.PrintingSystemBase)
        pcs.PageSettings.Landscape = True
    End Sub

    Private Sub btnOkRibbon_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOkRibbon.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancelRibbon_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancelRibbon.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' The refresh after the calculation makes the grid and charts show the new totals;
    ''' btnAssign_ItemClick runs the calculation without it.
    ''' </summary>
    Private Sub btnCalcAccounts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCalcAccounts.ItemClick
        CalcCostAccounts()
        RefreshCostAccountTables()
    End Sub
    ''' <summary>
    ''' Child tables are cleared before dtCostAccounts, because clearing a parent that still has
    ''' child rows under an enforced foreign key throws. The refill goes the other way, parents
    ''' first, so each child row finds its account.
    ''' </summary>
    Private Sub RefreshCostAccountTables()

        dtCostItems.Clear()
        dtResources.Clear()
        dtResourcesAct.Clear()
        dtPayItems.Clear()
        dtCostAccounts.Clear()

        FillDataTable(dtCostAccounts, taCostAccounts, False)
        FillDataTable(dtPayItems, taPayItems, False)
        FillDataTable(dtResourcesAct, taResourcesAct, False)
        FillDataTable(dtResources, taResources, False)
        FillDataTable(dtCostItems, taCostItems, False)
        FillDatatable(dtPrjResAssginment, taPrjResAssignment, True)
        FillDatatable(dtPrjEstVsAct, taPrjEstVsAct, True)
    End Sub
    ''' <summary>
    ''' Only the account level can be deleted here; a focused detail view matches no case and
    ''' nothing happens. An account with any child row in any of the four relations is kept, and a
    ''' message is shown instead.
    ''' </summary>
    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick
        Dim currentView As GridView = CType(grcAccountCodes.FocusedView, GridView)

        Select Case currentView.Name
            Case dgvAccountCodes.Name
                Dim dr As DataRow = currentView.GetFocusedDataRow
                If dr Is Nothing Then
                    Exit Sub
                ElseIf dr.GetChildRows("Resources_Est").Count > 0 Then
                    modMessageBoxes.xmbDeleteCostAccounts()
                Else
                    If dr.GetChildRows("Resources_Act").Count > 0 Then
                        modMessageBoxes.xmbDeleteCostAccounts()
                    Else
                        If dr.GetChildRows("PayItems").Count > 0 Then
                            modMessageBoxes.xmbDeleteCostAccounts()
                        Else
                            If dr.GetChildRows("CostItems").Count > 0 Then
                                modMessageBoxes.xmbDeleteCostAccounts()
                            Else
                                currentView.DeleteSelectedRows()
                            End If
                        End If
                    End If
                End If
        End Select
    End Sub

    Private Sub dgvAccountCodes_RowDeleting(sender As Object, e As DevExpress.Data.RowDeletingEventArgs) Handles dgvAccountCodes.RowDeleting
    End Sub

    ''' <summary>
    ''' The library form gets this form's own table and adapter, so the accounts it imports go into
    ''' dtCostAccounts. The Activated refresh then reloads them once the modal dialog closes.
    ''' </summary>
    Private Sub btnImport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImport.ItemClick

        Dim importFrm As New frmCostAccLibrary

        importFrm.dgvCostAccLib.OptionsSelection.MultiSelect = True
        importFrm.dgvCostAccLib.OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect

        importFrm.dtImport = Me.dtCostAccounts
        importFrm.taImport = Me.taCostAccounts
        importFrm.pgrDialog.Visible = True
        importFrm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Copies the focused pay item's description onto the focused account row and rebuilds that
    ''' account's code from the old code plus the pay number.
    ''' </summary>
    Private Sub btnPayItemDesc_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayItemDesc.ItemClick

        Dim currentView As GridView = CType(grcAccountCodes.FocusedView, GridView)
        Dim currentRow As Integer = currentView.FocusedRowHandle

        ' The filter row and the new-item row hold no saved pay item, so they are rejected like
        ' any other view.
        If currentView.Name <> dgvPayItems.Name Then
            XtraMessageBox.Show("Please select a valid Pay Item row.", "Use Pay Item Desc.")
            Exit Sub
        ElseIf currentView.IsFilterRow(currentRow) Then
            XtraMessageBox.Show("Please select a valid Pay Item row.", "Use Pay Item Desc.")
            Exit Sub
        ElseIf currentView.IsNewItemRow(currentRow) Then
            XtraMessageBox.Show("Please select a valid Pay Item row.", "Use Pay Item Desc.")
            Exit Sub

        Else
            Dim payDe_str As String = CType(currentView.GetFocusedRowCellValue(colCmoPayDe), String)
            Dim payNo_str As String = CType(currentView.GetFocusedRowCellValue(colCmoPayNo), String)

            ' The old code is read here, before the new code is set, so it serves as the prefix.
            ' For example, "03.100" with pay number "12" becomes "03.100-12".
            Dim accountCode As String = dgvAccountCodes.GetFocusedRowCellDisplayText(colCmoCosAccCode)
            Dim newDe_str As String = accountCode & "-" & payNo_str

            dgvAccountCodes.SetFocusedRowCellValue(colCmoCosAccDesc, payDe_str)
            dgvAccountCodes.SetFocusedRowCellValue(colCmoCosAccCode, newDe_str)

            ' UpdateCurrentRow commits the row only when the editor posts, and the commit raises
            ' RowUpdated, which saves through UpdateCostAccounts.
            If dgvAccountCodes.PostEditor Then
                dgvAccountCodes.UpdateCurrentRow()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Recalculates only; the grids keep their old values until the next refresh, such as the next
    ''' activation.
    ''' </summary>
    Private Sub btnAssign_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAssign.ItemClick
        CalcCostAccounts()
    End Sub

    Private Sub btnUnassigned_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUnassigned.ItemClick
        UnassignedCostCalc()
    End Sub

    ''' <summary>
    ''' Saved under the same LayoutId that Load passes to SystemGridLayout, so the grid reopens as
    ''' it was left.
    ''' </summary>
    Private Sub frmPrjCosAcc_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        modProjects.SaveGridLayout(dgvAccountCodes, LayoutId, True)
    End Sub

    ''' <summary>
    ''' Toggles the chart panel; the chart data is refreshed with the tables whether or not the
    ''' panel is shown.
    ''' </summary>
    Private Sub btnShowCharts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnShowCharts.ItemClick
        If pnlAnalytics.Visible Then
            pnlAnalytics.Visible = False

        Else
            pnlAnalytics.Visible = True

        End If
    End Sub

    Private Sub btnOK_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOK.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancel.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Posting and committing the open edit first lets RowUpdated save it before the form closes.
    ''' DialogResult is left unset here.
    ''' </summary>
    Private Sub btnSaveAndClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSaveAndClose.ItemClick

        Dim modDialog As GridView = dgvAccountCodes
        With modDialog
            .PostEditor()
            .UpdateCurrentRow()
            .CloseEditor()
        End With
        Me.Close()

    End Sub

    ''' <summary>
    ''' Fires on every activation, including the first showing after Load and the return from the
    ''' import dialog, so each one reloads all bound tables from the database.
    ''' </summary>
    Private Sub frmPrjCosAcc_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RefreshCostAccountTables()
    End Sub


    ''' <summary>
    ''' Loads the project's cost accounts with their pay items, work tasks and estimated and actual
    ''' resources as detail levels, the charts, and the account grid's stored layout, whose id the
    ''' closing save writes back.
    ''' </summary>
    Private Sub frmPrjCosAcc_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadPrjCostAcc()
        ' The grid is bound only after the relations exist, so it can build its detail levels, and
        ' the stored layout is applied after binding.
        grcAccountCodes.DataSource = dtCostAccounts
        LoadCharts()
        SystemGridLayout(dgvAccountCodes, LayoutId)
        ' The screen has loaded: the wait form OpenPrjAccountCodes started goes.
        StopWaitForm()
    End Sub
End Class
