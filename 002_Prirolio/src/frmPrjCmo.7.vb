' Builds and previews the project cost report, opens the pay-item history dialog, and moves
' resources and cost codes between the grids of the cost model. Copy and paste share
' DT_CopiedResItems: CopyResources fills it from the grid selection, and PasteResources, through
' PasteResourceItems, adds each entry to the chosen cost items, so a copy must come before a
' paste. Assigning a cost code starts in AssignCostCodesDev, which picks a library work task.
' AssignCostCodeDetails then rewrites each selected cost row and builds its resources from the
' library. Each resource paste and each completed cost-code assignment ends by calling
' clsCostModel.CalcPrjMaster to recompute the project totals.
Imports System.Reflection.Emit
Imports DevExpress.XtraBars
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraRichEdit.Forms
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraScheduler.Reporting.Native
Imports MySqlConnector
Imports CaltaBex

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Fills the cost report's labels from the current project row and shows a preview. detailLevel
    ''' sets how deep the report goes: 1 shows pay items only, 2 adds cost items, 3 adds expanded
    ''' resources, and any other value leaves the report's own section settings. payItemId defaults
    ''' to Nothing, which for an Integer is 0, and is passed to the report unchanged.
    ''' </summary>
    Private Sub RunCostReport(rptType As String, detailLevel As Integer, Optional payItemId As Integer = Nothing)

        Dim rpt As New rptPayCosRes
        rpt.rptType = rptType

        rpt.rptPrjHdr.ReportSource = PrjHdrReport(clsCostModel.curProject)

        ' The file name and folder only become the defaults offered when the preview is saved or
        ' exported; nothing is written to disk here.
        Dim fileNa As String = curProject & "_13_MH_Budget_.pdf"
        Dim fileDir As String
        fileDir = clsCostModel.prjDirectory & "50 Budget\"


        rpt.curProject = curProject
        rpt.payItem = payItemId

        ' The margin is stored as a fraction of the price, as the "p2" format shows it: 0.125
        ' shows as 12.50 %.
        Dim prjMargin As Decimal = clsCostModel.DR_PrjInfo!PrjMaEstMargin
        ' Totals come straight from the project row DR_PrjInfo, so each of these columns must hold
        ' a number for the conversion to Decimal to succeed.
        Dim contPrice As Decimal = clsCostModel.DR_PrjInfo!PrjMaContPrice
        Dim totalCost As Decimal = clsCostModel.DR_PrjInfo!PrjMaTotCost
        Dim estCost As Decimal = clsCostModel.DR_PrjInfo!PrjMaDirCost
        Dim estOhCost As Decimal = clsCostModel.DR_PrjInfo!PrjMaOhCost
        Dim estFee As Decimal = clsCostModel.DR_PrjInfo!PrjMaEstFee
        Dim laborCost As Decimal = clsCostModel.DR_PrjInfo!PrjMaDirCostLab
        Dim prjMaDirCostLabHr As Decimal = clsCostModel.DR_PrjInfo!PrjMaDirCostLabHr
        Dim eqpCost As Decimal = clsCostModel.DR_PrjInfo!PrjMaDirCostEqp
        Dim matCost As Decimal = clsCostModel.DR_PrjInfo!PrjMaDirCostMat
        Dim subCost As Decimal = clsCostModel.DR_PrjInfo!PrjMaDirCostSub
        Dim othCost As Decimal = clsCostModel.DR_PrjInfo!PrjMaDirCostOth

        With rpt
            .lblRptTitlePage.Text = "Cost Report: " & GetPrjNuDesc(clsCostModel.DR_PrjInfo)
            .lblRptTitle.Text = "Cost Report: " & GetPrjNuDesc(clsCostModel.DR_PrjInfo)
            .lblFtrRptTitle.Text = "Cost Report: " & GetPrjNuDesc(clsCostModel.DR_PrjInfo)


            ' c0 shows currency with no decimals, so 1234.56 shows as $1,235 under an en-US
            ' culture; labour hours use n0, a plain rounded number with no currency sign.
            .lblPrjMaContPrice.Text = contPrice.ToString("c0")
            .lblPrjMaTotCost.Text = totalCost.ToString("c0")
            .lblPrjMaDirCost.Text = estCost.ToString("c0")
            .lblPrjMaOhCost.Text = estOhCost.ToString("c0")
            .lblPrjMaEstMargin.Text = prjMargin.ToString("p2")
            .lblPrjMaEstFee.Text = estFee.ToString("c0")
            .lblPrjMaDirCostLab.Text = laborCost.ToString("c0")
            .lblPrjMaDirCostLabHr.Text = prjMaDirCostLabHr.ToString("n0")
            .lblPrjDirCostEqp.Text = eqpCost.ToString("c0")
            .lblPrjDirCostMat.Text = matCost.ToString("c0")
            .lblPrjDirCostSub.Text = subCost.ToString("c0")
            .lblPrjMaDirCostOth.Text = othCost.ToString("c0")

            .lblFtrRptTitle.Text = "Cost Report: " & GetPrjNuDesc(clsCostModel.DR_PrjInfo)
            .lblFtrUser.Text = "Run by: " & curUserFullName
            .lblFtrUser.NavigateUrl = "mailto: " & curUserEmail

        End With

        Select Case detailLevel
            Case 1
                ' Level 1 hides both the cost-item header and the resource detail bands, leaving
                ' only pay items, and gives the pay-item header a white background.
                rpt.hdrCostItems.Visible = False
                rpt.dtlResources.Visible = False
                rpt.hdrPayItems.BackColor = System.Drawing.Color.White

            Case 2
                ' Level 2 keeps the cost-item header from the report's defaults and hides only the
                ' resource detail.
                rpt.dtlResources.Visible = False

            Case 3
                rpt.dtlResources.Visible = True
                ' Level 3 shows resources and starts their drill-down expanded, so they appear
                ' without being clicked open.
                rpt.hdrResources.DrillDownExpanded = True

        End Select
        rpt.ExportOptions.PrintPreview.DefaultFileName = fileNa
        rpt.ExportOptions.PrintPreview.DefaultDirectory = fileDir

        PreviewReport(rpt)

    End Sub

    Private Sub PayItemHistory()

        Dim curRow As DataRow


        ' A pay item row must be focused, because its description seeds the history search.
        curRow = dgvCmoPayMa.GetFocusedDataRow
        Using frmPayItemHist As New frmPayHist(1, clsCostModel.curProject)
            With frmPayItemHist
                .Text = "Copy Pay Item Cost Breakdown Structure"
                Dim desc As String = curRow!CmoPayDe
                .diaType = "Copy"
                .txtDescription.Text = desc
                ' The description is wrapped in %, the SQL LIKE wildcard, so entries containing it
                ' anywhere match. The call is made on this form, not on the dialog.
                FillPayItemHistory(1, clsCostModel.curProject, "%" & desc & "%")
                .pgrDialog.Visible = True
                ' The wait form is closed before the modal dialog opens so that it does not stay
                ' on screen over the dialog.
                StopWaitForm()
                .bbtnCancel.Visibility = BarItemVisibility.Never
                .ShowDialog()

            End With
        End Using
    End Sub

    Private Sub CopyResources()
        Dim gv As DevExpress.XtraGrid.Views.Grid.GridView

        ' Clearing first means a paste uses only the latest selection.
        DT_CopiedResItems.Clear()

        gv = grcPrjCmo.FocusedView

        Dim DR_ResMa As DataRow
        Dim arCopiedRows As New ArrayList

        Dim selectedRows() As Integer = gv.GetSelectedRows

        For Each selR As Integer In selectedRows
            ' Negative handles are group rows in a DevExpress grid and have no data row, so they
            ' are skipped.
            If selR >= 0 Then
                DR_ResMa = gv.GetDataRow(selR)
                arCopiedRows.Add(DR_ResMa)
            End If
        Next
        ' Loading runs between BeginUpdate and EndUpdate so the grid repaints once. Finally
        ' ensures the grid is released even if a load throws.
        Try
            gv.BeginUpdate()

            For Each dRow As DataRow In arCopiedRows
                LoadCopiedResItem(dRow!CmoResMaId)
            Next

        Finally
            gv.EndUpdate()
        End Try

    End Sub

    Private Sub PasteResources()
        Dim gv As Views.Grid.GridView
        Dim DR_CostMa As DataRow

        ' The target depends on which grid level is active: a pay-item view refuses the paste, a
        ' cost-item view takes it on every selected row, and a resource view pastes into its
        ' parent cost row.
        gv = ActiveGridView
        Dim iCopiedResItems As Integer = 0
        Select Case gv.Name
            Case "dgvCmoPayMa"
                XtraMessageBox.Show("Can not paste a resource to a Pay Item, Please select a Work Task and try again.")
            Case "dgvCmoCosMa"

                Dim selectedRows() As Integer = gv.GetSelectedRows
                Dim selCount As Integer = gv.GetSelectedRows.Count - 1
                Dim selR As Integer

                For selR = 0 To selCount
                    Dim DR_ResMa As DataRow
                    Dim DR_CmoPayMa As DataRow
                    DR_ResMa = gv.GetDataRow(selectedRows(selR))
                    DR_CmoPayMa = DR_ResMa.GetParentRow("cmopayma_cmocosma")
                    ' A locked pay item gets one chance to be unlocked through PayItemLockCheck.
                    ' If it stays locked, the whole paste stops: rows already pasted earlier in
                    ' the loop remain and later rows are untouched.
                    If DR_CmoPayMa!CmoPayUpLock = True Then
                        Call PayItemLockCheck(DR_CmoPayMa, clsCostModel.DR_PrjInfo, "")
                        If DR_CmoPayMa!CmoPayUpLock = True Then Exit Sub
                    End If
                    PasteResourceItems(DR_ResMa)
                    ' Expanding the row shows the newly added resources under it.
                    gv.ExpandMasterRow(selectedRows(selR))
                Next

            Case "dgvCmoResMa"

                ' From a resource view, the target is the cost row focused in the parent view, so
                ' only one cost item receives the paste.
                gv = gv.ParentView
                DR_CostMa = gv.GetFocusedDataRow
                Dim DR_CmoPayMa = DR_CostMa.GetParentRow("cmopayma_cmocosma")

                If DR_CmoPayMa!CmoPayUpLock = True Then
                    Call PayItemLockCheck(DR_CmoPayMa, clsCostModel.DR_PrjInfo, "")
                    If DR_CmoPayMa!CmoPayUpLock = True Then Exit Sub
                End If
                PasteResourceItems(DR_CostMa)
        End Select
    End Sub

    ''' <summary>
    ''' Loads one cost item into DT_CopiedCostItems, replacing what the table held, and returns it
    ''' through costRow. Rows.Find needs a primary key on that table and returns Nothing when the id
    ''' is absent.
    ''' </summary>
    Public Sub GetCostRow(costRowId As Integer, ByRef costRow As DataRow)
        Dim sqlStr As String

        DT_CopiedCostItems.Clear()
        sqlStr = "Select * FROM cmocosma WHERE CmoCosMaId=" & costRowId
        TA_CopiedCostItems.SelectCommand.CommandText = sqlStr

        FillDatatable(DT_CopiedCostItems, TA_CopiedCostItems, False)

        costRow = DT_CopiedCostItems.Rows.Find(costRowId)

    End Sub

    ''' <summary>
    ''' Adds every entry in DT_CopiedResItems to costRow over one shared connection. Only each
    ''' entry's library id and the cost item id are passed to AddResources; project totals are
    ''' recomputed afterwards. An empty clipboard adds nothing but still triggers the recalculation.
    ''' </summary>
    Private Sub PasteResourceItems(costRow As DataRow)
        Dim dRowCount As Decimal
        dRowCount = costRow!CmoCosMaQ1
        Using con As New MySqlConnection(csPrirolio)
            con.Open()

            For Each drCopied As DataRow In DT_CopiedResItems.Rows
                Dim resLibId As Integer = drCopied!CmoResLiId
                Dim costMaRow As DataRow
                Dim costMaId As Integer
                costMaRow = costRow
                costMaId = costMaRow!CmoCosMaId
                AddResources(costMaId, resLibId, con, 1)

                costMaRow!CmoCosMaId = costMaId
            Next
        End Using

        clsCostModel.CalcPrjMaster(False, "", False)
    End Sub

    ''' <summary>
    ''' Lets the user pick a library work task and applies it to every selected row of the focused
    ''' view. Each row is treated as a cost row whose pay item is looked up by CmoPayId.
    ''' </summary>
    Private Sub AssignCostCodesDev()

        Dim frmWT As frmWorkTasks
        frmWT = New frmWorkTasks
        Dim cosLibAssignId As Integer
        Dim assignCosLibRow As DataRow
        Dim curPay As DataRow

        frmWT.btnCancel.Visible = True
        frmWT.ShowDialog()
        ' Cancelling the picker leaves every row unchanged.
        If frmWT.DialogResult = DialogResult.Cancel Then Exit Sub

        cosLibAssignId = frmWT.cosLibAssignId
        assignCosLibRow = dtCostItemLibrary.Rows.Find(cosLibAssignId)

        Dim gv As Views.Grid.GridView
        gv = grcPrjCmo.FocusedView

        Dim selectedRowCount As Integer = gv.GetSelectedRows.Count

        Dim selectedRows() As Integer = gv.GetSelectedRows

        For i As Integer = 0 To selectedRowCount - 1
            Dim curCostDr As DataRow
            curCostDr = gv.GetDataRow(selectedRows(i))
            curPay = Nothing
            curPay = clsCostModel.DT_CmoPayMa.Rows.Find(curCostDr!CmoPayId)
            AssignCostCodeDetails(curPay, curCostDr, assignCosLibRow)
        Next
    End Sub

    ''' <summary>
    ''' Rewrites newCostRow from the library work task cosLibRow, adds the task's library resources
    ''' beneath it, and recomputes totals. The quantity is kept unless the units differ; then the
    ''' user must re-enter it in the library's unit, because that unit replaces the row's own unit
    ''' further down.
    ''' </summary>
    Private Sub AssignCostCodeDetails(ByRef payRow As DataRow, ByRef newCostRow As DataRow, cosLibRow As DataRow)

        Dim payRowId As Integer = payRow!CmoPayId
        Dim payQty As Decimal = payRow!CmoPayQt
        Dim resUm As String = newCostRow!CmoCosMaQ1Um
        Dim costMaId As Integer = newCostRow!CmoCosMaId
        Dim cosLibId As Integer = cosLibRow!CmoCosLibId
        Dim dayhr As Integer = 8
        Dim costMaQty As Decimal = newCostRow!CmoCosMaQ1
        Dim cosLibUm As String = cosLibRow!CmoCosLibUm

        If resUm = cosLibUm Then
        Else
            ' Two attempts are allowed. A second non-number cancels before anything is written, so
            ' the row is left as it was.
            If Decimal.TryParse(InputBox("UM is different please enter a New Qty for:  " & cosLibRow!CmoCosLibDe & " (" & cosLibRow!CmoCosLibUm & ")", "Work Task Import"), costMaQty) = True Then
                newCostRow!CmoCosMaQ1 = costMaQty
            Else
                XtraMessageBox.Show("Please Enter a Number", "Input Error")
                If Decimal.TryParse(InputBox("New Qty for: " & cosLibRow!CmoCosLibDe & " (" & cosLibRow!CmoCosLibUm & ")", "Work Task Import"), costMaQty) = True Then
                    newCostRow!CmoCosMaQ1 = costMaQty
                Else
                    XtraMessageBox.Show("Paste Operation is cancelled", "Input Error")
                    Exit Sub
                End If
            End If
        End If


        Dim q1hr As Decimal = cosLibRow!CmoCosLibQ1Hr
        Dim cmoCosMaHr As Decimal = 0
        Dim cmoCosCal As Integer = 1
        Dim cmoCosDay As Decimal = 0
        Dim cmoCosQtyDay As Decimal = 0


        ' CmoCosLibQ1Hr is read as quantity per hour. For 120 units at 15 per hour: 8 hours, 1 day
        ' of 8 hours, 120 per day. Quantity per day works out to 8 times that rate unless the
        ' quantity is 0, in which case days are 0 and it stays 0. A zero rate leaves hours, days
        ' and quantity per day all at 0.
        If q1hr = 0 Then
            cmoCosMaHr = 0
        Else
            cmoCosMaHr = costMaQty / q1hr
            cmoCosDay = cmoCosMaHr / dayhr
            If cmoCosDay <> 0 Then cmoCosQtyDay = costMaQty / cmoCosDay

        End If

        newCostRow!CmoCosLibId = cosLibId
        ' Values are stored as text rounded to eight decimals by the n8 format.
        newCostRow!CmoCosMaHr = cmoCosMaHr.ToString("n8")
        newCostRow!CmoCosMaCal = cmoCosCal
        newCostRow!CmoCosDay = cmoCosDay.ToString("n8")
        newCostRow!CmoCosQtyDay = cmoCosQtyDay.ToString("n8")
        newCostRow!CmoCosQtyHr = cosLibRow!CmoCosLibQ1Hr
        newCostRow!CorMaId = woId
        newCostRow!CmoPayId = payRow!CmoPayId
        newCostRow!CmoCosResLabHr = 0
        newCostRow!CmoCosMaQ1Um = cosLibRow!CmoCosLibUm
        ' The cost row is saved before its resources are built, and saved again once labour hours
        ' are totalled.
        clsCostModel.UpdateCostItems()

        Dim cmoResLib As DataRow
        Dim resLibId As Integer
        Dim resLibRow As DataRow
        Dim newResMaRow As DataRow
        Dim cmoResRate As Decimal
        Dim resUi As String
        Dim resDfDesc As Integer
        Dim cmoResQty As Decimal
        Dim ctResQty As Decimal
        Dim cmoResTotal As Decimal
        Dim cmoResManHr As Decimal
        Dim totalLabourHours As Decimal = 0

        ' Each library resource of the work task becomes a new resource row under this cost item
        ' and pay item.
        For Each cmoResLib In cosLibRow.GetChildRows("cmocoslib_cmoresma_lib")
            resLibId = cmoResLib!CmoResLiId
            resLibRow = dtResourceLibrary.Rows.Find(resLibId)
            newResMaRow = clsCostModel.DT_CmoResMa.NewRow

            cmoResRate = resLibRow!CmoResLiBr
            resUi = resLibRow!CmoResLiUm
            resDfDesc = cmoResLib!CmoResMaDefDesc

            ' Types above 299 scale with the work quantity, so a line with quantity 1.05 on 120
            ' units gives 126. Lower types keep the library quantity, which the hour-based totals
            ' below multiply by the task's hours.
            If resLibRow!CmoResLiTy > 299 Then
                cmoResQty = costMaQty * cmoResLib!CmoResQty
            Else
                cmoResQty = cmoResLib!CmoResQty
            End If

            cmoResTotal = 0
            cmoResManHr = 0

            ' Types 100, 200 and 210 are costed per hour as quantity times rate times task hours.
            ' Types 300, 400 and 500 are quantity times rate, and any other type keeps a total of
            ' 0. Only type 100 counts man-hours: 2 workers over 8 hours give 16, which is added to
            ' the labour total.
            Select Case resLibRow!CmoResLiTy
                Case 100
                    cmoResTotal = cmoResQty * cmoResRate * cmoCosMaHr
                    ctResQty = cmoCosMaHr * cmoResQty
                    cmoResManHr = ctResQty
                    totalLabourHours = totalLabourHours + cmoResManHr

                Case 200
                    cmoResTotal = cmoResQty * cmoResRate * cmoCosMaHr
                Case 210
                    cmoResTotal = cmoResQty * cmoResRate * cmoCosMaHr
                Case 300
                    cmoResTotal = cmoResQty * cmoResRate
                Case 400
                    cmoResTotal = cmoResQty * cmoResRate
                Case 500
                    cmoResTotal = cmoResQty * cmoResRate

            End Select

            newResMaRow!CmoCosMaId = costMaId
            newResMaRow!CmoPayId = payRowId
            newResMaRow!PrjMaId = curProject
            newResMaRow!CmoResLiId = resLibRow!CmoResLiUi
            newResMaRow!CmoResRate = resLibRow!CmoResLiBr
            newResMaRow!CmoResQty = cmoResQty.ToString("n8")
            newResMaRow!CmoResTotal = cmoResTotal.ToString("n8")
            newResMaRow!AlvariaCrBy = curUser
            newResMaRow!AlvariaCrByDa = DateTimeMySqlFormat(Now)
            newResMaRow!AlvariaMoBy = curUser
            newResMaRow!AlvariaMoByDa = DateTimeMySqlFormat(Now)
            newResMaRow!CmoResMaDefDesc = resDfDesc
            newResMaRow!CorMaId = woId
            newResMaRow!CmoPayFactor = 0
            newResMaRow!CmoResManHr = cmoResManHr.ToString("n8")
            newResMaRow!CmoResQtyBilled = 0
            newResMaRow!CmoResUm = resUi
            newResMaRow!CmoResMaTy = resLibRow!CmoResLiTy
            newResMaRow!CmoResLiEqpFuelCons = resLibRow!CmoResLiEqpFuelCons
            newResMaRow!CmoResLiEqpFuelType = resLibRow!CmoResLiEqpFuelType
            newResMaRow!CmoResLiEqpMaintCost = resLibRow!CmoResLiEqpMaintCost
            newResMaRow!CmoResLiEqpOwnCost = resLibRow!CmoResLiEqpOwnCost
            newResMaRow!CmoResLiEqpRepCost = resLibRow!CmoResLiEqpRepCost
            newResMaRow!CmoResLiEqpWearCost = resLibRow!CmoResLiEqpWearCost

            clsCostModel.DT_CmoResMa.Rows.Add(newResMaRow)
            ' UpdateResources runs once for each added row rather than once after the loop.
            clsCostModel.UpdateResources()

        Next

        ' The summed type-100 man-hours become the cost row's labour hours; with no labour
        ' resources this stays 0.
        newCostRow!CmoCosResLabHr = totalLabourHours.ToString("n8")

        clsCostModel.UpdateCostItems()
        clsCostModel.CalcPrjMaster(False, "", False)

    End Sub
End Class
