' Drives a project cost model ribbon form. It reloads and restores the pay item grid when the form
' is activated, validates edits to pay items and quotes, opens reports and related project
' windows, and creates or prices resource quotes. Most handlers work on the shared clsCostModel
' object and curProject, and hand the real work to helpers such as FillCostModelTables, CreateRfq
' and the report builders. The quote buttons share one pattern: turn whatever view has focus in
' grcQuotes into the row of dgvRfqMaCn, either directly or through the parent of a child detail
' view, and then act on that row. Ribbon page changes switch the navigation frame page, and
' unmerging detaches that handler again.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports DevExpress.Charts.Model
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports MimeKit.Tnef
Imports MySqlConnector
Imports CaltaBex.DropDowns
Imports CaltaBex.modPrirolio
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpellChecker.Tokens
Imports DevExpress.XtraDiagram.Model.Selection
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Data
Imports DevExpress.XtraCharts.DataRequest

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Reloads all cost model tables each time the form gets focus again, but not on the activation
    ''' that happens while formLoading is still True; that first call only clears the flag. The
    ''' focused pay item is kept by its CmoPayId rather than its row handle, because handles are
    ''' rebuilt by the reload. For example, if pay item 10452 was focused and expanded at handle 7
    ''' and now sorts to handle 9, it is found again at 9 and expanded there.
    ''' </summary>
    Private Sub frmPrjCmo_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        If Me.formLoading = True Then
            Me.formLoading = False
            Exit Sub
        End If
        bidcrm.StartWaitForm("Loading Data...", "Loading...")
        Dim activeCmoPayId As Object
        Dim cmoPayExpanded As Boolean
        activeCmoPayId = Nothing
        ' A negative handle means no data row is focused, so nothing is restored later.
        If dgvCmoPayMa.FocusedRowHandle >= 0 Then
            activeCmoPayId = dgvCmoPayMa.GetFocusedRowCellValue("CmoPayId")
            cmoPayExpanded = dgvCmoPayMa.GetMasterRowExpanded(dgvCmoPayMa.FocusedRowHandle)  ' Capture expansion state
        End If
        ' EndUpdate is outside the Try, so the grid is unlocked even when the reload throws; the
        ' exception is kept instead of shown right away so the wait form can be closed before any
        ' message box appears.
        dgvCmoPayMa.BeginUpdate()
        Dim reloadError As Exception = Nothing
        Try
            clsCostModel.FillCostModelTables(True)
        Catch ex As Exception
            reloadError = ex
        End Try
        dgvCmoPayMa.EndUpdate()
        If activeCmoPayId IsNot Nothing Then
            ' LocateByValue gives a negative handle if the pay item no longer exists after the
            ' reload; in that case focus and selection are left as the reload set them.
            Dim newRowHandle As Integer = dgvCmoPayMa.LocateByValue("CmoPayId", activeCmoPayId)
            If newRowHandle >= 0 Then
                dgvCmoPayMa.ClearSelection()
                dgvCmoPayMa.FocusedRowHandle = newRowHandle
                dgvCmoPayMa.SelectRow(newRowHandle)
                dgvCmoPayMa.MakeRowVisible(newRowHandle)
                If cmoPayExpanded Then
                    dgvCmoPayMa.ExpandMasterRow(newRowHandle)
                End If
            End If
        End If
        ' The layout grid table is refreshed even when the cost model reload failed.
        FillDatatable(dtCmoLayoutDevGrid, taCmoLayoutDevGrid, True)
        dgvCmoCosMa.ViewCaption = "Work Tasks"
        bidcrm.StopWaitForm()
        If reloadError IsNot Nothing Then
            XtraMessageBox.Show("The cost model data could not be reloaded: " & reloadError.Message, "Loading Data", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ' The form and its cost model are registered with the main form after any error message,
        ' so this registration happens whether or not the reload succeeded.
        mainForm.ActiveCostModel = Me
        mainForm.ActiveClsCostModel = clsCostModel
        ActiveGridControl = grcPrjCmo
    End Sub

    ''' <summary>
    ''' Sets e.Valid to False for a locked pay item but does not return, so the column checks below
    ''' still run and may replace the lock message. For example, editing the unit price of a locked
    ''' item with PayItemType 2 shows the overhead message instead.
    ''' </summary>
    Private Sub dgvCmoPayMa_ValidatingEditor(sender As Object, e As BaseContainerValidateEditorEventArgs) Handles dgvCmoPayMa.ValidatingEditor
        Dim view = DirectCast(sender, ColumnView)
        ' Edit-form edits carry their column in the event args; in-place cell edits fall back to
        ' the focused column.
        Dim column As GridColumn = (TryCast(e, EditFormValidateEditorEventArgs))?.Column
        If column Is Nothing Then
            column = view.FocusedColumn
        End If
        Dim currentLock As Integer = NzInt(view.GetFocusedRowCellValue(colCmoPayUpLock))
        If currentLock = 1 Then
            e.ErrorText = "Pay Item Is Locked, unlock And Try again."
            e.Valid = False
        End If
        Select Case column.Name
            ' Description and unit of measure reject DBNull and empty text without setting
            ' ErrorText, so the InvalidValueException handler supplies its generic message.
            Case "colCmoPayDe"
                If IsDBNull(e.Value) Then e.Valid = False
                If Not IsDBNull(e.Value) AndAlso e.Value = "" Then e.Valid = False
            Case "colCmoPayUm"
                If IsDBNull(e.Value) Then e.Valid = False
                If Not IsDBNull(e.Value) AndAlso e.Value = "" Then e.Valid = False
                ' Limits the unit to four characters: "EACH" passes and "EACHS" fails.
                If e.Value.ToString.Length > 4 Then e.Valid = False
            Case colCmoPayUp.Name
                ' Unit price and total share the same rule: rows whose PayItemType is 2 can't be
                ' edited in either column.
                If view.GetFocusedDataRow("PayItemType") = 2 Then
                    e.ErrorText = "Overhead items can't be priced."
                    e.Valid = False
                End If
            Case colCmoPayTot.Name
                If view.GetFocusedDataRow("PayItemType") = 2 Then
                    e.ErrorText = "Overhead items can't be priced."
                    e.Valid = False
                End If
            ' Quantity is editable only when the pay item has no linked project quantity. The
            ' early exit keeps any rejection already made by the lock check.
            Case colCmoPayQt.Name
                'is this payitem a prjquantity
                If IsDBNull(view.GetFocusedRowCellValue(colPrjQuantity_Pay)) Then Exit Sub
                e.Valid = False
                e.ErrorText = "Pay Item is related to a Prj Quantity, Pay Item Qty can't be updated!"

        End Select
    End Sub
    ''' <summary>
    ''' Turns a failed validation into an error dialog captioned "Input Error". A generic text is
    ''' used when validation left ErrorText empty. HideEditor then closes the editor, so the
    ''' rejected value is dropped instead of leaving the user stuck in the cell.
    ''' </summary>
    Private Sub dgvCmoPayMa_InvalidValueException(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.InvalidValueExceptionEventArgs) Handles dgvCmoPayMa.InvalidValueException
        Dim view = DirectCast(sender, ColumnView)
        If view Is Nothing Then Return
        If e.ErrorText = "" Then
            e.ErrorText = "Incorrect Entry for this column, please try again."
        End If
        e.ExceptionMode = ExceptionMode.DisplayError
        e.WindowCaption = "Input Error"
        view.HideEditor()
    End Sub

    Private Sub btnRptPrjMhBudgetPayItems_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptPrjMhBudgetPayItems.ItemClick
        RunMHBudgetReport(False, True)
    End Sub

    Private Sub btnRptResourceUtilization_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptResourceUtilization.ItemClick
        RunResourceUtilizationReport(False, False, False)
    End Sub

    ''' <summary>
    ''' Loads the v_resourceutilization rows for curProject, binds them, and attaches the header,
    ''' project header and pricing subreports before previewing. The three flags choose which
    ''' drill-down bands start expanded. For example, the cost items button passes (True, True,
    ''' False), which opens the trade and cost-item groups but leaves the detail band collapsed.
    ''' </summary>
    Private Sub RunResourceUtilizationReport(Optional ByVal CostItems As Boolean = False, Optional ByVal Trades As Boolean = False, Optional ByVal PayItems As Boolean = False)
        Dim resourceReport As New rptResourceUtilization
        Dim ds As New DataSet
        Dim rptTable As New DataTable
        Dim da As New MySqlDataAdapter
        Dim cmdtxt As String = "SELECT * FROM v_resourceutilization WHERE PrjMaId=" & curProject
        LoadDataSimple(rptTable, da, cmdtxt, "rpttable")

        resourceReport.DataSource = rptTable
        resourceReport.rptCydeTroHdr.ReportSource = GetPrirolioHeaderReport()
        resourceReport.rptPrjHdr.ReportSource = PrjHdrReport(clsCostModel.curProject)
        resourceReport.prjNu.Value = curProject
        If Trades Then resourceReport.ghdTrades.DrillDownExpanded = True
        If CostItems Then resourceReport.ghdCostItems.DrillDownExpanded = True
        If PayItems Then resourceReport.Detail.DrillDownExpanded = True
        Dim rptPrjPricing As New rptPrjPricing
        rptPrjPricing.prjNu.Value = curProject
        resourceReport.srtPrjPricing.ReportSource = rptPrjPricing
        ' Show the report.
        resourceReport.ShowRibbonPreview()
    End Sub

    Private Sub btnResUtilizationCostItems_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnResUtilizationCostItems.ItemClick
        RunResourceUtilizationReport(True, True, False)
    End Sub

    Private Sub btnResUtilizationTrades_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnResUtilizationTrades.ItemClick
        RunResourceUtilizationReport(False, True, False)
    End Sub

    Private Sub btnPayItemResources_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayItemResources.ItemClick
        RunPayItemResourcsReport(clsCostModel.DR_PrjInfo, False, True, True)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        RunPayItemResourcsReport(clsCostModel.DR_PrjInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' Opens at most one resource audit window per project. CheckForForm looks for a window titled
    ''' with the project number plus " Resource Audit" and returns early if one exists. TopLevel is
    ''' set to False so the form can be hosted as a child window.
    ''' </summary>
    Private Sub btnResourceAudit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnResourceAudit.ItemClick
        Dim resourceAudit As New frmResourceAudit
        resourceAudit.ProjectId = curProject
        Dim mdiChildText As String = CStr(curProject) & " Resource Audit"
        If CheckForForm(mdiChildText) = True Then Exit Sub
        With resourceAudit
            .ProjectId = curProject
            .TopLevel = False
            .Text = mdiChildText
        End With
        OpenForm(resourceAudit, mdiChildText)
    End Sub

    Private Sub btnCollapseAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCollapseAll.ItemClick
        dgvCmoPayMa.CollapseAllDetails()
    End Sub

    ''' <summary>
    ''' Only new rows are changed: a new pay item gets its CmoPayId from GetMaxValue on cmopayma,
    ''' called with 10000, before the row is committed. Existing rows pass through untouched.
    ''' </summary>
    Private Sub dgvCmoPayMa_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles dgvCmoPayMa.ValidateRow
        Dim view As GridView = sender
        If view.IsNewItemRow(e.RowHandle) Then
            Dim row As DataRow = view.GetDataRow(e.RowHandle)
            Dim maxPayId As Integer = GetMaxValue("cmopayma", "CmoPayId", 10000)
            row("CmoPayId") = maxPayId
        Else

        End If
    End Sub

    ''' <summary>
    ''' Each time the resource lookup opens, filters left from the last use are cleared and the list
    ''' is sorted by CmoResLiDe ascending.
    ''' </summary>
    Private Sub rilCmoResource_Popup(sender As Object, e As EventArgs) Handles rilCmoResource.Popup
        Dim editor = DirectCast(sender, GridLookUpEdit)
        editor.Properties.View.ClearColumnsFilter()
        With editor.Properties.View.Columns("CmoResLiDe")
            .SortIndex = 0
            .SortOrder = ColumnSortOrder.Ascending
        End With
    End Sub

    Private Sub btnPrjFolders_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjFolders.ItemClick
        GoToFolder(clsCostModel.prjDirectory, clsCostModel.prjDirectory, curProject)
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if it is attached with AddHandler.
    ''' </summary>
    Private Sub btnPrjEmail_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        PrjEmail()
    End Sub

    ''' <summary>
    ''' Rejects DBNull and the empty string in every column of the quote view; other values are
    ''' accepted.
    ''' </summary>
    Private Sub dgvQteMa_ValidatingEditor(sender As Object, e As BaseContainerValidateEditorEventArgs) Handles dgvQteMa.ValidatingEditor
        Dim value = e.Value
        If IsDBNull(e.Value) Then e.Valid = False : Exit Sub
        Select Case value
            Case ""
                e.Valid = False
        End Select

    End Sub

    Private Sub nfmCostModel_SelectedPageChanged(sender As Object, e As DevExpress.XtraBars.Navigation.SelectedPageChangedEventArgs) Handles nfmCostModel.SelectedPageChanged

    End Sub

    Private Sub btnEmail_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEmail.ItemClick
        PrjEmail()
    End Sub

    Private Sub btnFolders_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFolders.ItemClick
        GoToFolder(clsCostModel.prjDirectory, clsCostModel.prjDirectory, curProject)
    End Sub

    Private Sub btnWorkOrders_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWorkOrders.ItemClick
        OpenPrjChangeOrders(clsCostModel.DR_PrjInfo)
    End Sub
    ''' <summary>
    ''' Commits pending cell edits in ActiveGridView before the page switch, skipping a grid that is
    ''' missing or already disposed. It then maps the selected ribbon page to a navigation frame
    ''' page by its caption text; "Phases" is matched as a literal. Any other page leaves the frame
    ''' unchanged. The checks on the ribbon and the frame keep the handler from touching a disposed
    ''' navigation frame.
    ''' </summary>
    Private Sub RibbonControl_SelectedPageChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        'commit the last view before selecting the new tab
        If Not IsNothing(ActiveGridView) AndAlso
            Not IsNothing(ActiveGridView.GridControl) AndAlso
            Not ActiveGridView.GridControl.IsDisposed Then
            CommitCellChanges(ActiveGridView)
        End If

        Dim ribbon = TryCast(sender, RibbonControl)
        If IsNothing(ribbon) Then Exit Sub
        If IsNothing(ribbon.SelectedPage) Then Exit Sub
        If IsNothing(Me.nfmCostModel) Then Exit Sub
        If Me.nfmCostModel.IsDisposed Then Exit Sub
        Select Case ribbon.SelectedPage.Text
            Case Me.rpgQuotes.Text
                Me.nfmCostModel.SelectedPage = npgQuotes
            Case Me.rpgCostModel.Text
                Me.nfmCostModel.SelectedPage = npgSpreadsheet
            Case "Phases"
                Me.nfmCostModel.SelectedPage = npgPhases
            Case Me.rpgSoftCosts.Text
                Me.nfmCostModel.SelectedPage = npgSoftCosts
            Case Me.rpgPrjQuantity.Text
                Me.nfmCostModel.SelectedPage = npgPrjQuantity
            Case Else
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Deletes the selected rows of whichever quote view currently has focus, with the wait form
    ''' shown around the deletion.
    ''' </summary>
    Private Sub btnQuoteDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnQuoteDelete.ItemClick
        bidcrm.StartWaitForm("Prirolio", "Loading...")
        Dim GLView As GridView = grcQuotes.FocusedView
        GLView.DeleteSelectedRows()
        Select Case grcQuotes.FocusedView.Name
            Case dgvRfqMaCn.Name

        End Select
        bidcrm.StopWaitForm()
    End Sub

    ''' <summary>
    ''' Resolves the row of dgvRfqMaCn that the user means. From dgvRfqMaCn itself the focused row
    ''' is used. From the child views dgvQteMa and dgvQteMaPay, it is the parent view's row that
    ''' owns the detail, found through SourceRowHandle. Focus on dgvRfqMa is refused. The parent of
    ''' that row through the relation rfqma_rfqmacn supplies RfqEntityId, and an empty RfqEntityId
    ''' stops the action.
    ''' </summary>
    Private Sub btnLibrayPricing_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLibrayPricing.ItemClick
        Dim PrjMaTotCost As Decimal = clsCostModel.DR_PrjInfo.Item("PrjMaTotCost")
        Dim GLView As GridView = grcQuotes.FocusedView
        If IsNothing(GLView.GetFocusedRow) Then
            XtraMessageBox.Show("Please select a row.")
            Exit Sub
        End If
        Dim GridView As GridView
        Dim RfqMaCnRow As DataRow = Nothing 'vendor row
        Dim rfqMaRow As DataRow = Nothing
        Select Case GLView.Name
            Case dgvRfqMa.Name
                XtraMessageBox.Show("Please select a Vendor And try again.")
                Exit Sub
            Case dgvRfqMaCn.Name
                GridView = GLView
                rfqMaRow = GridView.GetFocusedDataRow
                RfqMaCnRow = rfqMaRow.GetParentRow("rfqma_rfqmacn")
            Case dgvQteMa.Name
                GridView = GLView.ParentView
                rfqMaRow = GridView.GetDataRow(GLView.SourceRowHandle)
                RfqMaCnRow = rfqMaRow.GetParentRow("rfqma_rfqmacn")
            Case dgvQteMaPay.Name
                GridView = GLView.ParentView
                rfqMaRow = GridView.GetDataRow(GLView.SourceRowHandle)
                RfqMaCnRow = rfqMaRow.GetParentRow("rfqma_rfqmacn")
        End Select
        If IsDBNull(RfqMaCnRow("RfqEntityId")) Then
            XtraMessageBox.Show("Please select a quote type And try again.")
            Exit Sub
        End If
        bidcrm.StartWaitForm("Prirolio", "Loading...")
        ' Only RfqEntityId 3 does any work. It prices the row from the library, refreshes the
        ' resource quotes, and stores in RfqQteTot the sum of QteMaTot over quotes whose RfqCnId
        ' equals the row's RfqMaCnId. It then saves the result. For example, quote lines of 120.50
        ' and 79.50 give an RfqQteTot of 200.00.
        Select Case RfqMaCnRow("RfqEntityId")
            Case 1

            Case 2

            Case 3
                Dim rfqMaCnId As Integer = rfqMaRow("RfqMaCnId")
                PriceQuoteFromLibrary(rfqMaRow, clsCostModel)
                clsCostModel.UpdateResourceQuotes
                Dim rfqCnTot As Decimal = clsCostModel.dtPrjResourceQuotes.Compute("Sum(QteMaTot)", "RfqCnId=" & rfqMaCnId)
                rfqMaRow("RfqQteTot") = rfqCnTot
                clsCostModel.UpdateRfqCn()
        End Select
        bidcrm.StopWaitForm()
    End Sub

    Private Sub dgvRfqMaCn_MouseDown(sender As Object, e As MouseEventArgs) Handles dgvRfqMaCn.MouseDown

    End Sub

    ''' <summary>
    ''' Colors awarded quote rows light green when their award column holds "1". Rows without a
    ''' DataRow, such as group rows, are skipped.
    ''' </summary>
    Private Sub dgvCmoQteMaPay_RowStyle(sender As Object, e As RowStyleEventArgs) Handles dgvCmoQteMaPay.RowStyle
        Dim view As GridView = sender
        If IsNothing(view.GetDataRow(e.RowHandle)) Then
            Exit Sub
        Else
            Dim row As DataRow = view.GetDataRow(e.RowHandle)
            If row(colQteAward_CmoPay.FieldName) = "1" Then
                e.Appearance.BackColor = Color.LightGreen
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the window title from the button caption, the project number and the project
    ''' description; for example, "Account Codes 1042 Pump Station".
    ''' </summary>
    Private Sub btnAccountCodes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAccountCodes.ItemClick
        Dim ProjectName As String = CStr(curProject) & " " & curProjectDesc
        Dim AccountCodesName As String = e.Item.Caption & " " & ProjectName
        OpenPrjAccountCodes(clsCostModel.curProject, AccountCodesName, False)
    End Sub

    Private Sub frmPrjCmo_Closed(sender As Object, e As EventArgs) Handles Me.Closed

    End Sub

    Private Sub btnOpenProposals_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOpenProposals.ItemClick
        LoadPrjProposals(curProject, woId)
    End Sub

    ''' <summary>
    ''' Removes this form's SelectedPageChanged handler from the merge owner. Without this, each
    ''' later merge would add another subscription, and the commit and page switch would run once
    ''' per copy.
    ''' </summary>
    Private Sub RibbonControl_UnMerge(sender As Object, e As DevExpress.XtraBars.Ribbon.RibbonMergeEventArgs) Handles RibbonControl1.UnMerge
        'need this to get rid of  multiple handlers when the ribbon page is chnaged or unmerged
        RemoveHandler e.MergeOwner.SelectedPageChanged, AddressOf RibbonControl_SelectedPageChanged
    End Sub


    ''' <summary>
    ''' Closing this form also closes the other cost forms of the same project, matched by the
    ''' project number as a string.
    ''' </summary>
    Private Sub frmPrjCmo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        CloseProjectCostForms(curProject.ToString())
    End Sub


    ''' <summary>
    ''' Creates a request with a new RfqMaId from GetMaxValue. The entity id comes from the button's
    ''' Tag and the description from its caption. It then scans the data rows of dgvRfqMa to expand
    ''' the new request's master row. EndUpdate sits in Finally so the grid is unlocked even if the
    ''' scan throws.
    ''' </summary>
    Private Sub btnNewResourceQuote_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNewResourceQuote.ItemClick
        Dim newRfqMaId As Integer = GetMaxValue("rfqma", "RfqMaId", 10000)
        Dim rfqEntityId As Integer = e.Item.Tag
        Dim rfqMaDe As String = e.Item.Caption
        clsCostModel.CreateRfq(newRfqMaId, rfqEntityId, rfqMaDe, "Cost Model")
        With dgvRfqMa
            .BeginUpdate()
            Try
                For I = 0 To .DataRowCount - 1
                    If newRfqMaId = .GetRowCellValue(I, colRfqMaId) Then
                        .SetMasterRowExpanded(I, True)
                    End If
                Next
            Finally
                .EndUpdate()
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Creates the request the same way as the resource quote button, but does not expand the new
    ''' row.
    ''' </summary>
    Private Sub btnNewPayCostQuote_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNewPayCostQuote.ItemClick
        Dim newRfqMaId As Integer = GetMaxValue("rfqma", "RfqMaId", 10000)
        Dim rfqEntityId As Integer = e.Item.Tag
        Dim rfqMaDe As String = e.Item.Caption
        clsCostModel.CreateRfq(newRfqMaId, rfqEntityId, rfqMaDe, "Cost Model")
    End Sub
    Private Sub btnNewPayCostMatQuote_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNewPayCostMatQuote.ItemClick
        Dim newRfqMaId As Integer = GetMaxValue("rfqma", "RfqMaId", 10000)
        Dim rfqEntityId As Integer = e.Item.Tag
        Dim rfqMaDe As String = e.Item.Caption
        clsCostModel.CreateRfq(newRfqMaId, rfqEntityId, rfqMaDe, "Cost Model")
    End Sub

    Private Sub btnAddQuoteItems_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddQuoteItems.ItemClick

    End Sub

    ''' <summary>
    ''' Uses the same view-to-row resolution as library pricing and hands the resolved row of
    ''' dgvRfqMaCn to ViewQuote.
    ''' </summary>
    Private Sub btnViewQuote_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewQuote.ItemClick
        Dim GLView As GridView = grcQuotes.FocusedView
        If IsNothing(GLView.GetFocusedRow) Then
            XtraMessageBox.Show("Please Select a row.")
            Exit Sub
        End If
        Dim GridView As GridView
        Dim QteRow As DataRow = Nothing
        Select Case GLView.Name
            Case dgvRfqMa.Name
                XtraMessageBox.Show("Please Select a Vendor And Try again.")
                Exit Sub
            Case dgvRfqMaCn.Name
                GridView = GLView
                QteRow = GridView.GetFocusedDataRow
            Case dgvQteMa.Name
                GridView = GLView.ParentView
                QteRow = GridView.GetDataRow(GLView.SourceRowHandle)
            Case dgvQteMaPay.Name
                GridView = GLView.ParentView
                QteRow = GridView.GetDataRow(GLView.SourceRowHandle)
        End Select
        ViewQuote(QteRow)
    End Sub

    ''' <summary>
    ''' Resolves the row the same way, then passes it to UploadQuote together with the cost model's
    ''' dtPrjRfqCn table and its table adapter.
    ''' </summary>
    Private Sub btnUploadQuote_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUploadQuote.ItemClick
        Dim GLView As GridView = grcQuotes.FocusedView
        If IsNothing(GLView.GetFocusedRow) Then
            XtraMessageBox.Show("Please Select a row.")
            Exit Sub
        End If
        Dim GridView As GridView
        Dim QteRow As DataRow = Nothing
        Select Case GLView.Name
            Case dgvRfqMa.Name
                XtraMessageBox.Show("Please Select a Vendor And Try again.")
                Exit Sub
            Case dgvRfqMaCn.Name
                GridView = GLView
                QteRow = GridView.GetFocusedDataRow
            Case dgvQteMa.Name
                GridView = GLView.ParentView
                QteRow = GridView.GetDataRow(GLView.SourceRowHandle)
            Case dgvQteMaPay.Name
                GridView = GLView.ParentView
                QteRow = GridView.GetDataRow(GLView.SourceRowHandle)
        End Select
        UploadQuote(QteRow, clsCostModel.dtPrjRfqCn, clsCostModel.taPrjRfqCn)
    End Sub


End Class
