' Wires the cost-model form's grids to the shared cost data held in clsCostModel: project
' quantities, work items (the CmoPayMa rows), work tasks (the CmoCosMa rows), the resources
' beneath them (CmoResMa) and the documents attached to work items. Button handlers change rows in
' clsCostModel's tables, save the affected table, and where totals depend on the change, call
' CalcPrjMaster afterwards. The focus handlers keep ActiveGridView pointing at the grid the user
' last focused, and the paste, upload and cost-database handlers read it to decide which table to
' act on. Grid event handlers set ids and audit values on rows, colour resource rows, and total
' only the active task costs.
Imports DevExpress.Data
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports MySqlConnector
Imports DevExpress.XtraCharts
Imports CaltaBex

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region " Estimating for Work Tasks "
#End Region

#Region " Work Quantity "

    ''' <summary>
    ''' A row typed into the new-item row gets its Id from GetMaxValue on the prjquantity table's Id
    ''' column before it is committed. The True/False flag tells CreatedAndModifiedByValues whether
    ''' the row is new or edited.
    ''' </summary>
    Private Sub dgvPrjQuantity_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles dgvPrjQuantity.ValidateRow
        Dim view As GridView = DirectCast(sender, GridView)
        Dim dr As DataRow = view.GetDataRow(e.RowHandle)
        If view.IsNewItemRow(e.RowHandle) Then
            Dim newid As Integer = GetMaxValue("prjquantity", "Id", 10000)
            dr("Id") = newid
            CreatedAndModifiedByValues(dr, True)
        Else
            CreatedAndModifiedByValues(dr, False)
        End If
    End Sub

    Private Sub btnUpdatePrjQty_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdatePrjQty.ItemClick
        CalcPrjQuantity()
    End Sub

    ''' <summary>
    ''' Pushes each project quantity into every task row and work item row linked to it through the
    ''' PrjQuantity column, then recalculates the project once. The loops are nested, so a match
    ''' runs that row's save and quantity routines once per linked row, not once per quantity.
    ''' </summary>
    Private Sub CalcPrjQuantity()

        ' The project total is captured before any change so it can be compared with the total
        ' after recalculation. For example, 1200 before and 1500 after gives a difference of 300.
        EventOldValue = clsCostModel.DR_PrjInfo(colPrjMaTotCost.FieldName)

        StartWaitForm("Updating Prj Qty's", "Loading...")

        For Each row As DataRow In clsCostModel.dtPrjQuantity.Rows

            For Each dr As DataRow In clsCostModel.DT_CmoCosMa.Rows
                ' Unlinked rows hold DBNull in PrjQuantity, and comparing DBNull with an Id using
                ' = would throw, so these rows are skipped before the comparison.
                If IsDBNull(dr("PrjQuantity")) Then
                    Continue For
                End If

                If dr("PrjQuantity") = row("Id") Then
                    ' The quantity goes into the column bound to the Q1 grid column. The task rows
                    ' are saved before ExecuteCostQtyChange runs for that task id, and the work
                    ' items are saved after it.
                    dr(colCmoCosMaQ1.FieldName) = row("Quantity")
                    clsCostModel.UpdateCostItems()
                    CaltaBex.clsCostModel.ExecuteCostQtyChange(dr("CmoCosMaId"))
                    clsCostModel.UpdatePayItems()
                End If
            Next

            For Each drPayItem As DataRow In clsCostModel.DT_CmoPayMa.Rows
                If IsDBNull(drPayItem("PrjQuantity")) Then
                    Continue For
                End If

                If drPayItem("PrjQuantity") = row("Id") Then
                    ' A linked work item takes the quantity directly in CmoPayQt. It is saved
                    ' before ExecutePayQtyUpdate runs for its CmoPayId.
                    drPayItem("CmoPayQt") = row("Quantity")
                    clsCostModel.UpdatePayItems()
                    CaltaBex.clsCostModel.ExecutePayQtyUpdate(drPayItem("CmoPayId"))
                End If
            Next

        Next

        ' Runs only after every quantity has been pushed, so the project master sees all the new
        ' values in one pass.
        clsCostModel.CalcPrjMaster(False, "", False)

        EventNewValue = clsCostModel.DR_PrjInfo(colPrjMaTotCost.FieldName)
        Dim eventdif As Decimal = (EventNewValue - EventOldValue)

        StopWaitForm()

    End Sub

#End Region

#Region " Work Items "

    ''' <summary>
    ''' Links work items to project soft costs. The dialog lists every work item. On OK, each soft
    ''' cost row selected in the soft cost grid gets one new item row for each work item picked in
    ''' the dialog, unless that pairing already exists. For example, 2 soft costs and 3 work items
    ''' add up to 6 rows.
    ''' </summary>
    Private Sub btnAssignPayItemsToSoftCost_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAssignPayItemsToSoftCost.ItemClick

        Using payItemDialog As New diaPayItemSelection

            payItemDialog.grcPayItemSelection.DataSource = clsCostModel.DT_CmoPayMa
            payItemDialog.ShowDialog()

            If payItemDialog.DialogResult = DialogResult.OK Then

                Dim softCostSelection As New ArrayList
                For Each i As Integer In SoftCostGrid.dgvProjectSoftCost.GetSelectedRows
                    ' Selected handles can be negative for group rows, which have no DataRow, so
                    ' only data rows are kept.
                    If i >= 0 Then
                        softCostSelection.Add(SoftCostGrid.dgvProjectSoftCost.GetDataRow(i))
                    End If
                Next

                Try

                    Dim drSoftCost As DataRow
                    For i = 0 To softCostSelection.Count - 1

                        drSoftCost = softCostSelection.Item(i)
                        Dim selPayItems As New ArrayList
                        With payItemDialog.dgvPayItemSelection
                            For Each intRow As Integer In .GetSelectedRows
                                If intRow >= 0 Then
                                    selPayItems.Add(.GetDataRow(intRow))
                                End If
                            Next
                        End With

                        For I2 As Integer = 0 To selPayItems.Count - 1

                            Dim drPayItem As DataRow = selPayItems.Item(I2)
                            Dim SoftCostType As Integer = drSoftCost("ProjectSoftCostType")
                            Dim payItemId As Integer = drPayItem("CmoPayId")

                            Dim drTestSoftCostItems As Data.DataRow
                            ' Rows.Find with four values needs the table's primary key to have
                            ' four columns in this order: soft cost id, project, work item id and
                            ' item type 1. A match means the link is already there.
                            drTestSoftCostItems = clsCostModel.clsProjectSoftCost.dtProjectSoftCostItems.Rows.Find(New Object() {drSoftCost("ProjectSoftCostId"), curProject, payItemId, 1})

                            If IsNothing(drTestSoftCostItems) Then
                                Dim drNewSoftCostItem As Data.DataRow
                                drNewSoftCostItem = clsCostModel.clsProjectSoftCost.dtProjectSoftCostItems.NewRow
                                drNewSoftCostItem("ProjectSoftCostId") = drSoftCost("ProjectSoftCostId")
                                drNewSoftCostItem("PayItemId") = payItemId
                                drNewSoftCostItem("ProjectSoftCostItemAmount") = 0
                                drNewSoftCostItem("ProjectSoftCostCalcType") = SoftCostType
                                ' New links start with a zero amount, use the soft cost's
                                ' calculation type and have item type 1, the same type used in the
                                ' lookup above. The table is saved after each row is added.
                                drNewSoftCostItem("ProjectSoftCostItemType") = 1
                                clsCostModel.clsProjectSoftCost.dtProjectSoftCostItems.Rows.Add(drNewSoftCostItem)
                                clsCostModel.clsProjectSoftCost.UpdateSoftCostItems()
                            End If

                        Next
                    Next


                Finally

                End Try
            End If
        End Using
    End Sub

#End Region

#Region " Copy, Paste "

    Private Sub btnPasteImage_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPasteImage.ItemClick, btnBarImagePaste.ItemClick

        ' The active grid is replaced straight away, so a pasted image always attaches to the
        ' focused work item, whichever grid has focus.
        Dim GridView As GridView = ActiveGridView
        GridView = dgvCmoPayMa
        Dim rowHandle As Integer

        'Pic Item
        Dim fileToUpload As String = ""
        Dim docImageName As String = XtraInputBox.Show("Image Description", "Upload Pasted Image", "Pasted Image")
        ' The stored name is the work item's description, then " - ", then the entered text, for
        ' example "Excavation - Pasted Image" when the default is kept.
        docImageName = GridView.GetFocusedRowCellValue(colCmoPayDe) & " - " & docImageName

        ' The variable named rowHandle actually holds the work item's CmoPayId, and that id is
        ' what the document is attached to.
        rowHandle = GridView.GetFocusedRowCellValue("CmoPayId")
        fileToUpload = "cmopayma"

        PasteAndAssignDocument(rowHandle, fileToUpload, docImageName, 0)
        Call LoadPayItemDocuments()


    End Sub

    ''' <summary>
    ''' Reloads the work item document table so a new attachment appears in the grid.
    ''' </summary>
    Public Sub LoadPayItemDocuments()
        FillDatatable(clsCostModel.dtDocMaPay, clsCostModel.taDocMaPay, True)
    End Sub

    ''' <summary>
    ''' Carries the DocMaId from RowDeleting to RowDeleted, because the row can no longer be read by
    ''' its handle once it has been deleted.
    ''' </summary>
    Dim RowDeletedId As Integer

    Private Sub dgvDocPayItems_RowDeleting(sender As Object, e As DevExpress.Data.RowDeletingEventArgs)
        Dim view As GridView = DirectCast(sender, GridView)
        RowDeletedId = view.GetRowCellValue(e.RowHandle, "DocMaId")
    End Sub

    ''' <summary>
    ''' Removes the document's docmaster record with a parameterized DELETE, using the id saved
    ''' during RowDeleting, then reloads the document table so the grid matches the database.
    ''' </summary>
    Private Sub dgvDocPayItems_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs)
        Using cn As New MySqlConnection(csPrirolio)
            cn.Open()
            ' Define the SQL statement for deleting the row
            Dim sqlQuery As String = "DELETE FROM docmaster WHERE DocMaId = @id"
            ' Create a MySqlCommand object with the SQL statement and MySqlConnection object
            Dim cmd As New MySqlCommand(sqlQuery, cn)
            ' Add a parameter for the record ID
            cmd.Parameters.AddWithValue("@id", RowDeletedId)
            cmd.ExecuteNonQuery()
        End Using
        FillDatatable(clsCostModel.dtDocMaPay, clsCostModel.taDocMaPay, False)
    End Sub

#End Region

#Region " Show cost, hide cost "

    ''' <summary>
    ''' Formats resource rows: a zero rate shows red and bold, and CmoPaySt 3 shows light gray with
    ''' a strikeout. A row that matches both ends up gray and struck out, because the second block
    ''' runs last.
    ''' </summary>
    Private Sub dgvCmoResMa_RowStyle(sender As Object, e As RowStyleEventArgs) Handles dgvCmoResMa.RowStyle
        Dim View As GridView = TryCast(sender, GridView)
        Dim gvi As GridViewInfo = DirectCast(dgvCmoPayMa.GetViewInfo(), GridViewInfo)

        ' Group rows and other rows that are not data rows have no DataRow, so they keep the
        ' default look.
        If IsNothing(View.GetDataRow(e.RowHandle)) Then
            Exit Sub
        End If

        Dim dr = View.GetDataRow(e.RowHandle)

        If Not IsDBNull(dr("CmoResRate")) Then
            If CDec(dr("CmoResRate")) = 0 Then
                e.Appearance.ForeColor = Color.Red
                e.Appearance.FontStyleDelta = FontStyle.Bold
            End If
        End If

        If Not IsDBNull(dr("CmoPaySt")) Then
            If CInt(dr("CmoPaySt")) = 3 Then
                e.Appearance.ForeColor = Color.LightGray
                e.Appearance.FontStyleDelta = FontStyle.Strikeout
            End If
        End If

    End Sub

#End Region

#Region " Summary Calculations "

    ''' <summary>
    ''' Running total for the custom CmoCosTot summary. It is shared across calls and reset each
    ''' time a summary starts.
    ''' </summary>
    Dim ev As Decimal

    ''' <summary>
    ''' Totals CmoCosTot over rows whose CmoPaySt is 1 and skips empty values. For example, rows of
    ''' 100 (status 1), 50 (status 3) and 25 (status 1) give 125.
    ''' </summary>
    Private Sub dgvCmoCosMa_CustomSummaryCalculate(sender As Object, e As CustomSummaryEventArgs) Handles dgvCmoCosMa.CustomSummaryCalculate
        If e.Item.FieldName = "CmoCosTot" Then
            Dim expGrid = DirectCast(sender, GridView)
            If e.SummaryProcess = CustomSummaryProcess.Start Then
                ev = 0
            ElseIf e.SummaryProcess = CustomSummaryProcess.Calculate Then
                Dim status As Integer = expGrid.GetRowCellValue(e.RowHandle, "CmoPaySt")
                If status = 1 Then
                    Dim price As Object = expGrid.GetRowCellValue(e.RowHandle, "CmoCosTot")
                    If price IsNot Nothing AndAlso Not Convert.IsDBNull(price) Then
                        ev += Convert.ToDecimal(price)
                    End If
                End If

            ElseIf e.SummaryProcess = CustomSummaryProcess.Finalize Then
                e.TotalValue = ev
            End If
        End If

    End Sub

#End Region

#Region " Inventory Item Division Updates "


    ''' <summary>
    ''' Clears the cost-database link from the focused row, then saves the matching table: task rows
    ''' lose their library id and work items lose their cost code. Any other focused view, such as
    ''' resources, only shows a message.
    ''' </summary>
    Private Sub btnRemovePayItemLibAssignment_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRemovePayItemLibAssignment.ItemClick
        Dim GridView = CType(grcPrjCmo.FocusedView, GridView)
        Dim dr As Data.DataRow = GridView.GetFocusedDataRow

        If Not ValidateGridRow(GridView, "Remove Cost Database Assignment", True) Then
            Exit Sub
        End If

        Select Case GridView.Name

            Case dgvCmoCosMa.Name
                dr(colCmoCosLibId.FieldName) = DBNull.Value
                clsCostModel.UpdateCostItems()

            Case dgvCmoPayMa.Name
                dr(colCostDBCode.FieldName) = DBNull.Value
                clsCostModel.UpdatePayItems()

            Case Else
                XtraMessageBox.Show("Please select a Work Task and try again.")

        End Select

    End Sub

#End Region


#Region " Work Items Crud "

    Private Sub btnEditPayItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditPayItem.ItemClick

        If Not ValidateGridRow(dgvCmoPayMa, "Edit Pay Item", True) Then
            Exit Sub
        End If

        ' A work item with its lock column set to 1 cannot be opened for editing until it is
        ' unlocked.
        Dim uplock As Integer = CType(dgvCmoPayMa.GetFocusedRowCellValue(colCmoPayUpLock), Integer)
        If uplock = 1 Then
            XtraMessageBox.Show("Pay Item Is Locked, unlock And Try again.", "Edit Pay Item")
            Exit Sub
        End If

        Dim dr As Data.DataRow = dgvCmoPayMa.GetFocusedDataRow
        EditPayItem(dr)

    End Sub

    ''' <summary>
    ''' Opens the work item editor inside the main form. The form key is "PayItem-" plus the id, cut
    ''' to 30 characters, for example "PayItem-1234". When CheckForForm returns True, no second
    ''' editor is created and the wait form is closed.
    ''' </summary>
    Public Sub EditPayItem(drPayItem As DataRow)
        StartWaitForm("Loading Pay Item", "Loading...")
        Dim iPayItem As Integer = drPayItem("CmoPayId")
        Dim strPayItemForm As String = "PayItem-" & iPayItem.ToString
        strPayItemForm = TruncateString(strPayItemForm, 30)
        Dim frmPayItem As frmEditPayItem
        If CheckForForm(strPayItemForm) = True Then
            StopWaitForm()
            Exit Sub
        End If
        frmPayItem = New frmEditPayItem
        With frmPayItem
            .TopLevel = False
            ' The editor shows without a frame inside the main form.
            .FormBorderStyle = FormBorderStyle.None
            .MdiParent = mainForm
            .PayItemId = iPayItem
            .ChangeOrderId = clsCostModel.WoId
            frmPayItem.Show()
        End With

    End Sub

    ''' <summary>
    ''' Sizes the grid's popup edit form and centres it on its parent. Hiding the control box means
    ''' the user must leave through the form's own buttons, so validation runs.
    ''' </summary>
    Private Sub dgvCmoPayMa_ShowingPopupEditForm(sender As Object, e As ShowingPopupEditFormEventArgs) Handles dgvCmoPayMa.ShowingPopupEditForm
        Dim form As Form = e.EditForm
        e.EditForm.Width = 800
        If form Is Nothing Then
            Return
        End If
        form.StartPosition = FormStartPosition.CenterParent
        ' Disabling form control box to prevent closing without validation
        form.ControlBox = False
    End Sub

    ''' <summary>
    ''' Needs a focused work item first. When a resource row has focus, its parent view (the task
    ''' grid) supplies the CmoCosMaId. When the work item grid itself has focus, the action is
    ''' refused. After the edit, the cost tables are reloaded.
    ''' </summary>
    Private Sub btnEditCostItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditCostItem.ItemClick

        If Not ValidateGridRow(dgvCmoPayMa, "Edit Cost Item", True) Then
            Exit Sub
        End If

        Dim focusedGrid As GridView = grcPrjCmo.FocusedView
        Select Case focusedGrid.Name

            Case dgvCmoResMa.Name
                focusedGrid = grcPrjCmo.FocusedView.ParentView

            Case dgvCmoCosMa.Name
                focusedGrid = grcPrjCmo.FocusedView

            Case dgvCmoPayMa.Name
                XtraMessageBox.Show("Please select a valid Work Task.", "Edit Work Task")
                Exit Sub

        End Select

        EditCostItem(focusedGrid.GetFocusedRowCellValue("CmoCosMaId"))
        clsCostModel.FillCostTables()

    End Sub

#End Region

#Region " Cost Model Form Panel "

    ''' <summary>
    ''' Commits any open cell edit when the cost model panel expands, so the panel works from
    ''' current values.
    ''' </summary>
    Private Sub dmgCostModel_Expanded(sender As Object, e As DockPanelEventArgs) Handles dmgCostModel.Expanded
        CommitCellChanges(ActiveGridView)
    End Sub

    ''' <summary>
    ''' Runs the work item takeoff dialog. The external takeoff flag is read back after the dialog
    ''' closes because the user can change it there. On OK, the project is recalculated, the
    ''' optional takeoff runs for the new work item, the project is recalculated again, and focus
    ''' moves to the last row.
    ''' </summary>
    Private Sub btnPayItemTakeoff_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayItemTakeoff.ItemClick
        Using frm As New diaWorkTaskGroupTakeoff(curProject, woId)
            Dim takeoffInPlanswift As Boolean = False
            With frm
                .TakeoffInPlanswift = takeoffInPlanswift
                .ShowDialog()
            End With

            takeoffInPlanswift = frm.TakeoffInPlanswift

            If frm.DialogResult = DialogResult.OK Then

                clsCostModel.CalcPrjMaster(False, "", False)

                If takeoffInPlanswift Then
                    Dim intPayItemId As Integer = frm.NewPayItemId
                    ' Rows.Find with one value needs DT_CmoPayMa to have a single-column primary
                    ' key. If the new id is not found, the external takeoff is skipped.
                    Dim drPayItem As DataRow = clsCostModel.DT_CmoPayMa.Rows.Find(intPayItemId)
                    If drPayItem IsNot Nothing Then
                        PayItemPlanswiftTakeoff(drPayItem)
                        XtraMessageBox.Show(Me, "Takeoff in Progress", "PlanSwift", MessageBoxButtons.OK)

                        ' The message box is modal, so the import waits until the user confirms
                        ' that the takeoff outside the program is finished.
                        ImportFromPlanswiftPayItem(intPayItemId)
                    End If

                End If

                clsCostModel.CalcPrjMaster(False, "", False)
                CostModel.SetLastRow(dgvCmoPayMa, 20)
                FocusLastRow()
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Needs a focused work item. WorkTaskTakeoff returns the dialog result, the takeoff flag and
    ''' the new task id through its arguments. Result starts as DialogResult.None, so nothing runs
    ''' unless the call sets it to OK.
    ''' </summary>
    Private Sub btnCostItemTakeoff_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCostItemTakeoff.ItemClick

        If Not ValidateGridRow(dgvCmoPayMa, "Work Task Takeoff", True) Then
            Exit Sub
        End If

        Dim dr As DataRow = dgvCmoPayMa.GetFocusedDataRow
        Dim TakeOffInPlansift As Boolean = False
        Dim Result As DialogResult
        Dim NewCostItemId As Integer = 0

        WorkTaskTakeoff(dr, Result, TakeOffInPlansift, NewCostItemId)

        If Result = DialogResult.OK Then

            clsCostModel.CalcPrjMaster(False, "", False)

            If TakeOffInPlansift Then
                Dim drCostItem As DataRow = clsCostModel.DT_CmoCosMa.Rows.Find(NewCostItemId)
                If drCostItem IsNot Nothing Then
                    WorkTaskPlanswiftTakeoff(drCostItem)
                    XtraMessageBox.Show(Me, "Takeoff in Progress", "PlanSwift", MessageBoxButtons.OK)

                    ImportFromPlanswiftPayItemWorkTasks()

                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Only the work item grid sets the target id and the "cmopayma" target. The document list is
    ''' reloaded afterwards so the PDF appears.
    ''' </summary>
    Private Sub btnUploadPayItemDoc_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUploadPayItemDoc.ItemClick
        Dim GridView As GridView = ActiveGridView
        Dim rowHandle As Integer
        Dim fileToUpload As String = ""
        Select Case GridView.Name
            Case dgvCmoPayMa.Name
                rowHandle = CType(GridView.GetFocusedRowCellValue(colCmoPayId), Integer)
                fileToUpload = "cmopayma"

            Case Else

        End Select

        UploadAndAssignDocument(rowHandle, fileToUpload, "Pdf", "", 0)

        Call LoadPayItemDocuments()

    End Sub

    ''' <summary>
    ''' Works like the PDF upload, but passes "Camera" and the work item's description. The document
    ''' list is not reloaded afterwards.
    ''' </summary>
    Private Sub btnUploadPayItemCameraImage_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUploadPayItemCameraImage.ItemClick
        Dim GridView As GridView = ActiveGridView
        Dim rowHandle As Integer
        Dim fileToUpload As String = ""
        Dim description As String = ""
        Select Case GridView.Name
            Case dgvCmoPayMa.Name
                rowHandle = CType(GridView.GetFocusedRowCellValue(colCmoPayId), Integer)
                fileToUpload = "cmopayma"
                description = CType(GridView.GetFocusedRowCellValue(colCmoPayDe), String)

        End Select

        UploadAndAssignDocument(rowHandle, fileToUpload, "Camera", description, 0)

    End Sub

    Private Sub dgvCmoPayMa_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvCmoPayMa.CellValueChanging

    End Sub

    ''' <summary>
    ''' The column chooser opens centred on the screen rather than at its default position.
    ''' </summary>
    Private Sub dgvCmoPayMa_ShowCustomizationForm(sender As Object, e As EventArgs) Handles dgvCmoPayMa.ShowCustomizationForm
        Dim view As GridView = DirectCast(sender, GridView)
        view.CustomizationForm.StartPosition = FormStartPosition.CenterScreen

    End Sub

    ''' <summary>
    ''' Moves an open column chooser to the centre of its parent. It does nothing when the chooser
    ''' is not showing.
    ''' </summary>
    Public Sub CenterColumnChooserForm(view As DevExpress.XtraGrid.Views.Grid.GridView)
        Dim frm As Form = view.CustomizationForm
        If frm IsNot Nothing Then

            Dim mainForm As Form = Me
            frm.StartPosition = FormStartPosition.CenterParent

        End If
    End Sub

    ''' <summary>
    ''' Pending grid edits are posted first so the project opens with the current values.
    ''' </summary>
    Private Sub btnPrjManagement_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjManagement.ItemClick
        PostGridChanges(ActiveGridView)
        OpenProject(curProject, 0, 0)
    End Sub

    Public Sub EditProjectFuel()
        ' The fuel dialog gets this form's cost model, so its changes act on the same data tables.
        Using fuelDialog As New diaProjectFuel
            fuelDialog.clsCostModel = clsCostModel
            fuelDialog.StartPosition = FormStartPosition.CenterParent
            fuelDialog.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Shows or hides the cost categories panel on each click.
    ''' </summary>
    Private Sub btnCostTypes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCostTypes.ItemClick
        With dplCostCategories
            If .Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible Then
                .Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
            Else
                .Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible
            End If
        End With
    End Sub

    Private Sub SetupCostTypeChart()

        Dim costTypesSeries As New Series("Cost Types", ViewType.Pie)

    End Sub


#End Region


    ''' <summary>
    ''' ActiveGridView follows the focused view. The paste, upload and cost-database handlers read
    ''' it, and any non-grid view clears it.
    ''' </summary>
    Private Sub grcPrjCmo_FocusedViewChanged(sender As Object, e As DevExpress.XtraGrid.ViewFocusEventArgs) Handles grcPrjCmo.FocusedViewChanged
        'Set the active grid
        If TypeOf (e.View) Is GridView Then
            ActiveGridView = DirectCast(e.View, GridView)
        Else
            ActiveGridView = Nothing
        End If
    End Sub

    Private Sub dgvCmoCosMa_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvCmoCosMa.FocusedRowChanged
        'Set the active grid
        If TypeOf (sender) Is GridView Then
            ActiveGridView = DirectCast(sender, GridView)
        Else
            ActiveGridView = Nothing
        End If
    End Sub


    Private Sub dgvCmoPayMa_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvCmoPayMa.FocusedRowChanged
        'Set the active grid
        If TypeOf (sender) Is GridView Then
            ActiveGridView = DirectCast(sender, GridView)
        Else
            ActiveGridView = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Besides tracking the active grid, this shows the equipment rate button only when the focused
    ''' resource is a data row whose CmoResMaTy parses to 200. A null value, text that does not
    ''' parse, or a value such as 100 hides the button.
    ''' </summary>
    Private Sub dgvCmoResMa_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvCmoResMa.FocusedRowChanged
        'Set the active grid
        If TypeOf (sender) Is GridView Then
            ActiveGridView = DirectCast(sender, GridView)

            If ActiveGridView.FocusedRowHandle >= 0 Then
                Dim fieldValue As Object = ActiveGridView.GetFocusedRowCellValue("CmoResMaTy")
                If fieldValue IsNot Nothing Then
                    Dim constructionEquipValue As Integer
                    If Integer.TryParse(fieldValue.ToString(), constructionEquipValue) AndAlso constructionEquipValue = 200 Then
                        ' Show the button
                        btnEditEquipRate.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    Else
                        ' Hide the button
                        btnEditEquipRate.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    End If
                Else
                    ' Hide the button
                    btnEditEquipRate.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                End If
            Else
                ' Hide the button
                btnEditEquipRate.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
        Else
            ActiveGridView = Nothing
            btnEditEquipRate.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If


    End Sub

    Private Sub btnSaveAndClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSaveAndClose.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' Ctrl+C is sent to the copy button's click handler with empty event arguments. Marking it
    ''' handled keeps the key press from reaching the cell editor.
    ''' </summary>
    Private Sub dgvCmoPayMa_KeyDown(sender As Object, e As KeyEventArgs)
        ' If the CTRL and C keys were pressed.
        If e.Control AndAlso e.KeyCode = Keys.C Then
            ' Handle the key combination.
            btnCosCopy_ItemClick(sender, New DevExpress.XtraBars.ItemClickEventArgs(Nothing, Nothing, MouseButtons.None))
            ' Suppress the KeyPress event, so the combination has no effect on the editor. 
            e.Handled = True
        End If
    End Sub

End Class
