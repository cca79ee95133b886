' Runs the bulk operations of the project cost form on the pay items (DT_CmoPayMa), work tasks
' (DT_CmoCosMa) and resources (DT_CmoResMa) held in clsCostModel. These operations are
' auto-pricing, pasting work tasks, syncing takeoff quantities, swapping resources, totals, the
' man-hour report and Excel clipboard imports. Most of them find their rows through the grid view
' that has focus, change DataRows, then call a clsCostModel Update method and CalcPrjMaster so the
' project totals follow the edit. Several of them call PayItemLockCheck before changing a pay item
' whose CmoPayUpLock is set, and they stop if the lock is still on afterwards.
Imports DevExpress.Utils.Drawing.Helpers
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.DashboardWin.Native
Imports System.Data.SqlClient
Imports CaltaBex.clsCostModel
Imports DevExpress.XtraNavBar
Imports System.Runtime.Versioning
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraLayout
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.XtraBars
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.XtraLayout.Helpers
Imports DevExpress.XtraReports.UI

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    '-----------------------------------------------------Autopricing Logic---------------------------------
    Private Sub AutoPricing()
        ' Upper bounds of the balance-price bands tested in the Select Case below. With the
        ' rounding steps declared next, they set how coarse the bid price gets as the balance
        ' grows.
        Dim value_1 As Decimal = 1
        Dim value_5 As Decimal = 5
        Dim value_100 As Decimal = 100
        Dim value_1000 As Decimal = 1000
        Dim value_10000 As Decimal = 10000
        ' Steps paired with the bands: under 1 rounds to 0.05, under 5 to 0.5, under 100 to 1,
        ' under 1000 to 10, and 1000 and above to 100.
        Dim rounder_1 As Decimal = 0.05
        Dim rounder_2 As Decimal = 0.5
        Dim round_nearest As Decimal = 1
        Dim round_by As Decimal = 10
        Dim round_less As Decimal = 100

        'Don't go modifying the for loop below -- they repeat as done on purpose to itemize the different staaedells going on instead of repating the same thing over and over
        Dim carryOn As Boolean = False
        Dim resp As DialogResult
        Dim CustomFormat As String = "n0"

        ' No is the default button, so pressing Enter does not overwrite bid prices.
        resp = XtraMessageBox.Show("Copy Balance Price to Bid Price?", "Balance Unit Prices", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If resp = DialogResult.Yes Then
            carryOn = True
        Else
            Exit Sub
        End If
        StartWaitForm("Prirolio", "Loading...")
        For Each dr As DataRow In clsCostModel.DT_CmoPayMa.Rows
            Dim bal As Decimal = dr("CmoPayUnitBal")
            Dim qty As Decimal = dr("CmoPayQt")
            Dim cost As Decimal = dr("CmoPayCostUp")
            Dim newPrice As Decimal
            ' Type 2 rows get a zero bid price whatever their lock, and they skip rounding and
            ' margin.
            If dr("PayItemType") = 2 Then
                'this means this is a montly labour ajust and there is not a sales price for it and need to by pass 
                dr("CmoPayUp") = 0
                Continue For
            End If
            ' Locked rows (1) keep their bid price and only unlocked rows (0) are repriced. Any
            ' other value matches neither case, so the row is left alone.
            Select Case dr("CmoPayUpLock")
                Case 1
                Case 0
                    ' Select Case True takes the first band whose test holds, so the order of the
                    ' cases matters. Example: bal 3.27 hits the under-5 band and
                    ' RoundToValue(3.27, 0.5) gives 3.5. bal 250.4 hits the under-1000 band and
                    ' gives 260. A negative balance lands in the first band.
                    Select Case True
                        Case bal < value_1
                            newPrice = RoundToValue(bal, rounder_1, True)
                        Case bal < value_5
                            newPrice = RoundToValue(bal, rounder_2, True)
                        Case bal < value_100
                            newPrice = RoundToValue(bal, round_nearest, True)
                        Case bal < value_1000
                            newPrice = RoundToValue(bal, round_by, True)
                        Case bal < value_10000
                            newPrice = RoundToValue(bal, round_less, True)
                        Case bal >= value_10000
                            newPrice = RoundToValue(bal, round_less, True)
                    End Select
                    dr("CmoPayUp") = newPrice
                    ' The line total uses the rounded price, not the balance.
                    Dim tot As Decimal = newPrice * qty
                    dr("CmoPayTot") = tot
                    Dim costMargin As Decimal = 0
                    ' The margin is a percentage of the balance price, and a zero balance keeps it
                    ' at 0 instead of dividing by zero. Example: newPrice 3.5, cost 3.0 and bal
                    ' 3.27 give (0.5 / 3.27) * 100, about 15.29.
                    If bal = 0 Then
                    Else
                        costMargin = (((newPrice - cost) / bal) * 100).ToString("n8")
                    End If

                    dr("CmoPayCostMargin") = costMargin
            End Select

        Next

        ' Saving and recalculating happen once, after all rows are repriced.
        clsCostModel.UpdatePayItems()
        clsCostModel.CalcPrjMaster(False, "", False)
        StopWaitForm()
    End Sub
    ''' <summary>
    ''' Rounds up to the next multiple of nCeiling, and an exact multiple stays as it is; the work
    ''' is done in Double. With RoundUp True, (True And 1) is 1 because True is -1, so half a step
    ''' is added before truncating. Example: 3.27 / 0.5 = 6.54, plus 0.5 is 7.04; Fix gives 7, the
    ''' 0.04 left over rounds to 0, and 7 * 0.5 = 3.5. Every call shown passes True. The quotient
    ''' must fit in Integer because of nResult.
    ''' </summary>
    Function RoundToValue(nValue As Double, nCeiling As Double, Optional RoundUp As Boolean = True) As Object
        Dim nResult As Integer
        Dim nTmp As Object = nValue / nCeiling + (-0.5 + (RoundUp And 1))
        ' move int value to the right of the decimal point
        nResult = Fix(nTmp) ' integer part of double value
        ' CInt uses banker's rounding, so a leftover of exactly 0.5 becomes 0. For 3.0 / 0.5 + 0.5
        ' = 6.5 this keeps 6, so the result stays 3.0.
        nTmp = CInt((nTmp - nResult) * 1)
        ' convert temp double value into our original int value
        nValue = nResult + (nTmp / 1)

        'return multiplied by ceiling
        Return nValue * nCeiling
    End Function
    ''' <summary>
    ''' costItemId must be a key of DT_CmoCosMa, since Rows.Find searches the primary key and
    ''' returns Nothing for an unknown id.
    ''' </summary>
    Public Sub GoToCostItem(costItemId As Integer)
        Dim dr_costItem As DataRow = clsCostModel.DT_CmoCosMa.Rows.Find(costItemId)
        Dim payId As Integer = dr_costItem("CmoPayId")
        Dim payRowHandle As Integer = dgvCmoPayMa.LocateByValue("CmoPayId", payId)
        ' The detail view exists only once the pay row is expanded, so this must come before
        ' GetDetailView, which takes relation index 0.
        dgvCmoPayMa.ExpandMasterRow(payRowHandle, "cmopayma_cmocosma")
        Dim dgvCosts As GridView = dgvCmoPayMa.GetDetailView(payRowHandle, 0)
        dgvCosts.FocusedRowHandle = dgvCosts.LocateByValue("CmoCosMaId", dr_costItem("CmoCosMaId"))
        ' Opens the cost row's own detail level as well, so the user lands on the task with its
        ' children visible.
        dgvCosts.ExpandMasterRow(dgvCosts.FocusedRowHandle)

    End Sub
    ''' <summary>
    ''' Whichever grid level has focus, the tasks are pasted into the owning pay-item row, and a pay
    ''' item that stays locked stops the paste.
    ''' </summary>
    Private Sub PasteCopiedWorkTasks()
        Dim curView As GridView = grcPrjCmo.FocusedView


        Select Case curView.Name
            Case dgvCmoPayMa.Name
                Dim selectedCount As Integer = dgvCmoPayMa.SelectedRowsCount
                Dim selectedRows() As Integer = dgvCmoPayMa.GetSelectedRows()

                ' Selected pay rows are handled in order. A row that stays locked ends the whole
                ' sub, so earlier rows keep their pasted tasks and later rows get none.
                For iCount As Integer = 0 To selectedCount - 1
                    Dim dr_selected As DataRow = dgvCmoPayMa.GetDataRow(selectedRows(iCount))
                    If dr_selected("CmoPayUpLock") = True Then
                        PayItemLockCheck(dr_selected, clsCostModel.DR_PrjInfo, "")
                        If dr_selected("CmoPayUpLock") = True Then
                            Exit Sub
                        End If

                    End If

                    PasteWorkTasks(dr_selected)
                    dgvCmoPayMa.ExpandMasterRow(selectedRows(iCount))
                Next
            ' At work-task level only the focused row counts, and its parent pay item comes
            ' through the cmopayma_cmocosma relation.
            Case dgvCmoCosMa.Name
                Dim dr_selected As DataRow = curView.GetFocusedDataRow
                Dim curViewriLevel As Integer = curView.SourceRowHandle
                Dim dr_parent As DataRow = dr_selected.GetParentRow("cmopayma_cmocosma")
                If dr_parent("CmoPayUpLock") = True Then
                    PayItemLockCheck(dr_parent, clsCostModel.DR_PrjInfo, "")
                    If dr_parent("CmoPayUpLock") = True Then
                        Exit Sub
                    End If

                End If
                PasteWorkTasks(dr_parent)
            ' At resource level the pay item is looked up by the CmoPayId stored on the resource
            ' row.
            Case dgvCmoResMa.Name
                Dim mainrow As DataRow = curView.GetFocusedDataRow()
                Dim costOper As GridView = curView.ParentView
                Dim costOperFocusLevel As Integer = costOper.SourceRowHandle
                Dim payId As Integer = mainrow("CmoPayId")
                Dim dr_Pay As DataRow = clsCostModel.DT_CmoPayMa.Rows.Find(payId)

                If dr_Pay("CmoPayUpLock") = True Then
                    PayItemLockCheck(dr_Pay, clsCostModel.DR_PrjInfo, "")
                    If dr_Pay("CmoPayUpLock") = True Then
                        Exit Sub
                    End If
                End If
                PasteWorkTasks(dr_Pay)
        End Select
    End Sub
    ''' <summary>
    ''' For every selected work task, sets CmoCosMaQ1 to the sum of TakItTotal over its takeoff
    ''' child rows. It then saves, runs the quantity-change logic and recalculates the project, once
    ''' per row.
    ''' </summary>
    Private Sub SyncCostItemTakeoff(curView As GridView)
        Dim selRows() As Integer = curView.GetSelectedRows()

        For iRow As Integer = 0 To curView.GetSelectedRows.Count - 1
            Dim dr As DataRow = curView.GetDataRow(selRows(iRow))
            ' CopyToDataTable throws on an empty set of rows, so tasks without takeoff get a
            ' warning and are skipped. Example: takeoff totals 12.5 and 7.5 set the quantity to
            ' 20.
            If dr.GetChildRows("CostItemTakeoffItems").Count = 0 Then
                Dim desc As String = dr(colCmoCosMaDe.FieldName)
                XtraMessageBox.Show(desc & " has no Takeoff Items", "Work Task Takeoff Sync", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Continue For
            End If
            Dim childTable As DataTable = dr.GetChildRows("CostItemTakeoffItems").CopyToDataTable
            Dim qty As Decimal = childTable.Compute("SUM(TakItTotal)", "")
            Dim dr_pay As DataRow = dr.GetParentRow("cmopayma_cmocosma")
            dr(colCmoCosMaQ1.FieldName) = qty
            clsCostModel.UpdateCostItems()

            Dim costItemId As Integer = dr("CmoCosMaId")
            ExecuteCostQtyChange(costItemId)
            clsCostModel.CalcPrjMaster(False, "", False)
        Next
    End Sub
    ''' <summary>
    ''' The focused row must carry CmoPayId, because the pay-item lock check runs before the view
    ''' type is tested.
    ''' </summary>
    Private Sub SwapResources()
        clsCostModel.SetBeforeCalcCost()
        Dim curView As GridView = ActiveGridView
        Dim dr As DataRow = curView.GetFocusedDataRow
        Dim paymaId As Integer = dr("CmoPayId")
        Dim dr_mas As DataRow = clsCostModel.DT_CmoPayMa.Rows.Find(paymaId)
        If dr_mas("CmoPayUpLock") = True Then
            PayItemLockCheck(dr_mas, clsCostModel.DR_PrjInfo, "")
            If dr_mas("CmoPayUpLock") = True Then
                Exit Sub
            End If
        End If

        ' Only rows at resource level can be swapped; any other focused view gets a warning.
        Select Case curView.Name
            Case "dgvCmoResMa"

                ' activeResId holds the library id being replaced and is the filter for the Select
                ' below.
                activeResId = dr("CmoResLiId")
                Using dia As New diaSelectResources

                    If Screen.AllScreens.Count > 1 Then
                        dia.Location = New Point(0, 0)
                    Else
                        Dim halfX As Integer = Screen.PrimaryScreen.WorkingArea.Width / 2
                        dia.Location = New Point(0, 0)
                    End If
                    ' Single selection makes dr_selected one chosen library row.
                    dia.dgvSelectResources.OptionsSelection.MultiSelect = False
                    dia.pgrHomeDialog.Visible = True
                    dia.ShowDialog()
                    If dia.DialogResult = DialogResult.Cancel Then Exit Sub
                    If IsNothing(dia.dr_selected) Then
                        XtraMessageBox.Show("Please select a Resource And try again")
                        Exit Sub
                    Else

                    End If
                    StartWaitForm("Updating Resources", "Loading...")
                    Dim dr_selected As DataRow = dia.dr_selected

                    Dim resNumber As Integer = dr_selected.Item("CmoResLiUi")
                    Dim resDescrip As String = dr_selected.Item("CmoResLiDe")


                    ' The filter runs over all of DT_CmoResMa, so every resource row with the old
                    ' library id is switched, not only rows under the focused pay item. The new id
                    ' is read from the chosen row's CmoResLiUi column.
                    Dim dr_selectedCur() As DataRow = clsCostModel.DT_CmoResMa.Select("CmoResLiId=" & activeResId)
                    For Each row As DataRow In dr_selectedCur
                        row("CmoResLiId") = resNumber
                        clsCostModel.UpdateResources()
                        ' Each row is saved and its rate refreshed before the next one; the
                        ' project is recalculated once after the loop.
                        UpdateResourceRate(row("CmoResMaId"))
                    Next
                End Using
                clsCostModel.CalcPrjMaster(False, "", False)
                StopWaitForm()
                clsCostModel.SetAfterCalcCost(True)
            Case Else
                XtraMessageBox.Show("Please select a resource!", "Resource Swap", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Select

    End Sub

    Private Sub CalcSelectedPayTotal()

        Dim curView As GridView = grcPrjCmo.FocusedView

        ' Sums CmoPayTot over the selected rows and shows it as currency. It works only when the
        ' pay-item grid is the focused view.
        Select Case curView.Name
            Case "dgvCmoPayMa"
                Dim selectedRows() As Integer = curView.GetSelectedRows
                Dim total As Decimal = 0
                For iRow As Integer = 0 To curView.GetSelectedRows.Count - 1

                    Dim dr As DataRow = curView.GetDataRow(selectedRows(iRow))
                    total += dr("CmoPayTot")

                Next
                XtraMessageBox.Show("Selected Pay Item Total " & total.ToString("C"), "Selected Total", MessageBoxButtons.OK)
            Case Else
                XtraMessageBox.Show("Please Select Pay Items", "Selected Total", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Select

    End Sub

    Private Sub CostCodeSummary()
        Dim curView As GridView = grcPrjCmo.FocusedView
        Dim curViewrect As Rectangle

        Select Case curView.Name
            Case "dgvCmoCosMa"
                Dim dr_Start As DataRow = curView.GetFocusedDataRow()
                ' A work task with no cost code is stopped here, before CmoCosLibId is converted
                ' to Integer.
                If IsDBNull(dr_Start("CmoCosLibId")) Then
                    XtraMessageBox.Show("Work Task has Not Cost Code, please assign Cost Code And run summary again.", "Cost Code Summary", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                Dim coslibId As Integer = dr_Start("CmoCosLibId")
                Dim tableName As String = "coslib_" & coslibId
            Case Else
                XtraMessageBox.Show("Please Select a Work Task", "Cost Code Summary", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Select
    End Sub

#Region "Print Menu Sort Options"
    ''' <summary>
    ''' Builds the man-hour budget report over all pay items, with the project and company header
    ''' subreports, and opens a preview. payItems shows or hides the pay-item band and its header
    ''' together.
    ''' </summary>
    Private Sub RunMHBudgetReport(costItems As Boolean, payItems As Boolean)
        Dim rptMhs As New rptPrjMhBudget
        rptMhs.rptPrjHdr.ReportSource = PrjHdrReport(clsCostModel.curProject)
        ' Example: project P100 gives P100_13_MH_Budget_.pdf. The folder is built by plain
        ' concatenation, so prjDirectory must end with a path separator.
        Dim pdfFilename As String = curProject & "_13_MH_Budget_.pdf"
        Dim filePath As String = clsCostModel.prjDirectory & "50 Budget" & "\"
        rptMhs.rptCydeTroHdr.ReportSource = GetPrirolioHeaderReport()
        rptMhs.DataSource = clsCostModel.DT_CmoPayMa
        rptMhs.bndPayItems.Visible = payItems
        rptMhs.bndPayItemHdr.Visible = payItems
        rptMhs.ExportOptions.PrintPreview.DefaultFileName = pdfFilename
        rptMhs.ExportOptions.PrintPreview.DefaultDirectory = filePath

        PreviewReport(rptMhs)
    End Sub

    ''' <summary>
    ''' The four menu handlers differ only in the flag pair they pass: neither, cost items, pay
    ''' items, or both.
    ''' </summary>
    Private Sub MHBudgetByTradeToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        Dim costItems As Boolean = False
        Dim payItems As Boolean = False
        RunMHBudgetReport(costItems, payItems)
    End Sub

    Private Sub MHBudgetWCostItemsToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        Dim costItems As Boolean = True
        Dim payItems As Boolean = False
        RunMHBudgetReport(costItems, payItems)
    End Sub

    Private Sub MHBudgetWPayItemsToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        Dim costItems As Boolean = False
        Dim payItems As Boolean = True
        RunMHBudgetReport(costItems, payItems)
    End Sub

    Private Sub MHBudgetWCostItemsAndPayItemsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim costItems As Boolean = True
        Dim payItems As Boolean = True
        RunMHBudgetReport(costItems, payItems)
    End Sub

    ''' <summary>
    ''' Converts a quantity through a calculation dialog chosen by name. Only diaCmoCalcPaving is
    ''' handled, and any other name returns 0.
    ''' </summary>
    Private Function CostLibImportCalc(form As String, qty As Decimal, costItemDesc As String, payItemUm As String)
        Dim rUmQty As Decimal = 0
        Select Case form
            Case "diaCmoCalcPaving"
                Dim dia As New diaCmoCalcPaving
                dia.Text = costItemDesc
                dia.lblUm.Text = payItemUm
                dia.qty = qty
                ' 6 is only the suggested depth shown in the prompt. An empty, cancelled or
                ' non-numeric answer leaves depth 0 for the user to correct in the dialog.
                Decimal.TryParse(InputBox("Depth Of Section?", costItemDesc, 6), dia.depth)
                dia.txtDepth.Text = dia.depth
                dia.lblQty.Text = dia.qty.ToString("n8")
                ' Tons are worked out before the dialog opens so it shows a first result. totTon
                ' is read after it closes, whichever button closed it.
                dia.CalculateTons()
                dia.ShowDialog()
                ' The total is formatted to eight decimals and the text converted back into
                ' Decimal.
                rUmQty = dia.totTon.ToString("n8")
                dia.Dispose()

        End Select
        Return rUmQty
    End Function

    ''' <summary>
    ''' Adds one pay item per clipboard line, with tab-separated columns in the order client number,
    ''' description, quantity and UM, and saves each row as it is added.
    ''' </summary>
    Public Sub ExcelPastePayItems()
        StartWaitForm("Importing Items", "Loading...")
        Dim lineSeparators As Char() = New Char() {Chr(13), Chr(10)}    'separates lines
        Dim charSeparators As Char() = New Char() {Chr(9)}       'separates columns
        Dim iod As IDataObject = Clipboard.GetDataObject()


        'Convert all the data in the clipboard to a string 
        Dim sClippedData As String = iod.GetData(DataFormats.Text)

        'Split the string into lines
        Dim sLines() As String = If(sClippedData, "").Split(lineSeparators, StringSplitOptions.RemoveEmptyEntries)
        ' Splitting on both CR and LF with RemoveEmptyEntries drops the empty piece between them
        ' and any blank rows. A clipboard with no text lines leaves the tables unchanged.
        If sLines.Length = 0 Then
            StopWaitForm()
            Exit Sub
        End If
        Dim mLine As Integer = 0
        Dim nContract As Integer = NextCmoPayNo(clsCostModel.curProject, clsCostModel.WoId)
        Dim sData() As String = sLines(mLine).Split(charSeparators)
        ' Only the first line is checked for exactly 4 columns. A later short line throws when
        ' indexed and lands in the Catch, after the earlier rows were already added and saved.
        If sData.Length = 4 Then
        Else
            StopWaitForm()
            XtraMessageBox.Show("You have copied too many Columns, you can only paste 4 columns: Client No., Description, Qty and UM, Please re-copy and try again", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Try
            Do Until mLine = sLines.Length
                'for each split line cut into a new array


                sData = sLines(mLine).Split(charSeparators)
                Dim dr_new As DataRow = clsCostModel.DT_CmoPayMa.NewRow
                ' The next pay number is fetched per row, after the previous row was added and
                ' saved.
                dr_new("CmoPayNo") = NextCmoPayNo(clsCostModel.curProject, clsCostModel.WoId)
                dr_new("CmoPayCl") = sData(0)
                ' Descriptions are cut to 255 characters.
                If sData(1).Length > 255 Then
                    dr_new("CmoPayDe") = sData(1).Substring(0, 255)
                Else
                    dr_new("CmoPayDe") = sData(1)
                End If
                ' The quantity text goes straight into the column, so text that cannot convert
                ' throws and ends the import through the Catch.
                dr_new("CmoPayQt") = sData(2)
                Dim straightUm As String = sData(3)
                ' A UM longer than 4 characters is not stored; the user picks one from the UM
                ' library instead. Example: TON or SQYD is stored as typed, while Square Yards
                ' opens the picker. The wait form is closed so the dialog can be seen, and it is
                ' restarted after a pick.
                If straightUm.Length > 4 Then
                    StopWaitForm()
                    XtraMessageBox.Show("UM is not valid, please select a UM from PriroLio.", "Excel Import")
                    Dim diaBase As New diaUserControl
                    Dim xucUm As New xucUmLibrary
                    xucUm.Parent = diaBase.pnlMain
                    xucUm.Dock = DockStyle.Fill
                    diaBase.ShowDialog()
                    If diaBase.DialogResult = DialogResult.OK Then
                        Dim dr_UM As DataRow = xucUm.dgvUm.GetFocusedDataRow
                        dr_new("CmoPayUm") = dr_UM("UmId")
                        StartWaitForm("Importing Items", "Loading...")
                    Else
                        XtraMessageBox.Show("UM was not selected, UM is set to LS.", "Excel Import")
                    End If
                    diaBase.Dispose()
                Else
                    dr_new("CmoPayUm") = straightUm
                End If
                clsCostModel.DT_CmoPayMa.Rows.Add(dr_new)
                clsCostModel.UpdatePayItems()
                mLine += 1
            Loop
        Catch ex As Exception
            StopWaitForm()
            XtraMessageBox.Show("Columns were not in the correct order or have data issues!", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' Adds one work task under PayItemId per clipboard line of six tab-separated columns: cost
    ''' library id, a second column that is not read, description, quantity, UM and task number.
    ''' Each row is saved and passed to SyncCostItem as it is added.
    ''' </summary>
    Public Sub ExcelPasteCostItemTakeoff(PayItemId As Integer)
        Dim lineSeparators As Char() = New Char() {Chr(13), Chr(10)}    'separates lines
        Dim charSeparators As Char() = New Char() {Chr(9)}       'separates columns
        Dim iod As IDataObject = Clipboard.GetDataObject()


        'Convert all the data in the clipboard to a string 
        Dim sClippedData As String = iod.GetData(DataFormats.Text)

        'Split the string into lines
        Dim sLines() As String = If(sClippedData, "").Split(lineSeparators, StringSplitOptions.RemoveEmptyEntries)
        If sLines.Length = 0 Then Exit Sub
        Dim mLine As Integer = 0
        Dim nContract As Integer = NextCmoPayNo(clsCostModel.curProject, clsCostModel.WoId)
        Dim sData() As String = sLines(mLine).Split(charSeparators)
        If sData.Length = 6 Then
        Else
            XtraMessageBox.Show("You have copied too many Columns, you can only paste 4 columns: Client No., Description, Qty and UM, Please re-copy and try again", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Try
            Do Until mLine = sLines.Length
                'for each split line cut into a new array
                Dim dr_new As DataRow = clsCostModel.DT_CmoCosMa.NewRow
                sData = sLines(mLine).Split(charSeparators)
                ' A blank first column leaves the cost code unset. Otherwise CInt must parse it,
                ' or the Catch ends the import.
                If sData(0) = "" Then
                Else
                    dr_new("CmoCosLibId") = CInt(sData(0))
                End If

                ' A blank description skips pay item, description, quantity, UM and number, but
                ' the row is still added below.
                If sData(2) = "" Then
                Else

                    dr_new("CmoPayId") = PayItemId
                    Dim taskDes As String = sData(2)
                    If taskDes.Length > 255 Then taskDes = taskDes.Substring(0, 255)
                    dr_new("CmoCosMaDe") = taskDes

                    dr_new("CmoCosMaQ1") = sData(3)
                    Dim straightUm As String = sData(4)
                    ' Same UM rule as the pay-item paste, except that cancelling the picker stores
                    ' LS.
                    If straightUm.Length > 4 Then
                        XtraMessageBox.Show("UM is not valid, please select a UM from PriroLio.", "Excel Import")
                        Dim diaBase As New diaUserControl
                        Dim xucUm As New xucUmLibrary
                        xucUm.Parent = diaBase.pnlMain
                        xucUm.Dock = DockStyle.Fill
                        diaBase.ShowDialog()
                        If diaBase.DialogResult = DialogResult.OK Then
                            Dim dr_UM As DataRow = xucUm.dgvUm.GetFocusedDataRow
                            straightUm = dr_UM("UmId")

                        Else
                            XtraMessageBox.Show("UM was not selected, UM is set to LS.", "Excel Import")
                            straightUm = "LS"
                        End If
                        diaBase.Dispose()
                    End If
                    dr_new("CmoCosMaQ1Um") = straightUm

                    If sData(5) = "" Then
                    Else
                        dr_new("CmoCosMaNo") = sData(5)
                    End If
                End If
                ' Rows added before a failing line stay added and saved.
                clsCostModel.DT_CmoCosMa.Rows.Add(dr_new)
                clsCostModel.UpdateCostItems()
                clsCostModel.SyncCostItem(dr_new)
                mLine += 1
            Loop
        Catch ex As Exception
            XtraMessageBox.Show("Columns were not in the correct order or have data issues!", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub
#End Region
End Class
