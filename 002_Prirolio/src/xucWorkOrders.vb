' Shows the change orders (also called work orders) of one project, or of all projects, in a
' hosted xucWorkOrderInfo grid, with a status nav bar, saved grid layouts and toolbar actions.
' formType picks the mode and must be set before Load: "Project" shows the orders of PrjMaId, and
' "Operations" adds a project column and hides the two log buttons. Load builds the lookups,
' creates woInfo, docks it in pnlWorkOrder and applies the user's default layout. Status links
' reload woInfo's table through its Status parameter. Most buttons act on the focused or selected
' grid rows and share the PrjMaId, drPrjInfo and curStatusId fields, which Operations actions
' overwrite per row.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars.Docking
Imports System.IO
Imports DevExpress.XtraEditors.TextEdit
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar
Imports MySqlConnector
Imports CaltaBex

Public Class xucWorkOrders
    ''' <summary>
    ''' Only "Project" and "Operations" have branches in Load, Add, Proposals and Folder. Any other
    ''' value skips all of them.
    ''' </summary>
    Public formType As String = "Project"
    ''' <summary>
    ''' In Project mode the caller supplies this id. In Operations it is overwritten by Add and by
    ''' Proposals with the project of the row being handled.
    ''' </summary>
    Public PrjMaId As String
    Public prjNuDesc As String
    Public prjDesc As String
    Public changeorder As String
    ''' <summary>
    ''' Project row whose ItDirId or PrjMaId names the project folder. In Project mode it is used as
    ''' set by the caller; Operations actions fetch it again for the row in hand.
    ''' </summary>
    Public drPrjInfo As DataRow
    Public woInfo As xucWorkOrderInfo
    Dim sql As String
    ''' <summary>
    ''' "%" is the tag of the All link and stands for every status; Load replaces the "10" default
    ''' with the first status row's id.
    ''' </summary>
    Public curStatusId As String = "10"

    Private Sub xucWorkOrders_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This first fill uses the Project grid name. Once the view caption for the mode is set,
        ' the layouts are loaded again under that caption.
        Dim gridFilter = "SELECT * FROM vwgrids WHERE AlvariaGridName='Work Orders - Project' AND (alvaria_grid_Global=1 OR alvaria_grid_AddCoCnId=" & curUser & ") ORDER BY alvaria_grid_Desc"
        SetupGridLayouts(dtWoLayouts, rilWoLayouts, gridFilter, taWoLayouts)
        SetupPrjDropDown()
        SetupWorkOrderStatus()
        ' SetupWorkOrderStatus must run first. The first status row sets the starting filter, so
        ' an empty status table would fail here.
        curStatusId = dtWorkOrderStatus.Rows(0)("CorStId")
        SetupWorkOrderTypes()
        SetupNavBar()
        ' woInfo receives the status chosen just above, the same one SetupNavBar selects as its
        ' link.
        woInfo = New xucWorkOrderInfo(1, changeorder, PrjMaId, curStatusId)

        Select Case formType
            Case "Project"
                With woInfo.dtChangeOrders
                    ' The default value lets rows made by NewRow in Add carry the project id, even
                    ' though the Project branch of Add never sets it.
                    .Columns("PrjMaId").DefaultValue = PrjMaId
                End With
                woInfo.prjNu = PrjMaId
                ' The view caption is also the AlvariaGridName key for saved layouts, so renaming it
                ' would detach the layouts already stored under it.
                woInfo.dgvWorkOrders.ViewCaption = "Work Orders - Project"
            Case "Operations"
                btnWOLog.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnWOLogStatus.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                changeorder = "%"
                Dim sqlPrjFilter As String = "SELECT PrjMaId, PrjMaDe, CONCAT(PrjMaId, ' ' , PrjMaDe) AS PrjMaIdDe, PrjStPhId FROM prjma"
                ' Operations lists orders of many projects, so the project column is shown first
                ' and uses the rilPrj editor to display it.
                With woInfo.colPrjMaId
                    .ColumnEdit = rilPrj
                    .Visible = True
                    .VisibleIndex = 0
                End With
                woInfo.dgvWorkOrders.ViewCaption = "Work Orders - Operations"
        End Select

        ' woMaster gives the hosted control a reference back to this form. Parent and Dock place
        ' it so it fills pnlWorkOrder.
        woInfo.woMaster = Me
        woInfo.Parent = pnlWorkOrder
        woInfo.Dock = DockStyle.Fill
        ActiveGridView = woInfo.dgvWorkOrders
        ' ActiveGridView has just been set, so this filter picks the layouts stored under the
        ' mode's caption.
        gridFilter = "SELECT * FROM vwgrids WHERE AlvariaGridName='" & ActiveGridView.ViewCaption & "' AND (alvaria_grid_Global=1 OR alvaria_grid_AddCoCnId=" & curUser & ") ORDER BY alvaria_grid_Desc"

        SetupGridLayouts(dtWoLayouts, rilWoLayouts, gridFilter, taWoLayouts)
        beiWoLayouts.Edit = rilWoLayouts
        woInfo.Show()

        ' Setting EditValue fires beiWoLayouts_EditValueChanged, which loads the stored default
        ' layout into the grid. A null default leaves the grid as built.
        If IsDBNull(drUser("LayoutChangeOrder")) Then
        Else
            UserChangeOrderLayout = drUser("LayoutChangeOrder")
            beiWoLayouts.EditValue = UserChangeOrderLayout
        End If
        ' For this one company the three date columns get other captions; every other company
        ' keeps the designer captions.
        Select Case curCompany
            Case 3640269
                woInfo.colCorMaDaApp.Caption = "PO Date"
                woInfo.colCorMaDaIni.Caption = "Date Recieved"
                woInfo.colCorMaReqCompDate.Caption = "Due Date"
        End Select
    End Sub

    ''' <summary>
    ''' Builds a single Status group: an All link tagged "%", then one link per status row tagged
    ''' with its CorStId. Only one link can be selected in the whole control.
    ''' </summary>
    Private Sub SetupNavBar()
        'Setup Status
        nbcStatus.LinkSelectionMode = DevExpress.XtraNavBar.LinkSelectionModeType.OneInControl

        ' Setup "Status"  
        Dim Status As NavBarGroup = nbcStatus.Groups.Add()
        With Status
            .Caption = "Status"
            .Expanded = True
        End With
        ' Populate "Status"  
        Dim navAll As New NavBarItem
        With navAll
            .Tag = "%"
            .Caption = "All"
        End With
        Status.ItemLinks.Add(navAll)

        For Each drStatus In dtWorkOrderStatus.Rows
            Dim navItem As New NavBarItem
            With navItem
                .Tag = drStatus("CorStId")
                .Caption = drStatus("CorStDe")
            End With
            Status.ItemLinks.Add(navItem)
        Next

        ' Select the link whose status matches the current status.
        For Each linkStatus As DevExpress.XtraNavBar.NavBarItemLink In Status.ItemLinks
            ' Tag holds an Object from the status row and is compared with the string id. Since
            ' Load took curStatusId from the first row, the first status link is selected, not
            ' All.
            If linkStatus.Item.Tag = curStatusId Then
                nbcStatus.SelectedLink = linkStatus
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' The project id is read from the focused row, not from PrjMaId, so this works the same in
    ''' Operations. False is the flag Add passes as True when it opens a new order.
    ''' </summary>
    Private Sub btnWoOpen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWoOpen.ItemClick
        Dim dgv As GridView = woInfo.dgvWorkOrders
        If ValidateGridRow(dgv, "Change Order " & e.Item.Caption, True) Then
            Dim dr As DataRow = woInfo.dgvWorkOrders.GetFocusedDataRow
            Dim prjId As Integer = dr("PrjMaId")
            OpenChangeOrder(prjId, dr, False)
        End If
    End Sub

    ''' <summary>
    ''' Clicking All sets the parameter to "%", and clicking a status sets its id. The table is
    ''' cleared before the refill, so rows of the previous status do not remain.
    ''' </summary>
    Private Sub nbcWorkOrders_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbcStatus.LinkClicked
        curStatusId = e.Link.Item.Tag
        woInfo.taChangeOrders.SelectCommand.Parameters("Status").Value = curStatusId
        woInfo.dtChangeOrders.Clear()
        FillDatatable(woInfo.dtChangeOrders, woInfo.taChangeOrders, False)
    End Sub

    Private Sub btnWOSummary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim dgv As GridView = woInfo.dgvWorkOrders
        WoSummaryRpt(dgv)
    End Sub

    ''' <summary>
    ''' Invoicing is allowed only for status 30, which the message below calls approved. drPrjInfo
    ''' is fetched when it is not already set, and in Operations always from the focused order's
    ''' project, since Add or Open Folder may have left another project's row in it.
    ''' </summary>
    Private Sub btnWOInvoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWOInvoice.ItemClick
        Dim dgv As GridView = woInfo.dgvWorkOrders
        If ValidateGridRow(dgv, "Change Order " & e.Item.Caption, True) Then
            If dgv.GetFocusedRowCellValue(woInfo.colCorMaStId) = 30 Then
                Dim prjId As Integer = woInfo.dgvWorkOrders.GetFocusedRowCellValue(woInfo.colPrjMaId)
                Dim workOrder As String = woInfo.dgvWorkOrders.GetFocusedRowCellValue(woInfo.colCorMaDe)
                Dim sqlValidation As String = "SELECT * FROM arima WHERE AriMaStatus =0"
                Dim taValidation As New DataTable
                Dim daValidation As New MySqlDataAdapter
                Using conValidation = New MySqlConnection(csPrirolio)
                    conValidation.Open()
                    Dim coValidation = New MySqlCommand(sqlValidation, conValidation)
                    LoadDataTableCmdPar(taValidation, daValidation, coValidation, False)
                End Using
                If IsNothing(drPrjInfo) OrElse formType = "Operations" Then
                    drPrjInfo = GetProjectDataRow(prjId)
                End If
                ' A returned id of 0 is treated as failure. Any other id is opened in the invoice
                ' form.
                Dim invId = CreateInvoice(drPrjInfo, workOrder)
                If invId = 0 Then
                    XtraMessageBox.Show("Could not create invoice, check with administrator.", "Create Invoice")
                Else
                    OpenInvoice(invId, 0)
                End If
            Else
                XtraMessageBox.Show("Change Order is not approved, approve Change Order and try again.", "Create Invoice")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs for PrjMaId. Operations hides this button and the status log button in Load.
    ''' </summary>
    Private Sub btnWOLog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWOLog.ItemClick
        RunWorkOrderLog(PrjMaId)
    End Sub

    Private Sub btnWOLogStatus_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWOLogStatus.ItemClick
        ' The status log needs one concrete status, so the All selection ("%") is refused.
        If curStatusId = "%" Then
            XtraMessageBox.Show("Please select status and try again.", "Work Order Log by Status")
        Else
            RunWorkOrderLogStatus(PrjMaId, curStatusId)
        End If
    End Sub

    Private Sub btnWoLayoutSave_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWoLayoutSave.ItemClick
        ' The selected id is kept before saving. If the editor holds another value after
        ' SaveGridLayout, the list is refreshed and the saved layout is selected again, which
        ' reloads it.
        Dim layoutId As Integer = beiWoLayouts.EditValue

        SaveGridLayout(woInfo.dgvWorkOrders, layoutId, False)
        If layoutId = beiWoLayouts.EditValue Then
        Else
            RefreshWoInfoLayouts()
            beiWoLayouts.EditValue = layoutId
        End If
    End Sub

    Private Sub btnWoLayoutSaveNew_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWoLayoutSaveNew.ItemClick
        ' The next free id comes from GetMaxValue over alvaria_grid_Id. Selecting it after the
        ' refresh triggers EditValueChanged, so the new layout is shown at once.
        Dim newLayoutId As Integer = GetMaxValue("alvaria_grid", "alvaria_grid_Id", 10000)
        CreateDevGridLayout(woInfo.dgvWorkOrders, newLayoutId, False)
        RefreshWoLayouts()
        beiWoLayouts.EditValue = newLayoutId
    End Sub

    ''' <summary>
    ''' Saves the current grid under a new id with the True flag and selects it, without refreshing
    ''' the layout list.
    ''' </summary>
    Private Sub SaveNewWOLayout()
        Dim newLayoutId As Integer = GetMaxValue("alvaria_grid", "alvaria_grid_Id", 10000)
        SaveGridLayout(woInfo.dgvWorkOrders, newLayoutId, True)
        beiWoLayouts.EditValue = newLayoutId
    End Sub

    ''' <summary>
    ''' Stores the selected layout in the user's LayoutChangeOrder field and persists the profile.
    ''' Load reads the same field to pick the starting layout.
    ''' </summary>
    Private Sub btnWoLayoutDefault_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWoLayoutDefault.ItemClick
        If IsDBNull(beiWoLayouts.EditValue) Then
            XtraMessageBox.Show("Please select a layout and try again.")
            Return
        End If
        UserChangeOrderLayout = beiWoLayouts.EditValue
        drUser("LayoutChangeOrder") = UserChangeOrderLayout
        UpdateUserProfile()
    End Sub

    Private Sub btnWoLayoutGlobal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWoLayoutGlobal.ItemClick
        If IsDBNull(beiWoLayouts.EditValue) Then
            XtraMessageBox.Show("Please select a layout and try again.")
            Return
        End If

        Dim gridId As Integer = beiWoLayouts.EditValue
        Dim drLayout As DataRow
        ' Rows.Find searches dtWoLayouts by its primary key and gives Nothing when the id is not
        ' in the loaded list.
        drLayout = dtWoLayouts.Rows.Find(gridId)

        If IsNothing(drLayout) Then
            UpdateUserProfile()
            XtraMessageBox.Show("No Grid is Selected, please select a grid and try saving again.")
        Else
            ' Global layouts reach every user because the load filter includes alvaria_grid_Global=1.
            drLayout("alvaria_grid_Global") = 1
            UpdateDatatable(dtWoLayouts, taWoLayouts, "")
        End If
    End Sub

    ''' <summary>
    ''' Fires for choices made by the user and for values set in code, such as Load and the save
    ''' buttons, so each of these reloads the grid.
    ''' </summary>
    Private Sub beiWoLayouts_EditValueChanged(sender As Object, e As EventArgs) Handles beiWoLayouts.EditValueChanged
        Dim layoutId As Integer = beiWoLayouts.EditValue
        LoadDevGridPrjLayout(layoutId, woInfo.dgvWorkOrders)
    End Sub

    Private Sub btnWoLayoutReset_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWoLayoutReset.ItemClick
        ' Resets the grid from the named layout file.
        ResetPrjLayout(woInfo.grcWorkOrders, woInfo.dgvWorkOrders, "Layout_dgvWoInfo_WO.xml")
    End Sub

    Private Sub btnAddWorkOrder_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddWorkOrder.ItemClick
        Dim drWorkOrder As DataRow
        ' The row is only created here. It is added to the table after the description is entered
        ' and the folder is attempted, so a cancel leaves the table unchanged.
        drWorkOrder = woInfo.dtChangeOrders.NewRow
        Select Case formType
            Case "Project"
            Case "Operations"
                Dim frmPrjSelect As New frmPrjUser
                FillPrjMa("1", "%")
                frmPrjSelect.diaPrjSelect = True
                frmPrjSelect.ShowDialog()

                ' Cancelling the project picker ends Add with nothing saved.
                If frmPrjSelect.DialogResult = DialogResult.Cancel Then
                    Return
                Else
                    Dim dgv As GridView = frmPrjSelect.dgvProjects

                    If ValidateGridRow(dgv, "Select Valid Project", True) Then
                        ' The chosen project becomes drPrjInfo and PrjMaId, which the folder path
                        ' and OpenChangeOrder below use.
                        drPrjInfo = dgv.GetFocusedDataRow
                        PrjMaId = drPrjInfo("PrjMaId")
                        drWorkOrder("PrjMaId") = PrjMaId
                    Else
                        Return
                    End If

                End If
        End Select

        ' The project description is offered as the default text. An empty result stops Add before
        ' anything is written.
        Dim workDesc As String = XtraInputBox.Show("Change Order Description", "New Change Order", prjDesc)

        If workDesc = "" Then
            XtraMessageBox.Show("Please enter a Change Order Description and try again.", "New Change Order")
            Return
        Else
            StartWaitForm("Creating New Change Order...", "Loading...")
            drWorkOrder("CorMaDe") = workDesc
            UpdateDatatable(woInfo.dtChangeOrders, woInfo.taChangeOrders, "")
            Dim workOrderNu As Integer = drWorkOrder("CorMaId")
            Dim prjDirectory As String
            ' drPrjInfo must be set at this point. A stored ItDirId is used as is; when it is
            ' null, the project id names the folder, as in GetPrjDirectory.
            If IsDBNull(drPrjInfo("ItDirId")) Then
                prjDirectory = drPrjInfo("PrjMaId")
            Else
                prjDirectory = drPrjInfo("ItDirId")
            End If
            ' The folder name is the order id, a space and the description. For example, id 57
            ' with "Roof" gives "57 Roof", and the path ends in the project folder, then
            ' defFolderChangeOrder, then "57 Roof\".
            Dim changeOrderFolder As String = workOrderNu & " " & workDesc
            drWorkOrder("Directory") = changeOrderFolder
            'CreateFolder for Change Order
            Dim defPathCo As String = defDirectory & prjDirectory & "\" & defFolderChangeOrder & "\" & changeOrderFolder & "\"
            ' A failure to create the folder only shows a message. The row is still added, saved
            ' and opened.
            Try
                CreateDirectoryFolder(defPathCo, False)
            Catch ex As Exception
                XtraMessageBox.Show("Could not create Change Order folder.", "Change Order")
            End Try
            woInfo.dtChangeOrders.Rows.Add(drWorkOrder)
            UpdateDatatable(woInfo.dtChangeOrders, woInfo.taChangeOrders, "")
            OpenChangeOrder(PrjMaId, drWorkOrder, True)
        End If
    End Sub

    Private Sub btnWoTasks_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWoTasks.ItemClick
        Dim dgv As GridView = woInfo.dgvWorkOrders
        If ValidateGridRow(dgv, "Change Order " & e.Item.Caption, True) Then
            ' Project id, description and the new form's title all come from the focused row, with
            ' woInfo.WoId as the order id in the title.
            Dim projectId As Integer = dgv.GetFocusedDataRow()("PrjMaId")
            Dim workOrderDesc As String = woInfo.dgvWorkOrders.GetFocusedDataRow()("CorMaDe")
            Dim projectInfo As String = projectId & " " & GetPrjDesc(projectId, False)
            Dim drTask As DataRow = dgv.GetFocusedDataRow()
            Dim frmTitle As String = "WO " & woInfo.WoId & " " & workOrderDesc & " " & e.Item.Caption

            ' CheckForForm looks for an open form with this title, so a second click on the same
            ' order and button opens no second tasks form.
            If CheckForForm(frmTitle) = True Then
            Else
                Dim frmTasks As New frmTasks
                With frmTasks
                    .projectId = projectId
                    .prjDesc = projectInfo
                    .frmType = "Work Order"
                    .woId = woInfo.WoId
                    .Text = frmTitle
                    .Tag = frmTitle
                    ' The form is made non-top-level and borderless so it can be hosted as a
                    ' document in the main form's document manager.
                    .TopLevel = False
                    .FormBorderStyle = FormBorderStyle.None
                    .Show()
                End With
                Dim DocMiscTask As BaseDocument = mainForm.documentManager.View.AddDocument(frmTasks)
            End If
        End If
    End Sub

    Private Sub btnCostModel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub btnWoDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWoDelete.ItemClick
        Dim dgv As GridView = woInfo.dgvWorkOrders
        If ValidateGridRow(dgv, "Change Order " & e.Item.Caption, True) Then
            If XtraMessageBox.Show("Delete rows?", "Confirmation", MessageBoxButtons.YesNo) <> DialogResult.Yes Then Return
            StartWaitForm("Prirolio", "Loading...")
            ' The stored procedure removes the child items of woInfo.WoId before the grid rows are
            ' deleted. A WoId of 0 skips the procedure and goes straight to deleting the selected
            ' rows.
            Dim woId As Integer = woInfo.WoId
            If woId = 0 Then
            Else
                Using con As New MySqlConnection(csPrirolio)
                    con.Open()
                    Dim sql As String = "CALL Prirolio_DeleteChangeOrderChildItems(@woId)"
                    cmdDelete = New MySqlCommand(sql, con)
                    cmdDelete.Parameters.AddWithValue("@woId", woId)
                    cmdDelete.ExecuteNonQuery()
                End Using
            End If
            woInfo.dgvWorkOrders.DeleteSelectedRows()
            StopWaitForm()
        End If
    End Sub
    Private Sub btnProposals_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProposals.ItemClick
        Dim dgvWorkOrders As GridView = woInfo.dgvWorkOrders

        If ValidateGridRow(dgvWorkOrders, "Change Order " & e.Item.Caption, True) Then
            Select Case formType
                Case "Project"
                Case "Operations"
                    ' In Operations the focused row's project replaces PrjMaId before the
                    ' proposals load. Project mode keeps the caller's id.
                    PrjMaId = woInfo.dgvWorkOrders.GetRowCellValue(woInfo.dgvWorkOrders.FocusedRowHandle, woInfo.colPrjMaId)
            End Select
            LoadPrjProposals(PrjMaId, woInfo.WoId)
        End If

    End Sub

    Private Sub btnRefreshLayouts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefreshLayouts.ItemClick
        RefreshWoLayouts()
    End Sub

    Private Sub btnUpdateStatus_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdateStatus.ItemClick
        Dim dgv As GridView = woInfo.dgvWorkOrders
        If ValidateGridRow(dgv, "Change Order " & e.Item.Caption, True) Then
            Dim newStatusId As Integer
            Dim diaStatus As New diaStatusUpdate
            ' Filling Combo
            Dim ril As RepositoryItemGridLookUpEdit = diaStatus.gluStatus.Properties
            ril.DataSource = dtWorkOrderStatus
            ril.ValueMember = "CorStId"
            ril.DisplayMember = "CorStDe"
            DefaultGridItemLookup(diaStatus.gluStatus, False)
            With CType(diaStatus.gluStatus.Properties, RepositoryItemGridLookUpEdit).View
                With .Columns("CorStDe")
                    .Caption = "Status"
                    .Visible = True
                End With
            End With
            ' From here any runtime error jumps to UpdateError, which shows the error text, so a
            ' failure during the row loop leaves the rows handled so far changed but unsaved.
            On Error GoTo UpdateError
            diaStatus.ShowDialog()

            If diaStatus.DialogResult = DialogResult.OK Then
                newStatusId = diaStatus.gluStatus.EditValue
                diaStatus.Dispose()
            Else
                diaStatus.Dispose()
                Exit Sub
            End If

            Dim noRows As Integer = dgv.SelectedRowsCount
            Dim iRows As Integer
            Dim rows As Integer()
            Dim drChangeOrder As DataRow
            rows = dgv.GetSelectedRows()
            ' A paid status id of -1 is treated as no paid status, and the check is skipped.
            ' Otherwise paid rows are skipped with a message. For example, with three selected
            ' rows and one of them paid, two rows are updated and one message is shown.
            Dim paidStatusId As Integer = GetPaidStatusId()

            For iRows = 0 To noRows - 1
                drChangeOrder = dgv.GetDataRow(rows(iRows))
                If paidStatusId <> -1 Then
                    If drChangeOrder(woInfo.colCorMaStId.FieldName) = paidStatusId Then
                        XtraMessageBox.Show("Change Order '" & drChangeOrder("CorMaDe") & "' has a status of 'Paid' and cannot be updated.", "Status Update")
                        Continue For
                    End If
                End If
                drChangeOrder(woInfo.colCorMaStId.FieldName) = newStatusId
                ' Each updated row also gets the current time as its approval date, whatever the
                ' new status is.
                drChangeOrder("CorMaDaApp") = DateTimeMySqlFormat(Now)
                WorkOrderStatusUpdate(newStatusId, drChangeOrder)
                ALVARIAValues(drChangeOrder, False)


            Next
            ' All changed rows are saved in one call after the loop, then the table is filled
            ' again from the database.
            woInfo.UpdateWorkOrders()
            FillDatatable(woInfo.dtChangeOrders, woInfo.taChangeOrders, True)
        End If

        Exit Sub
UpdateError:
        XtraMessageBox.Show(ErrorToString, "Status Update")
    End Sub

    Private Sub btnWorkOrderSummary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWorkOrderSummary.ItemClick
        Dim dgv As GridView = woInfo.dgvWorkOrders
        If ValidateGridRow(dgv, "Change Order " & e.Item.Caption, True) Then
            WoSummaryRpt(woInfo.dgvWorkOrders)
        End If
    End Sub

    Private Sub btnAssignAsset_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAssignAsset.ItemClick
        Dim dgv As GridView = woInfo.dgvWorkOrders
        If ValidateGridRow(dgv, "Change Order " & e.Item.Caption, True) Then
            Dim frmAssign As New frmAssetTree
            frmAssign.ShowDialog()
            dgv.SetFocusedRowCellValue(woInfo.colasset_ma_Id, frmAssign.dgvAssets.GetFocusedRowCellValue(frmAssign.colAssetMaId))
        End If

    End Sub

    Private Sub btnApprove_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnApprove.ItemClick
        Dim dgv As GridView = woInfo.dgvWorkOrders
        If ValidateGridRow(dgv, "Change Order " & e.Item.Caption, True) Then
            ApproveWorkOrder(dgv)
        End If
    End Sub

    ''' <summary>
    ''' Public, so it can be called with any grid whose focused row has CorMaStId. The paid check
    ''' runs before the approved check, so a paid order reports paid even if 30 is also its status.
    ''' </summary>
    Public Sub ApproveWorkOrder(dgv As GridView)
        Dim dr As DataRow = dgv.GetFocusedDataRow()
        Dim woStatusId As Integer = dr("CorMaStId")
        Dim paidStatusId As Integer = GetPaidStatusId()
        If paidStatusId <> -1 Then
            If woStatusId = paidStatusId Then
                XtraMessageBox.Show("Change Order is in 'Paid' status and cannot be updated.", "Status Update")
                Exit Sub
            End If
        End If
        If woStatusId = 30 Then
            XtraMessageBox.Show("Change Order already approved")
        Else
            ' Approval sets the date, sets status 30, then calls ALVARIAValues and
            ' WorkOrderStatusUpdate in that order. The status dialog calls these two in the
            ' reverse order. The save and refill follow.
            dr("CorMaDaApp") = DateTimeMySqlFormat(Now)
            dr("CorMaStId") = 30
            ALVARIAValues(dr, False)
            WorkOrderStatusUpdate(30, dr)
            woInfo.UpdateWorkOrders()
            FillDatatable(woInfo.dtChangeOrders, woInfo.taChangeOrders, True)
        End If
    End Sub

    Private Sub btnCOFolder_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCOFolder.ItemClick
        Dim dgv As GridView = woInfo.dgvWorkOrders
        If ValidateGridRow(dgv, "Change Order " & e.Item.Caption, True) Then
            Dim dr As DataRow = woInfo.dgvWorkOrders.GetFocusedDataRow
            Dim coFolder As String
            ' Orders without a stored Directory get the same id and description name that Add
            ' builds. The name is saved back so later opens reuse it even if the description
            ' changes.
            If IsDBNull(dr("Directory")) Then
                coFolder = dr("CorMaId") & " " & dr("CorMaDe")
                dr("Directory") = coFolder
                woInfo.UpdateWorkOrders()
            Else
                coFolder = dr("Directory")
            End If
            Dim prjDirectory As String
            Select Case formType
                Case "Project"
                Case "Operations"
                    ' Only Operations refetches the project row. Project mode relies on the
                    ' drPrjInfo the caller or Add has set.
                    drPrjInfo = GetProjectDataRow(dr("PrjMaId"))
            End Select
            prjDirectory = If(IsDBNull(drPrjInfo("ItDirId")), drPrjInfo("PrjMaId"), drPrjInfo("ItDirId"))   ' the project folder Add names
            Dim defPathCo As String = defDirectory & prjDirectory & "\" & defFolderChangeOrder & "\" & coFolder & "\"
            GoToDirectoryFolder(defPathCo, False)
        End If
    End Sub
End Class
