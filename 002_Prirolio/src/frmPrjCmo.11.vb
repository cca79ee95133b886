' Handles edits, deletions, printing, reports and saved layouts for a three-level grid of pay
' items, work tasks under them, and resources under those. Work-task cell edits are routed by
' column and by the column's Tag. They either change the task quantity or turn a productivity
' figure into task hours, then pass the change to clsCostModel and finish with CalcPrjMaster.
' Every handler that opens the wait form closes it on each of its exit paths. Layouts are stored
' as rows holding one layout string per grid level, and selecting one in beiDevGridLayouts loads
' all three views.
Imports System.IO
Imports System.Text
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports CaltaBex.modPrirolio
Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Chooses one path from the edited column: the child quantity ratio, the quantity itself, a
    ''' linked project quantity, a plug formula selected by Tag "10" or "20", or a Tag starting with
    ''' "Prirolio" that recomputes CmoCosMaHr. Each path except the rejected project-quantity link
    ''' ends with a history entry and a project recalculation.
    ''' </summary>
    Private Sub dgvCmoCosMa_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvCmoCosMa.CellValueChanged

        ' Excel-like behavior where a pay items values will be 
        ' changed throughout the pay item.

        Dim gv As GridView = CType(sender, GridView)
        ' The wait form opened here is closed at the end of the method, and the UM-mismatch branch
        ' closes it before showing its message.
        StartWaitForm("Updating Work Task", "Loading...")

        ' Get the edited row
        Dim dr As DataRow = gv.GetDataRow(e.RowHandle)
        Dim columnName As String = e.Column.FieldName

        ' These columns are converted directly to Integer and Decimal, so the row must hold values
        ' in them. qty is read before any branch changes the quantity.
        Dim cmoCosMaId As Integer = dr("CmoCosMaId")
        Dim cmoPayId As Integer = dr("CmoPayId")
        ' A plain column has no Tag, so formulaId is Nothing and the Case Else path below takes no
        ' action for it.
        Dim formulaId As String = e.Column.Tag
        Dim qty As Decimal = dr("CmoCosMaQ1")

        ' post is needed in order for filterRow to work.
        If gv.PostEditor() Then
            gv.UpdateCurrentRow()
        End If

        ' newHr is shared by the productivity branches. Each result is written to CmoCosMaHr as
        ' text with eight decimal places.
        Dim newHr As Decimal
        Select Case e.Column.FieldName

            ' The task quantity is the parent pay item quantity divided by the ratio. For example,
            ' a pay quantity of 100 with a ratio of 4 gives 25. A ratio of 0 sets the quantity to
            ' 0 instead of dividing.
            Case colChildQtyRatio.FieldName

                ' Get the parent pay item qty. 
                Dim ParentPayQty As Decimal = dr.GetParentRow("cmopayma_cmocosma")("CmoPayQt")
                Dim ChildQtyRatio As Decimal = e.Value

                If ChildQtyRatio = 0 Then
                    dr(colCmoCosMaQ1.FieldName) = 0
                Else
                    dr(colCmoCosMaQ1.FieldName) = ParentPayQty / ChildQtyRatio
                End If

                ' The new quantity goes through UpdateCostItems before ExecuteCostQtyChange runs
                ' for this task id.
                clsCostModel.UpdateCostItems()
                ' Change the value of the rest of 
                ' the detail items in pay item.
                CaltaBex.clsCostModel.ExecuteCostQtyChange(cmoCosMaId)

            ' A direct quantity edit is already in the row, so only the change to the other detail
            ' items is run here.
            Case "CmoCosMaQ1"

                ' Change the value of the rest of 
                ' the detail items in pay item.
                CaltaBex.clsCostModel.ExecuteCostQtyChange(cmoCosMaId)

            ' e.Value is the key of the chosen project quantity, looked up by primary key in
            ' dtPrjQuantity. Its UM must equal the task's UM before its Quantity is copied.
            Case colPrjQuantity_Cost.FieldName

                Dim PrjQuantityRow As DataRow = clsCostModel.dtPrjQuantity.Rows.Find(e.Value)
                ' If the key is not found, the row is left as it is, but the history entry and the
                ' recalculation still run.
                If PrjQuantityRow Is Nothing Then
                    ' This should never happen.
                ElseIf Not PrjQuantityRow.Item("UM") = dr(colCmoCosMaQ1Um.FieldName) Then
                    StopWaitForm()
                    XtraMessageBox.Show("Prj Quantity UM does Not match Pay Item UM, Quanitity will Not be updated!", "Prj Quantity", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' A mismatch clears the link instead of keeping the wrong quantity, and the
                    ' work tasks are saved with that cleared value.
                    dr("PrjQuantity") = DBNull.Value
                    clsCostModel.UpdateCostItems()
                    ' Quanitity update fails.  Restore the view and exit.
                    gv.EndDataUpdate()
                    ' Leaving here skips both the history entry and CalcPrjMaster for the rejected
                    ' link.
                    Exit Sub
                Else
                    ' Copies the project quantity into the task, then follows the same
                    ' save-then-propagate order as the ratio branch.
                    dr(colCmoCosMaQ1.FieldName) = PrjQuantityRow.Item("Quantity")

                    clsCostModel.UpdateCostItems()
                    ' Change the value of the rest of 
                    ' the detail items in pay item.
                    CaltaBex.clsCostModel.ExecuteCostQtyChange(cmoCosMaId)
                End If

            Case Else

                ' Tags "10" and "20" call the plug calculation with 1 and 2 respectively. Neither
                ' branch calls UpdateCostItems here.
                Select Case formulaId

                    Case "10"
                        CaltaBex.clsCostModel.ExecuteCostItemPlugCalc(cmoCosMaId, 1)

                    Case "20"
                        CaltaBex.clsCostModel.ExecuteCostItemPlugCalc(cmoCosMaId, 2)

                    Case Else

                        ' check for other unit value
                        If IsNothing(formulaId) Then
                            ' normal column, no action
                        ElseIf formulaId.StartsWith("Prirolio") Then
                            ' Each case below turns the edited productivity figure into task hours
                            ' using qty. A zero in the edited figure clears the same seven fields,
                            ' so no division by zero can happen.
                            Select Case e.Column.FieldName

                                Case colWorkMinutesPerQty.FieldName

                                    Dim WorkMinutes As Decimal = e.Value
                                    If WorkMinutes = 0 Then
                                        ' clear all fields the value.
                                        dr("CmoCosMaHr") = 0
                                        dr("CmoCosDay") = 0
                                        dr("CmoCosQtyDay") = 0
                                        dr("CmoCosQtyHr") = 0
                                        dr("CmoCosResLabHr") = 0
                                        dr(colCmoCosQtyMH.FieldName) = 0
                                        dr(colCmoCosMHQty.FieldName) = 0
                                    Else
                                        ' Minutes per unit become hours. For example, 120 units at
                                        ' 30 minutes each gives 3600 minutes, which is 60 hours.
                                        newHr = qty * WorkMinutes / 60

                                        dr("CmoCosMaHr") = newHr.ToString("n8")
                                    End If

                                Case colWorkHoursPerQty.FieldName

                                    Dim WorkHours As Decimal = e.Value
                                    If WorkHours = 0 Then
                                        ' clear all fields the value.
                                        dr("CmoCosMaHr") = 0
                                        dr("CmoCosDay") = 0
                                        dr("CmoCosQtyDay") = 0
                                        dr("CmoCosQtyHr") = 0
                                        dr("CmoCosResLabHr") = 0
                                        dr(colCmoCosQtyMH.FieldName) = 0
                                        dr(colCmoCosMHQty.FieldName) = 0
                                    Else
                                        ' For example, 120 units at 0.5 hours each gives 60 hours.
                                        newHr = qty * WorkHours

                                        dr("CmoCosMaHr") = newHr.ToString("n8")
                                    End If

                                Case colCmoCosQtyHr.FieldName

                                    Dim WorkQtyHr As Decimal = e.Value
                                    If WorkQtyHr = 0 Then
                                        ' clear all fields the value.
                                        dr("CmoCosMaHr") = 0
                                        dr("CmoCosDay") = 0
                                        dr("CmoCosQtyDay") = 0
                                        dr("CmoCosQtyHr") = 0
                                        dr("CmoCosResLabHr") = 0
                                        dr(colCmoCosQtyMH.FieldName) = 0
                                        dr(colCmoCosMHQty.FieldName) = 0
                                    Else
                                        ' Units per hour divide into the quantity. For example,
                                        ' 120 units at 8 per hour gives 15 hours.
                                        newHr = qty / WorkQtyHr

                                        dr("CmoCosMaHr") = newHr.ToString("n8")
                                    End If

                                Case colCmoCosQtyDay.FieldName

                                    Dim WorkQtyDay As Decimal = e.Value
                                    ' ShiftHours is read before the zero test, so it must hold a
                                    ' value even when the row is being cleared.
                                    Dim ShiftWorkHours As Decimal = dr("ShiftHours")
                                    If WorkQtyDay = 0 Then
                                        ' clear all fields the value.
                                        dr("CmoCosMaHr") = 0
                                        dr("CmoCosDay") = 0
                                        dr("CmoCosQtyDay") = 0
                                        dr("CmoCosQtyHr") = 0
                                        dr("CmoCosResLabHr") = 0
                                        dr(colCmoCosQtyMH.FieldName) = 0
                                        dr(colCmoCosMHQty.FieldName) = 0
                                    Else
                                        ' The number of days is scaled by shift length. For
                                        ' example, 120 units at 40 per day is 3 days, and with
                                        ' 8-hour shifts that gives 24 hours.
                                        newHr = qty / WorkQtyDay * ShiftWorkHours

                                        dr("CmoCosMaHr") = newHr.ToString("n8")
                                    End If


                                Case colCmoCosDay.FieldName

                                    Dim WorkDay As Decimal = e.Value
                                    Dim ShiftWorkHours As Decimal = dr("ShiftHours")
                                    If WorkDay = 0 Then
                                        ' clear all fields the value.
                                        dr("CmoCosMaHr") = 0
                                        dr("CmoCosDay") = 0
                                        dr("CmoCosQtyDay") = 0
                                        dr("CmoCosQtyHr") = 0
                                        dr("CmoCosResLabHr") = 0
                                        dr(colCmoCosQtyMH.FieldName) = 0
                                        dr(colCmoCosMHQty.FieldName) = 0
                                    Else
                                        ' For example, 3 days with 8-hour shifts gives 24 hours.
                                        newHr = WorkDay * ShiftWorkHours

                                        dr("CmoCosMaHr") = newHr.ToString("n8")
                                    End If


                                ' Crew hours come from total man-hours divided by crew size. For
                                ' example, 0.5 MH per unit times 120 units is 60 MH, and a crew of
                                ' 4 gives 15 hours. A crew size of zero clears the fields
                                ' instead.
                                Case colCmoCosMHQty.FieldName

                                    Dim LaborCount As Decimal = dr("CmoCosLabCount")
                                    Dim MHPerUnit As Decimal = e.Value
                                    Dim TotalMH As Decimal = MHPerUnit * qty
                                    If MHPerUnit = 0 OrElse LaborCount = 0 Then
                                        ' clear all fields the value.
                                        dr("CmoCosMaHr") = 0
                                        dr("CmoCosDay") = 0
                                        dr("CmoCosQtyDay") = 0
                                        dr("CmoCosQtyHr") = 0
                                        dr("CmoCosResLabHr") = 0
                                        dr(colCmoCosQtyMH.FieldName) = 0
                                        dr(colCmoCosMHQty.FieldName) = 0
                                    Else
                                        Dim newHrResource As Decimal = TotalMH / LaborCount

                                        dr("CmoCosMaHr") = newHrResource.ToString("n8")
                                    End If

                                Case colCmoCosQtyMH.FieldName

                                    Dim LaborCount As Decimal = dr("CmoCosLabCount")
                                    Dim UnitPerMH As Decimal = e.Value
                                    Dim MHPerUnit As Decimal
                                    If UnitPerMH = 0 OrElse LaborCount = 0 Then
                                        dr("CmoCosMaHr") = 0
                                        dr("CmoCosDay") = 0
                                        dr("CmoCosQtyDay") = 0
                                        dr("CmoCosQtyHr") = 0
                                        dr("CmoCosResLabHr") = 0
                                        dr(colCmoCosQtyMH.FieldName) = 0
                                        dr(colCmoCosMHQty.FieldName) = 0
                                    Else
                                        ' Units per man-hour is turned into total man-hours and
                                        ' then into crew hours. For example, 120 units at 2 units
                                        ' per MH is 60 MH, and a crew of 4 gives 15 hours.
                                        MHPerUnit = qty / UnitPerMH
                                        Dim newHrResource As Decimal = MHPerUnit / LaborCount

                                        dr("CmoCosMaHr") = newHrResource.ToString("n8")
                                    End If

                            End Select

                            ' Only columns tagged "Prirolio" reach this save. Plain columns with
                            ' no Tag skip it.
                            clsCostModel.UpdateCostItems()
                        End If

                End Select

        End Select

        ' Records the caption and the old and new values against this work task and the current
        ' project.
        AddEventHistory("Work Task Update", dr("CmoCosMaDe") & " " & e.Column.Caption & " Updated", "Work Task", cmoCosMaId, curProject, e.OldValue, e.Value)
        ' Recalculates the project totals after every edit that reaches this point.
        clsCostModel.CalcPrjMaster()
        StopWaitForm()

    End Sub

    ''' <summary>
    ''' Resource edits are saved only when the pay item two levels up is not locked.
    ''' </summary>
    Private Sub dgvCmoResMa_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvCmoResMa.CellValueChanged

        StartWaitForm("Updating Resource", "Loading...")

        Dim gv As GridView = CType(sender, GridView)
        If gv.PostEditor() Then
            gv.UpdateCurrentRow()
        End If

        Dim dr As DataRow = gv.GetDataRow(e.RowHandle)
        Dim columnName As String = e.Column.FieldName


        ' Walks from the resource to its work task and then to that task's pay item. NzInt is
        ' applied to the lock flag.
        Dim PayItemLocked As Integer = NzInt(dr.GetParentRow("cmocosma_cmoresma").GetParentRow("cmopayma_cmocosma").Item(colCmoPayUpLock.FieldName))

        ' A flag of 1 stops here. The edited value has already been posted to the row, and only
        ' the save and recalculation are skipped.
        If PayItemLocked = "1" Then
            StopWaitForm()
            XtraMessageBox.Show("Pay Item Is Locked, Unlock() And Try again.")

            Exit Sub
        Else
            gv.UpdateCurrentRow()

            ' Resources are saved first, and then the row and the event arguments are passed on
            ' for the grid-driven resource update.
            clsCostModel.UpdateResources()

            CostModel.UpdateResourceFromGrid(dr, e)

            clsCostModel.CalcPrjMaster()
            StopWaitForm()

        End If


    End Sub

    Private Sub btnRowDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRowDelete.ItemClick
        DeleteCostModelRows()
    End Sub

    ''' <summary>
    ''' Works on whichever detail view has focus. The confirmation text names the item when exactly
    ''' one row is selected, and otherwise gives the count.
    ''' </summary>
    Private Sub DeleteCostModelRows()

        Dim dgv As GridView = CType(Me.grcPrjCmo.FocusedView, GridView)

        Dim msg As String = ""
        Dim rowSelected As Integer = dgv.SelectedRowsCount
        Select Case dgv.Name
            Case dgvCmoPayMa.Name
                If rowSelected = 1 Then
                    msg = "Delete Pay Item: " & dgv.GetFocusedRowCellValue(colCmoPayDe) & "?"
                Else
                    msg = "Delete " & rowSelected.ToString & " Pay Items?"
                End If
            Case dgvCmoCosMa.Name
                If rowSelected = 1 Then
                    msg = "Delete Work Task: " & dgv.GetFocusedRowCellValue(colCmoCosMaDe) & "?"
                Else
                    msg = "Delete " & rowSelected.ToString & " Work Tasks?"
                End If
            Case dgvCmoResMa.Name
                If rowSelected = 1 Then
                    ' Uses the cell's display text rather than its stored id, so the prompt shows
                    ' a readable name.
                    msg = "Delete Resource: " & dgv.GetFocusedRowCellDisplayText(colCmoResLiId) & "?"
                Else
                    msg = "Delete " & rowSelected.ToString & " Resources?"
                End If
            Case Else
                msg = "Delete Selected Rows?"
        End Select

        If XtraMessageBox.Show(msg, "Confirmation", MessageBoxButtons.YesNo) = DialogResult.Yes Then

            StartWaitForm("Deleting Items", "Loading...")
            ' The focused view is read again after the dialog closes, and that view is the one the
            ' deletion acts on.
            dgv = CType(Me.grcPrjCmo.FocusedView, GridView)

            Dim dgvrSelected As Integer()
            dgvrSelected = dgv.GetSelectedRows
            Dim count As Integer = dgvrSelected.Length - 1
            ' Before rows are deleted, any edit form keyed "PayItem-<id>" or "Work Task-<id>" is
            ' closed. Resources and other views produce an empty key and close nothing. Negative
            ' handles, which are not data rows, are skipped.
            For i As Integer = 0 To count
                Dim dgvr As Integer = dgvrSelected(i)
                If dgvr >= 0 Then
                    Dim Key As String = ""

                    Select Case dgv.Name
                        Case dgvCmoPayMa.Name
                            Dim cmoPayId As Integer = dgv.GetRowCellValue(dgvr, colCmoPayId)
                            Dim cmoPayDesc As String = dgv.GetRowCellValue(dgvr, colCmoPayDe)
                            Key = "PayItem-" & cmoPayId.ToString

                        Case dgvCmoCosMa.Name
                            Dim cmoCostMaID As Integer = dgv.GetRowCellValue(dgvr, colCmoCosMaId)
                            Dim cmoCosMaDe As String = dgv.GetRowCellValue(dgvr, colCmoCosMaDe)
                            Key = "Work Task-" & cmoCostMaID.ToString
                    End Select

                    If Key = String.Empty Then
                        Continue For
                    End If
                    CloseEditForm(Key)
                End If
            Next

            dgv.DeleteSelectedRows()

            ' After the delete, each level is saved from the lowest affected level upward. Then
            ' the project is recalculated and the cost tables are refilled.
            Select Case dgv.Name
                Case dgvCmoPayMa.Name
                    ' need to update resources for no items left
                    clsCostModel.UpdateResources()
                    clsCostModel.UpdateCostItems()
                    clsCostModel.UpdatePayItems()
                Case dgvCmoCosMa.Name
                    ' need to update resources for no items left
                    clsCostModel.UpdateResources()
                    clsCostModel.UpdateCostItems()
                Case dgvCmoResMa.Name
                    clsCostModel.UpdateResources()
            End Select
            clsCostModel.CalcPrjMaster()
            clsCostModel.FillCostTables()
            StopWaitForm()

        End If

    End Sub

    ''' <summary>
    ''' Each RowUpdated handler here saves only the table for its own grid level once a row edit is
    ''' committed.
    ''' </summary>
    Private Sub dgvCmoPayMa_RowUpdated(sender As Object, e As RowObjectEventArgs) Handles dgvCmoPayMa.RowUpdated

        clsCostModel.UpdatePayItems()

    End Sub

    Private Sub dgvCmoResMa_RowUpdated(sender As Object, e As RowObjectEventArgs) Handles dgvCmoResMa.RowUpdated

        clsCostModel.UpdateResources()

    End Sub

    Private Sub dgvCmoCosMa_RowUpdated(sender As Object, e As RowObjectEventArgs) Handles dgvCmoCosMa.RowUpdated

        clsCostModel.UpdateCostItems()

    End Sub

    Private Sub btnRptPrintGrid_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptPrintGrid.ItemClick

        If grcPrjCmo.IsPrintingAvailable Then
            ' A new printing system is created on each click, and the whole grid control is
            ' previewed in landscape.
            Dim link As New PrintableComponentLink(New PrintingSystem())

            link.Component = grcPrjCmo
            link.Landscape = True
            link.ShowPreview()
            link.ShowPreview()

        Else
            XtraMessageBox.Show("The 'DevExpress.XtraPrinting' library is not found", "Error")
        End If

    End Sub

    Private Sub btnDevGridSaveNewLayout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDevGridSaveNewLayout.ItemClick

        ' Get the next new layout id.
        Dim newLayoutId As Integer = MySqlConnections.GetMaxValue("alvaria_grid", "alvaria_grid_Id", 10000)

        CreateNewCmoGridLayout(newLayoutId)

    End Sub

    ''' <summary>
    ''' If the input box is cancelled (Nothing) or left empty, the method returns before any layout
    ''' row is added.
    ''' </summary>
    Private Sub CreateNewCmoGridLayout(newLayoutId As Integer)

        ' Get Layot Description from user.
        Dim Description As String = DevExpress.XtraEditors.XtraInputBox.Show("Enter Layout Description", "New Layout", "My New Layout")
        If Description Is Nothing Then
            Exit Sub
        ElseIf Description = String.Empty Then
            Exit Sub
        End If

        ' Add Layout to dtGridLayout.
        Dim drNewLayout As DataRow = dtGridLayout.NewRow

        ' The new row is marked global but is not a default, either for the user or globally.
        drNewLayout.Item("alvaria_grid_Id") = newLayoutId
        drNewLayout.Item("AlvariaGridName") = "Cost Model"
        drNewLayout.Item("alvaria_grid_Form") = grcPrjCmo.Name
        drNewLayout.Item("alvaria_grid_Desc") = Description
        drNewLayout.Item("alvaria_grid_AddCoCnId") = curUser
        drNewLayout.Item("alvaria_grid_Default") = 0
        drNewLayout.Item("alvaria_grid_Global_Default") = 0

        drNewLayout.Item("alvaria_grid_Global") = 1
        drNewLayout.Item("GlobalEdit") = 0
        dtGridLayout.Rows.Add(drNewLayout)

        ' Save everything in the layout table to the database.
        UpdateGridLayout()

        SaveDevCmoGridLayout(Me.grcPrjCmo, newLayoutId)

        ' The list of layouts is refilled so the new id exists there before it is selected.
        ' Setting EditValue then raises EditValueChanged, which loads this layout.
        FillDataTable(dtCmoLayoutDevGrid, taCmoLayoutDevGrid, True)

        beiDevGridLayouts.EditValue = newLayoutId

    End Sub

    ''' <summary>
    ''' An id of 0 means no layout was chosen. Each layout row holds three strings, one each for the
    ''' pay item, work task and resource views. Any failure is reported through SubmitException
    ''' rather than thrown.
    ''' </summary>
    Public Sub LoadDevGridCmoLayout(gridLayoutId As Integer)

        If gridLayoutId = 0 Then
            Exit Sub
        End If

        Try
            Dim drLayoutId As DataRow = GetLayoutRow(gridLayoutId)
            If drLayoutId Is Nothing Then
                Exit Sub
            End If

            ' Pay Items.
            RestoreGridLayout(dgvCmoPayMa, drLayoutId("alvaria_grid_Layout"))
            ' These options are set again after the restore, so the stored layout cannot override
            ' them.
            dgvCmoPayMa.OptionsBehavior.SmartVertScrollBar = False
            Me.dgvCmoPayMa.OptionsDetail.AllowExpandEmptyDetails = True
            Me.dgvCmoPayMa.OptionsView.NewItemRowPosition = NewItemRowPosition.None

            ' Costing.
            RestoreGridLayout(dgvCmoCosMa, drLayoutId("alvaria_grid_Layout_Child_1"))
            Me.dgvCmoCosMa.OptionsDetail.AllowExpandEmptyDetails = True

            ' Resources.
            RestoreGridLayout(dgvCmoResMa, drLayoutId("alvaria_grid_Layout_Child_2"))

            ' Column settings are applied only after all three views have been restored.
            CostModelColumnSettings()

        Catch ex As Exception
            SubmitException("modGridView", ex, "Layout could not be loaded. Please contact support.", "")
        End Try

    End Sub
    Public Sub SetGridColumnSettings(dgv As DevExpress.XtraGrid.Views.Grid.GridView)

        For Each column As GridColumn In dgv.Columns
            ' Gives every column in the view a minimum width of 25.
            column.MinWidth = 25
        Next

    End Sub
    ''' <summary>
    ''' A null, DBNull or blank layout leaves the view unchanged. Otherwise the string is read as
    ''' UTF-8 layout data.
    ''' </summary>
    Private Sub RestoreGridLayout(grid As GridView, layoutValue As Object)
        If layoutValue Is Nothing OrElse layoutValue Is DBNull.Value Then
            Exit Sub
        End If

        Dim Layout As String = Convert.ToString(layoutValue)
        If String.IsNullOrWhiteSpace(Layout) Then
            Exit Sub
        End If

        Using ms As New System.IO.MemoryStream(System.Text.Encoding.UTF8.GetBytes(Layout))
            grid.RestoreLayoutFromStream(ms)
            grid.OptionsView.ColumnAutoWidth = False  ' Disable after layout load
        End Using

        ' A layout that hides every column would leave an empty view, so in that case every column
        ' is shown again.
        If grid.Columns.Count > 0 AndAlso grid.VisibleColumns.Count = 0 Then
            For Each col As GridColumn In grid.Columns
                col.Visible = True
            Next
        End If

        ' When windows display scaling is not 100% 
        ' BestFitColumns will help with layouts that 
        ' are not exact for that laptop.
        ' In most sittuations this will add marginally 
        ' to the layout load time on the first time
        ' the screen is opened.
        If GetDpiScale(grid) > 1 Then
            grid.BestFitColumns()
        End If

    End Sub

    Private Sub beiDevGridLayouts_EditValueChanged(sender As Object, e As EventArgs) Handles beiDevGridLayouts.EditValueChanged

        ' Save for future screen refresh.  This may not be required here.
        CostModelLayout = beiDevGridLayouts.EditValue

        LoadDevGridCmoLayout(CostModelLayout)

        ' Set after the load, so this caption replaces any caption that came with the restored
        ' layout.
        dgvCmoCosMa.ViewCaption = "Work Tasks"

    End Sub

    ''' <summary>
    ''' For all three views, menus on a column header are left to the grid. Any other right-click
    ''' opens that level's own popup at the mouse position.
    ''' </summary>
    Private Sub dgvCmoPayMa_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles dgvCmoPayMa.PopupMenuShowing
        ' Ignore column header menus.
        If e.MenuType = GridMenuType.Column Then Exit Sub

        popPayItems.ShowPopup(Control.MousePosition)

    End Sub

    Private Sub dgvCmoCosMa_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles dgvCmoCosMa.PopupMenuShowing
        ' Ignore column header menus.
        If e.MenuType = GridMenuType.Column Then Exit Sub

        popCostItems.ShowPopup(Control.MousePosition)

    End Sub

    Private Sub dgvCmoResMa_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles dgvCmoResMa.PopupMenuShowing
        ' Ignore column header menus.
        If e.MenuType = GridMenuType.Column Then Exit Sub

        popResources.ShowPopup(Control.MousePosition)

    End Sub

    Private Sub btnRptPayItemCost_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptPayItemCost.ItemClick
        ' An invalid focused handle gives no data row, which the check below reports to the user.
        Dim drPayItem = dgvCmoPayMa.GetDataRow(dgvCmoPayMa.FocusedRowHandle)

        If IsNothing(drPayItem) Then
            XtraMessageBox.Show("Please select a Pay Item and try again.")
            Exit Sub
        End If

        Dim cmoPayId As Integer = drPayItem("CmoPayId")

        RunCostReport("Pay Item", 3, cmoPayId)

    End Sub

    Private Sub btnPayItemRenumber_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayItemRenumber.ItemClick
        RenumberPayItems()
    End Sub

    Private Sub grcCmo_MouseWheel(sender As Object, e As MouseEventArgs) Handles grcPrjCmo.MouseWheel

    End Sub

    ''' <summary>
    ''' Applies status 3 to the selection in whichever view is active. It then saves that level and
    ''' the levels below it before recalculating the project.
    ''' </summary>
    Private Sub btnCosSuppress_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCosSuppress.ItemClick

        Dim dgv As GridView = ActiveGridView
        Select Case dgv.Name
            Case "dgvCmoPayMa"
                PayItemStatus(3, dgv)
                clsCostModel.UpdatePayItems()
                clsCostModel.UpdateCostItems()
                clsCostModel.UpdateResources()
            Case "dgvCmoCosMa"
                CostItemStatus(3, dgv)
                clsCostModel.UpdateCostItems()
                clsCostModel.UpdateResources()
            Case "dgvCmoResMa"
                ResourceStatus(3, dgv)
                clsCostModel.UpdateResources()
        End Select
        clsCostModel.CalcPrjMaster()

    End Sub

End Class
