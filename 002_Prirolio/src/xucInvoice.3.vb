' Loads one invoice, its project, the project's active pay items and the invoice's billing lines
' into one DataSet, then binds them to the invoice and billing grids. Billing lines from the
' current invoice and from earlier invoices are related to pay items by CmoPayId, and both sets
' are summed into each pay item row. The current invoice's lines are also summed into the invoice
' row. UpdateInvoice writes the invoice and its lines back and then runs a stored procedure that
' recalculates project billing, and a billing grid edit leads into that save path. The invoice row
' must load first, because its project id and start date scope every later query.
Imports MySqlConnector
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports CaltaBex.modPrirolio
Imports DevExpress.XtraEditors.Repository



Partial Public Class xucInvoice
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub xucInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim sqlInvSelect = "SELECT * FROM arima WHERE AriMaId =" & invId

        LoadData(ds_Invoice, dtInv, taInv, sqlInvSelect, "arima")
        ' Rows(0) requires the query to return a row, so invId must name an existing invoice or
        ' this line throws.
        dr_Inv = dtInv.Rows(0)
        ' prjNu is taken from the invoice row and scopes the project, pay item, line and history
        ' queries below.
        prjNu = dr_Inv("PrjMaId")

        sqlPrjSelect = "Select * FROM prjma WHERE PrjMaId=" & prjNu
        LoadData(ds_Invoice, DT_prjma, TA_prjma, sqlPrjSelect, "prjma")
        drPrj = DT_prjma.Rows(0)


        gluCompanyContacts.Assign(rilAddFnLnCo)
        ' With no contract company the contact lookup stays unfiltered, and InvoiceCompany keeps
        ' whatever value it already had.
        If IsDBNull(drPrj("PrjMaContract")) Then

        Else : InvoiceCompany = drPrj("PrjMaContract")
            ' Turning off StoreDataSettings keeps this company filter out of any saved or restored
            ' layout of the lookup view.
            CType(gluCompanyContacts.View, ColumnView).OptionsLayout.StoreDataSettings = False
            CType(gluCompanyContacts.View, ColumnView).ActiveFilterString = "AddCoNu=" & InvoiceCompany
            CType(gluCompanyContacts.View, ColumnView).OptionsView.ShowFilterPanelMode = ShowFilterPanelMode.Never
        End If

        SetupDropDownInvStatus()

        ' Only pay items with CmoPaySt 1 and CmoPayType 1 or 2 are billed. ItemOrigination reads
        ' 'Contract' when GetChangeOrderNoDesc returns NULL, otherwise 'Change Order' followed by
        ' that description.
        Dim sqlCmoSelect =
            "SELECT *,CASE WHEN GetChangeOrderNoDesc(CorMaId) IS NULL THEN 'Contract' ELSE CONCAT_WS(' ','Change Order',GetChangeOrderNoDesc(CorMaId)) END 'ItemOrigination' FROM cmopayma WHERE CmoPaySt=1 AND CmoPayType IN (1,2) AND PrjMaId=" & prjNu
        LoadData(ds_Invoice, dt_CmoPayBilling, ta_CmoPayBilling, sqlCmoSelect, "cmopaybilling")


        Dim strDateBegin As String

        ' On first open the start date is stamped with the current time and saved at once, so the
        ' history query below gets a fixed cutoff.
        If IsDBNull(dr_Inv("AriMaDateBegin")) Then
            strDateBegin = DateTimeMySqlFormat(Now)
            dr_Inv("AriMaDateBegin") = strDateBegin
            UpdateInvoice()
        Else : strDateBegin = DateTimeMySqlFormat(dr_Inv("AriMaDateBegin"))

        End If

        Dim strSelectAriItem = "SELECT * FROM ariitems WHERE AriMaId=" & invId & " AND PrjMaId=" & prjNu
        LoadData(ds_Invoice, dt_ariitems, ta_ariitems, strSelectAriItem, "ariitems")

        ' History holds this project's lines from invoices whose start date is strictly earlier
        ' than this one. The current invoice's own lines never fall in, because its date is not
        ' less than itself.
        Dim strAriHistory As String = "SELECT ariitems.* FROM ariitems INNER JOIN arima ON arima.AriMaId=ariitems.AriMaId WHERE AriMaDateBegin<'" & strDateBegin & "' AND ariitems.PrjMaId=" & prjNu

        LoadData(ds_Invoice, dt_PayItemBillingHistory, ta_PayItemBillingHistory, strAriHistory, "ariitemhistory")
        Dim dr_relCmoPayAri As DataRelation
        ' With createConstraints True, Add builds a foreign key on ariitems.CmoPayId, so a line
        ' whose CmoPayId matches no loaded pay item makes Add throw.
        dr_relCmoPayAri = New DataRelation("cmopaybilling_ariitems", dt_CmoPayBilling.Columns("CmoPayId"),
        dt_ariitems.Columns("CmoPayId"), True)
        ds_Invoice.Relations.Add(dr_relCmoPayAri)
        ' Deleting a pay item row in the DataSet also deletes its current billing lines.
        dr_relCmoPayAri.ChildKeyConstraint.DeleteRule = Rule.Cascade
        Dim dr_relCmoPayHist As DataRelation
        dr_relCmoPayHist = New DataRelation("cmopaybilling_history", dt_CmoPayBilling.Columns("CmoPayId"),
        dt_PayItemBillingHistory.Columns("CmoPayId"), True)
        ds_Invoice.Relations.Add(dr_relCmoPayHist)
        dr_relCmoPayAri.ChildKeyConstraint.DeleteRule = Rule.Cascade
        dt_ariitems.Columns("PrjMaId").DefaultValue = prjNu

        ' Today is read once here, so new lines take the load date, not the date they are entered.
        dt_ariitems.Columns("AriItemDate").DefaultValue = Today
        dt_ariitems.Columns("AriItemType").DefaultValue = 1
        ' invStatus has to be set before BillingEditSettings, which reads it.
        invStatus = dr_Inv(colAriMaStatus.FieldName)
        BillingEditSettings()


        With dt_ariitems
            .Columns("PrjMaId").DefaultValue = prjNu
            .Columns("AriMaId").DefaultValue = invId
            .Columns("AriItemQty").DefaultValue = 0
            .Columns("AriItemTot").DefaultValue = 0
            .Columns("AriItemTotStoredMat").DefaultValue = 0
            .Columns("AriItemRetTotStoredMat").DefaultValue = 0
            .Columns("AriItemTotComp").DefaultValue = 0
        End With

        grcInvoice.DataSource = dtInv

        ' Nulls in these amount columns become 0 so grid arithmetic on them starts from numbers.
        ' The UpdateInvoice call below then saves those zeros.
        For Each dr_Item In dt_ariitems.Rows

            If IsDBNull(dr_Item("AriItemRetTotStoredMat")) Then dr_Item("AriItemRetTotStoredMat") = 0
            If IsDBNull(dr_Item("AriItemTotStoredMat")) Then dr_Item("AriItemTotStoredMat") = 0
            If IsDBNull(dr_Item("AriItemTotComp")) Then dr_Item("AriItemTotComp") = 0

        Next

        UpdateInvoice()

        ' Each pay item row receives the sums of the current invoice's lines before the grid is
        ' bound.
        For Each dr_cmopay In dt_CmoPayBilling.Rows

            CalcPayItemInvTotals(dr_cmopay)

        Next


        DefALVARIAValues(dt_ariitems)

        grcBilling.DataSource = dt_CmoPayBilling

        colAriMaStatus.ColumnEdit = rilInvSt
        dgvBilling.ExpandAllGroups()
        '{Status} 1 Active: 2: SUbmitted: 3: Approved 4: Paid


        Dim sqlPrjPhSelect As String = "SELECT PrjPhId AS ValueMember, PrjPhDe AS DisplayMember FROM prjph WHERE PrjMaId =" & prjNu

        PrjDropDown(sqlPrjPhSelect, rilPrjPhase)
        colCmoPaySuId.ColumnEdit = rilPrjPhase

        CalcWorkOrders()

        colAriMaSubBy.ColumnEdit = rilEmployees
        colAriMaSubTo.ColumnEdit = gluCompanyContacts
        colAlvariaCrBy.ColumnEdit = rilEmployees
        colAlvariaMoBy.ColumnEdit = rilEmployees
        colCurAlvariaCrBy.ColumnEdit = rilEmployees
        colCurAlvariaMoBy.ColumnEdit = rilEmployees
        colHisAlvariaCrBy.ColumnEdit = rilEmployees
        colHisAlvariaMoBy.ColumnEdit = rilEmployees

        ' The project billing recalculation runs here only for status 1 (Active).
        If invStatus = 1 Then UpdatePrjBillingCalcs()
    End Sub

    ''' <summary>
    ''' The invoice row is saved before its lines, and both are saved before the procedure runs, so
    ''' the procedure reads the stored values. The Using block closes the connection even if the
    ''' call throws.
    ''' </summary>
    Public Sub UpdateInvoice()
        UpdateDatatable(dtInv, taInv, "")
        UpdateDatatable(dt_ariitems, ta_ariitems, "")
        Using MySqlPrirolioConnection = New MySqlConnection(csPrirolio)
            MySqlPrirolioConnection.Open()
            Dim cmd As New MySqlCommand("CALL Prirolio_CalcProjectBilling(" & prjNu.ToString & ")", MySqlPrirolioConnection)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Statuses 3 and 4 make the billing grid read-only. Statuses 1 and 2 leave its editable state
    ''' as it was, and no branch turns editing back on.
    ''' </summary>
    Private Sub BillingEditSettings()
        Select Case invStatus
            '{Status} 1 Active: 2: SUbmitted: 3: Approved 4: Paid
            Case 1
                btnSubmitInvoice.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnApproveInvoice.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

            Case 2

                btnSubmitInvoice.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnApproveInvoice.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Case 3
                btnSubmitInvoice.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnApproveInvoice.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                dgvBilling.OptionsBehavior.Editable = False
            Case 4
                btnSubmitInvoice.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnApproveInvoice.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                dgvBilling.OptionsBehavior.Editable = False
        End Select

    End Sub

    ''' <summary>
    ''' Previously billed quantity plus the new quantity is compared with the contract quantity. For
    ''' example, 80 + 30 = 110 against 100 shows the error box, while 80 + 20 shows nothing.
    ''' </summary>
    Private Sub CheckPayItemBillingTotal(ByVal billingQty As Decimal, dr_pay As DataRow, ByVal cancel As Boolean)

        Dim decPrevbBilledTot As Decimal = dr_pay("CmoPayQtyBilled")
        Dim decTotalbilled = decPrevbBilledTot + billingQty

        Dim decPayContractQty As Decimal = dr_pay("CmoPayQt")

        If decTotalbilled > decPayContractQty Then
            XtraMessageBox.Show("Billed Qty Is greater than Contract Qty.", "Billing Quantity", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cancel = True
        Else

        End If


    End Sub

    ''' <summary>
    ''' Sums only the current invoice's lines for this pay item and writes them as "n8" strings
    ''' (eight decimals, grouped), converted back into the row's column types. Compute gives DBNull
    ''' when no line matches, and each sum passes through ValidateDecimal.
    ''' </summary>
    Private Sub CalcPayItemInvTotals(ByRef dr_pay As DataRow)

        Dim intPayNu As Integer = dr_pay("CmoPayId")

        'count billings
        Dim decQty As Decimal = ValidateDecimal(dt_ariitems.Compute("Sum(AriItemQty)", "CmoPayId=" & intPayNu))
        Dim decBilled As Decimal = ValidateDecimal(dt_ariitems.Compute("Sum(AriItemTot)", "CmoPayId=" & intPayNu))
        Dim decTotStMat As Decimal = ValidateDecimal(dt_ariitems.Compute("Sum(AriItemTotStoredMat)", "CmoPayId=" & intPayNu))
        Dim decRetTot As Decimal = ValidateDecimal(dt_ariitems.Compute("Sum(AriItemRetTot)", "CmoPayId=" & intPayNu))

        dr_pay("AriItemQty") = decQty.ToString("n8")
        dr_pay("AriItemTot") = decBilled.ToString("n8")
        dr_pay("AriItemTotStoredMat") = decTotStMat.ToString("n8")
        dr_pay("AriItemRetTot") = decRetTot.ToString("n8")

    End Sub

    ''' <summary>
    ''' CalcType 0 (complete) and 1 (quantity) price the current quantity at the unit price. Type 2
    ''' (total) starts from the billed amount instead. For example, with unit price 25, 10
    ''' previously billed, 4 now and 250 billed before, the current total is 100, the billed
    ''' quantity 14 and the scheduled total 350.
    ''' </summary>
    Private Sub CalcPayItemBilling(ByRef payRow As DataRow, ByVal CalcType As Integer)

        Dim intPayItemId As Integer = payRow("CmoPayId")

        Dim decPayItemCompleteQty As Decimal = payRow("CmoPayQt")


        Dim decContractTot As Decimal = payRow("CmoPayTot")
        Dim decUnitPrice As Decimal = payRow("CmoPayUp")

        'quantities
        Dim decQty As Decimal = 0.0
        Dim decPrevQty As Decimal = 0.0
        'totals
        Dim decSchTot As Decimal = 0.0
        Dim decPrevSchTot As Decimal = 0.0
        Dim decToBillTot As Decimal = 0.0
        Dim decPrevBilledTot As Decimal = 0.0
        'percent completion
        Dim decPercentComp As Decimal = 0.0
        'current billing total
        Dim decCurrTot As Decimal = 0.0

        ' Prior quantity and prior billed amount come from the earlier-invoice history, not from
        ' this invoice's lines.
        decPrevQty = ValidateDecimal(dt_PayItemBillingHistory.Compute("Sum(AriItemQty)", "CmoPayId=" & intPayItemId))
        decPrevBilledTot = ValidateDecimal(dt_PayItemBillingHistory.Compute("Sum(AriItemTot)", "CmoPayId=" & intPayItemId))

        Select Case CalcType

            Case 0 'complete

                decQty = ValidateDecimal(dt_ariitems.Compute("Sum(AriItemQty)", "CmoPayId=" & intPayItemId))

                ' Type 0 fills values only when current lines have a positive quantity, and then
                ' marks the pay item AriCalcType 1. Otherwise every current figure stays 0.
                If decQty > 0 Then

                    payRow("AriCalcType") = 1

                    decQty = ValidateDecimal(dt_ariitems.Compute("Sum(AriItemQty)", "CmoPayId=" & intPayItemId))

                    decToBillTot = decPrevQty + decQty

                    decCurrTot = decUnitPrice * decQty

                    decSchTot = decCurrTot + decPrevBilledTot

                End If


            Case 1 ' qty  'qty total qty billed

                decQty = ValidateDecimal(dt_ariitems.Compute("Sum(AriItemQty)", "CmoPayId=" & intPayItemId))
                decToBillTot = decPrevQty + decQty
                decCurrTot = decUnitPrice * decQty

                decSchTot = decCurrTot + decPrevBilledTot

            Case 2  'total

                decCurrTot = ValidateDecimal(dt_ariitems.Compute("Sum(AriItemTot)", "CmoPayId=" & intPayItemId))
                ' Quantity follows from the billed amount, e.g. 500 at unit price 25 is 20. A unit
                ' price of zero leaves it at 0.
                If decUnitPrice <> 0 Then decQty = decCurrTot / decUnitPrice
                decToBillTot = decPrevQty + decQty
                decSchTot = decCurrTot + decPrevBilledTot


        End Select

        payRow("CmoPayPrevQty") = decPrevQty.ToString("n8")
        ' A zero contract total gives 0 percent instead of a division by zero. The percent is a
        ' fraction: 350 of 1000 stores 0.35.
        If payRow("CmoPayTot") = 0 Then
            decPercentComp = 0
        Else
            decPercentComp = decSchTot / payRow("CmoPayTot")
        End If

        If IsDBNull(payRow("CmoPayTotBilledStoredMat")) Then payRow("CmoPayTotBilledStoredMat") = 0

        payRow("AriItemQty") = decQty.ToString("n8")
        payRow("AriItemTot") = decCurrTot.ToString("n8")

        payRow("CmoPayQtyBilled") = decToBillTot.ToString("n8")
        payRow("CmoPaySchTot") = decPrevSchTot.ToString("n8")
        payRow("CmoPaySchRem") = (decPayItemCompleteQty - decToBillTot - decPrevSchTot).ToString("n8")
        payRow("CmoPayQtyRem") = (decPayItemCompleteQty - decToBillTot).ToString("n8")
        payRow("CmoPayTotBilled") = decSchTot.ToString("n8")
        payRow("CmoPayTotRem") = (decContractTot - decSchTot).ToString("n8")
        payRow("CmoPayPrevBilled") = decPrevBilledTot
        payRow("CmoPayPerComplete") = decPercentComp.ToString("n8")

        ' A missing retention percent falls back to the project default PrjMaRetDef, and to 0 when
        ' that is also empty.
        If IsDBNull(payRow("CmoPayRetPer")) Then
            payRow("CmoPayRetPer") = drPrj("PrjMaRetDef")
            If IsDBNull(payRow("CmoPayRetPer")) Then
                payRow("CmoPayRetPer") = 0
            End If
        End If

        If IsDBNull(payRow("CmoRetPer")) Then payRow("CmoRetPer") = drPrj("PrjMaRetDef")

        ' Retention is the scheduled total times the percent over 100, e.g. 350 × 10 / 100 = 35.
        Dim decPayItemRetTot As Decimal = decSchTot * (payRow("CmoPayRetPer") / 100)

        payRow("CmoPayRetTot") = decPayItemRetTot.ToString("n8")
    End Sub

    ''' <summary>
    ''' The count check returns 0 when the invoice has no lines for the pay item, instead of the
    ''' DBNull that Compute would give.
    ''' </summary>
    Private Function CalcTotalPayItemBilledQty(ByVal payId As Integer)
        '{Calculate Payment Item billed total}
        Dim billedQty As Decimal = 0.0

        Dim payID_Count = dt_ariitems.Select("CmoPayId=" & payId).Count
        If payID_Count < 1 Then

        Else
            billedQty = dt_ariitems.Compute("Sum(AriItemQty)", "CmoPayId= " & payId)
        End If

        Return billedQty
    End Function

    ''' <summary>
    ''' Example with contract 1000, change orders 200, prior billed 300, this invoice 150, retention
    ''' 10% and prior retention 20: this retention is 15, total retention 35, AriMaInvTot 135 and
    ''' AriMaPrjRem 1200 − 300 − 150 + 35 = 785. The invoice is then saved and recalculated, and the
    ''' project row is saved.
    ''' </summary>
    Public Sub CalcInvTotals(ByRef drInvoice As DataRow)

        ' This local invId shadows the control's invId, so the totals follow the passed row's own
        ' AriMaId.
        Dim invId As Integer = drInvoice("AriMaId")
        Dim decPrjChg As Decimal = ValidateDecimal(drInvoice("AriMaPrjContract"))
        Dim decPrjCng As Decimal = ValidateDecimal(drInvoice("AriMaPrjChgPrice"))

        Dim decPrjTot As Decimal = decPrjChg + decPrjCng

        Dim decPrjPrevTot As Decimal = ValidateDecimal(drInvoice("AriMaPrevBilled"))

        Dim decThisInvTot As Decimal = CalculateInvTotal(invId)
        Dim decStMat As Decimal = CalculateInvStoredMaterials(invId)
        Dim decTotRetStMat As Decimal = CalculateInvStoredMaterialsRetention(invId)
        Dim decPrevRetTot As Decimal = ValidateDecimal(drInvoice("AriMaPrevRetTot"))
        Dim decRetPer = ValidateDecimal(drInvoice("AriMaRetPer"))
        Dim decThisRetTot = decThisInvTot * (decRetPer / 100)
        Dim decRetTot As Decimal = decPrevRetTot + decThisRetTot
        Dim decLessRetention As Decimal = decThisInvTot - decThisRetTot
        Dim decInvoiceTot As Decimal = decPrjTot - decPrjPrevTot - decThisInvTot + decRetTot

        Dim decPrjBilledTot As Decimal = CalculatePrjTotalBilled(invId)

        'update invoice row
        drInvoice("AriMaPrjTot") = decPrjBilledTot
        drInvoice("AriMaTot") = decThisInvTot
        drInvoice("AriMaRetTot") = decRetTot

        drInvoice("AriMaTotStoredMat") = decStMat
        drInvoice("AriMaRetTotStoredMat") = decTotRetStMat
        drInvoice("AriMaInvTot") = decLessRetention
        drInvoice("AriMaPrjRem") = decInvoiceTot

        UpdateInvoice()

        UpdateProject()

    End Sub

    Public Sub UpdateProject()
        UpdateDatatable(DT_prjma, TA_prjma, "")

    End Sub

    ''' <summary>
    ''' Adds every history line total to this invoice's line total. It returns 0 whenever this
    ''' invoice has no lines, even if history exists.
    ''' </summary>
    Public Function CalculatePrjTotalBilled(ByVal invId As Integer)
        Dim decPrevItemTot As Decimal = 0.0
        Dim decPrevHistoryTot As Decimal = 0.0

        'Sum billing item totals for this invoice
        Dim decBillTot As Decimal = 0.0

        Dim PrjId_Count = dt_ariitems.Select("AriMaId=" & invId).Count
        If PrjId_Count < 1 Then

        Else
            If dt_PayItemBillingHistory.Rows.Count > 0 Then
                decPrevHistoryTot = dt_PayItemBillingHistory.Compute("Sum(AriItemTot)", "AriItemTot IS NOT NULL")
            Else

            End If
            decPrevItemTot = dt_ariitems.Compute("Sum(AriItemTot)", "AriMaId=" & invId)
            decBillTot = decPrevItemTot + decPrevHistoryTot
        End If

        Return decBillTot


    End Function

    ''' <summary>
    ''' These three functions share one pattern: a Select count guards against the DBNull Compute
    ''' gives with no matching rows, so an invoice without lines yields 0.
    ''' </summary>
    Public Function CalculateInvStoredMaterialsRetention(ByVal invId As Integer)
        Dim decStoredMatTot As Decimal = 0.0

        Dim PrjId_Count = dt_ariitems.Select("AriMaId=" & invId).Count
        If PrjId_Count < 1 Then

        Else
            decStoredMatTot = dt_ariitems.Compute("Sum(AriItemRetTotStoredMat)", "AriMaId=" & invId)
        End If

        Return decStoredMatTot


    End Function
    Public Function CalculateInvStoredMaterials(ByVal invId As Integer)
        Dim decStoredMatTot As Decimal = 0.0

        Dim PrjId_Count = dt_ariitems.Select("AriMaId=" & invId).Count
        If PrjId_Count < 1 Then

        Else
            decStoredMatTot = dt_ariitems.Compute("Sum(AriItemTotStoredMat)", "AriMaId=" & invId)
        End If

        Return decStoredMatTot


    End Function
    Public Function CalculateInvTotal(ByVal invId As Integer)

        Dim decInvTot As Decimal = 0.00

        Dim PrjId_Count = dt_ariitems.Select("AriMaId=" & invId).Count
        If PrjId_Count < 1 Then

        Else

            decInvTot = dt_ariitems.Compute("Sum(AriItemTot)", "AriMaId=" & invId)
        End If

        Return decInvTot

    End Function

    Private Sub dgvCmoPayMa_ValidateRow(sender As Object, e As ValidateRowEventArgs)
        Dim dgv As GridView = CType(sender, GridView)
        Dim dr As DataRow = dgv.GetFocusedDataRow
        Dim cancel As Boolean = False

        If cancel Then e.Valid = False
    End Sub

    ''' <summary>
    ''' After a billing row is committed, pay items are saved first and invoice totals recalculated
    ''' second. Any exception is swallowed and replaced by the project billing recalculation, so the
    ''' user sees no error.
    ''' </summary>
    Private Sub dgvBilling_RowUpdated(sender As Object, e As RowObjectEventArgs) Handles dgvBilling.RowUpdated
        Try
            UpdatePayItemBilling()


            CalcInvTotals(dr_Inv)
        Catch ex As Exception

            UpdatePrjBillingCalcs()

        End Try
    End Sub

    ''' <summary>
    ''' Writes added, changed and deleted pay item rows back through their table adapter.
    ''' </summary>
    Public Sub UpdatePayItemBilling()
        UpdateDatatable(dt_CmoPayBilling, ta_CmoPayBilling, "")
    End Sub

End Class
