' Manages the pay item editing form: it saves edits, recalculates and refreshes the pay item, its
' cost items and its resources, and runs ribbon commands. Most handlers follow the same order:
' commit or change grid data, save the tables with SaveData or UpdateCostItem, recalculate with
' ExecuteCalcProjectDetails, then reload with FillPayItem(False). drPayItem holds the current pay
' item row, and its CmoPayCostSource value decides which of the three vertical grids
' CostSourceHighlight shows in bold. The unbound InstallUnit column is computed per row from two
' detail columns.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports CaltaBex.clsCostModel
Imports CaltaBex.modPrirolio
Imports CaltaBex.modDevGrid
Imports MySqlConnector

Partial Public Class frmEditPayItem
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Datatables"
#End Region

    ''' <summary>
    ''' Bolds the header and cell of every row in one of three vertical grids and sets all other
    ''' rows to regular. A CmoPayCostSource of 1 bolds vgcResource, 2 bolds vgcPlugValues and 3
    ''' bolds vgcQuoteValues. Any other value leaves all three grids regular. Each new Font copies
    ''' the row's Appearance.Font and changes only its style.
    ''' </summary>
    Private Sub CostSourceHighlight()
        For Each drow As BaseRow In vgcResource.Rows()
            ' UseFont must be set, or the row ignores the assigned fonts.
            drow.AppearanceCell.Options.UseFont = True
            drow.AppearanceHeader.Options.UseFont = True
            If drPayItem("CmoPayCostSource") = 1 Then
                drow.AppearanceHeader.Font = New Font(drow.Appearance.Font, FontStyle.Bold)
                drow.AppearanceCell.Font = New Font(drow.Appearance.Font, FontStyle.Bold)
            Else
                drow.AppearanceHeader.Font = New Font(drow.Appearance.Font, FontStyle.Regular)
                drow.AppearanceCell.Font = New Font(drow.Appearance.Font, FontStyle.Regular)
            End If
        Next drow
        For Each drow As BaseRow In vgcPlugValues.Rows()
            drow.AppearanceCell.Options.UseFont = True
            drow.AppearanceHeader.Options.UseFont = True
            If drPayItem("CmoPayCostSource") = 2 Then
                drow.AppearanceHeader.Font = New Font(drow.Appearance.Font, FontStyle.Bold)
                drow.AppearanceCell.Font = New Font(drow.Appearance.Font, FontStyle.Bold)
            Else
                drow.AppearanceHeader.Font = New Font(drow.Appearance.Font, FontStyle.Regular)
                drow.AppearanceCell.Font = New Font(drow.Appearance.Font, FontStyle.Regular)
            End If
        Next drow
        For Each drow As BaseRow In vgcQuoteValues.Rows()
            drow.AppearanceCell.Options.UseFont = True
            drow.AppearanceHeader.Options.UseFont = True
            If drPayItem("CmoPayCostSource") = 3 Then
                drow.AppearanceHeader.Font = New Font(drow.Appearance.Font, FontStyle.Bold)
                drow.AppearanceCell.Font = New Font(drow.Appearance.Font, FontStyle.Bold)
            Else
                drow.AppearanceHeader.Font = New Font(drow.Appearance.Font, FontStyle.Regular)
                drow.AppearanceCell.Font = New Font(drow.Appearance.Font, FontStyle.Regular)
            End If
        Next drow
    End Sub


    ''' <summary>
    ''' Activated runs every time the form regains focus, so the data reloads each time, with True
    ''' instead of the False used after edits.
    ''' </summary>
    Private Sub frmEditPayItem_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        FillPayItem(True)
    End Sub

    ''' <summary>
    ''' Shows a wait form while it commits the edit, saves the tables, recalculates the changed row
    ''' and the project, and reloads the form.
    ''' </summary>
    Private Sub vgcPlugValues_CellValueChanged(sender As Object, e As DevExpress.XtraVerticalGrid.Events.CellValueChangedEventArgs) Handles vgcPlugValues.CellValueChanged
        StartWaitForm("Updating Pay Items", "Loading...")

        ' Moves the value still in the active editor into the bound data, so the save below
        ' includes it.
        vgcPlugValues.PostEditor()

        ' Commits pending edits in vgcProduction as well before saving.
        vgcProduction.UpdateFocusedRecord()
        SaveData()

        ' Passes the changed row's FieldName and Tag, so the calculation knows which plug value
        ' was edited.
        CalcPayItemDataRow(drPayItem, e.Row.Properties.FieldName, e.Row.Tag, dtPayItem, taPayItem, dtPrjQuantity)

        ' Passes "%" where the delete handler passes PayItemId.
        ExecuteCalcProjectDetails(ProjectId, ChangeOrderId, "%")

        FillPayItem(False)

        StopWaitForm()
    End Sub

#Region "Cost Item"
    ''' <summary>
    ''' Each table is saved in its own Try block, so a failure shows a message and the remaining
    ''' tables are still saved. Errors are not rethrown, so callers go on to recalculate.
    ''' </summary>
    Private Sub SaveData()
        Try
            UpdateDatatable(dtPayItem, taPayItem, "")
        Catch ex As Exception
            XtraMessageBox.Show("Error saving cost item data: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Try
            UpdateDatatable(dtCostItem, taCostItem, "")
        Catch ex As Exception
            XtraMessageBox.Show("Error saving resource data: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Try
            UpdateDatatable(dtResource, taResource, "")
        Catch ex As Exception
            XtraMessageBox.Show("Error saving resource data: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDeleteWorkTask_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDeleteWorkTask.ItemClick
        If ValidateGridRow(dgvCostItem, "Delete Cost Item", True) = False Then Exit Sub

        ' The id is read before Delete, because a deleted DataRow's current values can no longer
        ' be read.
        Dim CmoCosMaId As Integer = dgvCostItem.GetFocusedRowCellValue(colCmoCosMaId)
        Dim drCostItem As DataRow = dgvCostItem.GetFocusedDataRow()
        ' With an id of 57, this closes the tab named "Work Task-57".
        Dim tabName As String = "Work Task-" & CmoCosMaId.ToString
        CloseEditForm(tabName)
        drCostItem.Delete()

        Try
            UpdateCostItem()
        Catch ex As Exception
            XtraMessageBox.Show("Error saving resource data: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ExecuteCalcProjectDetails(ProjectId, ChangeOrderId, PayItemId)

        FillPayItem(False)
    End Sub

#End Region

#Region "Tabs"

    ''' <summary>
    ''' Shows the pgrWorkTasks and pgrResource ribbon groups only while the cost data page is
    ''' selected.
    ''' </summary>
    Private Sub tnpPayItem_SelectedPageChanged(sender As Object, e As DevExpress.XtraBars.Navigation.SelectedPageChangedEventArgs) Handles tnpPayItem.SelectedPageChanged
        Dim tp As DevExpress.XtraBars.Navigation.TabNavigationPage = DirectCast(e.Page, DevExpress.XtraBars.Navigation.TabNavigationPage)

        If tp.Name = tabCostData.Name Then
            pgrWorkTasks.Visible = True
            pgrResource.Visible = True
        Else
            pgrWorkTasks.Visible = False
            pgrResource.Visible = False
        End If
    End Sub

#End Region

#Region "Scope"

    Private Sub dgvScope_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvScope.CellValueChanged
        ' PostEditor returns True only when the editor value is accepted, and only then is the row
        ' committed to dtPayItem.
        If dgvScope.PostEditor() Then
            dgvScope.UpdateCurrentRow()
        End If

        UpdateDatatable(dtPayItem, taPayItem, "SELECT * FROM cmopayma")
    End Sub

#End Region

#Region "Resource"

    Private Sub btnSave_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        SaveAndContinue()
    End Sub

    ''' <summary>
    ''' A cost item row must be valid first. The selected cost item rows receive the chosen
    ''' resources, then groups are expanded so the new rows are visible.
    ''' </summary>
    Private Sub btnAddResource_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddResource.ItemClick
        If ValidateGridRow(dgvCostItem, "Add Resource", True) = False Then Exit Sub

        ResourceSelection(GetSelectedGridRows(dgvCostItem), dtResource, taResource, ProjectId)

        ExecuteCalcProjectDetails(ProjectId, ChangeOrderId, "%")

        FillPayItem(False)

        dgvResource.ExpandAllGroups()
    End Sub

    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick
        ' Marks the selected resource rows deleted, and SaveData then removes them from the
        ' database.
        dgvResource.DeleteSelectedRows()

        SaveData()

        ExecuteCalcProjectDetails(ProjectId, ChangeOrderId, "%")

        FillPayItem(False)

        StopWaitForm()
    End Sub

    Private Sub btnWorkTaskTakeoff_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWorkTaskTakeoff.ItemClick
        Dim ret As System.Windows.Forms.DialogResult
        Dim changeCost As Boolean = False
        ' Nothing assigned to an Integer gives 0.
        Dim costItemId As Integer = Nothing

        WorkTaskTakeoff(drPayItem, ret, changeCost, costItemId)

        ' Saves and recalculates only when the takeoff dialog result is OK.
        If ret = DialogResult.OK Then
            SaveData()
            ExecuteCalcProjectDetails(ProjectId, ChangeOrderId, "%")
            FillPayItem(False)
        End If

        StopWaitForm()
    End Sub


#End Region

#Region "Main Ribbon"

    ''' <summary>
    ''' Copies the pay item detail rows, pastes them into the library, clears and refills the
    ''' calculation, then reloads the form.
    ''' </summary>
    Private Sub btnSendToLibrary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSendToLibrary.ItemClick
        CopyPayItems(dgvPayItemDetail)
        PastePayItemsToLibFromProject()
        clsEstLibCostModel.ClearFillCalcProject()
        FillPayItem(False)
    End Sub

#End Region

    Private Sub splWorkTask_Resize(sender As Object, e As EventArgs) Handles splWorkTask.Resize
        ' Reapplies the split width with 40 on every resize.
        SetSplitWidth(splWorkTask, 40)
    End Sub

    ''' <summary>
    ''' InstallUnit is unbound and is the sum of CmoPayCostDetailLabUp and CmoPayCostDetailEqpUp. A
    ''' null or DBNull value counts as 0, so 12.50 and 3.25 give 15.75, and DBNull with 4 gives 4.
    ''' </summary>
    Private Sub dgvPayItemDetail_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles dgvPayItemDetail.CustomUnboundColumnData
        If e.Column.FieldName = "InstallUnit" Then
            ' Only reads are handled, and values the user enters in this column are not stored.
            If (e.IsGetData) Then
                Dim gv As DevExpress.XtraGrid.Views.Grid.GridView = sender

                Dim LabUp = gv.GetListSourceRowCellValue(e.ListSourceRowIndex, "CmoPayCostDetailLabUp")
                Dim EqpUp = gv.GetListSourceRowCellValue(e.ListSourceRowIndex, "CmoPayCostDetailEqpUp")

                Dim decLabUnit As Decimal = If(IsDBNull(LabUp) OrElse LabUp Is Nothing, 0, Convert.ToDecimal(LabUp))
                Dim decEqpUnit As Decimal = If(IsDBNull(EqpUp) OrElse EqpUp Is Nothing, 0, Convert.ToDecimal(EqpUp))

                e.Value = decLabUnit + decEqpUnit
            End If
        End If
    End Sub
End Class
