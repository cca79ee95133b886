' Ribbon command handlers for the project cost-model form cover resources, pay items, imported
' cost items, work tasks and takeoff items. Many follow one pattern: commit pending grid edits,
' check the focused or selected row of the active grid view, change rows in tables held by
' clsCostModel, save them with its Update methods, then recalculate with CalcPrjMaster. Long
' operations are bracketed by StartWaitForm and StopWaitForm. The two takeoff methods use the
' PlanSwift9 API to create an item under the Job\Takeoff folder and store its path in the row's
' PlanswiftPath column. They also write the row's ids and description into Prirolio properties so
' the takeoff item can be tied back to its pay item or work task.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars.Docking2010.Views

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Resources"

    ''' <summary>
    ''' Opens the equipment dialog for the resource's CmoResMaId. Only when the dialog returns OK
    ''' and the user answers Yes does it push the rate to project resources through
    ''' UpdateEquipmentRate and recalculate. A null row or a null CmoResLiId stops with a warning
    ''' before the dialog opens.
    ''' </summary>
    Private Sub EditEquipmentRate(ByVal drEquipResource As DataRow)
        If drEquipResource Is Nothing Then
            XtraMessageBox.Show("No resource row is selected.", "Edit Equipment Rate", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        ' A row must carry a CmoResLiId to get past this check, even though only CmoResMaId is
        ' used below.
        If drEquipResource.IsNull("CmoResLiId") Then
            XtraMessageBox.Show("The selected resource is missing a library id and cannot be synchronized.", "Edit Equipment Rate", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        Using diaEditEquipment As New diaEditEquipment
            ' The id is kept in equipId so the update after the dialog targets the same resource
            ' the dialog edited.
            Dim equipId = CInt(drEquipResource("CmoResMaId"))
            diaEditEquipment.equipmentId = equipId
            diaEditEquipment.FormType = "Project"
            ' ShowDialog blocks until the dialog closes. Its DialogResult is read afterwards,
            ' still inside the Using block, so the dialog has not yet been disposed.
            diaEditEquipment.ShowDialog()

            If diaEditEquipment.DialogResult = DialogResult.OK Then
                Dim confirmation = XtraMessageBox.Show("Do you want to update all resources in the project?", "Edit Equipment Rate", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                If confirmation = DialogResult.Yes Then
                    StartWaitForm("Updating Equipment", "Loading...")
                    ' The Finally closes the wait form even if the update or the recalculation
                    ' throws; the exception itself still propagates to the caller.
                    Try
                        UpdateEquipmentRate(equipId)
                        ' Recalculation runs after the rate update, so project totals are computed
                        ' from the new rates.
                        clsCostModel.CalcPrjMaster(False, "", False)
                    Finally
                        StopWaitForm()
                    End Try
                End If
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Each sync button passes its own fixed category code to SyncResourceCategoryWithLibrary; the
    ''' six handlers differ only in that code.
    ''' </summary>
    Private Sub btnSyncLabor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSyncLabor.ItemClick
        SyncResourceCategoryWithLibrary(100)
    End Sub

    Private Sub btnSyncOpEqp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSyncOpEqp.ItemClick
        SyncResourceCategoryWithLibrary(200)
    End Sub

    Private Sub btnSyncMiscEquip_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSyncMiscEquip.ItemClick
        SyncResourceCategoryWithLibrary(210)
    End Sub

    Private Sub btnSyncMaterials_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSyncMaterials.ItemClick
        SyncResourceCategoryWithLibrary(300)
    End Sub

    Private Sub btnSyncSubs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSyncSubs.ItemClick
        SyncResourceCategoryWithLibrary(400)
    End Sub

    Private Sub btnSyncOther_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSyncOther.ItemClick
        SyncResourceCategoryWithLibrary(500)
    End Sub

    ''' <summary>
    ''' Syncs only the focused resource row of dgvCmoResMa. When any other grid is active, the click
    ''' does nothing and shows no message.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Dim dgv = ActiveGridView
        If dgv.Name = dgvCmoResMa.Name Then
            ' The new-item row and the auto-filter row have special handles with no data behind
            ' them, so both are rejected before any cell value is read.
            If dgv.IsNewItemRow(dgv.FocusedRowHandle) Then
                XtraMessageBox.Show("This is a New Item Row, please select a Resource row and try again.", "Sync Resource")
                Return
            ElseIf dgv.IsFilterRow(dgv.FocusedRowHandle) Then
                XtraMessageBox.Show("This is a Filter Row, please select a Resource row and try again.", "Sync Resouce")
                Return
            End If

            ' GetRowCellValue can give Nothing or DBNull here; both are rejected so the CInt below
            ' always receives a value.
            Dim resLiIdValue = dgv.GetRowCellValue(dgv.FocusedRowHandle, colCmoResLiId)
            If resLiIdValue Is Nothing OrElse IsDBNull(resLiIdValue) Then
                XtraMessageBox.Show("The selected resource is missing a library id and cannot be synchronized.", "Sync Resource", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            SyncResourceSelectedWithLibrary(CInt(resLiIdValue))
        End If
    End Sub

#End Region

#Region "Pay Item"

    ''' <summary>
    ''' Copies each checked library soft-cost row into the project soft-cost table, matching columns
    ''' by name, then recalculates soft costs, pay items and the project master. Cancelling the
    ''' dialog exits before any table is changed.
    ''' </summary>
    Private Sub btnImportSoftCost_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportSoftCost.ItemClick
        Dim selectedSftClib As New ArrayList
        Using diaMultiSoftCost As New frmProjectSoftCostLibrary
            diaMultiSoftCost.pgrDialog.Visible = True
            ' Checkbox multi-select lets the user pick several library rows in one pass.
            diaMultiSoftCost.dgvProjectSoftCostLibrary.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
            diaMultiSoftCost.ShowDialog()
            If diaMultiSoftCost.DialogResult = DialogResult.OK Then
                Dim dgvM = diaMultiSoftCost.dgvProjectSoftCostLibrary
                ' Selected handles can be negative, for example for group rows. Only handles of 0
                ' or more map to data rows, so only those are kept.
                Dim rowHandles As Integer() = dgvM.GetSelectedRows()
                For irh = 0 To rowHandles.Length - 1
                    Dim rowHandle As Integer = rowHandles(irh)
                    If rowHandle >= 0 Then
                        ' The data rows are gathered before the Using block ends and the dialog is
                        ' disposed, so the loop below no longer needs the dialog's grid.
                        selectedSftClib.Add(dgvM.GetDataRow(rowHandle))
                    End If
                Next
            Else
                Exit Sub
            End If
        End Using

        Dim dtw As DataTable = clsCostModel.clsProjectSoftCost.dtProjectSoftCost
        Dim taw = clsCostModel.clsProjectSoftCost.taProjectSoftCost

        Try
            For srlib = 0 To selectedSftClib.Count - 1
                Dim drPrjSftCost = CType(selectedSftClib(srlib), DataRow)
                Dim drw As DataRow = dtw.NewRow

                ' Only columns present in both tables are copied, and project columns absent from
                ' the library row keep their defaults. For example, a library row with columns A
                ' and B, copied into a project table with A, B and C, sets A and B and leaves C at
                ' its default.
                For Each column As DataColumn In dtw.Columns
                    If drPrjSftCost.Table.Columns.Contains(column.ColumnName) Then
                        drw(column.ColumnName) = drPrjSftCost(column.ColumnName)
                    End If
                Next

                dtw.Rows.Add(drw)
                ' Saving happens inside the loop, once per added row, so each row is persisted
                ' before the next one is built.
                clsCostModel.clsProjectSoftCost.UpdateSoftCosts()

            Next
        Finally
        End Try
        ' These recalculations run once after all rows are added. They also run when the dialog
        ' returned OK with nothing checked, in which case the loop body never executes.
        clsCostModel.clsProjectSoftCost.CalculateSoftCost()
        clsCostModel.UpdatePayItems()
        clsCostModel.CalcPrjMaster(False, "", False)
        StopWaitForm()


    End Sub

    ''' <summary>
    ''' Adds a pay item with the next pay number and the typed description, saves it, and scrolls
    ''' the new row to the top of dgvCmoPayMa.
    ''' </summary>
    Private Sub btnAddPayItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddPayItem.ItemClick
        Dim de As String = String.Empty
        de = XtraInputBox.Show("Enter Pay Item Description:", "Pay Item", "")

        ' A description that is Nothing, empty or only whitespace stops here, before the wait form
        ' starts or any row is created.
        If String.IsNullOrWhiteSpace(de) Then
            XtraMessageBox.Show("Operation cancelled. Description cannot be empty.", "Cancelled", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        StartWaitForm("Adding Pay Item", "Loading...")

        Dim dr As DataRow = clsCostModel.DT_CmoPayMa.NewRow
        ' The number comes from CostModel.NextCmoPayNo for the current project and WoId and is
        ' assigned before the row is added to the table.
        dr("CmoPayNo") = CostModel.NextCmoPayNo(clsCostModel.curProject, clsCostModel.WoId)
        dr("CmoPayDe") = de
        clsCostModel.DT_CmoPayMa.Rows.Add(dr)
        clsCostModel.UpdatePayItems()

        StopWaitForm()
        ' The row is looked up in the grid by its CmoPayId only after UpdatePayItems has saved it.
        FocusRowAtTop(dgvCmoPayMa, dr, "CmoPayId")

    End Sub

    ''' <summary>
    ''' Finds the grid row whose keyField equals the data row's value, focuses it, and scrolls so it
    ''' becomes the first visible row. Nothing happens when dataRow is Nothing or when LocateByValue
    ''' finds no matching row.
    ''' </summary>
    Public Sub FocusRowAtTop(gridView As GridView, dataRow As DataRow, keyField As String)
        If dataRow Is Nothing Then Exit Sub
        Dim keyValue = dataRow(keyField)
        Dim rowHandle As Integer = gridView.LocateByValue(keyField, keyValue)
        If rowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then Exit Sub
        gridView.FocusedRowHandle = rowHandle
        ' TopRowIndex takes a visible index rather than a row handle, so the handle is converted
        ' first; the two differ once the grid is sorted or grouped.
        gridView.TopRowIndex = gridView.GetVisibleIndex(rowHandle)
    End Sub

    ''' <summary>
    ''' Focuses, selects and scrolls to the row with handle RowCount minus one in dgvCmoPayMa; with
    ''' RowCount 5, handle 4 is used. An empty grid is left untouched.
    ''' </summary>
    Public Sub FocusLastRow()
        Dim gvm = dgvCmoPayMa
        If gvm.RowCount > 0 Then
            Dim lastRowHandle As Integer = gvm.RowCount - 1

            gvm.FocusedRowHandle = lastRowHandle
            gvm.SelectRow(lastRowHandle)
            gvm.MakeRowVisible(lastRowHandle)
        End If
    End Sub

    ''' <summary>
    ''' Opens the tasks form for the focused pay item as a document in the main form, unless a form
    ''' with the same tag is already open. The wait form is stopped on every path through this
    ''' handler.
    ''' </summary>
    Private Sub btnPayItemTasks_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayItemTasks.ItemClick
        StartWaitForm("Prirolio", "Loading...")
        Dim gv = ActiveGridView
        Dim validateGrid As Boolean = ValidateGridRow(gv, e.Item.Caption, True)
        If validateGrid = True Then

            Dim prjId As Integer = curProject
            Dim no = CStr(gv.GetFocusedRowCellValue(colCmoPayNo))
            Dim de = CStr(gv.GetFocusedRowCellValue(colCmoPayDe))
            Dim noDe As String = no & " " & de
            ' The tag joins the button caption, pay number and description. For example, caption
            ' Tasks, number 10 and description Paving give "Tasks 10 Paving". CheckForForm uses
            ' this tag to detect an open copy.
            Dim frmTag As String = e.Item.Caption & " " & noDe

            Dim PayItem As Integer = CInt(gv.GetFocusedRowCellValue(colCmoPayId))

            Dim formActive = CheckForForm(frmTag)
            If formActive = True Then
                ' The wait form was started before validation, so this early exit must stop it
                ' too.
                StopWaitForm()
                Exit Sub
            End If

            Dim frm As New frmTasks
            With frm
                .projectId = prjId
                .prjDesc = noDe
                .frmType = "PayItem"
                .woId = 0
                .PayItem = PayItem
            End With
            With frm
                .Text = frmTag
                .Tag = frmTag
                ' Turning off TopLevel and removing the border lets the form be embedded as a
                ' document by the main form's document manager below.
                .TopLevel = False
                .FormBorderStyle = Windows.Forms.FormBorderStyle.None
                .Show()
            End With

            Dim doc As BaseDocument = mainForm.documentManager.View.AddDocument(frm)
        End If

        StopWaitForm()

    End Sub
#End Region

#Region "Import Cost Items"

    ''' <summary>
    ''' Sets a new quantity on the focused pay item, saves it, runs ExecuteCalcPayItemFromTotal for
    ''' that pay id, and then refills the pay items. A DBNull or zero entry, or a cancelled dialog,
    ''' leaves the row unchanged.
    ''' </summary>
    Private Sub btnChangeQtyRatio_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnChangeQtyRatio.ItemClick

        Dim activeView = DirectCast(ActiveGridView, DevExpress.XtraGrid.Views.Grid.GridView)
        ' Pending edits in the active grid are committed first, so the values read below include
        ' them.
        modGridView.CommitCellChanges(activeView)

        Dim gvm = DirectCast(dgvCmoPayMa, DevExpress.XtraGrid.Views.Grid.GridView)

        Dim focusedRowHandle As Integer

        focusedRowHandle = gvm.FocusedRowHandle
        ' The new-item row and the filter row are rejected, with the same message, before
        ' ValidateGridRow runs; a False result from ValidateGridRow also exits.
        If focusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
            XtraMessageBox.Show("Please select a valid row and try again.")
            Exit Sub
        ElseIf gvm.IsFilterRow(focusedRowHandle) Then
            XtraMessageBox.Show("Please select a valid row and try again.")
            Exit Sub
        End If

        Dim stopE = False
        stopE = modDevGrid.ValidateGridRow(gvm, "Change Qty Ratio", True)

        If stopE = False Then
            Exit Sub
        End If

        Dim nQty As Decimal
        Using diaCalcEdit As New diaCalcEdit
            diaCalcEdit.Text = "Change Qty Ratio"
            diaCalcEdit.lblDescription.Text = "New Qty for: " & gvm.GetFocusedRowCellValue(colCmoPayDe)
            Dim oCost As Object
            oCost = gvm.GetFocusedRowCellValue(colCmoPayQt.FieldName)
            ' The dialog opens with the current CmoPayQt, so the user edits from the existing
            ' quantity.
            diaCalcEdit.CalcEdit1.Value = oCost
            diaCalcEdit.ShowDialog()
            If diaCalcEdit.DialogResult = DialogResult.OK Then
                If IsDBNull(diaCalcEdit.CalcEdit1.Value) Then
                    XtraMessageBox.Show("Paste Operation is cancelled", "Input Error", MessageBoxButtons.OK)
                    Exit Sub
                ElseIf diaCalcEdit.CalcEdit1.Value = 0 Then
                    XtraMessageBox.Show("Paste Operation is cancelled", "Input Error", MessageBoxButtons.OK)
                    Exit Sub
                Else
                    nQty = diaCalcEdit.CalcEdit1.Value
                End If

                Dim focusRow = gvm.GetFocusedDataRow
                Dim payId As Integer = CInt(focusRow(colCmoPayId.FieldName))

                ' The new quantity is written and saved before ExecuteCalcPayItemFromTotal runs
                ' for this pay id, and FillPayItems then reloads the pay items.
                focusRow("CmoPayQt") = nQty
                clsCostModel.UpdatePayItems()

                CaltaBex.clsCostModel.ExecuteCalcPayItemFromTotal(payId)
                clsCostModel.FillPayItems()

            Else
                XtraMessageBox.Show("Paste Operation is cancelled", "Input Error", MessageBoxButtons.OK)
                Exit Sub

            End If
        End Using

    End Sub

    ''' <summary>
    ''' Pastes cost items from Excel under the focused pay item and expands that pay item's detail
    ''' rows. It passes False where the WithCost handler below passes True.
    ''' </summary>
    Private Sub btnImportCostItemsExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportCostItemsExcel.ItemClick

        Dim activeView = DirectCast(ActiveGridView, DevExpress.XtraGrid.Views.Grid.GridView)
        modGridView.CommitCellChanges(activeView)

        Dim gvm = DirectCast(dgvCmoPayMa, DevExpress.XtraGrid.Views.Grid.GridView)

        Dim focusedRowHandle As Integer

        focusedRowHandle = gvm.FocusedRowHandle
        If focusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
            XtraMessageBox.Show("Please select a valid row and try again.")
            Exit Sub
        ElseIf gvm.IsFilterRow(focusedRowHandle) Then
            XtraMessageBox.Show("Please select a valid row and try again.")
            Exit Sub
        End If

        Dim dataRow As DataRow = gvm.GetFocusedDataRow()
        ExcelPasteCostItems(dataRow, False)
        dgvCmoPayMa.ExpandMasterRow(gvm.FocusedRowHandle)

    End Sub

    ''' <summary>
    ''' Works like the Excel import above, but passes True to ExcelPasteCostItems and recalculates
    ''' the project master afterwards.
    ''' </summary>
    Private Sub btnImportCostItemsExcelWithCost_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportCostItemsExcelWithCost.ItemClick

        Dim activeView = DirectCast(ActiveGridView, DevExpress.XtraGrid.Views.Grid.GridView)
        modGridView.CommitCellChanges(activeView)

        Dim gvm = DirectCast(dgvCmoPayMa, DevExpress.XtraGrid.Views.Grid.GridView)

        Dim focusedRowHandle As Integer

        focusedRowHandle = gvm.FocusedRowHandle
        If focusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
            XtraMessageBox.Show("Please select a valid row and try again.")
            Exit Sub
        ElseIf gvm.IsFilterRow(focusedRowHandle) Then
            XtraMessageBox.Show("Please select a valid row and try again.")
            Exit Sub
        End If

        Dim dataRow As DataRow = gvm.GetFocusedDataRow()
        ExcelPasteCostItems(dataRow, True)
        dgvCmoPayMa.ExpandMasterRow(gvm.FocusedRowHandle)
        clsCostModel.CalcPrjMaster(False, "", False)
    End Sub
#End Region

#Region "Work Tasks"

    ''' <summary>
    ''' Runs clsCostModel.SyncCostItem on every selected work-task row of dgvCmoCosMa. Any other
    ''' active grid shows a message instead.
    ''' </summary>
    Private Sub btnSyncCostItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSyncCostItem.ItemClick
        Dim gvm = ActiveGridView

        If gvm.Name = dgvCmoCosMa.Name Then

            Dim passValidation As Boolean = ValidateGridRow(gvm, "Work Task Sync", True)
            If passValidation = True Then

                'grab selected rows
                Dim selectedRows As New ArrayList
                ' The data rows are collected before any sync, so the loop works on a fixed list
                ' of rows even if syncing changes the grid's handles.
                Dim rowHandles = gvm.GetSelectedRows()
                For rh = 0 To rowHandles.Length - 1
                    Dim rowHandle As Integer = rowHandles(rh)
                    If rowHandle >= 0 Then
                        selectedRows.Add(gvm.GetDataRow(rowHandle))
                    End If
                Next

                'execute
                Try
                    ' BeginUpdate suspends grid redraws during the loop, and the Finally calls
                    ' EndUpdate even if a sync throws.
                    gvm.BeginUpdate()
                    For rw = 0 To selectedRows.Count - 1
                        Dim dr = CType(selectedRows(rw), DataRow)
                        clsCostModel.SyncCostItem(dr)
                    Next
                Finally
                    gvm.EndUpdate()
                End Try
            End If
        Else
            XtraMessageBox.Show("Please select a valid Work Task row and try again.")
            Exit Sub

        End If
    End Sub

#End Region

#Region "Takeoff"

    ''' <summary>
    ''' Imports a takeoff template from Excel under the focused pay item, expands that pay item, and
    ''' recalculates the project master.
    ''' </summary>
    Private Sub btnLibTakeoffImport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLibTakeoffImport.ItemClick
        Dim activeView = DirectCast(ActiveGridView, DevExpress.XtraGrid.Views.Grid.GridView)
        modGridView.CommitCellChanges(activeView)

        StartWaitForm("Importing", "Loading...")

        Dim gvm = DirectCast(dgvCmoPayMa, DevExpress.XtraGrid.Views.Grid.GridView)

        Dim focusedRowHandle As Integer
        focusedRowHandle = gvm.FocusedRowHandle
        If focusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
            ' The wait form starts before the row checks here, so each early exit stops it before
            ' showing the message.
            StopWaitForm()
            XtraMessageBox.Show("Please select a valid row and try again.")
            Exit Sub
        ElseIf gvm.IsFilterRow(focusedRowHandle) Then
            StopWaitForm()
            XtraMessageBox.Show("Please select a valid row and try again.")
            Exit Sub
        End If

        Dim dataRow As DataRow = gvm.GetFocusedDataRow()
        ExcelCostItemTakeoffTemplateImport(dataRow)
        dgvCmoPayMa.ExpandMasterRow(gvm.FocusedRowHandle)
        clsCostModel.CalcPrjMaster(False, "", False)

    End Sub

    ''' <summary>
    ''' Creates a takeoff item for the focused work task. Only dgvCmoCosMa gets through; any other
    ''' active grid shows a message.
    ''' </summary>
    Private Sub btnTakeoffInPs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTakeoffInPs.ItemClick
        Dim gvm = ActiveGridView

        ' The empty If branch lets the work-task grid fall through to validation below.
        If gvm.Name = dgvCmoCosMa.Name Then
        Else
            XtraMessageBox.Show("Please select a valid Work Task row and try again.")
            Exit Sub

        End If

        Dim passValidation As Boolean = ValidateGridRow(gvm, "Work Task Sync", True)
        If passValidation = True Then
            Dim dr = gvm.GetFocusedDataRow()
            WorkTaskPlanswiftTakeoff(dr)
        End If

    End Sub

    ''' <summary>
    ''' Creates a PlanSwift takeoff item for a pay item and links it back to CmoPayId. Any
    ''' exception, including a unit code not found in dtUm, is caught and its message is shown.
    ''' </summary>
    Public Sub PayItemPlanswiftTakeoff(drPayItem As DataRow)

        Try
            Dim payId = CInt(drPayItem("CmoPayId"))
            Dim payDe As String = drPayItem("CmoPayDe")
            Dim payUmCode As String = drPayItem("CmoPayUm")

            ' Count is the default takeoff type. It is replaced only when the unit row's UmPsType
            ' is not DBNull, in which case that value is used instead.
            Dim psUm As String = "Count"
            If IsDBNull(DropDowns.dtUm.Rows.Find(payUmCode).Item("UmPsType")) Then
            Else
                psUm = DropDowns.dtUm.Rows.Find(payUmCode).Item("UmPsType")
            End If

            Dim taskItem As PlanSwift9.IItem
            Dim ps As New PlanSwift9.PlanSwift()
            Dim parentPath = ps.Root.FullPath() & "\Job\Takeoff"
            ' The item is created under the root's Job\Takeoff folder and named by the pay
            ' description. For example, a root path R gives R\Job\Takeoff.
            taskItem = ps.NewItemEx(parentPath, psUm, payDe, True)

            ' The item's full path is stored on the pay item and saved immediately, before the
            ' properties are set, so a later exception still leaves this link saved.
            drPayItem("PlanswiftPath") = taskItem.FullPath()
            clsCostModel.UpdatePayItems()

            '06/16/2025 Set units
            If IsDBNull(DropDowns.dtUm.Rows.Find(payUmCode).Item("UmPsConversion")) Then
            Else
                ' When the unit has a conversion formula, Qty uses the pay unit as both its input
                ' and display units, and that formula becomes its formula.
                Dim qtyProperty = taskItem.GetProperty("Qty")
                Dim umPsFormula As String
                If IsDBNull(DropDowns.dtUm.Rows.Find(payUmCode).Item("UmPsConversion")) Then
                    umPsFormula = "[Takeoff]"
                Else
                    umPsFormula = DropDowns.dtUm.Rows.Find(payUmCode).Item("UmPsConversion")
                End If
                qtyProperty.InputUnits = payUmCode
                qtyProperty.Units = payUmCode
                qtyProperty.Formula = umPsFormula
            End If

            ' Each Prirolio property is configured only if the item already has it. A missing
            ' property is skipped without an error.
            Dim descriptionProp = taskItem.GetProperty("Prirolio Pay Item Desc")
            If IsNothing(descriptionProp) = True Then
            Else
                With descriptionProp
                    .IsInput = True
                    .Group = "Prirolio Items"
                    .UserLocked = True
                End With
            End If

            Dim payIdProp = taskItem.GetProperty("Prirolio_CmoPayId")
            If IsNothing(payIdProp) = True Then
            Else
                With payIdProp
                    .Group = "Prirolio Items"
                    .UserLocked = True
                End With
            End If

            Dim costIdProp = taskItem.GetProperty("Prirolio_CmoCosMaId")
            If IsNothing(costIdProp) = True Then
            Else
                With costIdProp
                    .Group = "Prirolio Items"
                    .UserLocked = True
                End With
            End If
            ' The ids and the description are written as property formulas after the properties
            ' are grouped and locked. Prirolio_CmoCosMaId is set to empty because this item
            ' belongs to a pay item, not a work task.
            taskItem.SetPropertyFormula("Prirolio Type", "Pay Item")
            taskItem.SetPropertyFormula("Prirolio_CmoCosMaId", "")
            taskItem.SetPropertyFormula("Prirolio_CmoPayId", payId)
            taskItem.SetPropertyFormula("Prirolio Pay Item Desc", payDe)

            taskItem.DoRecord()

        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "PlanSwift Takeoff", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Follows the same steps as PayItemPlanswiftTakeoff but for a work-task row. The takeoff type
    ''' and Qty units come from the task's CmoCosMaQ1Um, the item is named by the task description,
    ''' and PlanswiftPath is saved on the task through UpdateCostItems. Any exception is caught and
    ''' its message is shown.
    ''' </summary>
    Public Sub WorkTaskPlanswiftTakeoff(drCostItem As DataRow)
        Try
            Dim costId = CInt(drCostItem("CmoCosMaId"))
            Dim costDe As String = drCostItem("CmoCosMaDe")
            ' The parent pay item is reached through the cmopayma_cmocosma relation. If there is
            ' no parent, the exception is caught and its message is shown.
            Dim drPayItem = drCostItem.GetParentRow("cmopayma_cmocosma")
            ' The parent's id and description are written to the takeoff item below, so a work
            ' task's item also points to its pay item.
            Dim payId = CInt(drPayItem("CmoPayId"))
            Dim payDe As String = drPayItem("CmoPayDe")
            Dim costUm As String = drCostItem("CmoCosMaQ1Um")

            Dim psUm As String = "Count"
            If IsDBNull(DropDowns.dtUm.Rows.Find(costUm).Item("UmPsType")) Then
            Else
                psUm = DropDowns.dtUm.Rows.Find(costUm).Item("UmPsType")
            End If

            Dim taskItem As PlanSwift9.IItem
            Dim ps As New PlanSwift9.PlanSwift()
            Dim parentPath = ps.Root.FullPath() & "\Job\Takeoff"
            taskItem = ps.NewItemEx(parentPath, psUm, costDe, True)

            ' The path is saved before the properties are set, so it remains saved even if a later
            ' step throws.
            drCostItem("PlanswiftPath") = taskItem.FullPath()
            clsCostModel.UpdateCostItems()

            ' Unlike the pay-item version, Prirolio Type is made an input property here, but it is
            ' not locked.
            Dim costTypeProp = taskItem.GetProperty("Prirolio Type")
            If IsNothing(costTypeProp) = True Then
            Else
                With costTypeProp
                    .IsInput = True
                    .Group = "Prirolio Items"
                End With
            End If

            If IsDBNull(DropDowns.dtUm.Rows.Find(costUm).Item("UmPsConversion")) Then
            Else
                Dim qtyProperty = taskItem.GetProperty("Qty")
                Dim umPsFormula As String
                If IsDBNull(DropDowns.dtUm.Rows.Find(costUm).Item("UmPsConversion")) Then
                    umPsFormula = "[Takeoff]"
                Else
                    umPsFormula = DropDowns.dtUm.Rows.Find(costUm).Item("UmPsConversion")
                End If
                qtyProperty.InputUnits = costUm
                qtyProperty.Units = costUm
                qtyProperty.Formula = umPsFormula
            End If

            Dim descriptionProp = taskItem.GetProperty("Prirolio Pay Item Desc")
            If IsNothing(descriptionProp) = True Then
            Else
                With descriptionProp
                    .IsInput = True
                    .Group = "Prirolio Items"
                    .UserLocked = True
                End With
            End If

            Dim payIdProp = taskItem.GetProperty("Prirolio_CmoPayId")
            If IsNothing(payIdProp) = True Then
            Else
                With payIdProp
                    .Group = "Prirolio Items"
                    .UserLocked = True
                End With
            End If

            Dim costIdProp = taskItem.GetProperty("Prirolio_CmoCosMaId")
            If IsNothing(costIdProp) = True Then
            Else
                With costIdProp
                    .Group = "Prirolio Items"
                    .UserLocked = True
                End With
            End If

            taskItem.SetPropertyFormula("Prirolio Type", "Work Task")
            ' Both ids are filled here: the task's own CmoCosMaId and its parent's CmoPayId.
            taskItem.SetPropertyFormula("Prirolio_CmoCosMaId", costId)
            taskItem.SetPropertyFormula("Prirolio_CmoPayId", payId)
            taskItem.SetPropertyFormula("Prirolio Pay Item Desc", payDe)
            taskItem.DoRecord()

        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "PlanSwift Takeoff", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Writes the value of beiCostSource into the cost-source column of the selected rows of the
    ''' active grid, saves that table, and recalculates the project master.
    ''' </summary>
    Private Sub btnChangeCostSource_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnChangeCostSource.ItemClick
        Dim gvm = ActiveGridView
        Dim passValidation As Boolean = ValidateGridRow(gvm, e.Item.Caption, True)
        If passValidation = True Then
            ' The grid is matched by its Name. Any other grid passes validation but changes
            ' nothing.
            Select Case gvm.Name

                Case "dgvCmoPayMa"
                    UpdateSelectedRows(gvm, colCmoPayCostSource.FieldName, beiCostSource.EditValue, False, True)
                    clsCostModel.UpdatePayItems()

                Case "dgvCmoCosMa"
                    UpdateSelectedRows(gvm, colCmoCosSource.FieldName, beiCostSource.EditValue, False, True)
                    clsCostModel.UpdateCostItems()

            End Select
        End If
        ' This recalculation runs even when validation fails or no grid matched.
        clsCostModel.CalcPrjMaster(False, "", False)

    End Sub

End Class
