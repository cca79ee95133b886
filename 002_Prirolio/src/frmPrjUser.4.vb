' Runs the ribbon commands and grid events of the project list form, where each command works on
' the focused project in the projects grid. Most commands call ValidateGridRow on a grid view with
' the button caption and stop if it fails, then read PrjMaId from the focused dgvProjects row and
' pass it to a helper that opens a form, report, folder or dialog. Several commands call
' PostGridChanges first. Edits in the grid go through dgvProjects_CellValueChanged, which keeps
' the old and new values in shared fields and posts the row at once. The folder commands share
' focusedPrjNu and focusedPrjDirectory with DeletePrjFolders, and the two contact pickers filter a
' copy of the contact table to the current company.
Imports Prirolio.CostModel
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars.Ribbon.ViewInfo
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraExport.Helpers
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid.ViewInfo
Imports DevExpress.XtraScheduler.Native
Imports CaltaBex
Imports System.IO

Partial Public Class frmPrjUser
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub btnMapLink_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMapLink.ItemClick

        '--- checking grid row selection
        Dim view = dgvProjects
        ' Returning here when the shared row check fails means GetFocusedDataRow below only runs
        ' after the check has passed.
        If Not ValidateGridRow(view, e.Item.Caption, True) Then Exit Sub

        Dim drProjects As DataRow = view.GetFocusedDataRow()
        ' PrjMapLink gets the whole focused DataRow, not just the project id.
        PrjMapLink(drProjects)

    End Sub

    Private Sub btnOk_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOk.ItemClick

        ' Setting DialogResult before Close lets a caller that showed this form modally read OK.
        DialogResult = DialogResult.OK
        Close()

    End Sub

    Private Sub btnOpenProject_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOpenProject.ItemClick

        ' PostGridChanges runs on the projects grid before any row is read, so the project opens
        ' after that call has run.
        PostGridChanges(dgvProjects)

        ' The check uses the grid control's focused view, which can be a detail view, but the id
        ' below always comes from the master dgvProjects row.
        Dim subView As DevExpress.XtraGrid.Views.Grid.GridView = grcProjects.FocusedView

        '--- checking grid row selection
        If Not ValidateGridRow(subView, e.Item.Caption, True) Then Exit Sub
        Dim PrjMaId As Integer = dgvProjects.GetFocusedDataRow()("PrjMaId")
        OpenProject(PrjMaId, 0, 0)

    End Sub

    Private Sub btnPayHist_Click(sender As Object, e As EventArgs)
        ' Both this click handler and btnPayItemHistory_ItemClick only call OpenPayItemHistory.
        OpenPayItemHistory()
    End Sub

    Private Sub btnPayItemHistory_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

        OpenPayItemHistory()

    End Sub

    Private Sub btnPayItemResources_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayItemResources.ItemClick

        ' A fixed report title is passed to the check here instead of the item caption.
        If Not ValidateGridRow(dgvProjects, "Pay Item Resource Report", True) Then Exit Sub
        Dim drProjects As DataRow = dgvProjects.GetFocusedDataRow()
        RunPayItemResourcsReport(drProjects, False, True, False)

    End Sub

    Private Sub btnPlanRoom_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub btnPlanRoom_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPlanRoom.ItemClick

        Dim view = dgvProjects
        If Not ValidateGridRow(view, e.Item.Caption, True) Then Exit Sub

        ' PrjPlanroomLink gets the view itself rather than a DataRow.
        PrjPlanroomLink(view)

    End Sub

    Private Sub btnPrintGrid_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintGrid.ItemClick

        ' The preview is built from the grid control as a whole, not from one view.
        ShowGridPreview(grcProjects)

    End Sub

    Private Sub btnPrjAccountCodes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

        Dim subView As DevExpress.XtraGrid.Views.Grid.GridView = grcProjects.FocusedView
        Dim winCaption As String

        '--- checking grid row selection
        If Not ValidateGridRow(subView, e.Item.Caption, True) Then Exit Sub
        Dim PrjMaId As Integer = dgvProjects.GetFocusedDataRow()("PrjMaId")
        Dim caption As String = PrjMaId & " " & GetPrjDesc(PrjMaId, False)
        ' The window caption joins the item caption, project id and project description, so each
        ' project gets its own caption; it also becomes the form's Text and Tag.
        winCaption = e.Item.Caption & " " & PrjMaId & " " & GetPrjDesc(PrjMaId, False)
        Dim curView As DataRow = subView.GetFocusedDataRow()

        Dim UseActiveFilterString = False

        ' If CheckForForm returns True for this caption, no second window is created.
        If CheckForForm(winCaption) = True Then Exit Sub

        Dim newForm As New frmPrjCosAcc
        With newForm
            .prjNu = PrjMaId
            .Text = winCaption
            .Tag = winCaption
            ' A form with TopLevel False and no border can be hosted as a document inside the main
            ' form.
            .TopLevel = False                                 'Pull form out of canvas
            .FormBorderStyle = FormBorderStyle.None           'remove borders
            .Show()
        End With
        Dim container As DevExpress.XtraBars.Docking2010.Views.BaseDocument
        ' AddDocument docks the embedded form into the main window's document manager.
        container = mainForm.documentManager.View.AddDocument(newForm)

    End Sub

    Private Sub btnPrjAddBidders_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjAddBidders.ItemClick

        Dim subView As DevExpress.XtraGrid.Views.Grid.GridView = grcProjects.FocusedView

        '--- checking grid row selection
        If Not ValidateGridRow(subView, e.Item.Caption, True) Then Exit Sub

    End Sub

    Private Sub btnPrjAddNew_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjAddNew.ItemClick

        ' NewPrjNu starts at 0, and a value of 0 after AddProject is treated as a cancelled add.
        Dim NewPrjNu As Integer
        AddProject(NewPrjNu)

        ' StopWaitForm is called on both paths before any message box appears.
        If NewPrjNu = 0 Then
            'canceled edit
            StopWaitForm()
            Exit Sub
        End If
        StopWaitForm()

        Dim result As MsgBoxResult = XtraMessageBox.Show("Do you want to open the new Project?",
                 "New Project", MessageBoxButtons.YesNo)

        ' The cost model for the new id opens before the list refreshes.
        If result = DialogResult.Yes Then OpenCostModel(NewPrjNu, 0, 0)

        ' The refresh has to come before LocateByValue below, or the new project's row would not
        ' be in the grid to find.
        RefreshProjects(False)
        NavBarCounts()

        'Find new Project
        If Not (NewPrjNu < 1) Then
            Dim rowHandle As Integer
            ' LocateByValue searches the PrjMaId column and returns InvalidRowHandle when no
            ' visible row matches, for example when a filter hides it; focus then stays where it
            ' was.
            rowHandle = dgvProjects.LocateByValue("PrjMaId", NewPrjNu)
            If Not rowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then dgvProjects.FocusedRowHandle = rowHandle
        End If

    End Sub

    Private Sub btnPrjBidResults_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjBidResults.ItemClick

        Dim subView As DevExpress.XtraGrid.Views.Grid.GridView = grcProjects.FocusedView

        '--- checking grid row selection
        If Not ValidateGridRow(subView, e.Item.Caption, True) Then Exit Sub
        Dim PrjMaId As Integer = dgvProjects.GetFocusedDataRow()("PrjMaId")
        OpenBidResults(PrjMaId)

    End Sub

    Private Sub btnPrjClean_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjClean.ItemClick

        ' The wait form starts before the row check, and the If block (rather than an early Exit)
        ' makes sure StopWaitForm below runs whether or not the check passes.
        StartWaitForm("Cleaning Project", "Loading...")

        Dim subView As DevExpress.XtraGrid.Views.Grid.GridView = grcProjects.FocusedView

        '--- checking grid row selection
        If ValidateGridRow(subView, e.Item.Caption, True) Then
            Dim PrjMaId As Integer = dgvProjects.GetFocusedDataRow()("PrjMaId")

            ' Only the project id goes to CleanPayItems.
            CleanPayItems(PrjMaId)
        End If
        StopWaitForm()

    End Sub

    Private Sub btnPrjCostModel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjCostModel.ItemClick

        PostGridChanges(dgvProjects)

        Dim subView As DevExpress.XtraGrid.Views.Grid.GridView = grcProjects.FocusedView

        '--- checking grid row selection
        If Not ValidateGridRow(subView, e.Item.Caption, True) Then Exit Sub

        Dim PrjMaId As Integer = dgvProjects.GetFocusedDataRow()("PrjMaId")

        OpenCostModel(PrjMaId, 0, 0)

    End Sub

    Private Sub btnPrjDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjDelete.ItemClick

        PostGridChanges(dgvProjects)

        Dim subView As DevExpress.XtraGrid.Views.Grid.GridView = grcProjects.FocusedView

        '--- checking grid row selection
        If Not ValidateGridRow(subView, e.Item.Caption, True) Then Exit Sub

        ' The warning icon and Yes/No buttons guard the call. DeleteProject then asks for the
        ' project password as a second step.
        Dim result As MsgBoxResult = XtraMessageBox.Show("Are you sure you want to delete this project? (ALL DATA WILL BE LOST)",
                "Confirm Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

        If result = DialogResult.Yes Then DeleteProject()

    End Sub

    Private Sub btnPrjManager_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjManager.ItemClick

        Dim subView As DevExpress.XtraGrid.Views.Grid.GridView = grcProjects.FocusedView

        '--- checking grid row selection
        If Not ValidateGridRow(subView, e.Item.Caption, True) Then Exit Sub

        ' The picker gets a Copy of the contact table, so any changes it makes stay in a separate
        ' DataTable and do not touch dtAddCoCnInfo.
        Dim selectForm As New diaSelectContacts
        selectForm.dtSelectContacts = dtAddCoCnInfo.Copy
        selectForm.taSelectContacts = taAddCoCnInfo
        With selectForm.dgvSelectContacts
            ' With single selection, the focused row read after the dialog is the one contact the
            ' user picked.
            .OptionsSelection.MultiSelect = False
        End With
        ' The filter text is the field name plus the company number; for curCompany 5 it reads
        ' "AddCoNu=5", so only that company's contacts are listed.
        selectForm.ActiveFilterString = "AddCoNu=" & curCompany
        selectForm.ShowDialog()

        If Not selectForm.DialogResult = DialogResult.OK Then Exit Sub

        ' The contact id comes from the picker's focused row after OK, and the picked id is
        ' written into the project's manager column.
        Dim selContact As Integer = selectForm.dgvSelectContacts.GetFocusedRowCellValue(selectForm.colAddCoCnId)
        Dim selColumn As String = "PrjMaPrjManId"
        UpdatePrjectColumn(dgvProjects, selContact, selColumn)

    End Sub

    Private Sub btnPrjNewOldNumber_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjNewOldNumber.ItemClick

        Dim NewPrjNu As Integer

        ' The Using block disposes the editor, so p_Project must be read inside it.
        Using editForm As New frmEditProject(False)
            editForm.newProjectExistingNumber = True
            editForm.ShowDialog()

            ' Cancel leaves right away without StopWaitForm. A zero project number takes the path
            ' below that does call it.
            If editForm.DialogResult = DialogResult.Cancel Then Exit Sub

            NewPrjNu = editForm.p_Project
        End Using

        If NewPrjNu = 0 Then
            'canceled edit
            StopWaitForm()
            Exit Sub
        End If
        StopWaitForm()

        Dim result As MsgBoxResult = XtraMessageBox.Show("Do you want to open the new Project?",
                 "New Project", MessageBoxButtons.YesNo)

        If result = DialogResult.Yes Then OpenCostModel(NewPrjNu, 0, 0)

        RefreshProjects(False)
        NavBarCounts()

        'Find new Project
        If Not (NewPrjNu < 1) Then
            Dim rowHandle As Integer
            rowHandle = dgvProjects.LocateByValue("PrjMaId", NewPrjNu)
            If Not rowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then dgvProjects.FocusedRowHandle = rowHandle
        End If

    End Sub

    Private Sub btnPrjOpen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    Private Sub btnPrjRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjRefresh.ItemClick

        ' This refresh passes True, while the refreshes after adding a project pass False.
        RefreshProjects(True)
        NavBarCounts()

    End Sub

    Private Sub btnPrjRptResMat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjRptResMat.ItemClick

        PrjRptResourceSummary(300)

    End Sub

    Private Sub btnPrjSendPlanRoom_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

        Dim subView As DevExpress.XtraGrid.Views.Grid.GridView = grcProjects.FocusedView

        '--- checking grid row selection
        If Not ValidateGridRow(subView, e.Item.Caption, True) Then Exit Sub
        SendPlanRoomLink()

    End Sub

    Private Sub btnPrjWorkOrders_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjWorkOrders.ItemClick

        PostGridChanges(dgvProjects)

        Dim subView As DevExpress.XtraGrid.Views.Grid.GridView = grcProjects.FocusedView

        '--- checking grid row selection
        If Not ValidateGridRow(subView, e.Item.Caption, True) Then Exit Sub

        ' This row comes from the focused view, so when a detail view has focus,
        ' OpenPrjChangeOrders gets that view's row and not the master row.
        Dim curView As DataRow = subView.GetFocusedDataRow()
        OpenPrjChangeOrders(curView)

    End Sub

    Private Sub btnProjectFolder_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProjectFolder.ItemClick
        Try
            Dim view = dgvProjects
            If Not ValidateGridRow(view, e.Item.Caption, True) Then Exit Sub

            Dim diretoriesPath As String
            ' When the row has no stored directory, the path is defDirectory followed by the
            ' project id; for id 1234 that is defDirectory & "1234".
            If Information.IsDBNull(view.GetFocusedRowCellValue(colItDirId)) Then
                diretoriesPath = defDirectory & view.GetFocusedRowCellValue(colPrjMaId)
                ' The same path is passed as both the first and second argument, with the shared
                ' focusedPrjNu as the project number.
                GoToFolder(diretoriesPath, diretoriesPath, focusedPrjNu)
            Else
                ' The stored directory is also kept in focusedPrjDirectory, which DeletePrjFolders
                ' later uses as the folder to remove.
                focusedPrjDirectory = view.GetFocusedRowCellValue(colItDirId)
                diretoriesPath = defDirectory & focusedPrjDirectory
                GoToFolder(diretoriesPath, diretoriesPath, focusedPrjNu)
            End If

        Catch ex As Exception
            ' Any failure while building the path or opening the folder is shown under the
            ' button's caption instead of being thrown.
            XtraMessageBox.Show(ex.Message, e.Item.Caption, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub btnProposals_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProposals.ItemClick

        PostGridChanges(dgvProjects)

        Dim subView As DevExpress.XtraGrid.Views.Grid.GridView = grcProjects.FocusedView

        '--- checking grid row selection
        If Not ValidateGridRow(subView, e.Item.Caption, True) Then Exit Sub

        Dim PrjMaId As Integer = dgvProjects.GetFocusedDataRow()("PrjMaId")

        ' LoadPrjProposals gets the project id and 0 as its second argument.
        LoadPrjProposals(PrjMaId, 0)

    End Sub

    Private Sub btnRefreshLayoutPrj_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefreshLayoutPrj.ItemClick

        RefreshPriroLioLayouts()

    End Sub

    Private Sub btnResetLayout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnResetLayout.ItemClick

        ' RestoreLayoutFromStream reads the stream to its end. Seeking back to the start lets the
        ' next reset read the same default layout again.
        dgvProjects.RestoreLayoutFromStream(strLayoutDefault)
        strLayoutDefault.Seek(0, SeekOrigin.Begin)

    End Sub

    Private Sub btnRptCurStatusLog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptCurStatusLog.ItemClick

        ' The bid log report runs with True and two empty strings as arguments.
        RunRptBidLog(True, "", "")

    End Sub
    Private Sub btnRptPrjInfo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptPrjInfo.ItemClick

        Dim view = dgvProjects
        If Not ValidateGridRow(view, e.Item.Caption, True) Then Exit Sub

        Dim PrjMaId As Integer = dgvProjects.GetFocusedDataRow()("PrjMaId")
        Dim FocusedRowHandle As Integer = view.FocusedRowHandle
        ' These extra checks after ValidateGridRow reject the new-item row and the auto filter
        ' row, which are not real projects.
        If FocusedRowHandle = GridControl.NewItemRowHandle Then
            XtraMessageBox.Show("Please select a valid row and try again.")
            Exit Sub
        End If
        If view.IsFilterRow(FocusedRowHandle) Then
            XtraMessageBox.Show("Please select a valid row and try again.")
            Exit Sub
        End If

        ' RunPrjInfoRpt gets no arguments.
        RunPrjInfoRpt()

    End Sub

    Private Sub btnScheduleResources_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnScheduleResources.ItemClick

        Dim view = dgvProjects
        If Not ValidateGridRow(view, e.Item.Caption, True) Then Exit Sub

        Dim PrjMaId As Integer = view.GetFocusedDataRow()("PrjMaId")

        Dim caption As String = e.Item.Caption

        '--- check if set already
        If CheckForForm(caption) = True Then Exit Sub

        Dim newForm As New frmScheduling

        ' defProject hands the focused project to the scheduling form before OpenForm shows it.
        newForm.defProject = PrjMaId
        OpenForm(newForm, e.Item.Caption)

    End Sub

    Private Sub btnSendMapLink_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

        Dim subView As DevExpress.XtraGrid.Views.Grid.GridView = grcProjects.FocusedView

        '--- checking grid row selection
        If Not ValidateGridRow(subView, e.Item.Caption, True) Then Exit Sub
        SendMapLink()

    End Sub

    Private Sub btnSetDefaulValue_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSetDefaulValue.ItemClick

        Dim view = dgvProjects
        ' The focused cell's value and its column's field name make the value the DataTable
        ' column's DefaultValue, so rows added to dtProjects later start with it.
        Dim value As String = view.GetFocusedRowCellValue(view.FocusedColumn)
        Dim fieldName As String = view.FocusedColumn.FieldName
        dtProjects.Columns(fieldName).DefaultValue = value

    End Sub

    Private Sub btnSetMyDefault_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSetMyDefault.ItemClick

        ' A layout has to be chosen in the bar editor before it can become the user's default.
        If IsDBNull(beiPrjLayout.EditValue) Then
            XtraMessageBox.Show("Please select a layout and try again.")
            Exit Sub
        End If
        Dim layoutId As Integer = beiPrjLayout.EditValue
        ' The layout id goes into the user's LayoutPrirolioHome field, and UpdateUserProfile is
        ' called afterwards to save the user row.
        drUser("LayoutPrirolioHome") = layoutId
        UpdateUserProfile()

    End Sub

    Private Sub btnSetPrjDirectory_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSetPrjDirectory.ItemClick

        SetProjectDirectory()

    End Sub

    Private Sub btnUpdateEstimator_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdateEstimator.ItemClick

        Dim subView As DevExpress.XtraGrid.Views.Grid.GridView = grcProjects.FocusedView

        '--- checking grid row selection
        If Not ValidateGridRow(subView, e.Item.Caption, True) Then Exit Sub

        Dim selectForm As New diaSelectContacts
        selectForm.dtSelectContacts = dtAddCoCnInfo.Copy
        selectForm.taSelectContacts = taAddCoCnInfo
        With selectForm.dgvSelectContacts
            .OptionsSelection.MultiSelect = False
        End With
        selectForm.ActiveFilterString = "AddCoNu=" & curCompany
        selectForm.ShowDialog()

        If Not selectForm.DialogResult = DialogResult.OK Then Exit Sub

        Dim selContact As Integer = selectForm.dgvSelectContacts.GetFocusedRowCellValue(selectForm.colAddCoCnId)
        Dim selColumn As String = "PrjMaEstId"
        UpdatePrjectColumn(dgvProjects, selContact, selColumn)

    End Sub

    Private Sub btnUpdatePrjDirectory_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdatePrjDirectory.ItemClick

        Dim view = dgvProjects
        If Not ValidateGridRow(view, e.Item.Caption, True) Then Exit Sub

        Dim drProjects As DataRow = dgvProjects.GetFocusedDataRow()

        ' focusedPrjNu is set before the folder helpers run, so the shared field and the calls
        ' below refer to this project.
        focusedPrjNu = drProjects("PrjMaId")

        ' GetPrjDirectory works out the directory from the focused row with True as its flag.
        ' UpdateProjects then runs before the folders are created.
        Dim newPrjDrtectory As String = GetPrjDirectory(drProjects, True)
        UpdateProjects()
        AddFolders(newPrjDrtectory, focusedPrjNu)
        ' Keeping the new directory in focusedPrjDirectory points DeletePrjFolders and later
        ' folder actions at it.
        focusedPrjDirectory = newPrjDrtectory
        GoToFolder(newPrjDrtectory, newPrjDrtectory, focusedPrjNu)

    End Sub

    Private Sub btnUpdateState_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdateState.ItemClick

        Dim subView As DevExpress.XtraGrid.Views.Grid.GridView = grcProjects.FocusedView

        '--- checking grid row selection
        If Not ValidateGridRow(subView, e.Item.Caption, True) Then Exit Sub

        Dim selectForm As New frmEntityItems
        With selectForm
            .Text = "Select Project State"
            ' The entity id comes from the button's Tag, and FormType "Dialog" opens the item list
            ' as a picker.
            .entityId = e.Item.Tag
            .FormType = "Dialog"
        End With
        selectForm.ShowDialog()

        ' Only Cancel stops here, so any other result goes on to read the picker's focused item as
        ' the new state.
        If selectForm.DialogResult = DialogResult.Cancel Then Exit Sub

        Dim selState As Integer = selectForm.dgvEntityItems.GetFocusedRowCellValue(selectForm.colEntityItemId)
        UpdatePrjectState(dgvProjects, selState)

    End Sub

    Private Sub btnUpdateStatus_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdateStatus.ItemClick

        Dim subView As DevExpress.XtraGrid.Views.Grid.GridView = grcProjects.FocusedView

        '--- checking grid row selection
        If Not ValidateGridRow(subView, e.Item.Caption, True) Then Exit Sub

        ' UpdateStatus gets the master view, even though the row check used the focused view.
        UpdateStatus(dgvProjects)

    End Sub

    Private Sub CleanProjectToolStripMenuItem_Click(sender As Object, e As EventArgs)

        ' The id comes straight from the focused master row, and pay items are cleaned without the
        ' row check or the wait form used by btnPrjClean.
        Dim PrjMaId As Integer = dgvProjects.GetFocusedDataRow()("PrjMaId")

        CleanPayItems(PrjMaId)

    End Sub

    Private Sub CommitCellChanges()

        ' The open editor has to be closed first so its value reaches the cell. UpdateCurrentRow
        ' then posts the whole row.
        grcProjects.FocusedView.CloseEditor()
        grcProjects.FocusedView.UpdateCurrentRow()

    End Sub
    Private Sub DeletePrjFolders()
        ' Specify the folder path to delete
        Dim folder As String = focusedPrjDirectory
        ' The folder comes from the shared focusedPrjDirectory, and the COM
        ' Scripting.FileSystemObject is created late-bound.
        Dim fso = CreateObject("Scripting.FileSystemObject")

        ' Checking FolderExists first means a folder that is already gone is skipped instead of
        ' raising an error, and DeleteFolder removes the folder together with its contents.
        If fso.FolderExists(folder) Then
            fso.DeleteFolder(folder)
        End If

    End Sub
    Private Sub DeleteProject()

        '--- check for selected row
        Dim view = dgvProjects
        ' The auto filter row has no project behind it, so deleting from it is refused.
        If view.IsFilterRow(view.FocusedRowHandle) Then
            XtraMessageBox.Show("Please select a Project and try again.")
            Exit Sub
        End If

        Dim rowView As DataRow
        Dim PrjMaId As Integer
        rowView = view.GetFocusedDataRow()
        PrjMaId = rowView("PrjMaId")
        Dim prjPayItemLockPw As String

        ' With no lock password stored, the project id acts as the password; project 1234 is
        ' deleted only when "1234" is typed.
        If IsDBNull(rowView("PrjPayItemLockPw")) Then
            prjPayItemLockPw = PrjMaId
        Else
            prjPayItemLockPw = rowView("PrjPayItemLockPw")
        End If
        ' The typed password is compared with the expected one, and a mismatch only shows an error
        ' without deleting.
        Dim myPassword As String = XtraInputBox.Show("Enter Project Password", "Delete Project " & PrjMaId, "")

        If myPassword = prjPayItemLockPw Then
            ' DeleteRow removes the row from the grid's data source. DeleteProjects pairs the same
            ' call with UpdateProjects.
            view.DeleteRow(view.FocusedRowHandle)
        Else
            XtraMessageBox.Show("Password was incorrect, please try again", "Delete Project " & PrjMaId, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub
    Private Sub DeleteProjects()
        dgvProjects.DeleteRow(dgvProjects.FocusedRowHandle)
        UpdateProjects()

    End Sub

    Private Sub dgvProjects_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvProjects.CellValueChanged

        ' Casting sender lets the handler work on whichever view raised the event.
        Dim subView As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        '--- retrieve the data row
        Dim drChanged As DataRow = subView.GetDataRow(e.RowHandle)

        Dim PrjMaId As Integer

        PrjMaId = subView.GetFocusedRowCellValue(colPrjMaId)

        ' The raw old and new values go into shared fields first. Further down they are replaced
        ' with display text when the column has an editor.
        EventOldValue = e.OldValue
        EventNewValue = e.Value

        '--- make updates to related tables
        Select Case e.Column.FieldName

            ' A change to the phase column sets the shared StatusUpdated flag.
            Case colPrjStPhId.FieldName
                StatusUpdated = True

            Case colPrjMaEstId.FieldName
                If IsDBNull(subView.GetFocusedRowCellValue(colPrjMaEstId)) Then

                Else

                    Dim oldEstimator As Integer = subView.GetFocusedRowCellValue(colPrjMaEstId)

                End If

            Case colPrjMaEstAssId.FieldName
                If IsDBNull(subView.GetFocusedRowCellValue(colPrjMaEstAssId)) Then

                Else
                    Dim oldEstimator As Integer = subView.GetFocusedRowCellValue(colPrjMaEstAssId)

                End If

            Case colPrjMaPrjManId.FieldName
                If IsDBNull(subView.GetFocusedRowCellValue(colPrjMaPrjManId)) Then

                Else
                    Dim oldEstimator As Integer = e.Value

                End If
            Case colPrjStPhId.FieldName
                StatusUpdated = True
        End Select

        '--- assign caption to disaply text for Combobox Editors
        If Not IsNothing(e.Column.ColumnEdit) Then
            ' For a column with an editor, such as a lookup, the display text replaces the raw key
            ' in both fields, so they hold what the user saw instead of the stored id.
            EventNewValue = e.Column.ColumnEdit.GetDisplayText(e.Value)
            EventOldValue = e.Column.ColumnEdit.GetDisplayText(e.OldValue)
        End If

        '--- check if changes need to be posted NOW
        dgvProjects.UpdateCurrentRow()

    End Sub

    Private Sub dgvProjects_KeyDown(sender As Object, e As KeyEventArgs) Handles dgvProjects.KeyDown

        ' F2 opens the project editor only when gridType is 1. Setting Handled keeps the grid from
        ' also acting on the key.
        If e.KeyCode = Keys.F2 AndAlso gridType = 1 Then
            EditSelectedProject()
            e.Handled = True
        End If

    End Sub

End Class
