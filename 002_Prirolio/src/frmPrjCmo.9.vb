' Handles the ribbon buttons of the cost model page, whose grid grcPrjCmo nests pay items
' (dgvCmoPayMa), work tasks (dgvCmoCosMa) and resources (dgvCmoResMa) as master and detail views.
' Most handlers first commit the pending cell edit and check the focused or selected row, then
' hand the rows to helpers. Many of them finish with clsCostModel.CalcPrjMaster so project totals
' follow the change. The two library sync routines copy values from dtResourceLibrary into the
' rows of clsCostModel.DT_CmoResMa, stamp them and pass them to UpdateResources. Paste branches on
' CostModel.copyMode, which takes the same "Pay", "Cost" and "Resource" values that the copy
' handler assigns.
Imports System.Threading
Imports Newtonsoft.Json
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.UI
Imports DevExpress.XtraDiagram
Imports DevExpress.XtraDiagram.Commands
Imports DevExpress.XtraDiagram.Services
Imports DevExpress.XtraDialogs
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Extensions
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraVerticalGrid.Events
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes
Imports Microsoft.VisualBasic.ApplicationServices
Imports CaltaBex.modPrjController
Imports CaltaBex.modPrirolio
Imports Prirolio.modSystem
Imports System.Text.Json
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraLayout
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.XtraNavBar

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Updates only the resource rows whose CmoResMaTy equals ResourceType. Each row is matched to
    ''' its library row by primary key through CmoResLiId. For example, with ResourceType 200, a
    ''' type 200 row with CmoResLiId 15 takes its rate, unit, notes and equipment columns from
    ''' library row 15, and rows of other types are left alone.
    ''' </summary>
    Private Sub SyncResourceCategoryWithLibrary(ByVal ResourceType As Integer)

        ' The wait form is stopped at the end and also inside the Catch. After the first failing
        ' row the loop goes on without it.
        bidcrm.StartWaitForm("Prirolio", "Loading...")

        For Each row In clsCostModel.DT_CmoResMa.Rows
            '
            Try

                ' A DBNull CmoResLiId fails this Integer conversion and goes to the Catch block.
                ' This happens before the type test, so it applies to rows of any type.
                Dim resLiId As Integer = row.Item("CmoResLiId")
                ' Rows.Find needs a primary key on dtResourceLibrary and returns Nothing when no
                ' row has that key. The first dr.Item below then throws, and the exception is
                ' caught for that row alone.
                Dim dr As DataRow = dtResourceLibrary.Rows.Find(resLiId)

                '
                If ResourceType = row.Item("CmoResMaTy") Then


                    ' Rows of type 200 also receive the six CmoResLiEqp columns. Every matched
                    ' type then gets the rate, unit and notes assignments that follow.
                    Select Case (row.Item("CmoResMaTy"))
                        Case 200

                            row.Item("CmoResLiEqpFuelCons") = dr.Item("CmoResLiEqpFuelCons")
                            row.Item("CmoResLiEqpFuelType") = dr.Item("CmoResLiEqpFuelType")
                            row.Item("CmoResLiEqpMaintCost") = dr.Item("CmoResLiEqpMaintCost")
                            row.Item("CmoResLiEqpOwnCost") = dr.Item("CmoResLiEqpOwnCost")
                            row.Item("CmoResLiEqpRepCost") = dr.Item("CmoResLiEqpRepCost")
                            row.Item("CmoResLiEqpWearCost") = dr.Item("CmoResLiEqpWearCost")


                    End Select

                    ' The resource rate is taken from the library column CmoResLiBr, not from a
                    ' column of the same name.
                    row.Item("CmoResRate") = dr.Item("CmoResLiBr")
                    row.Item("CmoResUm") = dr.Item("CmoResLiUm")

                    row.Item("CmoResMaNotes") = dr.Item("CmoResLiNotes")
                    ' The modified stamps are set to the current user and time. The created
                    ' stamps are only filled when they are empty.
                    If IsDBNull(row.Item("AlvariaCrBy")) Then
                        row.Item("AlvariaCrBy") = curUser
                        row.Item("AlvariaCrByDa") = MySqlConnections.DateTimeMySqlFormat(Now)
                    End If
                    row.Item("AlvariaMoBy") = curUser
                    row.Item("AlvariaMoByDa") = MySqlConnections.DateTimeMySqlFormat(Now)

                End If

            Catch ex As Exception

                ' The message appears once for each row that fails, because the loop goes on to
                ' the next row after the Catch.
                bidcrm.StopWaitForm()
                XtraMessageBox.Show("Some resources could not be updated from Library", "Resource Sync", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try

        Next
        '
        clsCostModel.UpdateResources()
        ' This routine recalculates with CalcPrjMaster, while SyncResourcesWithLibrary uses
        ' ClearFillCalcProject after its update.
        clsCostModel.CalcPrjMaster()
        bidcrm.StopWaitForm()
    End Sub
    ''' <summary>
    ''' Does the same library copy as SyncResourceCategoryWithLibrary but with no type filter, so
    ''' every row in DT_CmoResMa is touched. Each matched row also gets a new modified stamp.
    ''' </summary>
    Private Sub SyncResourcesWithLibrary()
        '
        bidcrm.StartWaitForm("Prirolio", "Loading...")
        '
        For Each row In clsCostModel.DT_CmoResMa.Rows
            '
            Try

                Dim resLiId As Integer = row.Item("CmoResLiId")
                Dim dr As DataRow = dtResourceLibrary.Rows.Find(resLiId)



                ' Only type 200 rows get the equipment columns here. Rows of every other type fall
                ' through to the shared assignments.
                Select Case (row.Item("CmoResMaTy"))
                    Case 200

                        row.Item("CmoResLiEqpFuelCons") = dr.Item("CmoResLiEqpFuelCons")
                        row.Item("CmoResLiEqpFuelType") = dr.Item("CmoResLiEqpFuelType")
                        row.Item("CmoResLiEqpMaintCost") = dr.Item("CmoResLiEqpMaintCost")
                        row.Item("CmoResLiEqpOwnCost") = dr.Item("CmoResLiEqpOwnCost")
                        row.Item("CmoResLiEqpRepCost") = dr.Item("CmoResLiEqpRepCost")
                        row.Item("CmoResLiEqpWearCost") = dr.Item("CmoResLiEqpWearCost")


                End Select

                row.Item("CmoResRate") = dr.Item("CmoResLiBr")
                row.Item("CmoResUm") = dr.Item("CmoResLiUm")

                row.Item("CmoResMaNotes") = dr.Item("CmoResLiNotes")
                If IsDBNull(row.Item("AlvariaCrBy")) Then
                    row.Item("AlvariaCrBy") = curUser
                    row.Item("AlvariaCrByDa") = MySqlConnections.DateTimeMySqlFormat(Now)
                End If
                row.Item("AlvariaMoBy") = curUser
                row.Item("AlvariaMoByDa") = MySqlConnections.DateTimeMySqlFormat(Now)

            Catch ex As Exception

                bidcrm.StopWaitForm()
                XtraMessageBox.Show("Some resources could not be updated from Library", "Resource Sync", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try

        Next
        ' UpdateResources runs once after the loop. Rows edited before a failing row are therefore
        ' passed on together with the later ones.
        clsCostModel.UpdateResources()
        clsCostModel.ClearFillCalcProject()
        bidcrm.StopWaitForm()
    End Sub

    Private Sub btnLayoutSave_Click(sender As Object, e As EventArgs)

    End Sub

#Region "Page Cost Model Buttons"


    ''' <summary>
    ''' Adds a work task under the focused pay item. The new item row and the filter row are
    ''' rejected before asking for a DataRow, because neither has a data row to act as parent.
    ''' </summary>
    Private Sub btnCmoAddCostItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCmoAddCostItem.ItemClick
        '
        Dim dgv As GridView = dgvCmoPayMa
        '
        CommitCellChanges(dgv)
        Dim iRow = dgv.FocusedRowHandle
        '
        If iRow = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
            XtraMessageBox.Show("Please Select a valid row And Try again.")
            Exit Sub
        End If
        If dgv.IsFilterRow(iRow) Then
            XtraMessageBox.Show("Please Select a valid row And Try again.")
            Exit Sub
        End If
        '
        Dim dr = dgvCmoPayMa.GetFocusedDataRow
        If IsNothing(dr) Then
            XtraMessageBox.Show("No Pay Item is selected, select Pay Item and try again.", "New Work Task", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        '
        Dim itmTag As Integer = 0
        '
        Dim modRef As Boolean = False
        '

        InsertCostItems(clsCostModel.DT_CmoCosMa, clsCostModel.TA_CmoCosMa, dr, clsCostModel.DR_PrjInfo, itmTag)

        ' The relation name "cmopayma_cmocosma" opens the detail of the focused pay item, so the
        ' work task just inserted can be seen.
        dgv.ExpandMasterRow(iRow, "cmopayma_cmocosma")

    End Sub
    Private Sub btnCosImportPS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ImportFromPlanswift("CostItem")
    End Sub
    Private Sub btnCosPaste_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCosPaste.ItemClick
        'get copy mode
        CommitCellChanges(ActiveGridView)
        ' An empty copyMode means no copy action has set a mode, so paste stops with a message.
        Dim copyMode As String = CostModel.copyMode
        '
        If copyMode = "" Then
            XtraMessageBox.Show("Please perform copy action before pasting.", "Paste", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        '
        Select Case copyMode
            ' Each branch starts its own wait form with its own caption. CalcPrjMaster and
            ' StopWaitForm after the Select run whichever branch was taken.
            Case "Pay"
                '
                bidcrm.StartWaitForm("Pasting Pay Items", "Loading...")
                '
                Call PastePayItems(clsCostModel.curProject, clsCostModel.WoId, False)
                SetLastRow(dgvCmoPayMa, 20)

            Case "Cost"

                bidcrm.StartWaitForm("Pasting Work Tasks", "Loading...")
                PasteCopiedWorkTasks()

            Case "Resource"
                bidcrm.StartWaitForm("Pasting Resources", "Loading...")
                PasteResources()

        End Select
        '
        clsCostModel.CalcPrjMaster()
        bidcrm.StopWaitForm()
    End Sub
    ''' <summary>
    ''' Sets copyMode from the name of the focused detail view. If the view has any other name,
    ''' copyMode keeps its earlier value and the second Select acts on that value.
    ''' </summary>
    Private Sub btnCosCopy_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCosCopy.ItemClick
        CommitCellChanges(ActiveGridView)
        '
        Dim dgv As GridView = grcPrjCmo.FocusedView
        '
        Select Case dgv.Name
            Case "dgvCmoPayMa"
                copyMode = "Pay"
            Case "dgvCmoCosMa"
                copyMode = "Cost"
            Case "dgvCmoResMa"
                copyMode = "Resource"
        End Select
        '
        Select Case copyMode
            Case "Pay"
                ' CopyPayItems is the only copy helper given the view. The work task and resource
                ' helpers are called without arguments.
                Call CopyPayItems(dgv)
            Case "Cost"
                Call CopyCostItems()
            Case "Resource"
                Call CopyResources()
        End Select
    End Sub
    Private Sub btnCosCodeSummary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCosCodeSummary.ItemClick
        CostCodeSummary()
    End Sub
    Private Sub btnCosAccountCodes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        AssignCostCodesDev()
    End Sub
    Private Sub btnPayImportPS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayImportPS.ItemClick
        ' Passes "Pay Item" to ImportFromPlanswift; the work task import handler passes "CostItem"
        ' instead.
        ImportFromPlanswift("Pay Item")
    End Sub
    Private Sub btnCosMove_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCosMove.ItemClick
        CommitCellChanges(ActiveGridView)
        MoveCostItems()
    End Sub
    Private Sub btnPayItmHistory_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayItmHistory.ItemClick
        PayItemHistory()
    End Sub
    ''' <summary>
    ''' Checks the filter row before the data row because a filter row gives no DataRow. The focused
    ''' row of ActiveGridView is what gets tested.
    ''' </summary>
    Private Sub btnAssignPhases_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAssignPhases.ItemClick
        Dim dgv As GridView = ActiveGridView
        '
        If dgv.IsFilterRow(dgv.FocusedRowHandle) Then
            XtraMessageBox.Show("This Is a Filter Row, please Select a grid row And Try again.", "Assign Phases")
            Exit Sub
        End If
        '
        If IsNothing(dgv.GetFocusedDataRow) Then
            XtraMessageBox.Show("No row Is selected, please Select a grid row And Try again.", "Assign Phases")
            Exit Sub
        End If
        '
        Call AssignPhases()
        '
    End Sub
    ''' <summary>
    ''' Uses the same two checks as Assign Phases, but on grcPrjCmo.FocusedView rather than
    ''' ActiveGridView.
    ''' </summary>
    Private Sub btnPayAccountCodes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayAccountCodes.ItemClick
        Dim dgv As GridView = grcPrjCmo.FocusedView

        If dgv.IsFilterRow(dgv.FocusedRowHandle) Then
            XtraMessageBox.Show("This Is a Filter Row, please Select a grid row And Try again.", "Assign Account Codes")
            Exit Sub
        End If

        If IsNothing(dgv.GetFocusedDataRow) Then
            XtraMessageBox.Show("No row Is selected, please Select a grid row And Try again.", "Assign Account Codes")
            Exit Sub
        End If
        '
        AssignCostAccounts()
    End Sub
    Private Sub btnCopyFromHistory_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCopyFromHistory.ItemClick
        Dim dgv As GridView = dgvCmoPayMa
        CommitCellChanges(dgv)

        ' ValidateGridRow receives the button caption. The single-row rule is checked only after
        ' it passes.
        If ValidateGridRow(dgv, e.Item.Caption) Then

            If dgv.SelectedRowsCount > 1 Then
                XtraMessageBox.Show("Please Select only one row To perform this Function.")
                Exit Sub
            End If
            '
            CopyPayItemsFromHistory(dgv)

        End If
    End Sub
    Private Sub btnPasteFromExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        CommitCellChanges(ActiveGridView)
        PasteFromExcel()
    End Sub
    ''' <summary>
    ''' For pay items, each selected row's CmoPayId is passed to CreateWorkTaskGroup and the pay
    ''' items are then refilled. For work tasks the view, table and adapter go to
    ''' SendWorkTaskToCostDB.
    ''' </summary>
    Private Sub btnPaySendToLibrary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPaySendToLibrary.ItemClick
        Dim dgv As GridView = grcPrjCmo.FocusedView
        '
        Select Case dgv.Name
            Case "dgvCmoPayMa"
                '
                Dim rowHandlers() As Integer = dgv.GetSelectedRows()
                ' The upper bound is Count - 1, so with no selected rows it is -1 and the loop
                ' does not run.
                Dim selRows As Integer = rowHandlers.Count - 1
                '
                For i = 0 To selRows
                    Dim dr As DataRow = dgv.GetDataRow(rowHandlers(i))

                    Call CreateWorkTaskGroup(dr.Item("CmoPayId"))
                Next
                '
                clsCostModel.FillPayItems()

            Case "dgvCmoCosMa"
                '
                SendWorkTaskToCostDB(dgv, clsCostModel.DT_CmoCosMa, clsCostModel.TA_CmoCosMa)
            Case Else
                XtraMessageBox.Show("Please select a valid row And try again.")
        End Select
        '
        bidcrm.StopWaitForm()
    End Sub
    Private Sub btnPayExportExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayExportExcel.ItemClick
        CommitCellChanges(ActiveGridView)

        ' The path is prjDirectory, then curProject, then "_PayItems.xlsx" with no separator
        ' added. For a project P100 this gives prjDirectory followed by P100_PayItems.xlsx, so
        ' prjDirectory must already end with a separator.
        dgvCmoPayMa.ExportToXlsx(clsCostModel.prjDirectory & curProject & "_PayItems.xlsx")

    End Sub
    Private Sub btnPayLock_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayLock.ItemClick
        PayItemLockUnlock()
    End Sub
    Private Sub btnPaySelectedTotal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        CommitCellChanges(ActiveGridView)

        CalcSelectedPayTotal()
    End Sub
    Private Sub btnPayItemBalance_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayItemBalance.ItemClick
        CommitCellChanges(ActiveGridView)

        ' Recalculation runs before UpdatePayItems, so the pay item rows hold the recalculated
        ' values when they are passed on.
        clsCostModel.CalcPrjMaster()
        clsCostModel.UpdatePayItems()
    End Sub
    Private Sub btnPaySyncLibrary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPaySyncLibrary.ItemClick


        ' The wait form covers only the SyncPayItems call, which is given the "Selected" argument.
        bidcrm.StartWaitForm("Prirolio", "Loading...")
        SyncPayItems("Selected")
        bidcrm.StopWaitForm()

    End Sub

    Private Sub btnRptPayCost_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptPayCost.ItemClick
        RunCostReport("Project", 3, 0)
    End Sub
    Private Sub btnPrjRptAccountCodes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjRptAccountCodes.ItemClick
        RunCostAccountBudget()
    End Sub
#End Region
#Region "Page Cost Model Resource Buttons"
    Private Sub btnResAddResource_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnResAddResource.ItemClick
        ' ========================================================================
        ' Purpose: Add selected resources to Resource Master from Resource Library
        '          Supports multiple row selection
        ' ========================================================================

        ' Get the focused grid view
        Dim dgv As GridView = grcPrjCmo.FocusedView

        Try

            If IsNothing(dgv) Then
                XtraMessageBox.Show("No active grid is selected. Please select a Work Task row and try again.",
                                "Add Resource", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' Commit any active cell changes
            CommitCellChanges(dgv)

            ' Determine target for adding resources
            Dim selectedTasks As List(Of DataRow)
            Dim targetView As GridView = dgv

            ' Resources are always attached to work tasks. From a resource row the parent work
            ' task view is used, so the selected tasks are read from that level.
            Select Case dgv.Name

                Case "dgvCmoResMa"
                    ' If on Resource row, get parent Work Task view
                    targetView = TryCast(dgv.ParentView, GridView)
                Case "dgvCmoCosMa"
                    ' If on Work Task row, use current view
                    targetView = dgv
                Case Else
                    XtraMessageBox.Show("Please select a Work Task row and try again.",
                                    "Add Resource", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
            End Select

            ' Get the selected rows
            selectedTasks = GetSelectedGridRows(targetView)

            ' ResourceSelection gets the selected work task rows together with the resource table
            ' and its adapter. CalcPrjMaster runs only if it returns without an exception, and any
            ' exception message is shown to the user.
            Call ResourceSelection(selectedTasks, clsCostModel.DT_CmoResMa, clsCostModel.TA_CmoResMa, curProject)

            clsCostModel.CalcPrjMaster()

        Catch ex As Exception
            XtraMessageBox.Show("Unable to add resource. " + ex.Message, "Add Resource", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    Private Sub btnRptResUtilization_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptResUtilization.ItemClick
        CommitCellChanges(ActiveGridView)

        ' The empty If branch serves as a guard. The handler continues only when the active view
        ' is the resource grid.
        If DirectCast(ActiveGridView, GridView).Name = "dgvCmoResMa" Then

        Else
            XtraMessageBox.Show("Please Select a resource!", "Resource Total", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub

        End If

        Dim iPayId As Integer = 0
        '
        Dim dgv As GridView = ActiveGridView

        Dim iRow As Integer = dgv.FocusedRowHandle
        Dim dr As DataRow = dgv.GetFocusedDataRow
        If IsNothing(dr) Then
            XtraMessageBox.Show("Please Select a resource!", "Resource Total", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' The report is keyed by the resource's library id CmoResLiId, passed with curProject, not
        ' by the resource row's own id.
        Dim resLiId As Integer = dr.Item("CmoResLiId")

        Call ResourceUtilization(resLiId, curProject)
        bidcrm.StopWaitForm()
    End Sub
    Private Sub btnRptResQteHistory_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptResQteHistory.ItemClick
        '
        Dim dgv As GridView = grcPrjCmo.FocusedView

        ' AndAlso stops GetFocusedDataRow from being called when the focused view is not the
        ' resource grid.
        If dgv.Name = "dgvCmoResMa" AndAlso dgv.GetFocusedDataRow() IsNot Nothing Then

            Dim dr As DataRow = dgv.GetFocusedDataRow()

            ' Passes the focused resource's library id and its quantity CmoResQty to QuoteHistory.
            Call QuoteHistory(dr.Item("CmoResLiId"), dr.Item("CmoResQty"))
        Else
            XtraMessageBox.Show("Please Select a resource And Try again.")
        End If
    End Sub
    Private Sub btnResSwap_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnResSwap.ItemClick
        CommitCellChanges(ActiveGridView)
        '
        Call SwapResources()
    End Sub
    Private Sub btnResSyncLibrary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnResSyncLibrary.ItemClick
        CommitCellChanges(ActiveGridView)

        ' The pending edit is committed first, so the editor's value reaches the row before the
        ' library sync overwrites the rate, unit, notes and equipment columns.
        SyncResourcesWithLibrary()
    End Sub
#End Region
    Private Sub btnLayoutSave_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLayoutSave.ItemClick
        ' CInt turns an empty (Nothing) editor value into 0.
        Dim ilayoutId As Integer = CInt(beiDevGridLayouts.EditValue)

        SaveDevCmoGridLayout(grcPrjCmo, ilayoutId)
        ' If ilayoutId no longer equals the editor value after saving, the layouts dropdown is
        ' refreshed and then set to ilayoutId. The refresh comes first so the list holds that id
        ' when it is selected.
        If ilayoutId <> beiDevGridLayouts.EditValue Then
            DropDowns.RefreshWoInfoLayouts()
            beiDevGridLayouts.EditValue = ilayoutId
        End If
    End Sub


End Class
