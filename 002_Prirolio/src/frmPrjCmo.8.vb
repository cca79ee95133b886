' Commands for the project cost-model screen: they preview a cost-account budget report, lock and
' unlock pay items, copy a pay item's breakdown from history, pull takeoff quantities from
' Planswift, set pay item status from a status code, renumber pay items, and refresh resources
' from the library. Most commands edit rows in the DataTables held by clsCostModel and then call
' one of its Update methods to save them. The import commands end by calling CalcPrjMaster between
' BeginUpdate and EndUpdate on dgvCmoPayMa, so the grid redraws once after the totals change.
' Where a wait form is used, it is stopped before the modal dialog it precedes.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports MySqlConnector
Imports CaltaBex

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Builds rptPrjPhBudget over clsCostModel.dtCmoCosAcc. Each detail label binds one column of
    ''' the current row, and each footer label sums a column over all rows. Money columns use
    ''' "{0:c}" and quantities or hours use "{0:n2}". For example, two rows with labor cost 100 and
    ''' 250 give a lblPhTotLab footer of 350, shown as currency.
    ''' </summary>
    Sub RunCostAccountBudget()
        Dim rptCostAccount As New rptPrjPhBudget

        ' The header text comes from the project info row held by the model.
        rptCostAccount.lblPrjInfo.Text = CaltaBex.clsCostModel.GetPrjNuDesc(clsCostModel.DR_PrjInfo)
        ' The header subreport is built separately and embedded here.
        rptCostAccount.rptCydeTroHdr.ReportSource = GetPrirolioHeaderReport()
        ' Setting DataSource makes the detail band repeat once per row of dtCmoCosAcc. The
        ' bindings below name the same table, so they resolve against that current row.
        rptCostAccount.DataSource = clsCostModel.dtCmoCosAcc

        rptCostAccount.lblPhaseCode.DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccCode")
        rptCostAccount.lblPhDesc.DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccDesc")
        rptCostAccount.lblPhCostTotal.DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccTotEstCost", "{0:c}")
        rptCostAccount.lblPhCostLab.DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccLabEstCost", "{0:c}")
        rptCostAccount.lblPhCostMat.DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccMatEstCost", "{0:c}")
        rptCostAccount.lblPhCostEqp.DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccEqpEstCost", "{0:c}")
        rptCostAccount.lblPhCostSub.DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccSubEstCost", "{0:c}")
        rptCostAccount.lblPhCostOth.DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccOthEstCost", "{0:c}")
        ' Quantity and hour columns use two-decimal number format instead of currency, so 12.5
        ' prints as "12.50".
        rptCostAccount.lblQty.DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccQty", "{0:n2}")
        rptCostAccount.lblMH.DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccLabHrEst", "{0:n2}")
        rptCostAccount.lblMHQty.DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccLabEstMhQty", "{0:n2}")
        rptCostAccount.lblUnitCost.DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccLabEstUnitCost", "{0:c}")

        With rptCostAccount.lblPhTotTotal
            ' The sum runs over the whole report, so the report footer totals every row.
            .Summary.Running = SummaryRunning.Report
            .Summary.Func = SummaryFunc.Sum
            .DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccTotEstCost", "{0:c}")
            .Summary.FormatString = "{0:c}"
        End With
        ' Each footer label follows the pattern of the total-cost label. The binding format
        ' applies to each row's value, while Summary.FormatString formats the summed result.
        With rptCostAccount.lblPhTotLab
            .Summary.Running = SummaryRunning.Report
            .Summary.Func = SummaryFunc.Sum
            .DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccLabEstCost", "{0:c}")
            .Summary.FormatString = "{0:c}"
        End With
        ' The hours total is formatted as a number, not as currency, to match its detail column.
        With rptCostAccount.lblMHTotal
            .Summary.Running = SummaryRunning.Report
            .Summary.Func = SummaryFunc.Sum
            .DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccLabHrEst", "{0:n2}")
            .Summary.FormatString = "{0:n2}"
        End With
        With rptCostAccount.lblPhTotMat
            .Summary.Running = SummaryRunning.Report
            .Summary.Func = SummaryFunc.Sum
            .DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccMatEstCost", "{0:c}")
            .Summary.FormatString = "{0:c}"
        End With
        With rptCostAccount.lblPhTotEqp
            .Summary.Running = SummaryRunning.Report
            .Summary.Func = SummaryFunc.Sum
            .DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccEqpEstCost", "{0:c}")
            .Summary.FormatString = "{0:c}"
        End With
        With rptCostAccount.lblPhTotSub
            .Summary.Running = SummaryRunning.Report
            .Summary.Func = SummaryFunc.Sum
            .DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccSubEstCost", "{0:c}")
            .Summary.FormatString = "{0:c}"
        End With
        With rptCostAccount.lblPhTotOth
            .Summary.Running = SummaryRunning.Report
            .Summary.Func = SummaryFunc.Sum
            .DataBindings.Add("Text", clsCostModel.dtCmoCosAcc, "CmoCosAccOthEstCost", "{0:c}")
            .Summary.FormatString = "{0:c}"
        End With

        PreviewReport(rptCostAccount)
    End Sub

    ''' <summary>
    ''' Toggles CmoPayUpLock on each selected pay item. Unlocked rows become "1" with no prompt. A
    ''' locked row unlocks freely when the project has no PrjPayItemLockPw. Otherwise the form field
    ''' payItemUnlockPw must match the stored password, and the user is prompted only when it
    ''' doesn't. Because payItemUnlockPw keeps its value, a correct entry is reused for later rows
    ''' and later calls. UpdatePayItems saves the changes after the loop.
    ''' </summary>
    Private Sub PayItemLockUnlock()
        Dim dgv As GridView = dgvCmoPayMa
        ' Pending grid edits are committed first, so the lock flag read below is the value the
        ' user sees.
        CommitCellChanges(dgv)
        Dim selectedRows As Integer() = dgv.GetSelectedRows()
        For index As Integer = 0 To dgv.GetSelectedRows().Count - 1
            Dim row As DataRow = dgv.GetDataRow(selectedRows(index))
            ' Handles with no data row behind them, such as group rows, are skipped.
            If row Is Nothing Then Continue For
            If row.Item("CmoPayUpLock") = "1" Then

                If IsDBNull(clsCostModel.DR_PrjInfo.Item("PrjPayItemLockPw")) Then
                    row.Item("CmoPayUpLock") = 0
                Else
                    ' When the remembered password already matches, no prompt is shown and the
                    ' check at the end of this branch unlocks the row.
                    If payItemUnlockPw = clsCostModel.DR_PrjInfo.Item("PrjPayItemLockPw") Then

                    Else
                        Dim iboxArgs As XtraInputBoxArgs = New XtraInputBoxArgs()
                        ' Specify a caption and a prompt
                        iboxArgs.Caption = "Pay Item Lock"
                        iboxArgs.DefaultResponse = ""
                        iboxArgs.Prompt = "Project Unlock Password (Default is Prj Number)"
                        ' A cancelled input box returns Nothing and the method exits.
                        ' UpdatePayItems is then not reached, so rows already toggled in this loop
                        ' are changed in the DataTable but not saved here.
                        Dim outNumberPassword As Object = XtraInputBox.Show(iboxArgs)
                        If IsNothing(outNumberPassword) Then Exit Sub

                        payItemUnlockPw = outNumberPassword.ToString
                    End If
                    If IsDBNull(clsCostModel.DR_PrjInfo.Item("PrjPayItemLockPw")) Then
                        clsCostModel.DR_PrjInfo.Item("PrjPayItemLockPw") = curProject
                    End If

                    ' On a mismatch the row stays locked and the loop moves on. The next locked
                    ' row prompts again because the remembered value still fails the check at the
                    ' top of this branch.
                    If payItemUnlockPw = clsCostModel.DR_PrjInfo.Item("PrjPayItemLockPw") Then
                        row.Item("CmoPayUpLock") = 0
                    Else
                        XtraMessageBox.Show("Password was incorrect, please try again", "Pay Item Lock", MessageBoxButtons.OK, MessageBoxIcon.Error)

                    End If
                End If
            Else
                row.Item("CmoPayUpLock") = "1"
            End If
        Next

        ' All toggles are saved in one call after the loop.
        clsCostModel.UpdatePayItems()
    End Sub


    ''' <summary>
    ''' Opens frmPayHist in copy mode for the focused pay item and searches history with its
    ''' description wrapped in % wildcards. For example, "Paving" becomes "%Paving%", which matches
    ''' any description containing that text. If the user confirms with a history row focused,
    ''' PayItemCbsCopy copies that row's structure into the focused item with isLibrary False. The
    ''' Using block disposes the dialog on every exit path, including each Exit Sub.
    ''' </summary>
    Private Sub CopyPayItemsFromHistory(dgv As GridView)
        ' The target row is taken before the dialog opens, so it stays fixed while the user
        ' browses history.
        Dim currentPayItem As DataRow = dgv.GetFocusedDataRow()
        StartWaitForm("Loading Pay Items...", "Loading...")
        Dim isLibrary As Boolean = False

        Using diagHist As New frmPayHist(1, clsCostModel.curProject)
            diagHist.Text = "Copy Pay Item Cost Breakdown Structure"
            Dim description As String = currentPayItem.Item("CmoPayDe")
            diagHist.diaType = "Copy"
            diagHist.txtDescription.Text = description
            FillPayItemHistory(1, clsCostModel.curProject, "%" & description & "%")
            diagHist.pgrDialog.Visible = True
            ' The wait form is stopped before ShowDialog so it doesn't sit over the modal dialog.
            StopWaitForm()
            diagHist.ShowDialog()
            If diagHist.DialogResult = DialogResult.Cancel Then
                Exit Sub
            Else
                ' Confirming with no history row focused shows an error and copies nothing.
                If diagHist.dgvPayItemHist.GetFocusedDataRow Is Nothing Then
                    XtraMessageBox.Show("No Row was selected To Copy", "Pay Item Copy", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                Dim sourcePayItem As DataRow = diagHist.dgvPayItemHist.GetFocusedDataRow()
                clsCostModel.PayItemCbsCopy(currentPayItem, isLibrary, sourcePayItem)

            End If
        End Using
    End Sub

    ''' <summary>
    ''' Opens diaTakeoffImport configured with the project, main form, cost model and import type.
    ''' After the dialog closes, project totals are recalculated. A recalculation failure is shown
    ''' as a message instead of being thrown, so EndUpdate on the grid still runs.
    ''' </summary>
    Public Sub ImportFromPlanswift(importType As String)
        StartWaitForm("Prirolio", "Loading...")

        Dim dgv As GridView = dgvCmoPayMa
        CommitCellChanges(dgv)

        Dim dia_PsItemsImport As New diaTakeoffImport()
        dia_PsItemsImport.ImportFrom = "Planswift"
        dia_PsItemsImport.mainForm = mainForm
        dia_PsItemsImport.PrjId = curProject
        dia_PsItemsImport.importType = importType
        'Need to give row selected from PayItem for replacement of AssmJoin
        Dim row As DataRow
        ' Only the "Work Item" import gets the focused pay item's id. This requires a focused row,
        ' and other import types leave PayItemId unset.
        If importType = "Work Item" Then
            row = dgv.GetFocusedDataRow()
            dia_PsItemsImport.PayItemId = row.Item("CmoPayId")
        End If

        dia_PsItemsImport.clsCostModel = clsCostModel
        dia_PsItemsImport.Height = 900
        dia_PsItemsImport.Width = 1200
        StopWaitForm()
        dia_PsItemsImport.ShowDialog()
        ' The dialog is not in a Using block, so it is disposed explicitly once ShowDialog
        ' returns.
        dia_PsItemsImport.Dispose()

        Select Case importType
            Case "Pay Item"
            Case Else

        End Select

        ' Updates are suspended so the grid redraws once after CalcPrjMaster changes many rows.
        dgvCmoPayMa.BeginUpdate()
        Try
            clsCostModel.CalcPrjMaster(False, "", False)
        Catch ex As Exception
            XtraMessageBox.Show("Project totals could not be recalculated: " & ex.Message, "Takeoff Import", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        dgvCmoPayMa.EndUpdate()
    End Sub
    ''' <summary>
    ''' Builds a four-column table that ImportItemsFromPS fills for the "Pay Item Row" import keyed
    ''' by PayItemId. Each imported row with a nonzero CmoPayQt writes that quantity to the pay
    ''' item, saves it, and runs ExecutePayQtyUpdate. Project totals are then recalculated.
    ''' </summary>
    Public Sub ImportFromPlanswiftPayItem(PayItemId As Integer)
        StartWaitForm("Prirolio", "Loading...")

        ' Rows.Find looks the pay item up by primary key and returns Nothing when it isn't loaded.
        ' In that case the loop below writes nothing.
        Dim rowPayItem As DataRow = clsCostModel.DT_CmoPayMa.Rows.Find(PayItemId)
        Dim dt_PsImportTable As New DataTable
        Dim rowPsImport As DataRow
        With dt_PsImportTable
            .TableName = "PS_PayItems"
            .Columns.Add("Import", Type.GetType("System.Boolean"))
            ' New rows default to Import = True, so any row added without that column set counts
            ' as selected.
            .Columns.Item("Import").DefaultValue = True
            .Columns.Add("CmoPayId", Type.GetType("System.String"))
            .Columns.Add("Prirolio_CmoPayId", Type.GetType("System.String"))
            .Columns.Add("CmoPayQt", Type.GetType("System.Double"))
        End With

        ImportItemsFromPS(curProject, "Pay Item Row", dt_PsImportTable, PayItemId.ToString)
        For Each rowPsImport In dt_PsImportTable.Rows
            ' A zero quantity is skipped, so the pay item keeps its current quantity instead of
            ' being set to 0.
            If rowPsImport.Item("CmoPayQt") = 0 Then

            Else
                ' The quantity column is Double and is converted to Decimal here before it is
                ' stored.
                Dim Quant As Decimal = rowPsImport.Item("CmoPayQt")
                If rowPayItem IsNot Nothing Then
                    rowPayItem.Item("CmoPayQt") = Quant
                    ' The pay items are saved before ExecutePayQtyUpdate runs for this id.
                    clsCostModel.UpdatePayItems()
                    CaltaBex.clsCostModel.ExecutePayQtyUpdate(PayItemId)
                End If
            End If

        Next


        StopWaitForm()

        dgvCmoPayMa.BeginUpdate()
        Try
            clsCostModel.CalcPrjMaster(False, "", False)
        Catch ex As Exception
            XtraMessageBox.Show("Project totals could not be recalculated: " & ex.Message, "Takeoff Import", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        dgvCmoPayMa.EndUpdate()

    End Sub
    ''' <summary>
    ''' Same flow as the pay item import, applied to the cost items of the focused pay item through
    ''' the "Pay Item Tasks" import. A row counts only with a nonzero CmoCosMaQ1 and a non-null
    ''' CmoCosMaId. For example, a row with id "57" and quantity 120 sets cost item 57's CmoCosMaQ1
    ''' to 120, saves the cost items, and runs ExecuteCostQtyChange(57).
    ''' </summary>
    Public Sub ImportFromPlanswiftPayItemWorkTasks()
        StartWaitForm("Prirolio", "Loading...")

        Dim dgv As GridView = dgvCmoPayMa
        CommitCellChanges(dgv)
        Dim PayItem As DataRow = dgv.GetFocusedDataRow()
        ' A focused pay item row is required, because its id selects which tasks are imported.
        Dim PayItemId As Integer = PayItem.Item("CmoPayId")

        Dim dt_PsImportTable As New DataTable
        Dim rowPsImport As DataRow
        With dt_PsImportTable
            .TableName = "PS_CostItems"
            .Columns.Add("Import", Type.GetType("System.Boolean"))
            .Columns.Item("Import").DefaultValue = True
            .Columns.Add("CmoCosMaId", Type.GetType("System.String"))
            .Columns.Add("Prirolio_CmoPayId", Type.GetType("System.String"))
            .Columns.Add("CmoCosMaQ1", Type.GetType("System.Double"))
        End With

        ImportItemsFromPS(curProject, "Pay Item Tasks", dt_PsImportTable, PayItemId.ToString)

        For Each rowPsImport In dt_PsImportTable.Rows
            If rowPsImport.Item("CmoCosMaQ1") = 0 Then

            Else
                ' Rows without a cost item id have nothing to match and are passed over.
                If IsDBNull(rowPsImport.Item("CmoCosMaId")) Then

                Else
                    ' The id column is a String and is converted to Integer so Rows.Find can match
                    ' the primary key.
                    Dim costItemId As Integer = rowPsImport.Item("CmoCosMaId")
                    Dim Quant As Decimal = rowPsImport.Item("CmoCosMaQ1")
                    Dim rowCostItem As DataRow = clsCostModel.DT_CmoCosMa.Rows.Find(costItemId)
                    If rowCostItem IsNot Nothing Then
                        rowCostItem.Item("CmoCosMaQ1") = Quant
                        clsCostModel.UpdateCostItems()
                        CaltaBex.clsCostModel.ExecuteCostQtyChange(costItemId)
                    End If
                End If
            End If

        Next


        StopWaitForm()

        dgvCmoPayMa.BeginUpdate()
        Try
            clsCostModel.CalcPrjMaster(False, "", False)
        Catch ex As Exception
            XtraMessageBox.Show("Project totals could not be recalculated: " & ex.Message, "Takeoff Import", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        dgvCmoPayMa.EndUpdate()

    End Sub

    ''' <summary>
    ''' Maps a status code to a pay item status and writes it to every row of DT_CmoPayMa. Codes 10
    ''' and 20 set CmoPaySt to 2, 15 and 31 set 3, and 30 and 40 set 1 and also lock each row. Any
    ''' other code changes no row, but UpdatePayItems still runs.
    ''' </summary>
    Private Sub UpdateCorStatusPayItems(corStatus As Integer)
        Select Case corStatus
            Case 10
                For Each CmoPayMa As Object In clsCostModel.DT_CmoPayMa.Rows
                    CmoPayMa("CmoPaySt") = 2
                Next

            Case 15
                For Each rowCmoPayMa As Object In clsCostModel.DT_CmoPayMa.Rows
                    rowCmoPayMa("CmoPaySt") = 3
                Next
            Case 20
                For Each CmoPayMa As Object In clsCostModel.DT_CmoPayMa.Rows
                    CmoPayMa("CmoPaySt") = 2
                Next
            Case 30
                For Each CmoPayMa As Object In clsCostModel.DT_CmoPayMa.Rows
                    CmoPayMa("CmoPaySt") = 1
                    ' The lock flag is written as True here, while PayItemLockUnlock writes "1"
                    ' and 0 to the same column.
                    CmoPayMa("CmoPayUpLock") = True
                Next
            Case 31
                For Each rowCmoPayMa As Object In clsCostModel.DT_CmoPayMa.Rows
                    rowCmoPayMa("CmoPaySt") = 3
                Next
            Case 40
                For Each CmoPayMa As Object In clsCostModel.DT_CmoPayMa.Rows
                    CmoPayMa("CmoPaySt") = 1
                    CmoPayMa("CmoPayUpLock") = True
                Next
        End Select

        clsCostModel.UpdatePayItems()
    End Sub

    ''' <summary>
    ''' Prompts for a start and an increment, then sets CmoPayNo on the selected rows in selection
    ''' order. For example, start 1 and increment 10 over three rows give 1, 11 and 21.
    ''' </summary>
    Private Sub RenumberPayItems()
        Dim dgv As GridView = dgvCmoPayMa
        Dim Start As Integer = XtraInputBox.Show("Starting at: ", "Renumber Pay Items", "1")
        Dim inc As Integer = XtraInputBox.Show("Increment: ", "Renumber Pay Items", "10")

        StartWaitForm("Prirolio", "Loading...")
        ' Data rows are gathered before any edit, because changing CmoPayNo can re-sort the grid
        ' and shift row handles while renumbering.
        Dim alDataRows As New ArrayList

        Dim selectedRows As Integer() = dgv.GetSelectedRows()
        For index As Integer = 0 To selectedRows.Length - 1
            Dim row As Integer = selectedRows(index)
            ' Negative handles are group rows, which have no data row to renumber.
            If row < 0 Then
            Else
                alDataRows.Add(dgv.GetDataRow(row))
            End If
        Next

        Try
            ' Finally makes sure EndUpdate runs even if a write fails partway through.
            dgv.BeginUpdate()
            For index As Integer = 0 To alDataRows.Count - 1
                Dim rowPayBe As DataRow = CType(alDataRows(index), DataRow)
                rowPayBe.Item("CmoPayNo") = Start
                Start = Start + inc
            Next
        Finally
            dgv.EndUpdate()
        End Try

        ' All new numbers are saved in one call after the loop.
        clsCostModel.UpdatePayItems()

        StopWaitForm()
    End Sub

    ''' <summary>
    ''' For each project resource linked to the given library id, this copies the rate, unit and
    ''' notes from the matching dtResourceLibrary row. Equipment also gets its six cost fields. The
    ''' modified stamps are updated on each resource. The resources are then saved once, and
    ''' ClearFillCalcProject runs.
    ''' </summary>
    Private Sub SyncResourceSelectedWithLibrary(ResourceLibId As Integer)
        StartWaitForm("Prirolio", "Loading...")

        For Each row As Object In clsCostModel.DT_CmoResMa.Rows
            If row("CmoResLiId") = ResourceLibId Then
                Dim libraryId As Integer = row("CmoResLiId")
                ' The library row is found by primary key, and the copies below read from it
                ' directly.
                Dim rowLibrary As DataRow = dtResourceLibrary.Rows.Find(libraryId)
                Select Case row("CmoResMaTy")
                    Case 200 'Equipment
                        row("CmoResLiEqpFuelCons") = rowLibrary.Item("CmoResLiEqpFuelCons")
                        row("CmoResLiEqpFuelType") = rowLibrary.Item("CmoResLiEqpFuelType")
                        row("CmoResLiEqpMaintCost") = rowLibrary.Item("CmoResLiEqpMaintCost")
                        row("CmoResLiEqpOwnCost") = rowLibrary.Item("CmoResLiEqpOwnCost")
                        row("CmoResLiEqpRepCost") = rowLibrary.Item("CmoResLiEqpRepCost")
                        row("CmoResLiEqpWearCost") = rowLibrary.Item("CmoResLiEqpWearCost")
                    Case Else

                End Select

                ' The library's CmoResLiBr column becomes the resource's CmoResRate.
                row("CmoResRate") = rowLibrary.Item("CmoResLiBr")
                row("CmoResUm") = rowLibrary.Item("CmoResLiUm")
                row("CmoResMaNotes") = rowLibrary.Item("CmoResLiNotes")

                ' The modified stamps are set to the current user and time. The created stamps are
                ' only filled when they are empty.
                If IsDBNull(row("AlvariaCrBy")) Then
                    row("AlvariaCrBy") = curUser
                    row("AlvariaCrByDa") = MySqlConnections.DateTimeMySqlFormat(Now())
                End If
                row("AlvariaMoBy") = curUser
                row("AlvariaMoByDa") = MySqlConnections.DateTimeMySqlFormat(Now())

                Try

                Catch ex As Exception
                    StopWaitForm()
                    XtraMessageBox.Show("Some resources could not be updated from Library", "Resource Sync", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

            End If
        Next


        ' Saving happens once after the loop, and ClearFillCalcProject runs only after the saved
        ' rows are in place.
        clsCostModel.UpdateResources()
        clsCostModel.ClearFillCalcProject()

        StopWaitForm()
    End Sub


    ' Works for multiple resource types. Currently not tested for resource types other than equipment codes
    Private Sub UpdateEquipmentRate(ResourceId As Integer)
        ' Self-join in the database: resource @ResourceId (alias u) supplies its rate and
        ' equipment fields to every cmoresma row with the same CmoResLiId, PrjMaId and CorMaId,
        ' including itself. For example, if resource 12 has library id 5, every row with library
        ' id 5 in its project and CorMaId takes row 12's values. The statement runs against the
        ' database, not the loaded DataTable.
        Dim sqlUpdate As String = "UPDATE cmoresma res 

JOIN cmoresma u ON res.CmoResLiId = u.CmoResLiId AND res.PrjMaId = u.PrjMaId AND res.CorMaId = u.CorMaId

SET res.CmoResRate=u.CmoResRate,
res.CmoResLiEqpFuelCons = u.CmoResLiEqpFuelCons,
res.CmoResLiEqpFuelType=u.CmoResLiEqpFuelType,
res.CmoResLiEqpMaintCost=u.CmoResLiEqpMaintCost,
res.CmoResLiEqpOwnCost=u.CmoResLiEqpOwnCost,
res.CmoResLiEqpRepCost=u.CmoResLiEqpRepCost,
res.CmoResLiEqpWearCost=u.CmoResLiEqpWearCost

WHERE u.CmoResMaId=@ResourceId"
        ' Using closes the connection on every path. A database error is shown to the user and not
        ' rethrown.
        Using msCon As New MySqlConnection(csPrirolio)
            Dim cmd As MySqlCommand
            cmd = New MySqlCommand(sqlUpdate, msCon)
            cmd.Parameters.AddWithValue("@ResourceId", ResourceId)
            Try
                msCon.Open()
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                XtraMessageBox.Show("Error updating resource rates: " & ex.Message, "Database Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
    End Sub
End Class
