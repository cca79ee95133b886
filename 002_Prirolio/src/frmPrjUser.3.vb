' Runs the project grid form, either as a ribbon page merged into the main form or as a
' project-picker dialog that returns OK or Cancel. On load it fills dgvProjects, sets up the
' ribbon for the current mode and preselects the status nav item that matches the user's saved
' load status. Ribbon handlers act on the focused project DataRow, write changes into it and then
' call UpdateProjects to save them. The layout currently in use is the integer EditValue of
' beiPrjLayout, which the load, save and save-new handlers all read or set.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports MySqlConnector
Imports System.ComponentModel
Imports DevExpress.XtraNavBar
Imports System.Data.OleDb
Imports System.IO
Imports CaltaBex.clsCostModel
Imports CaltaBex.modPrirolio

Partial Public Class frmPrjUser
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub frmPrjUser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim itm As DevExpress.XtraNavBar.NavBarItem
        Dim pwEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit

        LoadProjectGrid()
        SetupForm()
        ' In dialog mode the ribbon is not merged into the main form, so its pages stay here and
        ' HideRibbons below leaves only rpgPrjDialog visible.
        If diaPrjSelect Then
        Else
            mainForm.RibbonControl1.MergeRibbon(RibbonControl1)
        End If
        If Not modUsers.UserAdmin Then
        Else
            ' The admin page is made visible only for an admin whose curUser is 797; in every
            ' other case its Visible property is left as it was.
            If modUsers.curUser = 797 Then rpgZenroVanAdmin.Visible = True
        End If
        If diaPrjSelect Then
            HideRibbons()
            rpgPrjDialog.Visible = True
            RibbonControl1.SelectedPage = rpgPrjDialog
            dgvProjects.ShowFindPanel()
            bidcrm.StopWaitForm()
        End If

        ' The first nav item whose Tag string equals the user's load-status value gets its first
        ' link selected; if none matches, the selection is left unchanged.
        For Each itm In nbcProjects.Items
            If itm.Tag = modUsers.UserLoadProjectStatus.ToString Then
                itm.NavBar.SelectedLink = itm.Links(0)
                Exit For
            End If
        Next

        modDevGrid.SetRowsOnGridOpen(dgvProjects)

        ' A password-char editor is registered with the grid control and assigned to the
        ' lock-password column, so the column's values show masked.
        pwEdit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        pwEdit.UseSystemPasswordChar = True
        grcProjects.RepositoryItems.Add(pwEdit)
        dgvProjects.Columns(colPrjPayItemLockPw.FieldName).ColumnEdit = pwEdit

        ' The folder button is shown only when the setting is exactly "1"; any other value hides
        ' it.
        If GetInstanceSetting("Project Folders") = "1" Then
            btnProjectFolder.Visibility = BarItemVisibility.Always
        Else
            btnProjectFolder.Visibility = BarItemVisibility.Never
        End If

        modReports.SetupCustomReports(RibbonControl1, "Projects")
    End Sub

    ''' <summary>
    ''' Return Project Location
    ''' </summary>
    ''' <param name="PrjMaId"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetProjectLocation(ByVal PrjMaId As Integer)
        Dim dt As DataTable
        Dim strSql As String
        Dim dta As MySqlDataAdapter

        GetProjectLocation = ""
        dt = New DataTable
        dta = New MySqlDataAdapter
        ' CONCAT_WS with an empty separator skips NULL parts but keeps the literal separators,
        ' giving "<loc> <city>, <state> <zip>".
        strSql = "SELECT PrjMaId, CONCAT_WS('',PrjMaLoc,' ',PrjMaLocCity,', ',PrjMaLocState,' ',PrjMaLocZip) AS PrjMaLocation FROM prjma WHERE PrjMaId=" & PrjMaId
        LoadDataSimple(dt, dta, strSql, "prjlocation")
        ' Only the first returned row is read.
        GetProjectLocation = CStr(dt.Rows(0).Item("PrjMaLocation"))
    End Function
    Public Sub HideRibbons()
        ' Every page is hidden, including the merged ones, and the caller then re-shows the one
        ' page it needs.
        For Each pg As DevExpress.XtraBars.Ribbon.RibbonPage In RibbonControl1.Pages
            pg.Visible = False
        Next
    End Sub

    Public Function inputDateTimeDialog()

        Dim args As New DevExpress.XtraEditors.XtraInputBoxArgs With
            {
                .Caption = "Bid Date",
                .Prompt = "Date and Time",
                .DefaultButtonIndex = 0
            }
        ' The editor allows time editing in a Fluent calendar and uses the general "g" date/time
        ' mask, so the returned value carries both date and time, starting from defDateTime.
        Dim dateEditor As New DevExpress.XtraEditors.DateEdit
        dateEditor.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.True
        dateEditor.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Fluent
        dateEditor.Properties.Mask.EditMask = "g"
        args.Editor = dateEditor
        args.DefaultResponse = defDateTime

        Dim valueP As DateTime = DevExpress.XtraEditors.XtraInputBox.Show(Of DateTime)(args).Value

        Return valueP
    End Function

    ''' <summary>
    ''' Refreshes each status item's caption as "description (count)", for example
    ''' "&lt;description&gt; (12)". Items with no Tag, and the Project Stage items, are skipped. The
    ''' "%" item keeps its caption unchanged.
    ''' </summary>
    Public Sub NavBarCounts()
        Dim grp As DevExpress.XtraNavBar.NavBarItem
        Dim drw As DataRow
        Dim intCount As Integer = 0

        ' The count table is refilled before the lookups, so the captions reflect the current
        ' data.
        modPrirolio.FillDatatable(dtPrjStatusCount, taPrjStatusCount, True)
        For Each grp In nbcProjects.Items
            ' The count is reset for each item, so a status with no count row, or with a
            ' non-numeric count, shows 0 (TryParse also yields 0 on failure).
            intCount = 0
            If grp.Tag Is Nothing OrElse grp.Links(0).Group.Name <> "Status" Then
            Else
                Select Case grp.Tag.ToString
                    Case "%"
                        Continue For
                    Case Else
                        ' Rows.Find looks rows up by the table's primary key, e.g. Tag "B" with a
                        ' StatusCount of 7 gives "<description> (7)".
                        drw = dtPrjStatusCount.Rows.Find(grp.Tag.ToString)
                        If Not drw Is Nothing Then
                            If Not IsDBNull(drw.Item("StatusCount")) Then
                                Integer.TryParse(drw.Item("StatusCount").ToString, intCount)

                            End If

                        End If
                End Select

                ' *** Now make up the caption and update it.
                Dim dtDr As DataRow = DropDowns.DT_PrjStPh.Rows.Find(grp.Tag.ToString)
                Dim strStatus = ""
                ' If the status is missing from DT_PrjStPh or its description is null, the caption
                ' becomes " (n)" with no text.
                If dtDr IsNot Nothing AndAlso Not IsDBNull(dtDr("PrjStPhDe")) Then
                    strStatus = dtDr("PrjStPhDe").ToString
                End If
                grp.Caption = String.Format("{0} ({1})", strStatus, intCount)
            End If
        Next

    End Sub
    Public Sub SetProjectDirectory()
        Dim current As DataRow = dgvProjects.GetFocusedDataRow()
        Dim dialog As XtraFolderBrowserDialog = New XtraFolderBrowserDialog()
        dialog.SelectedPath = defDirectory

        If dialog.ShowDialog() = DialogResult.OK Then

            Dim currentDirectory As String = dialog.SelectedPath
            ' The check is a substring match, so any path that contains defDirectory anywhere is
            ' accepted.
            If currentDirectory.Contains(defDirectory) Then
                ' Only the last path segment is stored: choosing defDirectory\Job42 stores
                ' "Job42", and a path ending in a separator stores an empty string.
                Dim folder = Path.GetFileName(currentDirectory)
                current.Item("ItDirId") = folder
                ' The row is passed to ALVARIAValues before the project table is saved.
                ALVARIAValues(current, False)
                modPrirolio.UpdateProjects()

            Else
                XtraMessageBox.Show("Directory is not in PriroLio User Default Location, please try again.")
            End If

        End If

    End Sub

    ''' <summary>
    ''' No Handles clause, so this runs only if wired elsewhere; it opens a new non-modal
    ''' frmCmoPayLib on each call.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim w As frmCmoPayLib = New frmCmoPayLib()
        w.Show()
    End Sub
    Private Sub beiPrjLayout_EditValueChanged(sender As Object, e As EventArgs) Handles beiPrjLayout.EditValueChanged
        Dim intLayoutId As Integer

        ' CInt turns a Nothing EditValue into 0, which is then passed as the layout id.
        intLayoutId = CInt(beiPrjLayout.EditValue)
        LoadDevGridPrjLayout(intLayoutId, dgvProjects)
        Exit Sub
    End Sub
    Private Sub BidResultsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        RunBidResultsReport(True)
    End Sub

    Private Sub btnAddPlanRoomLink_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAddPlanRoomLink.ItemClick
        Dim dgv = dgvProjects
        ' ValidateGridRow is given the button caption, and a False result stops the handler before
        ' any row is read.
        If ValidateGridRow(dgv, e.Item.Caption, True) = False Then Exit Sub
        Dim PrjMaId As Integer = dgvProjects.GetFocusedDataRow.Item("PrjMaId")
        Dim drw = dgvProjects.GetFocusedDataRow
        Dim planroomlink = ""
        ' Nothing happens unless the clipboard holds text, and the text is written unchanged,
        ' without format checks, only after the user answers Yes.
        If My.Computer.Clipboard.ContainsText() Then
            planroomlink = My.Computer.Clipboard.GetText()
            If DevExpress.XtraEditors.XtraMessageBox.Show($"Copied planroom link: {planroomlink}, Do you want to update project?", "Add Planroom Link", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = vbYes Then
                drw.Item("PrjMaPlanRoomLink") = planroomlink
                UpdateProjects()
            End If
        End If

    End Sub

    Private Sub btnAutoFilterRow_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAutoFilterRow.ItemClick
        ' Each click flips the auto-filter row between shown and hidden.
        If dgvProjects.OptionsView.ShowAutoFilterRow = True Then
            dgvProjects.OptionsView.ShowAutoFilterRow = False
        Else
            dgvProjects.OptionsView.ShowAutoFilterRow = True
        End If
    End Sub

    Private Sub btnCancel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCancel.ItemClick
        ' DialogResult is set before Close, so a caller using ShowDialog gets Cancel back.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnCostAccounts_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCostAccounts.ItemClick
        Dim drw As DataRow
        ' The row comes from the grid control's focused view, which need not be dgvProjects;
        ' DirectCast throws if that view is not a GridView.
        Dim dgv = DirectCast(grcProjects.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
        drw = dgv.GetFocusedDataRow
        If ValidateGridRow(dgv, e.Item.Caption, True) = False Then Exit Sub

        Dim PrjMaId As Integer = drw.Item("PrjMaId")
        Dim PrjMaDe As String = CaltaBex.clsCostModel.GetPrjNuDesc(drw)
        Dim TabText As String

        ' The tab caption has the form "<button caption> - <project description>".
        TabText = e.Item.Caption & " - " & PrjMaDe

        OpenPrjAccountCodes(PrjMaId, TabText, False)

    End Sub

    Private Sub btnDialogCancel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDialogCancel.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnDialogOK_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDialogOK.ItemClick
        ' Closing with OK is how the picker dialog reports a confirmed project choice to its
        ' caller.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
    Private Sub btnFillDown_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFillDown.ItemClick
        modDevGrid.dgvFillDown(dgvProjects)
    End Sub
    Private Sub btnFindandReplace_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFindandReplace.ItemClick
        modDevGrid.dgvFindReplace(dgvProjects)
    End Sub
    Private Sub btnFolder_Click(sender As Object, e As EventArgs)
        ' The focused project's directory is passed as both the first and the second argument.
        modPrirolio.GoToFolder(focusedPrjDirectory, focusedPrjDirectory, focusedPrjNu)
    End Sub
    Private Sub btnLayoutReset_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnLayoutReset.ItemClick
        ' The grid is reset from the named XML layout file.
        ResetPrjLayout(grcProjects, dgvProjects, "Layout_dgvPrjInfo_Projects.xml")
    End Sub
    Private Sub btnLayoutSave_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnLayoutSave.ItemClick
        Dim intLayoutId As Integer

        intLayoutId = CInt(beiPrjLayout.EditValue)
        SaveGridLayout(dgvProjects, intLayoutId, False)
        ' The layouts list is refreshed and the id restored only when the combo's value no longer
        ' equals the id captured before saving.
        If intLayoutId = beiPrjLayout.EditValue Then
        Else
            RefreshPriroLioLayouts()
            beiPrjLayout.EditValue = intLayoutId
            Exit Sub
        End If

        Exit Sub
    End Sub
    Private Sub btnLayoutSaveNew_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnLayoutSaveNew.ItemClick
        Dim intNewGridId As Integer

        ' The new layout id comes from GetMaxValue on alvaria_grid.alvaria_grid_Id.
        intNewGridId = MySqlConnections.GetMaxValue("alvaria_grid", "alvaria_grid_Id", 10000)
        ' The layout is created under the new id before the combo is pointed at it.
        CreateDevGridLayout(dgvProjects, intNewGridId, False)
        ' Setting EditValue raises beiPrjLayout_EditValueChanged, which loads the new layout into
        ' the grid before the list is refreshed.
        beiPrjLayout.EditValue = intNewGridId
        RefreshPriroLioLayouts()
        Exit Sub
    End Sub

End Class
