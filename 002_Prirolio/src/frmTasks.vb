' Shows and edits the tasks of a project or work order in a master-detail grid, with each task's
' items as the detail rows. Loading reads the status list first, because its first entry becomes
' the status filter. LoadPrjTasks then builds the filtered adapters, the relation and the save
' handlers. The form-level parameter objects stay attached to the adapters' commands, so later
' refills only change their values and refill. Every row commit or delete, and every bulk action
' (move, status, due date, image), saves both tables through UpdateTasks; actions that can change
' which rows match the filter also call RefreshTasks.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking2010.Base
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Camera
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex

Public Class frmTasks
    Public projectId As String
    Public prjDesc As String
    Public dr_PrjInfo As DataRow
    Public PayItem As String = "%"
    Public woId As Integer = 0
    Public dsTasks As New DataSet
    Public dtTasks As New DataTable
    Public taTasks As New MySqlDataAdapter
    Public DT_IssType As New DataTable
    Public TA_IssType As New MySqlDataAdapter
    Public DT_IssItem As New DataTable
    Public TA_IssItem As New MySqlDataAdapter
    Public parPrjMaId_Issue As New MySqlParameter
    Public parPrjMaId_Item As New MySqlParameter
    Public parCorMaId_Issue As New MySqlParameter
    Public parCorMaId_Item As New MySqlParameter
    Public parIssMaSt As New MySqlParameter
    Public parIssMaId As New MySqlParameter
    Public sqlIssMaActive As String
    Public sqlIssMaPar As String = ""
    Public sqlIssItemActive As String
    Public sqlIssItemPar As String
    Public curStatusId As String
    Public frmType As String = "Project"
    Private fmrTaskOverdue As New GridFormatRule

    Private Sub frmTasks_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The layout list holds the global layouts plus those added by the current user, for the
        ' grid named by ActiveGridView's caption. Single quotes in the caption are doubled so they
        ' stay inside the SQL literal.
        Dim sql As String = "SELECT * FROM vwgrids WHERE AlvariaGridName='" & ActiveGridView.ViewCaption.Replace("'", "''") & "' AND (alvaria_grid_Global=1 OR alvaria_grid_AddCoCnId=" & modUsers.curUser & ") ORDER BY alvaria_grid_Desc"
        DropDowns.SetupGridLayouts(dtTaskGrids, rilTaskGridLayouts, sql, taTaskGrids)

        ' Both grids send focus changes to dgv_GotFocus.
        AddHandler dgvIssMa.GotFocus, AddressOf dgv_GotFocus
        AddHandler dgvIssItem.GotFocus, AddressOf dgv_GotFocus

        Dim fc As New GridFormatRuleCollection(dgvIssMa)
        ' Statuses must be loaded before LoadPrjTasks, because curStatusId feeds the @IssMaSt
        ' filter and the new-row default. With no status rows the filter becomes "0"; otherwise it
        ' is the first status's EntityItemId.
        SetupIssMaStatus()
        If dtTasksStatus.Rows.Count = 0 Then
            curStatusId = 0
        Else
            curStatusId = dtTasksStatus.Rows(0)!EntityItemId
        End If
        LoadPrjTasks()
        ' The status column shows the status description through the same lookup that
        ' SetupIssMaStatus filled.
        colIssMaStId.ColumnEdit = rilPrjIssMaStatus
        Dim fmrOverdue As New GridFormatRule
        fmrOverdue.Name = "OverdueRule"
        fmrOverdue.ApplyToRow = True
        Dim condOverdue As New DevExpress.XtraEditors.FormatConditionRuleExpression

        ' ApplyToRow makes the whole row red and bold. For example, a task with status 2 due
        ' yesterday is highlighted, and a task with status 1 never is, whatever its due date.
        condOverdue.Expression = "[IssMaStId] <> 1 AND [IssMaDaDue] < Today()"
        condOverdue.Appearance.ForeColor = Color.Red
        condOverdue.Appearance.Font = New Font(dgvIssMa.Appearance.Row.Font, FontStyle.Bold)
        fmrOverdue.Rule = condOverdue
        dgvIssMa.FormatRules.Add(fmrOverdue)
        Try
        Catch ex As Exception
        End Try
        ' The type, category and priority lists are set up here once; the lines below refill them.
        If dtTaskCategory.Columns.Count = 0 Then SetupIssTypCat()
        ' The lookups are cleared before each fill so that rows already present are not added
        ' again.
        dtTaskCategory.Clear()
        dtTaskPriority.Clear()
        dtTaskType.Clear()

        modPrirolio.FillDatatable(dtTaskCategory, taTaskCategory, False)
        modPrirolio.FillDatatable(dtTaskPriority, taTaskPriority, False)
        modPrirolio.FillDatatable(dtTaskType, taTaskType, False)
        ' ActiveGridView is set after the layout query has already read it.
        ActiveGridView = dgvIssMa

    End Sub
    Private Sub SetupIssMaStatus()
        ' The status entities fill dtTasksStatus, which also drives the status lookup, the nav bar
        ' and the bulk status dialog.
        modPrirolio.SetupEntity(EntityTypes.IssMaStatus, dtTasksStatus, taTasksStatus, rilPrjIssMaStatus, "")
    End Sub
    ''' <summary>
    ''' Each nav bar link's Tag holds a status EntityItemId, put there by SetupNavBar. Writing it
    ''' into the shared parameter is enough to refilter taTasks. Items are cleared first, because
    ''' they belong to a task that may no longer be listed.
    ''' </summary>
    Private Sub NavLinkClick()
        curStatusId = nbcStatus.SelectedLink.Item.Tag
        parIssMaSt.Value = curStatusId
        DT_IssItem.Clear()
        dtTasks.Clear()
        modPrirolio.FillDatatable(dtTasks, taTasks, False)
    End Sub

    Private Sub dgvIssMa_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles dgvIssMa.InitNewRow
        Dim dgv As GridView = sender
        ' New rows in both grids get dgvAlvariaValues with True. On validation it is called with
        ' False.
        dgvAlvariaValues(dgv, e.RowHandle, True)
    End Sub

    Private Sub dgvIssItem_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles dgvIssItem.InitNewRow
        Dim dgv As GridView = sender
        dgvAlvariaValues(dgv, e.RowHandle, True)
    End Sub
    Private Sub UpdateTasks()
        ' Tasks are written before their items; empty strings are passed as the last argument.
        modPrirolio.UpdateDatatable(dtTasks, taTasks, "")
        modPrirolio.UpdateDatatable(DT_IssItem, TA_IssItem, "")
    End Sub
    Public Sub RefreshTasks()
        ' The detail items are dropped. They are loaded again for one task when a row is expanded.
        DT_IssItem.Clear()
        dtTasks.Clear()
        modPrirolio.FillDatatable(dtTasks, taTasks, False)
    End Sub
    Private Sub btnMoveTask_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMoveTask.ItemClick
        ' A work-order picker is shown for the current project, with its own ribbon hidden.
        Using dia As New diaUserControl
            dia.Text = "Work Order Selection"
            Dim ucl As New xucWorkOrders
            ucl.PrjMaId = projectId
            ucl.ribPrjWorkOrders.Visible = False
            ucl.Parent = dia.pnlMain
            If dia.ShowDialog() = DialogResult.Cancel Then Exit Sub
            ' This local woId hides the form field, so the form's own work-order filter and
            ' new-row default stay unchanged.
            Dim woId As Integer = ucl.woInfo.dgvWorkOrders.GetFocusedDataRow()("CorMaId")
            Dim selectedRows As Integer() = dgvIssMa.GetSelectedRows()
            ' count is the last index. With 3 selected rows it is 2, and the loop visits indexes 0
            ' to 2.
            Dim count As Integer = dgvIssMa.GetSelectedRows().Count - 1
            For i = 0 To count
                Dim dr As DataRow = dgvIssMa.GetDataRow(selectedRows(i))
                dr("CorMaId") = woId
            Next
            ' The change is saved, then the list is refilled. On a work-order form, the moved
            ' tasks then drop out, because they no longer match @CorMaId.
            UpdateTasks()
            RefreshTasks()
        End Using
    End Sub
    Private Sub btnViewImage_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnViewImage.ItemClick
        Dim dr As DataRow = dgvIssMa.GetFocusedDataRow
        ' A null blob and a zero-length blob both count as "no image".
        If IsDBNull(dr!IssMaImage) = True Then
            XtraMessageBox.Show("No Image attached.")
            Exit Sub
        Else
            If dr!IssMaImage.Length = 0 Then
                XtraMessageBox.Show("No Image attached.")
                Exit Sub
            Else
                ' The editor gets the row and the blob field name, so it can write the edited
                ' bytes back into IssMaImage itself.
                Dim mdiDispImage As New frmImageEdit
                Dim photobyteToDisplay As Byte() = dr!IssMaImage
                Dim pic As New IO.MemoryStream(photobyteToDisplay)
                mdiDispImage.dr = dr
                mdiDispImage.picEditor.Image = Image.FromStream(pic)
                mdiDispImage.fieldNameBlob = "IssMaImage"
                mdiDispImage.ShowDialog()
                ' Save and Close writes the edited image into dr but closes without an OK result.
                If mdiDispImage.DialogResult = DialogResult.OK OrElse dr.RowState = DataRowState.Modified Then
                    dr = mdiDispImage.dr
                    UpdateTasks()
                End If
                mdiDispImage.Dispose()
            End If
        End If
    End Sub

    Private Sub dgvIssMa_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvIssMa.CellValueChanged
        Using cn As New MySqlConnection(csPrirolio)
            cn.Open()
            Dim dgv As GridView = sender
            Dim dr As DataRow = dgv.GetDataRow(e.RowHandle)
            ' In CellValueChanged the grid already holds the new value, so this is the status
            ' after the edit.
            Dim curTaskStatus As Integer = dgv.GetRowCellValue(e.RowHandle, colIssMaStId)

            Select Case e.Column.FieldName
                Case colIssMaStId.FieldName
                    If curTaskStatus = 1 Then
                        ' Setting the date raises CellValueChanged again for that column. That
                        ' pass matches no Case, so it only reaches AlvariaMoByValuesDataRow.
                        dgv.SetRowCellValue(e.RowHandle, colIssMaDaCom, Now)

                        If curCompany = 1092 Then
                            Select Case dgv.GetRowCellValue(e.RowHandle, colIssMaTyId)
                                Case 5, 10, 418
                                    bidcrm.StartWaitForm("Prirolio", "Loading...")

                                    bidcrm.StopWaitForm()
                            End Select
                        End If
                    Else

                    End If
            End Select
            ' This runs after every cell change, whichever column changed.
            AlvariaMoByValuesDataRow(dr)
        End Using
    End Sub

    Private Sub dgvIssMa_MasterRowExpanded(sender As Object, e As CustomMasterRowEventArgs) Handles dgvIssMa.MasterRowExpanded
        ' The shared @IssMaId parameter is pointed at the expanded task before filling, so
        ' DT_IssItem holds only that task's items.
        Dim issId As Integer = dgvIssMa.GetRowCellValue(e.RowHandle, colIssMaId)
        parIssMaId.Value = issId
        modPrirolio.FillDatatable(DT_IssItem, TA_IssItem, True)
    End Sub

    Private Sub dgvIssMa_MasterRowExpanding(sender As Object, e As MasterRowCanExpandEventArgs) Handles dgvIssMa.MasterRowExpanding
        ' Other details are collapsed first, because DT_IssItem holds one task's items at a time.
        ' Leaving an earlier detail open would show it empty.
        dgvIssMa.CollapseAllDetails()
    End Sub
    Private Sub dgvIssMa_Layout(sender As Object, e As EventArgs) Handles dgvIssMa.Layout

    End Sub
    Private Sub btnDelete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDelete.ItemClick
        ' Deleting raises RowDeleted, and the handler added in LoadPrjTasks saves the delete at
        ' once.
        dgvIssMa.DeleteSelectedRows()
    End Sub


    Private Sub dgvIssMa_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles dgvIssMa.PopupMenuShowing
        ' The column-header menu is left to the grid. Any other menu type also opens popTasks at
        ' the mouse.
        If e.MenuType = GridMenuType.Column Then
            Exit Sub
        Else
            popTasks.ShowPopup(MousePosition)
        End If
    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRefresh.ItemClick
        RefreshTasks()
    End Sub

    Private Sub btnPasteImage_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPasteImage.ItemClick
        Dim dr As DataRow = dgvIssMa.GetFocusedDataRow
        Dim photobyteToDisplay As Byte()
        ' The clipboard image is converted to a byte array and stored on the focused task, then
        ' saved at once.
        Dim src As Image = Clipboard.GetImage
        Dim ic As New ImageConverter()
        photobyteToDisplay = ic.ConvertTo(src, GetType(Byte()))
        dr!IssMaImage = photobyteToDisplay
        UpdateTasks()
    End Sub

    Private Sub beiLayouts_EditValueChanged(sender As Object, e As EventArgs) Handles beiLayouts.EditValueChanged
        Dim id As Integer = beiLayouts.EditValue
        ' The chosen layout id is applied to the task grid. Setting EditValue in code also runs
        ' this handler.
        LoadDevGridPrjLayout(id, dgvIssMa)
    End Sub

    Private Sub btnSaveNewLayout_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSaveNewLayout.ItemClick
        ' The new layout id comes from GetMaxValue over alvaria_grid_Id.
        Dim cc As Integer = GetMaxValue("alvaria_grid", "alvaria_grid_Id", 10000)
        CreateDevGridLayout(dgvIssMa, cc, False)
        ' The id is set before and again after the list refill. The refill reloads the items the
        ' editor looks up, so the second assignment makes sure the new layout is selected from the
        ' refreshed list.
        beiLayouts.EditValue = cc
        modPrirolio.FillDatatable(dtTaskGrids, taTaskGrids, True)
        beiLayouts.EditValue = cc
    End Sub

    Private Sub btnSave_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSave.ItemClick
        Dim id As Integer = beiLayouts.EditValue
        ' The current grid layout is written over the selected layout id.
        SaveGridLayout(dgvIssMa, id, False)

    End Sub

    Private Sub btnRefreshLayouts_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRefreshLayouts.ItemClick
        Try
            ' A failed refill is reported to the user instead of ending the click.
            modPrirolio.FillDatatable(dtTaskGrids, taTaskGrids, True)
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnMyDefault_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMyDefault.ItemClick
        If IsDBNull(beiLayouts.EditValue) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Please select a layout and try again.")
        Else
            ' The selected layout becomes the user's task default, both in memory and in the user
            ' profile row that UpdateUserProfile saves.
            UserTaskLayout = beiLayouts.EditValue
            drUser("LayoutTask") = UserTaskLayout
            modPrirolio.UpdateUserProfile()
        End If
    End Sub

    Private Sub btnTakeImage_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnTakeImage.ItemClick
        Dim dr As DataRow = dgvIssMa.GetFocusedDataRow
        Dim photobyteToDisplay As Byte()
        Using tpd As New TakePictureDialog
            ' The camera dialog uses WVGA resolution. Nothing changes unless it returns OK.
            tpd.ResolutionMode = ResolutionMode.WVGA
            If tpd.ShowDialog = DialogResult.OK Then
                ' The captured image is disposed once it has been converted to bytes.
                Using src As Image = tpd.Image
                    Dim ic As New ImageConverter()
                    photobyteToDisplay = ic.ConvertTo(src, GetType(Byte()))
                End Using
                dr!IssMaImage = photobyteToDisplay
                UpdateTasks()
            End If
        End Using
    End Sub

    Private Sub btnUpdateDueDates_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUpdateDueDates.ItemClick
        Dim curDate As DateTime
        ' Only the date page is shown, and it starts at today.
        Dim dia As New diaDatePicker
        With dia
            .calEdit.DateTime = Now
            .tabTime.PageVisible = False
            .tpnDateTime.SelectedPage = .tabDate
        End With
        dia.ShowDialog()
        If dia.DialogResult = DialogResult.OK Then
            curDate = dia.calEdit.DateTime
        Else
            Exit Sub
        End If
        ' Every selected task gets the same due date. Cancel leaves all rows untouched.
        For Each row As Integer In dgvIssMa.GetSelectedRows
            Dim dr As DataRow = dgvIssMa.GetDataRow(row)
            dr(colIssMaDaDue.FieldName) = curDate
        Next
        UpdateTasks()
    End Sub

    Private Sub btnMultiSelect_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMultiSelect.ItemClick
        dgvIssMa.OptionsSelection.MultiSelect = True
    End Sub

    Private Sub btnUpdateStatus_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUpdateStatus.ItemClick
        Dim newStatusId As Integer
        Using dia As New diaStatusUpdate
            ' The picker lists the same status rows as the nav bar, shows their descriptions and
            ' returns their EntityItemId.
            With dia.gluStatus.Properties
                .DataSource = dtTasksStatus
                .ValueMember = "EntityItemId"
                .DisplayMember = "EntityItemDesc"
            End With
            With dia
                DefaultGridItemLookup(dia.gluStatus, False)
            End With

            With dia.gluStatus.Properties.View.Columns("EntityItemDesc")
                .Caption = "Status"
                .Visible = True
            End With

            dia.ShowDialog()
            If dia.DialogResult = DialogResult.OK Then
                newStatusId = dia.gluStatus.EditValue
            Else
                Exit Sub
            End If
        End Using
        ' Every selected task receives the new status. Cancel returns before any row is changed.
        For Each row As Integer In dgvIssMa.GetSelectedRows
            Dim dr As DataRow = dgvIssMa.GetDataRow(row)
            dr(colIssMaStId.FieldName) = newStatusId
        Next
        UpdateTasks()
        ' The refill applies the current status filter, so tasks moved to another status leave
        ' this view.
        RefreshTasks()
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnTaskBoard.ItemClick
    End Sub

    Private Sub btnGrid_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGrid.ItemClick
        ' The grid page of the navigation frame is brought to the front.
        nfmTasks.SelectedPage = npgGrid
    End Sub

    Private Sub btnResetLayout_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnResetLayout.ItemClick

    End Sub

    Private Sub dgvIssMa_GotFocus(sender As Object, e As EventArgs) Handles dgvIssMa.GotFocus
        ActiveGridView = sender
    End Sub

    Private Sub btnSendSummary_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSendSummary.ItemClick
        bidcrm.StartWaitForm("Prirolio", "Loading...")
        ' A "Task Summary" notification is built for the focused task while a wait form is shown.
        ' The preview button below uses the same call with Preview set.
        CreateTaskNotification(dgvIssMa.GetFocusedRowCellValue(colIssMaId), "Task Summary")
        bidcrm.StopWaitForm()
    End Sub

    Private Sub dgvIssItem_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles dgvIssItem.ValidateRow
        Dim gv As GridView = sender
        ' The edited item row is passed to dgvAlvariaValues, and then so is its parent task row,
        ' found through ParentView and SourceRowHandle.
        dgvAlvariaValues(gv, e.RowHandle, False)
        dgvAlvariaValues(gv.ParentView, gv.SourceRowHandle, False)
    End Sub
    Private Sub btnPreviewTaskSummary_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPreviewTaskSummary.ItemClick
        bidcrm.StartWaitForm("Prirolio", "Loading...")
        CreateTaskNotification(dgvIssMa.GetFocusedRowCellValue(colIssMaId), "Task Summary", Preview:=True)
        bidcrm.StopWaitForm()
    End Sub

    Private Sub btnImportTasks_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImportTasks.ItemClick
        ' Tasks are imported from defTemplate into this project, then the grid is refilled.
        ImportTasks(defTemplate, projectId)
        RefreshTasks()
    End Sub

    Private Sub btnImportFromProject_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImportFromProject.ItemClick
        Using dia As New frmPrjUser
            ' The project form is opened as a picker, with StatusId 11.
            dia.diaPrjSelect = True
            dia.StatusId = 11
            dia.ShowDialog()
            ' Cancelling returns before RefreshTasks. A confirmed pick refreshes even when
            ' ValidateGridRow rejects the row.
            If dia.DialogResult = DialogResult.Cancel Then Return
            If ValidateGridRow(dia.dgvProjects, "Select Valid Project", True) = True Then
                Dim prjMaId As Integer = dia.dgvProjects.GetFocusedRowCellValue(dia.colPrjMaId)
                ImportTasks(prjMaId, projectId)
            End If
        End Using
        RefreshTasks()
    End Sub

    ''' <summary>
    ''' Loads the tasks (issma) of projectId ("%" for every project) in the status curStatusId,
    ''' narrowed to woId for a work order and to PayItem for a pay item, with each task's comments
    ''' (issitem) as the issma_issitem detail, filled on expand. NavLinkClick and RefreshTasks
    ''' refill with these parameters; grid edits and deletes are saved at once.
    ''' </summary>
    Private Sub LoadPrjTasks()
        ' LIKE lets "%" mean "any". IFNULL turns a null PrjMaId or CmoPayMaId into '', so with
        ' projectId and PayItem both "%" every task matches, including tasks with no project or
        ' pay item. The CorMaId clause is added only when frmType is "Work Order".
        sqlIssMaPar = " WHERE IFNULL(PrjMaId, '') LIKE @PrjMaId AND IssMaStId LIKE @IssMaSt AND IFNULL(CmoPayMaId, '') LIKE @PayItem" & If(frmType = "Work Order", " AND CorMaId = @CorMaId", "")
        sqlIssMaActive = "SELECT * FROM issma" & sqlIssMaPar
        sqlIssItemPar = " WHERE IssMaId = @IssMaId"
        sqlIssItemActive = "SELECT * FROM issitem" & sqlIssItemPar
        ' These parameter objects are form fields added to the commands by reference. Later
        ' changes to their Value, as in NavLinkClick and the expand handler, take effect on the
        ' next fill.
        ParSetup(parPrjMaId_Issue, "@PrjMaId", MySqlDbType.VarChar, projectId)
        ParSetup(parIssMaSt, "@IssMaSt", MySqlDbType.VarChar, curStatusId)
        ParSetup(parCorMaId_Issue, "@CorMaId", MySqlDbType.Int32, woId)
        ParSetup(parIssMaId, "@IssMaId", MySqlDbType.Int32, 0)
        ' The schemas are read without the filters, whose parameters are added to the commands.
        LoadData(dsTasks, dtTasks, taTasks, "SELECT * FROM issma", "issma", False)
        taTasks.SelectCommand.CommandText = sqlIssMaActive
        With taTasks.SelectCommand.Parameters
            .Add(parPrjMaId_Issue)
            .Add(parIssMaSt)
            .Add(parCorMaId_Issue)
            ' PayItem is copied in by value here, so setting the PayItem field after loading does
            ' not change the query.
            .AddWithValue("@PayItem", PayItem)
        End With
        LoadData(dsTasks, DT_IssItem, TA_IssItem, "SELECT * FROM issitem", "issitem", False)
        TA_IssItem.SelectCommand.CommandText = sqlIssItemActive
        TA_IssItem.SelectCommand.Parameters.Add(parIssMaId)
        With dtTasks.Columns
            ' New tasks default to the loaded project (unless all projects are shown), the work
            ' order, the status being viewed and the current user. This keeps a new row inside the
            ' current filter.
            If projectId <> "%" Then .Item("PrjMaId").DefaultValue = projectId
            .Item("CorMaId").DefaultValue = woId
            .Item("IssMaStId").DefaultValue = curStatusId
            .Item("IssMaRes").DefaultValue = curUser
        End With
        ' The relation name links the detail level to the issitem table. False creates no
        ' constraints, so DT_IssItem may hold items whose tasks are not loaded.
        dsTasks.Relations.Add("issma_issitem", dtTasks.Columns("IssMaId"), DT_IssItem.Columns("IssMaId"), False)
        modPrirolio.FillDatatable(dtTasks, taTasks, False)
        grcPrjTasks.DataSource = dsTasks

        ' The relation and the handlers are added on every call. This method must therefore run
        ' only once per form: a second call would fail on the duplicate relation name and would
        ' double the save handlers.
        SetupNavBar(nbcStatus, dtTasksStatus, "EntityItemId", "EntityItemDesc", curStatusId)
        AddHandler nbcStatus.LinkClicked, AddressOf NavLinkClick
        ' A commit or delete in either grid saves both tables at once.
        AddHandler dgvIssMa.RowUpdated, Sub() UpdateTasks()
        AddHandler dgvIssMa.RowDeleted, Sub() UpdateTasks()
        AddHandler dgvIssItem.RowUpdated, Sub() UpdateTasks()
        AddHandler dgvIssItem.RowDeleted, Sub() UpdateTasks()
    End Sub
End Class
