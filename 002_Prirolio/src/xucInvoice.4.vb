' Handles the billing grid of an invoice editor: typing a quantity or total per pay item,
' quick-billing whatever quantity remains, project-wide recalculation, change-order totals, status
' changes, payment entry and report output. Grid edits run in two steps that share the billedTotal
' and billedStoredMaterials fields: dgvBilling_ValidatingEditor works out and checks the amount,
' and dgvBilling_CellValueChanged then writes it to the child billing row. Each pay-item row may
' have at most one child row through the "cmopaybilling_ariitems" relation; with more, editing and
' quick billing are refused. Status buttons set invStatus, copy it into the invoice row and then
' save.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors
Imports MySqlConnector
Imports CaltaBex
Partial Public Class xucInvoice
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Runs after dgvBilling_ValidatingEditor has accepted the value, so billedTotal and
    ''' billedStoredMaterials already hold the amounts computed there.
    ''' </summary>
    Private Sub dgvBilling_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvBilling.CellValueChanged
        Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = sender
        Dim dr_Cmo As DataRow = dgv.GetFocusedDataRow
        Dim dr_ariIt As DataRow
        Dim cmoPayId As Integer = dr_Cmo!CmoPayId
        Dim cmoPayUp As Decimal = dr_Cmo!CmoPayUp
        Dim cmoPayPrevQt As Decimal = dr_Cmo!CmoPayPrevQty
        Dim cmoPayQt As Decimal = dr_Cmo!CmoPayQt

        ' Finds the one child billing row to write to, creating it and linking it by CmoPayId if
        ' none exists yet.
        Select Case dr_Cmo.GetChildRows("cmopaybilling_ariitems").Count
            Case 0
                dr_ariIt = dt_ariitems.NewRow()
                dr_ariIt!CmoPayId = cmoPayId
                dt_ariitems.Rows.Add(dr_ariIt)
            Case 1
                dr_ariIt = dr_Cmo.GetChildRows("cmopaybilling_ariitems")(0)
            Case Else
                XtraMessageBox.Show("There are multiple billing entries for this Pay Item, " &
                                     "please expand and update child records.")
                Exit Sub
        End Select
        Dim ariItemQty As Decimal = 0
        Dim calcType As Int32
        ' For the quantity column the typed value is the quantity; for the total columns it is
        ' derived from the total. The calc type passed on is 1 for quantity and 2 for total.
        Select Case e.Column.Name
            Case colAriItemQty.Name
                ariItemQty = e.Value
                calcType = 1
            Case colAriItemTot.Name
                If IsDBNull(dr_Cmo!AriCalcType) Then dr_Cmo!AriCalcType = 2
                ' Quantity is derived from the total; a zero unit price leaves it at 0. Example:
                ' 1,500 / 250 = 6.
                If cmoPayUp <> 0 Then ariItemQty = billedTotal / cmoPayUp
                calcType = 2
            ' Stored materials also take their quantity from billedTotal, which the validator may
            ' have set to the stored amount plus the existing total.
            Case colAriItemTotStoredMat.Name
                If cmoPayUp <> 0 Then ariItemQty = billedTotal / cmoPayUp
                calcType = 2
        End Select
        ' A pay item with no retention percentage takes the project default, and keeps it on the
        ' row.
        If IsDBNull(dr_Cmo!CmoPayRetPer) Then
            dr_Cmo!CmoPayRetPer = drPrj!PrjMaRetDef
        End If
        Dim cmoPayRetPct As Decimal = dr_Cmo!CmoPayRetPer
        ' Retention uses the validated total before the total is recomputed from the quantity
        ' below. Example: 1,500 at 10% gives 150.
        Dim cmoPayRetTot As Decimal = billedTotal * (cmoPayRetPct / 100)
        Dim cmoPayRetTotStoredMat As Decimal = billedStoredMaterials * (cmoPayRetPct / 100)
        ' Values are written as text with eight decimals.
        dr_ariIt!AriItemQty = ariItemQty.ToString("n8")
        ' The stored total is always unit price times quantity, so a total typed in is replaced by
        ' the total implied by its derived quantity.
        billedTotal = cmoPayUp * ariItemQty 'total i this row
        dr_ariIt!AriItemTot = billedTotal.ToString("n8")
        dr_ariIt!AriItemTotStoredMat = billedStoredMaterials.ToString("n8")
        dr_ariIt!AriItemRetTot = cmoPayRetTot.ToString("n8")
        dr_ariIt!AriItemRetTotStoredMat = cmoPayRetTotStoredMat.ToString("n8")
        Me.UpdateInvoice()

        ' The pay item's billed and remaining figures are recalculated in the mode chosen above,
        ' and the grid row is then refreshed to show them.
        CalcPayItemBilling(dr_Cmo, calcType)
        dgv.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' Bills each selected pay item for all of its unbilled quantity; with SelectAll left True
    ''' every grid row is selected first.
    ''' </summary>
    Sub QuickBill(Optional SelectAll As Boolean = True)
        bidcrm.StartWaitForm("Updating Invoice...", "Loading...")
        Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = dgvBilling
        If SelectAll Then dgv.SelectAll()
        Dim rows() As Int32
        rows = dgv.GetSelectedRows
        ' The wait form is closed before the warning so the message is not hidden behind it.
        If rows.Length = 0 Then
            bidcrm.StopWaitForm()
            XtraMessageBox.Show("Please Select at least one row To quick bill.", "No Rows Selected", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim drBill As List(Of DataRow) = GetSelectedGridRows(dgv)
        drBill = GetSelectedGridRows(dgv)
        For Each dr_Cmo As DataRow In drBill
            Dim dr_ariIt As DataRow
            Dim cmoPayId As Integer = dr_Cmo!CmoPayId
            Dim cmoPayUp As Decimal = dr_Cmo!CmoPayUp
            Dim cmoPayPrevQt As Decimal = dr_Cmo!CmoPayPrevQty
            Dim cmoPayQt As Decimal = dr_Cmo!CmoPayQt
            Dim billedQty As Decimal = 0
            Dim billedTotalThisRow As Decimal = 0
            ' A pay item whose previous quantity equals its contract quantity has nothing left and
            ' is skipped.
            If cmoPayPrevQt = cmoPayQt Then Continue For 'all billed
            ' Example: contract quantity 100 with 60 previously billed bills 40; at a unit price
            ' of 25 the total is 1,000.
            billedQty = cmoPayQt - cmoPayPrevQt
            Select Case dr_Cmo.GetChildRows("cmopaybilling_ariitems").Count
                Case 0
                    dr_ariIt = dt_ariitems.NewRow()
                    dr_ariIt!CmoPayId = cmoPayId
                    dt_ariitems.Rows.Add(dr_ariIt)
                Case 1
                    dr_ariIt = dr_Cmo.GetChildRows("cmopaybilling_ariitems")(0)
                ' Stops the whole run; pay items handled earlier in the loop keep the values
                ' already written to them.
                Case Else
                    bidcrm.StopWaitForm()
                    XtraMessageBox.Show("There are multiple billing entries For this Pay Item, " &
                                         "please expand And update child records.")
                    Exit Sub
            End Select

            Dim ariItemQty As Decimal = billedQty
            Dim calcType As Int32 = 1

            If IsDBNull(dr_Cmo!CmoPayRetPer) Then
                dr_Cmo!CmoPayRetPer = drPrj!PrjMaRetDef
            End If

            dr_ariIt!AriItemQty = ariItemQty.ToString("n8")
            billedTotal = cmoPayUp * ariItemQty 'total current row
            dr_ariIt!AriItemTot = billedTotal.ToString("n8")
            Me.UpdateInvoice()
            CalcPayItemBilling(dr_Cmo, calcType)
        Next
        ' If saving the pay-item billing or totalling the invoice throws, the whole project is
        ' recalculated row by row instead.
        Try
            UpdatePayItemBilling()
            CalcInvTotals(dr_Inv)
        Catch ex As Exception
            'error on modBillingCalcs updating
            UpdatePrjBillingCalcs()
        End Try
        ' Filters are cleared so that every pay item is visible after the run.
        dgvBilling.ClearColumnsFilter()
        dgvBilling.ClearFindFilter()
        bidcrm.StopWaitForm()
    End Sub
    ''' <summary>
    ''' Works out the amount an edit would bill and rejects it when it is not numeric, when the pay
    ''' item has several billing rows, when it switches billing mode, or when it would bill beyond
    ''' the pay item total.
    ''' </summary>
    Private Sub dgvBilling_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles dgvBilling.ValidatingEditor
        Dim formMode As Integer
        Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = sender
        If IsDBNull(e.Value) Then e.Valid = 0 : Exit Sub
        If Not IsNumeric(e.Value) Then e.Valid = 0 : Exit Sub

        Dim dr_Cmo As DataRow = dgv.GetFocusedDataRow()
        Select Case dr_Cmo.GetChildRows("cmopaybilling_ariitems").Count
            Case 0
            Case 1

            Case Else
                XtraMessageBox.Show("There are multiple billing entries For this Pay Item, " &
                                     "please expand And update child records.")
                e.Valid = False
                Exit Sub
        End Select
        ' The column comes from the edit form arguments when editing takes place there, otherwise
        ' from the grid's focused column.
        Dim column As DevExpress.XtraGrid.Columns.GridColumn =
                       If(TryCast(e, DevExpress.XtraGrid.Views.Grid.EditFormValidateEditorEventArgs)?.Column,
                       dgv.FocusedColumn)
        Dim cmoPayId As Integer = dr_Cmo!CmoPayId
        Dim cmoPayUp As Decimal = dr_Cmo!CmoPayUp
        Dim cmoPayPrevQt As Decimal = dr_Cmo!CmoPayPrevQty
        Dim cmoPayQt As Decimal = dr_Cmo!CmoPayQt
        Dim cmoPayTot As Decimal = dr_Cmo!CmoPayTot
        Dim billedTotalThisRow As Decimal = 0

        ' Missing previous-billed and stored-material figures are saved as 0 so the sums below do
        ' not meet a null.
        If IsDBNull(dr_Cmo!CmoPayPrevBilled) Then dr_Cmo!CmoPayPrevBilled = 0
        Dim cmoPayPrevBilled As Decimal = dr_Cmo!CmoPayPrevBilled
        If IsDBNull(dr_Cmo!CmoPayTotBilledStoredMat) Then dr_Cmo!CmoPayTotBilledStoredMat = 0
        Dim cmoPayTotStoredMaterialsBilled As Decimal = dr_Cmo!CmoPayTotBilledStoredMat

        Dim cmoPayTotRem As Decimal = 0
        Dim cmoPayRetTotRem As Decimal = 0
        ' AriCalcType locks the billing mode: null or 0 takes the mode of the column edited (1 for
        ' quantity, 2 for total), and after that an edit in the other column is refused.
        Select Case column.Name
            Case colAriItemQty.Name
                If IsDBNull(dr_Cmo!AriCalcType) Then dr_Cmo!AriCalcType = 1
                If dr_Cmo!AriCalcType = 0 Then dr_Cmo!AriCalcType = 1

                If dr_Cmo!AriCalcType = 1 Then
                    billedTotal = cmoPayUp * CType(e.Value, Decimal)
                Else
                    XtraMessageBox.Show("Item was previously billed Using Total, must Continue To bill Using Total.",
                                        "Billing", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    e.Valid = False : Exit Sub
                End If
            Case colAriItemTot.Name
                If IsDBNull(dr_Cmo!AriCalcType) Then dr_Cmo!AriCalcType = 2
                If dr_Cmo!AriCalcType = 0 Then dr_Cmo!AriCalcType = 2
                If dr_Cmo!AriCalcType = 2 Then
                    billedTotal = CType(e.Value, Decimal) 'TOT
                Else
                    XtraMessageBox.Show("Item was previously billed Using Qty, must Continue To bill Using Qty.",
                                        "Billing", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    e.Valid = False : Exit Sub
                End If
            ' Stored materials skip the mode lock.
            Case colAriItemTotStoredMat.Name

                ' When the pay item has no current total, the stored amount becomes the total;
                ' otherwise the user decides whether it is added. Example: existing 1,000 and 400
                ' stored gives 1,400 on Yes and 400 on No.
                If dr_Cmo!AriItemTot = 0 Then
                    billedTotal = CType(e.Value, Decimal)
                Else
                    billedStoredMaterials = CType(e.Value, Decimal)
                    If XtraMessageBox.Show("Are the stored materials In addition To current billing?",
                                                        "Billing", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                        billedTotal = billedStoredMaterials + dr_Cmo!AriItemTot
                    Else
                        billedTotal = CType(e.Value, Decimal)
                    End If
                End If
        End Select
        ' Example: a pay item total of 10,000 with 8,000 billed before rejects a new 2,500, since
        ' 10,500 is over 10,000. Absolute values let negative items be checked the same way.
        Dim totalBilledRemovePrevBilled As Decimal = billedTotal + cmoPayPrevBilled
        Dim newTotalCalc = CType(e.Value, Decimal)

        Dim passedValidation As Boolean = True
        If Math.Abs(totalBilledRemovePrevBilled) > Math.Abs(cmoPayTot) Then
            XtraMessageBox.Show("Item Is over billed!", "Billing Qty", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            e.Valid = False
        Else
        End If

    End Sub

    ''' <summary>
    ''' Recomputes every pay item, saves them, and rolls the billed, remaining and retention totals
    ''' up into the project row.
    ''' </summary>
    Private Sub UpdatePrjBillingCalcs()
        Dim billedTot As Decimal = 0
        For Each dr As DataRow In dt_CmoPayBilling.Rows
            ' A missing calc type is saved as 0 before being passed on.
            If IsDBNull(dr!AriCalcType) Then dr!AriCalcType = 0
            CalcPayItemBilling(dr, dr!AriCalcType)
            billedTot += CostModel.ValidateDecimal(dr!CmoPayTotBilled)
        Next
        ' Pay-item rows are saved before the project figures are derived from the billed sum.
        UpdateDatatable(dt_CmoPayBilling, ta_CmoPayBilling, "")
        ' Example: a contract price of 500,000 with 320,000 billed leaves 180,000.
        Dim contRemProject As Decimal = drPrj!PrjMaContPrice - billedTot
        Dim contRetProject As Decimal
        ' Compute gives DBNull when there are no rows or every retention is null; that case counts
        ' as 0.
        If IsDBNull(dt_CmoPayBilling.Compute("SUM(CmoPayRetTot)", "")) Then
            contRetProject = 0
        Else
            contRetProject = Convert.ToDecimal(dt_CmoPayBilling.Compute("SUM(CmoPayRetTot)", ""))
        End If

        drPrj!PrjMaRetTotal = contRetProject 'TotalRet
        drPrj!PrjMaContBilled = billedTot   'Contract Billed
        drPrj!PrjMaContRem = contRemProject 'contrac remater
        UpdateProject()
        CalcInvTotals(dr_Inv)
    End Sub
    Private Sub btnUpdateBillingCalcs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdateBillingCalcs.ItemClick
        Me.UpdatePrjBillingCalcs()
    End Sub
    ''' <summary>
    ''' Copies the computed billed, remaining, retention and schedule columns from a billing row
    ''' onto its pay-item row.
    ''' </summary>
    Private Sub UpdatePayItemRow(ByRef dr_PayItem As DataRow, dr_AriItem As DataRow)
        dr_PayItem!CmoPayQtyBilled = dr_AriItem!CmoPayQtyBilled
        dr_PayItem!CmoPayQtyRem = dr_AriItem!CmoPayQtyRem
        dr_PayItem!CmoPayTotBilled = dr_AriItem!CmoPayTotBilled
        dr_PayItem!CmoPayTotRem = dr_AriItem!CmoPayTotRem
        dr_PayItem!CmoPayRetTot = dr_AriItem!CmoPayRetTot
        dr_PayItem!CmoPaySchTot = dr_AriItem!CmoPaySchTot

        dr_PayItem!CmoPaySchRem = dr_AriItem!CmoPaySchRem

    End Sub

    ''' <summary>
    ''' Pending edits in all three grids are committed first so that the preview uses the values on
    ''' screen.
    ''' </summary>
    Private Sub btnPreviewInvoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPreviewInvoice.ItemClick
        CommitCellChanges(dgvInvoice)
        CommitCellChanges(dgvBilling)
        CommitCellChanges(dgvBillingHistory)
        previewInvoice(dr_Inv, drPrj, "Preview")
    End Sub

    ''' <summary>
    ''' Both the main report and its continuation subreport get the report connection; the main
    ''' report is filtered by invoice and the subreport by project.
    ''' </summary>
    Private Sub btnRptAIA_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptAIA.ItemClick
        Dim rpt As New Prirolio.rptPrjBillAIA
        rpt.SqlDataSource1.ConnectionParameters = connParReports
        rpt.parInvoice.Value = invId
        Dim rptCont As rptBillAIAContinuation = rpt.XrSubreport1.ReportSource
        rptCont.SqlDataSource1.ConnectionParameters = connParReports
        rptCont.parPrj.Value = prjNu

        ShowReport(rpt)
    End Sub

    ''' <summary>
    ''' Sets status 3 on both the invStatus field and the invoice row, then saves through
    ''' UpdateInvoice.
    ''' </summary>
    Private Sub btnApproveInvoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnApproveInvoice.ItemClick
        invStatus = 3
        BillingEditSettings()
        dr_Inv(colAriMaStatus.FieldName) = invStatus
        Me.UpdateInvoice()
    End Sub

    Private Sub btnRefreshWorkOrders_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefreshWorkOrders.ItemClick
        ' Only a status 1 invoice takes fresh contract, change, billed, retention, remaining and
        ' invoiced figures from the project; change-order totals are recomputed whatever the
        ' status.
        If dr_Inv("AriMaStatus") = 1 Then
            dr_Inv("AriMaPrjContract") = drPrj("PrjMaContPriceOriginal")
            dr_Inv("AriMaPrjChgPrice") = drPrj("PrjMaChgPrice")
            dr_Inv("AriMaPrevBilled") = drPrj("PrjMaContBilled")
            dr_Inv("AriMaPrevRetTot") = drPrj("PrjMaRetTotal")
            dr_Inv("AriMaPrjContract") = drPrj("PrjMaContPrice")
            dr_Inv("AriMaPrjRem") = drPrj("PrjMaContRem")
            ' A missing invoiced amount is set to 0 on the project row itself before being copied.
            If IsDBNull(drPrj("PrjMaContInv")) Then drPrj("PrjMaContInv") = 0
            dr_Inv("AriMaPrevInv") = drPrj("PrjMaContInv")
        Else
            XtraMessageBox.Show("Invoice must be In Draft Status To Sync With Project", "Invoice Sync")
        End If
        CalcWorkOrders()
    End Sub

    ''' <summary>
    ''' Sums the project's change orders with status id 30 by CorMaDaApp date: one sum for the
    ''' invoice period and one for everything before it.
    ''' </summary>
    Private Sub CalcWorkOrders()
        ' An invoice without a period start or end uses its own date for it, and that date is
        ' stored on the row.
        If IsDBNull(dr_Inv!AriMaDateBegin) Then dr_Inv!AriMaDateBegin = dr_Inv!AriMaDate
        If IsDBNull(dr_Inv!AriMaDateThru) Then dr_Inv!AriMaDateThru = dr_Inv!AriMaDate
        Using conn As MySqlConnection = New MySqlConnection(csPrirolio)
            conn.Open()
            Dim dtBegin As Date = dr_Inv!AriMaDateBegin
            Dim dtThru As Date = dr_Inv!AriMaDateThru
            ' The period test includes both ends, and the earlier query uses a strict less-than,
            ' so an order dated on the start day counts only in the period.
            Dim sqlStr As String = "Select IFNULL(SUM(PrjMaContPrice),0) As Wo_Period_Total,PrjMaId,CorMaStId " &
                    "FROM corma  WHERE CorMaStId= 30 And PrjMaId = @prjNu And CorMaDaApp >=@dtBegin" &
                    " AND CorMaDaApp<=@dtThru GROUP BY PrjMaId,CorMaStId"
            Dim command As MySqlCommand = New MySqlCommand(sqlStr, conn)
            command.Parameters.AddWithValue("@prjNu", prjNu)
            command.Parameters.AddWithValue("@dtBegin", DateTimeMySqlFormat(dtBegin))
            command.Parameters.AddWithValue("@dtThru", DateTimeMySqlFormat(dtThru))
            ' When nothing matches, GROUP BY returns no row and ExecuteScalar returns Nothing,
            ' which Visual Basic turns into 0.
            Dim chgOrderPeriod As Decimal = command.ExecuteScalar()
            sqlStr = "SELECT IFNULL(SUM(PrjMaContPrice),0) AS Wo_Period_Total,PrjMaId,CorMaStId " &
                    "FROM corma  WHERE CorMaStId=30 AND PrjMaId=@prjNu AND CorMaDaApp<@dtBegin" &
                    " GROUP BY PrjMaId,CorMaStId"
            ' The command is reused, so the @prjNu and @dtBegin values already bound still apply;
            ' @dtThru is bound but not used.
            command.CommandText = sqlStr
            Dim chgOgrderPrev As Decimal = command.ExecuteScalar()
            dr_Inv!AriMaPrjChgPricePeriod = chgOrderPeriod
            dr_Inv!AriMaPrjChgPricePrev = chgOgrderPrev
            ' Example: 5,000 in the period and 12,000 before it gives a change total of 17,000.
            dr_Inv!AriMaPrjChgPrice = chgOgrderPrev + chgOrderPeriod
        End Using
        UpdateInvoice()
    End Sub

    ''' <summary>
    ''' Status 2 is saved straight to the invoice table, and the project billing calculation then
    ''' runs for the project.
    ''' </summary>
    Private Sub btnSubmitInvoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSubmitInvoice.ItemClick
        invStatus = 2
        BillingEditSettings()
        dr_Inv(colAriMaStatus.FieldName) = invStatus
        UpdateDatatable(dtInv, taInv, "")
        ExecuteCalcProjectBilling(prjNu)
    End Sub

    ''' <summary>
    ''' Asks for a payment date and an amount in turn; cancelling either prompt leaves the invoice
    ''' untouched.
    ''' </summary>
    Private Sub btnInvPayment_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInvPayment.ItemClick
        Dim argsDate As New XtraInputBoxArgs()
        With argsDate
            .Caption = "Recieve Payment"
            .Prompt = "Payment date"
            .DefaultButtonIndex = 0
            Dim dateEditor As New DateEdit
            dateEditor.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Fluent
            dateEditor.Properties.Mask.EditMask = "MMMM d, yyyy"
            dateEditor.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.False
            .Editor = dateEditor
            .DefaultResponse = Date.Now.Date
        End With
        Dim datePaid = XtraInputBox.Show(argsDate)
        If datePaid Is Nothing Then Exit Sub
        Dim argsAmount As New XtraInputBoxArgs()
        With argsAmount
            .Caption = "Recieve Payment"
            .Prompt = "Payment Amount"
            .DefaultButtonIndex = 0
            Dim amountEditor As New TextEdit
            amountEditor.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
            amountEditor.Properties.DisplayFormat.FormatString = "c2"
            .Editor = amountEditor
            ' The amount prompt starts with the invoice total, and the date prompt starts with
            ' today.
            .DefaultResponse = dr_Inv(colAriMaInvTot.FieldName)
        End With
        Dim paymentTotal = XtraInputBox.Show(argsAmount)
        ' The paid date, amount and status 4 are written together, only once both prompts have
        ' been answered.
        If paymentTotal Is Nothing Then Exit Sub
        dr_Inv(colAriMaDatePaid.FieldName) = datePaid
        dr_Inv("AriMaAmountPaid") = paymentTotal
        invStatus = 4
        BillingEditSettings()
        dr_Inv(colAriMaStatus.FieldName) = invStatus
        UpdateInvoice()

    End Sub

    ''' <summary>
    ''' Bills only the rows the user has selected.
    ''' </summary>
    Private Sub btnBillSelected_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBillSelected.ItemClick
        Me.QuickBill(False)
    End Sub

    Private Sub dgvBilling_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles dgvBilling.SelectionChanged
    End Sub

    ''' <summary>
    ''' Saves status 2 as Submit does, then opens the invoice output in "Email" mode instead of
    ''' running the project calculation.
    ''' </summary>
    Private Sub btnSendInvoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSendInvoice.ItemClick
        invStatus = 2
        BillingEditSettings()
        dr_Inv(colAriMaStatus.FieldName) = invStatus
        UpdateDatatable(dtInv, taInv, "")
        modBilling.previewInvoice(dr_Inv, drPrj, "Email")
    End Sub

    ''' <summary>
    ''' Every committed edit in the invoice grid is saved at once.
    ''' </summary>
    Private Sub dgvInvoice_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvInvoice.RowUpdated
        UpdateInvoice()
    End Sub

    ''' <summary>
    ''' Shows only pay items with a remaining total other than 0, negative ones included.
    ''' </summary>
    Private Sub btnShowUnbilled_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnShowUnbilled.ItemClick
        dgvBilling.ActiveFilterString = "[" & colCmoPayTotRem.FieldName & "]<>0"
    End Sub

    Private Sub btnShowAllItems_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnShowAllItems.ItemClick
        dgvBilling.ClearColumnsFilter()
        dgvBilling.ClearFindFilter()
    End Sub

    ''' <summary>
    ''' Shows only pay items with a current billing total other than 0.
    ''' </summary>
    Private Sub btnShowCurrentBilling_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnShowCurrentBilling.ItemClick
        dgvBilling.ActiveFilterString = "[" & colCurAriItemTot.FieldName & "]<>0"
    End Sub

    ''' <summary>
    ''' Puts the invoice back to status 1 and saves it, which again allows the project sync in
    ''' btnRefreshWorkOrders.
    ''' </summary>
    Private Sub btnRejectInvoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRejectInvoice.ItemClick
        invStatus = 1
        BillingEditSettings()
        dr_Inv(colAriMaStatus.FieldName) = invStatus
        UpdateDatatable(dtInv, taInv, "")

    End Sub
End Class
