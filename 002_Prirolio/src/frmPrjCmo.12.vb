' Handles ribbon commands and grid events for a three-level cost model: pay items, the cost items
' under them (relation "cmopayma_cmocosma") and the resources under those (relation
' "cmocosma_cmoresma"). Handlers edit DataRows first, then call the clsCostModel Update methods
' from the edited level downward, and usually finish with CalcPrjMaster(False) so project totals
' follow. RowStyle handlers audit child rows while painting and can write 0 into DBNull totals.
' The quote handlers copy a vendor's quoted unit price into matching resources or restore the
' library rate, and keep the vendor's quote total in step with its lines.
#Region "Imports"
Imports System.ComponentModel
Imports System.Data.Common
Imports System.Linq.Expressions
Imports System.Runtime.CompilerServices
Imports DevExpress
Imports DevExpress.Data
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraDialogs
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraExport
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout
Imports DevExpress.XtraPivotGrid.Win
Imports DevExpress.XtraPrinting.Export
Imports DevExpress.XtraPrinting.Export.Pdf
Imports DevExpress.XtraPrinting.Export.Xls
Imports DevExpress.XtraPrinting.Export.Xlsx
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraRichEdit.Layout
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraTreeList.Nodes
Imports CaltaBex.MySqlConnections
#End Region

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Variables"
#End Region

#Region "Controls"
#End Region

#Region "Events"

    ''' <summary>
    ''' Passes 1 to the status helper for the active grid's level, then saves that level and every
    ''' level below it. A pay edit saves pay items, cost items and resources, while a resource edit
    ''' saves resources only. CalcPrjMaster runs even when the active view matches none of the three
    ''' names.
    ''' </summary>
    Private Sub btnCosUnSupress_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCosUnSupress.ItemClick
        Dim grd_view As GridView = modGridView.ActiveGridView
        Select Case grd_view.Name
            Case "dgvCmoPayMa"
                PayItemStatus(1, grd_view) : clsCostModel.UpdatePayItems() : clsCostModel.UpdateCostItems() : clsCostModel.UpdateResources()
            Case "dgvCmoCosMa"
                CostItemStatus(1, grd_view) : clsCostModel.UpdateCostItems() : clsCostModel.UpdateResources()
            Case "dgvCmoResMa"
                ResourceStatus(1, grd_view) : clsCostModel.UpdateResources()
        End Select
        clsCostModel.CalcPrjMaster(False)
    End Sub
    Private Sub btnPayItemLibrary_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayItemLibrary.ItemClick
        Dim _frm As New frmCmoPayLib : _frm.Show()
    End Sub
    Private Sub RibbonControl_Merge(sender As Object, e As DevExpress.XtraBars.Ribbon.RibbonMergeEventArgs) Handles RibbonControl1.Merge
        ' When this form's ribbon is merged into a parent ribbon, the parent's page changes are
        ' routed to this form's SelectedPageChanged handler.
        AddHandler e.MergeOwner.SelectedPageChanged, AddressOf RibbonControl_SelectedPageChanged
    End Sub
    ''' <summary>
    ''' Sums CmoPayTot over pay rows whose CmoPayType is 1, using DataTable.Compute, and shows the
    ''' result.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim cm_val As Decimal = 0.0
        cm_val = clsCostModel.DT_CmoPayMa.Compute("Sum(CmoPayTot)", "CmoPayType=1")
        XtraMessageBox.Show(cm_val)
    End Sub
    Private Sub btnAutoPricing_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAutoPricing.ItemClick
        ' Commits the cell being edited in the active grid, so AutoPricing reads the typed value
        ' rather than the stored one.
        modGridView.CommitCellChanges(modGridView.ActiveGridView)
        AutoPricing()
    End Sub
    ''' <summary>
    ''' Styles a pay item row. Struck rows (CmoPaySt 3) and comment rows keep the default look. The
    ''' row turns pink when any cost or resource under it fails the audit, and bold when its unit
    ''' price is locked.
    ''' </summary>
    Private Sub dgvCmoPayMa_RowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles dgvCmoPayMa.RowStyle
        Dim gv As GridView = TryCast(sender, GridView)
        If gv Is Nothing Then Exit Sub

        ' 1) Basic grid state checks
        If e.RowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then Exit Sub
        ' Negative handles belong to group, filter or new-item rows, which have no DataRow behind
        ' them.
        If e.RowHandle < 0 Then Exit Sub

        ' 2) Get the data row
        Dim dr As DataRow = gv.GetDataRow(e.RowHandle)
        If dr Is Nothing Then Exit Sub

        ' 3) Early exits based on row state / type
        Dim stat As Integer = GetInt(dr, "CmoPaySt")
        If stat = 3 Then Exit Sub

        Dim typ As Integer = GetInt(dr, "PayItemType") ' 2 = Comment
        If typ = 2 Then Exit Sub

        ' 4) Audit for child issues (costs/resources)
        Dim has_alert As Boolean = False
        ' The audit may replace DBNull child totals with 0, so painting this row can change data
        ' in the child tables.
        DetailRowAudit_Pay(dr, has_alert)
        If has_alert Then
            e.Appearance.BackColor = System.Drawing.Color.LightPink
            e.Appearance.ForeColor = System.Drawing.Color.Black
        End If

        ' 5) Formatting rules

        ' Bold if unit price is locked
        If GetInt(dr, "CmoPayUpLock") = 1 Then _
            e.Appearance.FontStyleDelta = e.Appearance.FontStyleDelta Or System.Drawing.FontStyle.Bold

        ' Unit price / balance logic
        Dim csPayUp As Decimal = GetDecimal(dr, "CmoPayUp")
        Dim csPayUpBal As Decimal = GetDecimal(dr, colCmoPayUnitBal.FieldName)

        Select Case csPayUp
            Case 0
            Case Is < csPayUpBal
        End Select
    End Sub
    ''' <summary>
    ''' Reads a column as Integer through its text form. Missing row, missing column, DBNull or
    ''' unparsable text all give defaultValue. For example, True becomes "True" and a Decimal 2.5
    ''' becomes "2.5"; neither parses as Integer, so both return 0.
    ''' </summary>
    Private Function GetInt(dr As DataRow, columnName As String, Optional defaultValue As Integer = 0) As Integer
        If dr Is Nothing OrElse Not dr.Table.Columns.Contains(columnName) OrElse dr.IsNull(columnName) Then _
            Return defaultValue

        Dim parsed As Integer
        Return If(Integer.TryParse(dr(columnName).ToString(), parsed), parsed, defaultValue)
    End Function
    ''' <summary>
    ''' Same rules as GetInt, but for Decimal: "12.50" returns 12.50, and text such as "n/a" returns
    ''' defaultValue.
    ''' </summary>
    Private Function GetDecimal(dr As DataRow, columnName As String, Optional defaultValue As Decimal = 0D) As Decimal
        If dr Is Nothing OrElse Not dr.Table.Columns.Contains(columnName) OrElse dr.IsNull(columnName) Then _
            Return defaultValue

        Dim parsed As Decimal
        Return If(Decimal.TryParse(dr(columnName).ToString(), parsed), parsed, defaultValue)
    End Function
    ''' <summary>
    ''' Only ever sets alert to True, so the caller must pass False. Only cost items with CmoPaySt =
    ''' 1 are checked. A zero or DBNull CmoCosTot flags the row, and a missing CmoCosAccId also
    ''' flags it while HideAssignedCostAccounts is on. The resources under each checked cost item
    ''' are then tested the same way. A pay item without cost items never raises the alert.
    ''' </summary>
    Private Sub DetailRowAudit_Pay(ByVal dr_pay As DataRow, ByRef alert As Boolean)
        'CmoCosTot, CmoResTotal
        'Flags the row when child cost or resource totals are DBNull or 0
        If dr_pay.GetChildRows("cmopayma_cmocosma").Count = 0 Then : Exit Sub : End If
        For Each _dr_cos As DataRow In dr_pay.GetChildRows("cmopayma_cmocosma")
            If _dr_cos!CmoPaySt = 1 Then
                ' In a single-line If, both statements after Then are conditional. DBNull is
                ' written as 0 and flagged, an existing 0 is flagged, and 5 passes.
                If IsDBNull(_dr_cos!CmoCosTot) Then _dr_cos!CmoCosTot = 0 : alert = True Else If _dr_cos!CmoCosTot = 0 Then alert = True
                If HideAssignedCostAccounts AndAlso IsDBNull(_dr_cos!CmoCosAccId) Then alert = True
                If _dr_cos.GetChildRows("cmocosma_cmoresma").Count = 0 Then : Continue For : End If
                For Each _dr As DataRow In _dr_cos.GetChildRows("cmocosma_cmoresma")
                    If IsDBNull(_dr!CmoResTotal) Then _dr!CmoResTotal = 0 : alert = True Else If _dr!CmoResTotal = 0 Then alert = True
                    If HideAssignedCostAccounts AndAlso IsDBNull(_dr!CmoCosAccId) Then alert = True
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' Applies the resource checks from DetailRowAudit_Pay to one cost item's resources without
    ''' writing 0 back. OrElse keeps a DBNull total from being compared with 0.
    ''' </summary>
    Private Sub DetailRowAudit_Cos(ByVal dr_cos As DataRow, ByRef alert As Boolean)
        For Each _dr As DataRow In dr_cos.GetChildRows("cmocosma_cmoresma")
            If IsDBNull(_dr!CmoResTotal) OrElse _dr!CmoResTotal = 0 Then alert = True
            If HideAssignedCostAccounts AndAlso IsDBNull(_dr!CmoCosAccId) Then alert = True
        Next
    End Sub
    Private Sub dgvCmoCosMa_RowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles dgvCmoCosMa.RowStyle
        Dim GridView As DevExpress.XtraGrid.Views.Grid.GridView
        Dim View As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridViewInfo = CType(dgvCmoPayMa.GetViewInfo(), DevExpress.XtraGrid.Views.Grid.ViewInfo.GridViewInfo)
        GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' Group rows return no DataRow, so they keep the grid's default style.
        If IsNothing(GridView.GetDataRow(e.RowHandle)) Then : Exit Sub : End If
        Dim dr As DataRow = CType(GridView.GetDataRow(e.RowHandle), DataRow)

        ' Both statements depend on the DBNull test: a missing unit price is set to 0 and saved
        ' through UpdateCostItems while the row is painted.
        If IsDBNull(dr!CmoCosUp) Then dr!CmoCosUp = 0 : clsCostModel.UpdateCostItems()
        If dr!CmoCosUp = 0 Then
            e.Appearance.ForeColor = Color.Red
            e.Appearance.FontStyleDelta = FontStyle.Bold
        End If
        Dim has_alert As Boolean : has_alert = False : DetailRowAudit_Cos(dr, has_alert)
        If has_alert = True Then e.Appearance.ForeColor = Color.Red : e.Appearance.FontStyleDelta = FontStyle.Bold

        ' This runs last, so a struck cost item (CmoPaySt 3) shows grey strikeout even when the
        ' zero-price or audit rules turned it red and bold.
        Select Case dr!CmoPaySt
            Case 3
                e.Appearance.ForeColor = Color.LightGray : e.Appearance.FontStyleDelta = FontStyle.Strikeout
        End Select
    End Sub
    ''' <summary>
    ''' Assigns a library work task to the selected cost items. It works only on the cost grid and
    ''' rejects the filter row or an empty focus. On OK it writes CmoCosLibId, and TdeId when
    ''' present, to each selected row, optionally syncing each row with the library. UpdateCostItems
    ''' runs even when the dialog is cancelled.
    ''' </summary>
    Private Sub btnAssignCostCodes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAssignCostCodes.ItemClick
        Dim grd_view As GridView = modGridView.ActiveGridView
        If grd_view.Name = dgvCmoCosMa.Name Then
            If grd_view.IsFilterRow(grd_view.FocusedRowHandle) Then
                XtraMessageBox.Show("This is a Filter Row, please select a grid row and try again.", "Assign Cost Codes") : Exit Sub
            End If
            If IsNothing(grd_view.GetFocusedDataRow()) Then
                XtraMessageBox.Show("No row is selected, please select a grid row and try again.", "Assign Cost Codes") : Exit Sub
            End If
            Using _frm As New frmWorkTasks
                _frm.formType = "Assign" : _frm.ShowDialog()
                If _frm.DialogResult = DialogResult.OK Then
                    Dim sync_lib As Boolean = False
                    If XtraMessageBox.Show("Do you want to sync with Library?", "Assign Library Work Task", MessageBoxButtons.YesNo) = DialogResult.Yes Then sync_lib = True
                    ' DataRow references are collected before any edit, so rows that re-sort or
                    ' re-filter during the loop are still the ones edited. Negative handles (group
                    ' rows) are skipped.
                    Dim alRows As New ArrayList : Dim iRowCount As Integer
                    Dim rowHandles() As Integer = grd_view.GetSelectedRows()
                    For i As Integer = 0 To rowHandles.Length - 1
                        If rowHandles(i) < 0 Then Continue For
                        alRows.Add(grd_view.GetDataRow(rowHandles(i)))
                    Next
                    Try
                        grd_view.BeginUpdate()
                        For iRowCount = 0 To alRows.Count - 1
                            Dim selectedRow As DataRow : selectedRow = DirectCast(alRows(iRowCount), DataRow)
                            selectedRow!CmoCosLibId = _frm.cosLibAssignId
                            ' TdeId is overwritten only when the library row chosen in the dialog
                            ' has one; otherwise the cost item keeps its current TdeId.
                            If Not IsDBNull(_frm.dgvCostItemLibrary.GetFocusedRowCellValue(_frm.colCmoCosLibTde)) Then selectedRow!TdeId = _frm.dgvCostItemLibrary.GetFocusedRowCellValue(_frm.colCmoCosLibTde)
                            If sync_lib = True Then clsCostModel.SyncCostItem(selectedRow)
                        Next iRowCount
                    Finally
                        ' EndUpdate sits in Finally, so the grid is repainted even if a row write
                        ' or sync throws.
                        grd_view.EndUpdate()
                    End Try
                Else
                End If
            End Using
            clsCostModel.UpdateCostItems()
        Else
            XtraMessageBox.Show("No Work Task is selected, please select a Cost Item row and try again.", "Assign Cost Codes")
        End If
    End Sub
    Private Sub btnCalculator_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCalculator.ItemClick
        Process.Start("calc.exe")
    End Sub
    Private Sub btnQuoteSync_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnQuoteSync.ItemClick
        clsCostModel.RfqSync()
    End Sub
    ''' <summary>
    ''' For each quote line of a vendor row, copies the quoted unit price into resources with the
    ''' same CmoResLiId. A resource without PrjPhId always takes the price; a phased resource takes
    ''' it only when the quote line has the same PrjPhId. A zero price needs confirmation, and
    ''' answering No leaves that line unawarded. Resources are saved and project totals recalculated
    ''' once, after all lines.
    ''' </summary>
    Public Sub AwardResourceQuoteToVendor(ByVal dr_rfqcn As DataRow, ByVal clsCostModel As ClsPrjCmo, Optional ByVal updateLibrary As Boolean = False)
        Dim cm_qte_rows() As DataRow = dr_rfqcn.GetChildRows("rfqmacn_qtema")
        ' The snapshot feeds the MAX query below. CopyToDataTable throws on an empty sequence, so
        ' the vendor row must have at least one quote line.
        Dim cm_qte_data As DataTable = cm_qte_rows.CopyToDataTable
        For Each _dr As DataRow In dr_rfqcn.GetChildRows("rfqmacn_qtema")
            Dim csResLiId As Integer = _dr!CmoResLiId
            Dim csQteUp As Decimal = _dr!QteMaUp
            If csQteUp = 0 Then
                ' Closes the wait form so the question is not hidden behind it.
                StopWaitForm()
                Dim _Case As Integer = XtraMessageBox.Show("Quoted Price is Zero, so you want to update Project Resources?", "Award Quote", MessageBoxButtons.YesNo)
                Select Case _Case
                    Case DialogResult.Yes
                        StartWaitForm("Prirolio", "Loading...")
                        For Each _dr_res As DataRow In clsCostModel.DT_CmoResMa.Rows
                            If IsDBNull(_dr_res!PrjPhId) Then
                                UpdateQuotedResources(_dr, _dr_res)
                            Else
                                If IsDBNull(_dr!PrjPhId) Then Continue For
                                If _dr!PrjPhId = _dr_res!PrjPhId Then UpdateQuotedResources(_dr, _dr_res)
                            End If
                        Next
                        _dr!QteAward = 1
                    Case DialogResult.No
                End Select
            Else
                StartWaitForm("Prirolio", "Loading...")
                For Each _dr_res As DataRow In clsCostModel.DT_CmoResMa.Rows
                    If IsDBNull(_dr_res!PrjPhId) Then
                        UpdateQuotedResources(_dr, _dr_res)
                    Else
                        If IsDBNull(_dr!PrjPhId) Then Continue For
                        If _dr!PrjPhId = _dr_res!PrjPhId Then UpdateQuotedResources(_dr, _dr_res)
                    End If
                Next
                _dr!QteAward = 1
            End If

            If updateLibrary Then   'Cost Model Library Code - Should we update the resource library from this output
                If csQteUp <> 0 Or _dr!QteMaFreeItem = True Then
                    If csQteUp > 0 Then
                        ' The library rate becomes the highest price this vendor quoted for the
                        ' same library id. For example, lines at 10 and 12 set CmoResLiBr to 12.
                        ' Only positive prices reach this point.
                        Dim csLibUp As Decimal : csLibUp = cm_qte_data.Compute("MAX(QteMaUp)", "CmoResLiId=" & csResLiId)
                        Dim LibRow As DataRow = dtResourceLibrary.Rows.Find(csResLiId)
                        LibRow!CmoResLiBr = csLibUp : ALVARIAValues(LibRow)
                    End If
                End If
            End If
        Next
        ' Saves all resource edits at once, then recalculates the project. The library dropdown
        ' lists are refreshed only when the library changed.
        clsCostModel.UpdateResources()
        clsCostModel.CalcPrjMaster(False)
        If updateLibrary Then DropDowns.UpdateLibResources()
    End Sub
    ''' <summary>
    ''' Reverses an award for every quote line of the vendor row. Each resource with the same
    ''' CmoResLiId, in any phase, gets back the CmoResLiBr rate from the resource library. Its
    ''' modifier fields are stamped, its quote link is cleared and its award flag is reset.
    ''' </summary>
    Public Sub UnAwardResourceQuote(ByVal dr_rfqcn As DataRow, ByVal clsCostModel As ClsPrjCmo)
        Dim cm_qte_rows() As DataRow = dr_rfqcn.GetChildRows("rfqmacn_qtema")
        Dim cm_qte_data As DataTable = cm_qte_rows.CopyToDataTable
        For Each _dr As DataRow In dr_rfqcn.GetChildRows("rfqmacn_qtema")
            Dim csResLiId As Integer = _dr!CmoResLiId
            Dim csQteUp As Decimal = _dr!QteMaUp
            For Each _dr_res In clsCostModel.DT_CmoResMa.Rows
                Dim bill_code As Integer = If(IsDBNull(_dr!PrjPhId), 0, _dr!PrjPhId) : Dim dr_cos As DataRow = _dr_res.GetParentRow("cmocosma_cmoresma")
                If (_dr_res!CmoResLiId = csResLiId) Then
                    Dim cm_res_qty As Decimal : cm_res_qty = _dr_res!CmoResQty

                    _dr_res!CmoResRate = dtResourceLibrary.Rows.Find(csResLiId)("CmoResLiBr")
                    _dr_res!AlvariaMoBy = curUser : _dr_res!AlvariaMoByDa = DateTimeMySqlFormat(Now)
                    _dr_res!RfqMaCnId = DBNull.Value : _dr_res!QteAward = False
                End If
            Next
            _dr!QteAward = 0
        Next
        clsCostModel.UpdateResources()
        clsCostModel.CalcPrjMaster(False)
    End Sub
    ''' <summary>
    ''' Changes the resource only when its CmoResLiId matches the quote line; callers handle the
    ''' phase match. The rate becomes the quoted unit price, the quote's AddCoCnId is stored as
    ''' RfqMaCnId, and the resource is marked awarded. Nothing is saved here, so callers must call
    ''' UpdateResources.
    ''' </summary>
    Public Sub UpdateQuotedResources(ByVal dr_qte As DataRow, ByVal dr_resource As DataRow)
        Dim csResLiId As Integer = dr_qte!CmoResLiId
        Dim csQteUp As Decimal = dr_qte!QteMaUp
        Dim csPrjPhId As Integer = If(IsDBNull(dr_qte!PrjPhId), 0, dr_qte!PrjPhId)
        Dim dr_cos As DataRow = dr_resource.GetParentRow("cmocosma_cmoresma")
        If dr_resource!CmoResLiId = csResLiId Then
            Dim cm_res_qty As Decimal : cm_res_qty = dr_resource!CmoResQty
            dr_resource!CmoResRate = csQteUp : dr_resource!AlvariaMoBy = curUser : dr_resource!AlvariaMoByDa = DateTimeMySqlFormat(Now)
            dr_resource!RfqMaCnId = dr_qte!AddCoCnId
            dr_resource!QteAward = True
        End If
    End Sub
    ''' <summary>
    ''' Keeps a quote line's unit price and total consistent and rolls the vendor's total up to the
    ''' parent row. For example, a price edit to 2.5 on a quantity of 4 sets QteMaTot to 10. Either
    ''' edit then sums QteMaTot over all lines with the same RfqCnId into RfqQteTot and saves
    ''' through UpdateRfqCn.
    ''' </summary>
    Private Sub dgvQteMa_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvQteMa.CellValueChanged
        Dim grd_view As GridView : grd_view = CType(sender, GridView)
        Dim csCodeRow As DataRow = grd_view.GetFocusedDataRow
        Dim csQteQty As Decimal = csCodeRow!QteMaQty
        Dim csRfqCnId As Integer = csCodeRow!RfqCnId
        Select Case e.Column.Name
            Case colQteMaUp.Name
                Dim csQteUp As Decimal : csQteUp = e.Value : csCodeRow!QteMaTot = csCodeRow!QteMaQty * csQteUp
                ' For an already awarded line, the new price is pushed into the matching resources
                ' straight away, with the same phase rule as an award.
                If csCodeRow!QteAward = 1 Then  'Update Resources here
                    StartWaitForm("Prirolio", "Loading...")
                    ' The project's total cost is read before and after the recalculation. For
                    ' example, 1000 before and 1050 after reports a change of 50, shown as
                    ' currency.
                    Dim prj_tot_cost_o As Decimal = clsCostModel.DR_PrjInfo!PrjMaTotCost
                    For Each _dr_res In clsCostModel.DT_CmoResMa.Rows
                        If IsDBNull(_dr_res!PrjPhId) Then
                            UpdateQuotedResources(csCodeRow, _dr_res)
                        Else
                            If IsDBNull(csCodeRow!PrjPhId) Then Continue For
                            If csCodeRow!PrjPhId = _dr_res!PrjPhId Then UpdateQuotedResources(csCodeRow, _dr_res)
                        End If
                    Next
                    clsCostModel.UpdateResources()
                    clsCostModel.CalcPrjMaster(False)
                    Dim prj_tot_cost_n As Decimal = clsCostModel.DR_PrjInfo!PrjMaTotCost
                    Dim cmo_var As Decimal : cmo_var = prj_tot_cost_n - prj_tot_cost_o
                    StopWaitForm()
                    XtraMessageBox.Show("Project cost was adjusted by: " & cmo_var.ToString("c"), "Quote Award")
                Else
                End If
                Dim csRfqCnTot As Decimal : csRfqCnTot = clsCostModel.dtPrjResourceQuotes.Compute("Sum(QteMaTot)", "RfqCnId=" & csRfqCnId)
                Dim qte_row As DataRow : qte_row = csCodeRow.GetParentRow("rfqmacn_qtema")
                qte_row!RfqQteTot = csRfqCnTot
                clsCostModel.UpdateRfqCn()
            Case colQteMaTot.Name
                ' Unlike a price edit, a total edit does not push the derived price into awarded
                ' resources.
                Dim csQteTot As Decimal
                csQteTot = e.Value
                ' Reverse of the price edit: unit price = total / quantity, kept as text with 8
                ' decimals, so 100 / 3 gives 33.33333333. A zero QteMaQty gives no unit price, so
                ' QteMaUp is left as it is.
                Dim qte_up As Decimal = 0 : If csQteQty <> 0 Then qte_up = csQteTot / csQteQty : csCodeRow!QteMaUp = qte_up.ToString("n8")
                Dim csRfqCnTot As Decimal : csRfqCnTot = clsCostModel.dtPrjResourceQuotes.Compute("Sum(QteMaTot)", "RfqCnId=" & csRfqCnId)
                Dim qte_row As DataRow : qte_row = csCodeRow.GetParentRow("rfqmacn_qtema")
                qte_row!RfqQteTot = csRfqCnTot
                clsCostModel.UpdateRfqCn()
        End Select
    End Sub
    ''' <summary>
    ''' Finds the vendor row (the "rfqmacn" level) for whichever quotes grid is focused, and its
    ''' parent RFQ row. A focused RFQ row itself is rejected. The RFQ row must have an RfqEntityId
    ''' before both rows are passed to AwardQuote.
    ''' </summary>
    Private Sub btnQteAward_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnQteAward.ItemClick
        Dim grd_view As GridView : grd_view = DirectCast(grcQuotes.FocusedView, GridView)
        If IsNothing(grd_view.GetFocusedRow()) Then XtraMessageBox.Show("Please select a row.") : Exit Sub
        Dim gv As GridView : Dim dr_rfqma As DataRow = Nothing : Dim dr_rfqcn As DataRow = Nothing
        Select Case grd_view.Name
            Case dgvRfqMa.Name
                XtraMessageBox.Show("Please select a Vendor and try again.") : Exit Sub
            Case dgvRfqMaCn.Name
                gv = grd_view : dr_rfqcn = gv.GetFocusedDataRow() : dr_rfqma = dr_rfqcn.GetParentRow("rfqma_rfqmacn")
            Case dgvQteMa.Name
                ' Detail views are clones, so the vendor row is read from the parent view at the
                ' detail view's SourceRowHandle.
                gv = grd_view.ParentView : dr_rfqcn = gv.GetDataRow(grd_view.SourceRowHandle) : dr_rfqma = dr_rfqcn.GetParentRow("rfqma_rfqmacn")
            Case dgvQteMaPay.Name
                gv = grd_view.ParentView : dr_rfqcn = gv.GetDataRow(grd_view.SourceRowHandle) : dr_rfqma = dr_rfqcn.GetParentRow("rfqma_rfqmacn")
        End Select
        If IsDBNull(dr_rfqma!RfqEntityId) Then XtraMessageBox.Show("Please select a quote type and try again.") : Exit Sub
        AwardQuote(dr_rfqma, dr_rfqcn)
    End Sub
#End Region

End Class
