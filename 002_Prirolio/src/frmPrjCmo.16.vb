' Handles the ribbon commands and grid events of the cost-model screen: quantity edits on work
' tasks, trade assignment, copying a library work task onto a cost row, takeoff totals, grouping
' toggles, refreshes and reports. Most commands follow the same sequence. They commit pending cell
' edits, check that the active view and focused row are usable, and open a wait form. They then
' change DataRows, save the affected table through clsCostModel.Update*, recalculate the project
' with CalcPrjMaster(False, "", False), and close the wait form. State is shared through
' clsCostModel, the grid views and the CostModelLayout field.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports CaltaBex

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Layout identifier passed to LoadDevGridCmoLayout when the layout is refreshed; nothing here
    ''' assigns it.
    ''' </summary>
    Private CostModelLayout As Integer

    ''' <summary>
    ''' Lets the user retype the first quantity of the focused work task. For example, a row holding
    ''' 10 shows 10 in the calculator; entering 12 and pressing OK writes 12 to CmoCosMaQ1, saves
    ''' cost items and recalculates the project.
    ''' </summary>
    Private Sub btnUpdateCostItemQty_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUpdateCostItemQty.ItemClick
        Dim gv As GridView = ActiveGridView
        ' Commits any open cell editor first so the DataRow read below holds what the user typed.
        CommitCellChanges(gv)
        Dim n As Integer = gv.FocusedRowHandle
        '//Validate selection
        If gv.Name = dgvCmoCosMa.Name Then
        Else
            XtraMessageBox.Show("Please Select a valid row And Try again.")
            Exit Sub
        End If
        ' Rejects the new-item row and the auto-filter row before any row data is read. The
        ' same two checks guard the sync and copy actions.
        If n = DevExpress.XtraGrid.GridControl.NewItemRowHandle OrElse n = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            XtraMessageBox.Show("Please Select a valid row And Try again.")
        ElseIf gv.IsFilterRow(n) Then
            XtraMessageBox.Show("Please Select a valid row And Try again.")
        Else
            '//Show Popup to Enter New Qty Value
            StartWaitForm("Update Work Task Qty", "Loading...")
            Dim R As DataRow = gv.GetFocusedDataRow()
            Dim drParent = R.GetParentRow("cmopayma_cmocosma")
            '//Saves Current Qty
            Dim dbQty As Decimal = CDec(R("CmoCosMaQ1"))
            Dim dbSplitQty = dbQty
            Using f As New diaCalcEdit
                f.Text = "Update Work Task Qty"
                f.lblDescription.Text = "New Qty for: " & R(colCmoCosMaDe.FieldName)
                f.CalcEdit1.Value = dbQty
                ' The wait form is already open while the dialog is modal, so every exit after
                ' this point must stop it.
                f.ShowDialog()
                If f.DialogResult = DialogResult.OK Then
                    dbSplitQty = f.CalcEdit1.Value
                Else
                    ' The wait form is closed before the cancel message, otherwise it would stay
                    ' on screen over the message box.
                    StopWaitForm()
                    XtraMessageBox.Show("Operation is cancelled", e.Item.Caption, MessageBoxButtons.OK)
                    Exit Sub
                End If
            End Using
            If IsDBNull(dbSplitQty) Then Exit Sub

            R("CmoCosMaQ1") = dbSplitQty
            ' The saved quantity is written first and the whole project is recalculated
            ' afterwards; the trade and library commands end with the same pair of calls.
            clsCostModel.UpdateCostItems()
            clsCostModel.CalcPrjMaster(False, "", False)
            StopWaitForm()
        End If
    End Sub

    Private Sub btnPayItemResHours_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPayItemResHours.ItemClick
        ' Runs the pay-item resource hours report for the current project row held by
        ' clsCostModel.
        RunPayItemResourceHoursReport(clsCostModel.DR_PrjInfo, False, True, True)
    End Sub

    Private Sub dgvCmoPayMa_MasterRowExpanded(sender As Object, e As CustomMasterRowEventArgs) Handles dgvCmoPayMa.MasterRowExpanded

    End Sub
    Private Sub dgvCmoCosMa_MasterRowExpanded(sender As Object, e As CustomMasterRowEventArgs) Handles dgvCmoCosMa.MasterRowExpanded

    End Sub

    ''' <summary>
    ''' Re-reads the layout table from its adapter before applying layout CostModelLayout, so
    ''' changes stored in that table since the form loaded are used.
    ''' </summary>
    Private Sub btnRefreshLayoutCmo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRefreshLayoutCmo.ItemClick
        FillDatatable(dtCmoLayoutDevGrid, taCmoLayoutDevGrid, True)
        LoadDevGridCmoLayout(CostModelLayout)
        dgvCmoCosMa.ViewCaption = "Work Tasks"
    End Sub

    ''' <summary>
    ''' Prints the detail rows of the focused pay item. It hosts the given view in a temporary
    ''' GridControl bound to that row's first detail list, and the control is disposed when the
    ''' Using block ends. A Nothing view does nothing.
    ''' </summary>
    Private Sub ExportOnlyDetailData(detailView As GridView)
        If detailView Is Nothing Then Exit Sub
        ''create new gridcontrol
        Using grc As New DevExpress.XtraGrid.GridControl
            ' Shares the form's BindingContext so the temporary grid binds through the same
            ' context as the form's own grids.
            grc.BindingContext = BindingContext
            grc.MainView = detailView
            ' Relation index 0 selects the first detail relation under the focused dgvCmoPayMa
            ' row.
            grc.DataSource = DirectCast(dgvCmoPayMa.DataController, DevExpress.Data.DataController).GetDetailList(dgvCmoPayMa.FocusedRowHandle, 0)
            ''show the ribbon print preview
            grc.ShowRibbonPrintPreview()
        End Using

    End Sub

    ''' <summary>
    ''' Passes whichever view has focus in grcPrjCmo to ExportOnlyDetailData.
    ''' </summary>
    Private Sub btnPrintGrid_ItemClick(sender As Object, e As ItemClickEventArgs)
        ''check focused GridView
        Dim gv As GridView = CType(grcPrjCmo.FocusedView, GridView)
        ''export only detail data
        ExportOnlyDetailData(gv)
    End Sub

    Private Sub btnResourceAnalysis_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnResourceAnalysis.ItemClick
        CommitCellChanges(ActiveGridView)

        PrjResources(clsCostModel.DR_PrjInfo)

        StopWaitForm()
    End Sub

    ''' <summary>
    ''' Opens the trade setup as a single-choice dialog. On OK, the chosen trade id is written into
    ''' the trade column of the selected rows of the active grid, that table is saved and the
    ''' project is recalculated. With any other active view only the recalculation runs.
    ''' </summary>
    Private Sub btnAssignTrades_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAssignTrades.ItemClick
        Dim gv As GridView = ActiveGridView

        Using f = New frmTdeSetup
            f.formType = "Dialog"
            ' Single selection makes the focused row the one trade whose id is read after OK.
            f.tlsTrades.OptionsSelection.MultiSelect = False
            f.ShowDialog()
            If f.DialogResult = DialogResult.OK Then
                Dim trdId As Integer = CInt(f.tlsTrades.GetFocusedRowCellValue(f.tlcTradeId))
                StartWaitForm("Prirolio", "Loading...")
                ' The view name decides both the trade column to write and the table to save.
                Select Case gv.Name
                    Case "dgvCmoPayMa"
                        UpdateSelectedRows(gv, colTdeId_Pay.FieldName, trdId, False, True)
                        clsCostModel.UpdatePayItems()
                    Case "dgvCmoCosMa"
                        UpdateSelectedRows(gv, colTdeId_Cos.FieldName, trdId, False, True)
                        clsCostModel.UpdateCostItems()
                End Select

                clsCostModel.CalcPrjMaster(False, "", False)
                StopWaitForm()

            Else
            End If
        End Using



    End Sub

    ''' <summary>
    ''' The button caption acts as the toggle state: "Group By Phase" means not grouped, "Ungroup"
    ''' means grouped.
    ''' </summary>
    Private Sub btnGroupByPhase_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGroupByPhase.ItemClick
        If btnGroupByPhase.Caption = "Group By Phase" Then
            colPrjPhId_Qte.Group()
            dgvQteMa.OptionsView.ShowGroupPanel = True
            btnGroupByPhase.Caption = "Ungroup"
        Else
            dgvQteMa.ClearGrouping()
            btnGroupByPhase.Caption = "Group By Phase"
            dgvQteMa.OptionsView.ShowGroupPanel = False
        End If
    End Sub
    Private Sub btnGroupByTrade_ItemClick_1(sender As Object, e As ItemClickEventArgs) Handles btnGroupByTrade.ItemClick
        ' Case-insensitive because the ungroup branch restores "Group By Trade" while this check
        ' spells "Group by Trade"; both spellings must count as not grouped.
        If String.Equals(btnGroupByTrade.Caption, "Group by Trade", StringComparison.OrdinalIgnoreCase) Then
            colQteTdeId_Pay.Group()
            colQteTdeId_Res.Group()
            dgvQteMa.OptionsView.ShowGroupPanel = True
            dgvQteMaPay.OptionsView.ShowGroupPanel = True
            btnGroupByTrade.Caption = "Ungroup"
        Else
            dgvQteMa.ClearGrouping()
            btnGroupByTrade.Caption = "Group By Trade"
            dgvQteMa.OptionsView.ShowGroupPanel = False
            dgvQteMaPay.OptionsView.ShowGroupPanel = False
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the takeoff total as the product of the six quantities. For example, 2, 3, 1, 1,
    ''' 1, 1 gives 6, and a zero in any factor makes the total 0.
    ''' </summary>
    Private Sub dgvTakeoffItems_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvCostItemTakeoffItems.CellValueChanged
        Dim gridView As GridView = CType(sender, GridView)
        If gridView Is Nothing Then Exit Sub

        Dim R As DataRow = gridView.GetFocusedDataRow()
        Dim dbQty1 As Decimal = CDec(R("TakItQ1"))
        Dim dbQty2 As Decimal = CDec(R("TakItQ2"))
        Dim dbQty3 As Decimal = CDec(R("TakItQ3"))
        Dim dbQty4 As Decimal = CDec(R("TakItQ4"))
        Dim dbQty5 As Decimal = CDec(R("TakItQ5"))
        Dim dbQty6 As Decimal = CDec(R("TakItQ6"))
        Dim dbQtyTotal As Decimal = dbQty1 * dbQty2 * dbQty3 * dbQty4 * dbQty5 * dbQty6

        R("TakItTotal") = dbQtyTotal

        ALVARIAValues(R, False)
        ' Ending the row edit raises RowUpdated, whose handler saves the takeoff items.
        gridView.UpdateCurrentRow()
    End Sub

    Private Sub dgvTakeoffItems_RowUpdated(sender As Object, e As RowObjectEventArgs) Handles dgvCostItemTakeoffItems.RowUpdated
        clsCostModel.UpdateTakeoffItems()
    End Sub
    Private Sub dgvTakeoffItems_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles dgvCostItemTakeoffItems.InitNewRow
        DevGridNewRowAutoId(clsCostModel.dt_CmoPayTakIt, sender, e.RowHandle)
    End Sub

    ''' <summary>
    ''' Same focused-row checks as the quantity command, then hands the work-task view to
    ''' SyncCostItemTakeoff.
    ''' </summary>
    Private Sub btnSyncTakeoffQty_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSyncTakeoffQty.ItemClick
        CommitCellChanges(ActiveGridView)
        Dim gv As GridView = ActiveGridView

        ' Matches the literal view name rather than the control's Name property.
        If gv.Name = "dgvCmoCosMa" Then
            Dim n As Integer = gv.FocusedRowHandle
            If n = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                XtraMessageBox.Show("Please Select a valid row And Try again.")
            ElseIf gv.IsFilterRow(n) Then
                XtraMessageBox.Show("Please Select a valid row And Try again.")
            Else
                SyncCostItemTakeoff(gv)
            End If
        Else
            XtraMessageBox.Show("Please Select a Work Task", "Move Work Tasks", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Validates the focused work-task row and passes it to CostItemCopyFromLibrary.
    ''' </summary>
    Private Sub btnCopyFromLibrary_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCopyFromLibrary.ItemClick
        CommitCellChanges(ActiveGridView)

        Dim gv As GridView = ActiveGridView

        If gv.Name = "dgvCmoCosMa" Then
            Dim n As Integer = gv.FocusedRowHandle
            If n = DevExpress.XtraGrid.GridControl.NewItemRowHandle OrElse n = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                XtraMessageBox.Show("Please Select a valid row And Try again.")
            ElseIf gv.IsFilterRow(n) Then
                XtraMessageBox.Show("Please Select a valid row And Try again.")
            Else
                Dim R As DataRow = gv.GetFocusedDataRow()
                CostItemCopyFromLibrary(R)
            End If
        Else
            XtraMessageBox.Show("Please Select a Work Task", "Copy from Library", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Replaces a work task's setup with a library entry the user picks. It first deletes and saves
    ''' the row's current resources. It then recomputes hours and days from the kept quantity and
    ''' the library productivity, overwrites the row's library, cost and trade fields, and saves it.
    ''' Next it adds the library's default resources as new rows, and finally recalculates the
    ''' project. Cancelling the picker exits before any change.
    ''' </summary>
    Private Sub CostItemCopyFromLibrary(ByRef drCostItem As DataRow)
        Dim ctTitle As String
        ' The dialog title falls back to the project description when the work task has none.
        If IsDBNull(drCostItem(colCmoCosMaDe.FieldName)) Then
            ctTitle = clsCostModel.curPrjNuDesc
        Else
            ctTitle = CStr(drCostItem(colCmoCosMaDe.FieldName))
        End If

        Using f As New frmWorkTasks
            f.Text = ctTitle
            f.formType = "Copy"
            f.ShowDialog()
            ' Only Cancel aborts; any other dialog result goes on with the copy.
            If f.DialogResult = DialogResult.Cancel Then
                f.Dispose()
                Exit Sub
            End If

            StartWaitForm("Prirolio", "Loading...")

            '//Deletes all resources associated with Cost Item
            Dim drResources As DataRow() = drCostItem.GetChildRows("cmocosma_cmoresma")
            ' Each child resource is only marked deleted here; UpdateResources then writes the
            ' removals. Iterating the array is unaffected by the deletions.
            For i As Integer = 0 To drResources.Length - 1
                Dim drCmoRes As DataRow = drResources(i)
                drCmoRes.Delete()
            Next
            clsCostModel.UpdateResources()

            Dim drCmoPay As DataRow = drCostItem.GetParentRow("cmopayma_cmocosma")

            ' The chosen library entry is the focused row of the dialog's grid, read while the
            ' dialog is still in scope.
            Dim drCosLibrary As DataRow = f.dgvCostItemLibrary.GetFocusedDataRow()

            Dim dr1ParentId As Integer = CInt(drCmoPay("CmoPayId"))
            Dim dr1Quantity As Decimal = CDec(drCmoPay("CmoPayQt"))
            Dim dr1Unit As String = CStr(drCmoPay("CmoPayUm"))
            Dim drMainId As Integer = CInt(drCostItem(colCmoCosMaId.FieldName))

            Dim drCorId As Integer = clsCostModel.WoId
            Dim CostLibCorPrj As Integer = clsCostModel.curProject
            Dim dr2LibId As Integer = CInt(drCosLibrary("CmoCosLibId"))
            Dim crtQty As Decimal = 0

            ' The work task keeps its own quantity; only rates and resources come from the
            ' library.
            crtQty = CDec(drCostItem(colCmoCosMaQ1.FieldName))

            ' Eight hours per day converts hours into days.
            Dim crtProd As Integer = 8
            Dim clibProd As Decimal = CDec(drCosLibrary("CmoCosLibQ1Hr"))
            Dim totalHours As Decimal = Nothing
            Dim totalDays As Decimal = Nothing
            Dim qtyDay As Decimal = Nothing
            Dim qtyHr As Decimal = Nothing

            ' For quantity 100 and CmoCosLibQ1Hr 5: hours = 20, days = 2.5 and quantity per day =
            ' 40. With productivity 0, hours, days and quantity per day all stay 0.
            If clibProd = 0 Then
                totalHours = 0
            Else
                totalHours = crtQty / clibProd
                totalDays = totalHours / crtProd
                If totalDays <> 0 Then qtyDay = crtQty / totalDays
            End If


            ' ''//Assign record to cost Model Item Library
            drCostItem("CmoCosLibId") = dr2LibId

            ' Values are written as strings with eight decimals, e.g. 2.5 becomes "2.50000000".
            drCostItem("CmoCosMaQ1") = crtQty.ToString("n8")
            drCostItem("CmoCosMaHr") = totalHours.ToString("n8")
            drCostItem("CmoCosMaCal") = 1
            drCostItem("CmoCosDay") = totalDays.ToString("n8")
            drCostItem("CmoCosQtyDay") = qtyDay.ToString("n8")
            ' The quantity-per-hour field takes the library productivity itself, not a value
            ' derived from this row.
            drCostItem("CmoCosQtyHr") = clibProd.ToString("n8")
            drCostItem("CorMaId") = drCorId
            drCostItem("CmoCosMaId") = drMainId
            drCostItem("CmoPayId") = drCmoPay("CmoPayId")
            drCostItem("CmoCosResLabHr") = 0
            drCostItem("CmoCostPlugLabUp") = ValidateDecimal(drCosLibrary("CmoCostPlugLabUp"))
            drCostItem("CmoCostPlugEqpUp") = ValidateDecimal(drCosLibrary("CmoCostPlugEqpUp"))
            drCostItem("CmoCostPlugMatUp") = ValidateDecimal(drCosLibrary("CmoCostPlugMatUp"))
            drCostItem("CmoCostPlugSubUp") = ValidateDecimal(drCosLibrary("CmoCostPlugSubUp"))
            drCostItem("CmoCostPlugOthUp") = ValidateDecimal(drCosLibrary("CmoCostPlugOthUp"))
            drCostItem("CmoCosSource") = ValidateCostSource(drCosLibrary("CmoCosSource"))
            ' The trade is replaced only when the library entry has one; otherwise the row keeps
            ' its current TdeId.
            If IsDBNull(drCosLibrary("CmoCosLibTde")) Then
            Else
                drCostItem("TdeId") = drCosLibrary("CmoCosLibTde")
            End If
            ' The cost row is saved before any new resource rows reference it.
            clsCostModel.UpdateCostItems()

            ''//Assign Default Resources associated with record in Cost Model Resources Library
            Dim ChildCnt As DataRow() = drCosLibrary.GetChildRows("cmocoslib_cmoresma_lib")
            ' CopyToDataTable throws on an empty set. By this point the old resources are already
            ' deleted, so this exit recalculates the project before returning.
            If ChildCnt.Count = 0 Then
                clsCostModel.CalcPrjMaster(False, "", False)
                StopWaitForm()
                XtraMessageBox.Show("Work Task has no resources.", "Copy from Library", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim dtChild As DataTable = Nothing
            ' The empty case was handled above, so the copy here always has at least one row.
            dtChild = drCosLibrary.GetChildRows("cmocoslib_cmoresma_lib").CopyToDataTable

            For Each dr2 In dtChild.Rows
                Dim drResLibraryRid As Integer = CInt(dr2("CmoResLiId"))
                ' Rows.Find looks up by the primary key of dtResourceLibrary using the resource
                ' library id stored on the default resource.
                Dim drResLibrary As DataRow = dtResourceLibrary.Rows.Find(drResLibraryRid)
                Dim drCmoRes As DataRow = clsCostModel.DT_CmoResMa.NewRow

                Dim tmpResBR As Decimal = CDec(drResLibrary("CmoResLiBr"))
                Dim tmpResUm As String = CStr(drResLibrary("CmoResLiUm"))

                Dim tmpResDescId As Integer = CInt(dr2("CmoResMaDefDesc"))

                Dim ResQty As Decimal

                ' Resource types above 299 scale with the work task quantity, others keep the
                ' library quantity. With quantity 100 and CmoResQty 0.5, type 300 gives 50 and
                ' type 200 gives 0.5.
                If drResLibrary("CmoResLiTy") > 299 Then
                    ResQty = CDec(crtQty * dr2("CmoResQty"))
                Else
                    ResQty = CDec(dr2("CmoResQty"))
                End If
                Dim ResTotal As Decimal = 0

                Dim ResQtyMhrsWork As Decimal = 0

                ' Links the new resource to this work task, its pay item and the current project.
                drCmoRes("CmoCosMaId") = drMainId
                drCmoRes("CmoPayId") = dr1ParentId
                drCmoRes("PrjMaId") = CostLibCorPrj
                drCmoRes("CmoResLiId") = drResLibrary("CmoResLiUi")
                drCmoRes("CmoResRate") = drResLibrary("CmoResLiBr")
                drCmoRes("CmoResQty") = ResQty.ToString("n8")
                drCmoRes("CmoResTotal") = ResTotal.ToString("n8")
                drCmoRes("AlvariaCrBy") = curUser
                drCmoRes("AlvariaCrByDa") = MySqlConnections.DateTimeMySqlFormat(Now)
                drCmoRes("AlvariaMoBy") = curUser
                drCmoRes("AlvariaMoByDa") = MySqlConnections.DateTimeMySqlFormat(Now)
                drCmoRes("CmoResMaDefDesc") = tmpResDescId
                drCmoRes("CorMaId") = drCorId
                drCmoRes("CmoPayFactor") = 0
                drCmoRes("CmoResManHr") = ResQtyMhrsWork.ToString("n8")
                drCmoRes("CmoResQtyBilled") = 0
                drCmoRes("CmoResUm") = tmpResUm

                drCmoRes("CmoResMaTy") = drResLibrary("CmoResLiTy")

                drCmoRes("CmoResLiEqpFuelCons") = drResLibrary("CmoResLiEqpFuelCons")
                drCmoRes("CmoResLiEqpFuelType") = drResLibrary("CmoResLiEqpFuelType")
                drCmoRes("CmoResLiEqpMaintCost") = drResLibrary("CmoResLiEqpMaintCost")
                drCmoRes("CmoResLiEqpOwnCost") = drResLibrary("CmoResLiEqpOwnCost")
                drCmoRes("CmoResLiEqpRepCost") = drResLibrary("CmoResLiEqpRepCost")
                drCmoRes("CmoResLiEqpWearCost") = drResLibrary("CmoResLiEqpWearCost")

                clsCostModel.DT_CmoResMa.Rows.Add(drCmoRes)
                ' Each new resource is saved as soon as it is added, inside the loop.
                clsCostModel.UpdateResources()
            Next

        End Using

        ''///Recalculate All Cost Model
        clsCostModel.CalcPrjMaster(False, "", False)
        StopWaitForm()
    End Sub

    Private Sub btnSyncPrjLibrary_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSyncPrjLibrary.ItemClick
        StartWaitForm("Prirolio", "Loading...")
        ' Syncs pay items against the default template, passed as text.
        SyncPayItems(CStr(defTemplate))

        StopWaitForm()
    End Sub

    Private Sub btnFindReplace_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFindReplace.ItemClick
        ' Opens find-and-replace on whichever view currently has focus.
        Dim gv As GridView = CType(grcPrjCmo.FocusedView, GridView)
        dgvFindReplace(gv)
    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRefresh.ItemClick
        ' Re-reads only the cost account table from its adapter.
        FillDatatable(clsCostModel.dtCmoCosAcc, clsCostModel.taCmoCosAcc, True)
    End Sub

End Class
