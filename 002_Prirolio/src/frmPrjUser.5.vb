' Handles the project list on this ribbon form: grid events, the navigation bar that filters
' projects, grid setup, reports and e-mailed project links. The shared gridType decides how the
' grid behaves: 1 is the normal project grid, 2 project info, 3 a read-only lookup and 4
' templates. Only type 1 saves edits and deletions. Clicking a navigation item sets StatusId or
' StateId, reloads the rows through FillPrjMa and recounts the items through NavBarCounts.
' SetupForm builds the navigation bar before it assigns gridType, so the user's default status is
' loaded during that build.
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress
Imports DevExpress.Charts.Native
Imports DevExpress.Data
Imports DevExpress.Printing.Localization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraTreeList.Nodes
Imports MySqlConnector
Imports CaltaBex.modPrirolio

Partial Public Class frmPrjUser
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Raised when a restored layout has a different version. The focus option is set again after
    ''' the upgrade, because the restored layout could otherwise carry its own value.
    ''' </summary>
    Private Sub dgvProjects_LayoutUpgrade(sender As Object, e As DevExpress.Utils.LayoutUpgradeEventArgs) Handles dgvProjects.LayoutUpgrade
        dgvProjects.OptionsBehavior.KeepFocusedRowOnUpdate = False
    End Sub
    ''' <summary>
    ''' Column header menus keep the grid's default menu. Every other menu type opens popProject at
    ''' the mouse position instead.
    ''' </summary>
    Private Sub dgvProjects_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles dgvProjects.PopupMenuShowing
        If e.MenuType = GridMenuType.Column Then
            Exit Sub
        End If
        popProject.ShowPopup(MousePosition)
    End Sub

    ''' <summary>
    ''' Non-admin users need a permission row whose key is (11, curUser) in dtCurUserPermissions.
    ''' Rows.Find with an object array only works if that table has a matching two-column primary
    ''' key. Without the row, clicks do nothing.
    ''' </summary>
    Private Sub dgvProjects_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles dgvProjects.RowClick
        Dim bDetails As Boolean = True

        If UserAdmin = False Then
            Dim alvariaVar(1) As Object
            alvariaVar(0) = 11
            alvariaVar(1) = curUser

            If IsNothing(dtCurUserPermissions.Rows.Find(alvariaVar)) Then
                Exit Sub
            End If
        Else

        End If

        Select Case gridType
            Case 1
                ' Only double clicks with a button other than the right one go further.
                If e.Button = MouseButtons.Right Then Exit Sub

                If e.Clicks <> 2 Then Exit Sub

                ' bDetails is always True, so this Select chooses between browse mode
                ' (diaPrjSelect False) and select mode (diaPrjSelect True).
                Select Case diaPrjSelect
                    Case False
                        ' The hit test uses the current cursor position, converted to grid
                        ' coordinates, rather than the event's location.
                        Dim Info = dgvProjects.CalcHitInfo(grcProjects.PointToClient(Cursor.Position))
                        ' Double clicks on group rows are ignored so that expanding or collapsing
                        ' a group never opens a project.
                        If Info.InGroupRow Then Exit Sub
                        Select Case Info.HitTest
                            Case DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowIndicator
                                ' Double clicking the row indicator or the PrjMaId cell opens the
                                ' cost model for the focused row's project. Clicks on any other
                                ' cell are ignored.
                                Dim id As Integer = dgvProjects.GetFocusedDataRow().Item("PrjMaId")
                                OpenCostModel(id, 0, 0)
                            Case DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowCell
                                Select Case Info.Column.FieldName
                                    Case colPrjMaId.FieldName
                                        Dim id As Integer = dgvProjects.GetFocusedDataRow().Item("PrjMaId")
                                        OpenCostModel(id, 0, 0)
                                End Select
                        End Select

                    ' In select mode, a double click on any row closes the form with OK, and the
                    ' caller reads the focused project.
                    Case bDetails 'Select Project for Details
                        DialogResult = DialogResult.OK
                        Me.Close()
                End Select

            Case 2 'Project Info Grid

        End Select
    End Sub
    ''' <summary>
    ''' Only the normal project grid saves deletions. The navigation bar is recounted because
    ''' removing a project changes its status count.
    ''' </summary>
    Private Sub dgvProjects_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles dgvProjects.RowDeleted
        Select Case gridType
            Case 1 'Normal Project Grid
                CaltaBex.modPrirolio.UpdateProjects()
                RefreshProjects(False)
                NavBarCounts()
        End Select
    End Sub
    ''' <summary>
    ''' The focused row goes to AlvariaMoByValuesDataRow before UpdateProjects saves it.
    ''' </summary>
    Private Sub dgvProjects_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvProjects.RowUpdated

        Select Case gridType
            Case 1 'Normal Project Grid
                AlvariaMoByValuesDataRow(dgvProjects.GetFocusedDataRow())
                CaltaBex.modPrirolio.UpdateProjects()
                ' A status change needs a full refresh and a recount. The flag is cleared so that
                ' later edits take the cheaper RefreshProjects(False) path.
                If StatusUpdated = True Then
                    RefreshProjects(True)
                    NavBarCounts()
                    StatusUpdated = False
                Else
                    RefreshProjects(False)
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Remembers the focused project in RptProjectId for reports, but only when ValidateGridRow
    ''' accepts the current row.
    ''' </summary>
    Private Sub dgvProjects_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles dgvProjects.SelectionChanged
        Dim gridView As GridView = CType(sender, GridView)
        If ValidateGridRow(gridView, "Report", False) = False Then Exit Sub

        RptProjectId = CInt(dgvProjects.GetFocusedRowCellValue(colPrjMaId))
    End Sub
    ''' <summary>
    ''' Persists the ribbon's quick access toolbar under a fixed key when the form closes.
    ''' </summary>
    Private Sub frmPrjUser_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        SaveRibbonQat(RibbonControl1, "AlvariaUserPrjUserQat")
    End Sub
    ''' <summary>
    ''' Binds and configures dgvProjects for the current gridType. It has to run after gridType is
    ''' set, because every branch and the layout query depend on it.
    ''' </summary>
    Private Sub LoadProjectGrid()
        ' The grid's layout is captured before any per-type change and rewound to position 0, so
        ' it can be read back later as the default layout.
        strLayoutDefault = New MemoryStream
        dgvProjects.SaveLayoutToStream(strLayoutDefault)
        strLayoutDefault.Seek(0, SeekOrigin.Begin)

        AddHandler dgvProjects.GotFocus, AddressOf dgv_GotFocus
        ActiveGridView = dgvProjects 'Resetting the Global ActiveGridView to dgv, when form loads
        parGrc.Value = grcProjects.Name

        Select Case gridType 'Identifying which grid is being worked with
            Case 1 'Project Grid
                grcProjects.DataSource = dtProjects
                grcProjects.UseEmbeddedNavigator = True

                dgvProjects.ViewCaption = "Projects"

                ' ViewCaption is set first because this query selects saved layouts by that
                ' caption. It returns global layouts plus those created by curUser, ordered by
                ' description.
                Dim Sql As String = "Select * FROM vwgrids WHERE AlvariaGridName='" & dgvProjects.ViewCaption & "'" & " AND (alvaria_grid_Global=1 OR alvaria_grid_AddCoCnId=" & curUser & ") ORDER BY alvaria_grid_Desc"
                DropDowns.SetupGridLayouts(DropDowns.dtPriroLioLayouts, DropDowns.rilPriroLioLayouts, Sql, DropDowns.taPriroLioLayouts)
                AddHandler dgvProjects.KeyDown, AddressOf modGridView.devGridEnterKey

            Case 2 'Project Info Grid
                dgvProjects.ViewCaption = "Project Info"

                Dim Sql = "SELECT * FROM vwgrids WHERE AlvariaGridName='" & dgvProjects.ViewCaption & "'" & " AND (alvaria_grid_Global=1 OR alvaria_grid_AddCoCnId=" & curUser & ") ORDER BY alvaria_grid_Desc"
                DropDowns.SetupGridLayouts(DropDowns.dtPrjInfoLayouts, DropDowns.rilPrjInfoLayouts, Sql, DropDowns.taPrjInfoLayouts)

            ' The lookup loads only prjma rows with status prjLookupStatus into a local table. It
            ' is made read-only, with an auto-filter row and the find panel open.
            Case 3 'Projects Lookup Search
                Dim prjDs As New DataSet
                Dim prjDt As New DataTable
                Dim prjDa As New MySqlDataAdapter

                Dim strSql As String = "SELECT * FROM prjma WHERE PrjStPhId=" & prjLookupStatus
                LoadData(prjDs, prjDt, prjDa, strSql, "prjma", True)

                grcProjects.DataSource = prjDt
                dgvProjects.OptionsBehavior.Editable = False
                dgvProjects.OptionsView.ShowAutoFilterRow = True

                dgvProjects.ViewCaption = "Project Lookup"

                dgvProjects.ShowFindPanel()
            Case 4 'Templates

                grcProjects.DataSource = dtTemplateProjects
                grcProjects.UseEmbeddedNavigator = True

        End Select

        If UserAdmin = False Then

        End If

        ' With an empty projectMask the PrjMaId column keeps its default display. Otherwise the
        ' mask is applied as a custom format.
        If projectMask = "" Then

        Else
            colPrjMaId.DisplayFormat.FormatString = projectMask
            colPrjMaId.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        End If

        ' Lookup editors are attached for every grid type, so ids such as owner, status and
        ' employee display as names.
        colPrjMaOwn.ColumnEdit = DropDowns.rilAddCompany
        colPrjStPhId.ColumnEdit = DropDowns.gluPrjStPh
        colPrjTyId.ColumnEdit = DropDowns.gluPrjType

        colPrjMaEstId.ColumnEdit = DropDowns.rilEmployees
        colPrjMaEstAssId.ColumnEdit = DropDowns.rilEmployees
        colPrjMaPrjManId.ColumnEdit = DropDowns.rilEmployees
        colPrjMaLender.ColumnEdit = DropDowns.rilAddCompany
        colPrjMaBond.ColumnEdit = DropDowns.rilAddCompany
        colPrjMaContract.ColumnEdit = DropDowns.rilAddCompany
        colPrjStateId.ColumnEdit = DropDowns.rilPrjState
        colAlvariaCrBy.ColumnEdit = DropDowns.rilAddUsers
        colAlvariaMoBy.ColumnEdit = DropDowns.rilAddUsers

        colPrjPriority.ColumnEdit = DropDowns.rilPrjPriority

        repDateTimeEdit.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.True
        ' Dates show a 12-hour clock with AM/PM. When a cell is null, the calendar opens on
        ' defDateTime.
        repDateTimeEdit.Mask.EditMask = "MM/d/yyyy hh:mm tt"
        repDateTimeEdit.NullDateCalendarValue = defDateTime
        repDateOnlyEdit.NullDateCalendarValue = defDateTime

    End Sub
    ''' <summary>
    ''' A wait form covers the reload, which runs FillPrjMa and recounts the navigation bar.
    ''' </summary>
    Private Sub nbcProjects_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles nbcProjects.LinkClicked
        StartWaitForm("Projects... ", "Loading...")
        PrjStatusSelected(e.Link.Item)
        StopWaitForm()
    End Sub
    ''' <summary>
    ''' Previews the resource utilisation report for the default project status and the given
    ''' resource type.
    ''' </summary>
    Private Sub PrjRptResourceSummary(resType As Integer)
        Dim rptCoResUt As New rptCmoResUtCo
        rptCoResUt.prjStatus = defProjectStatus
        rptCoResUt.resType = resType
        rptCoResUt.ShowPreview()
    End Sub
    ''' <summary>
    ''' The active group decides which filter the clicked item's Tag fills. The other filter becomes
    ''' "%". For example, a Status item tagged 3 calls FillPrjMa(3, "%"). Only Status clicks are
    ''' stored in UserLoadProjectStatus; stage clicks leave it unchanged.
    ''' </summary>
    Private Sub PrjStatusSelected(nbi As NavBarItem)
        Select Case nbi.NavBar.ActiveGroup.Name

            Case "Status"
                StatusId = nbi.Tag
                StateId = "%"
                UserLoadProjectStatus = StatusId
            Case "ProjectStage"
                StatusId = "%"
                StateId = nbi.Tag
        End Select

        If StatusId.ToString = "%" Then

        Else

        End If
        FillPrjMa(StatusId, StateId)

        NavBarCounts()
        ' Groups are expanded after each reload so that the filtered rows are visible immediately.
        dgvProjects.ExpandAllGroups()

    End Sub
    Private Sub ProjectLogWithEstValueToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub ReCalcAllProjectsToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' When this ribbon merges into a parent ribbon, page changes on the parent commit pending cell
    ''' edits in this grid.
    ''' </summary>
    Private Sub RibbonControl_Merge(sender As Object, e As DevExpress.XtraBars.Ribbon.RibbonMergeEventArgs) Handles RibbonControl1.Merge
        AddHandler e.MergeOwner.SelectedPageChanged, AddressOf RibbonControl_SelectedPageChanged
    End Sub
    Private Sub RibbonControl_SelectedPageChanged(sender As Object, e As EventArgs)
        CommitCellChanges()
    End Sub
    ''' <summary>
    ''' Page headers are hidden again whenever the toolbar moves.
    ''' </summary>
    Private Sub RibbonControl_ToolbarLocationChanged(sender As Object, e As EventArgs) Handles RibbonControl1.ToolbarLocationChanged
        RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
    End Sub
    ''' <summary>
    ''' Unsubscribes on unmerge so the parent ribbon stops calling into this form.
    ''' </summary>
    Private Sub RibbonControl1_UnMerge(sender As Object, e As DevExpress.XtraBars.Ribbon.RibbonMergeEventArgs) Handles RibbonControl1.UnMerge
        RemoveHandler e.MergeOwner.SelectedPageChanged, AddressOf RibbonControl_SelectedPageChanged
    End Sub
    ''' <summary>
    ''' Builds the bid results report for the focused project. The system header and the project
    ''' header are attached as subreports.
    ''' </summary>
    Private Sub RunBidResultsReport(preview As Boolean)
        Dim rpt As New rptPrjBidRes
        Dim rptAlvariaHdr As rptPrirolioHeader = GetPrirolioHeaderReport()
        rpt.rptAlvariaSysHdr.ReportSource = rptAlvariaHdr

        Dim rptPrjHdr As rptPrjHdr = rpt.rptPrjHdr.ReportSource
        Dim prjma As Integer = dgvProjects.GetFocusedDataRow().Item("PrjMaId")
        rptPrjHdr = PrjHdrReport(prjma)
        rpt.rptPrjHdr.ReportSource = rptPrjHdr

        ' A watermark is added only when watermark is on, clipped rather than zoomed.
        If watermark Then
            rpt.Watermark.Image = imgWatermark
            rpt.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Clip
            rpt.Watermark.ImageTransparency = watermarkTrans
        End If
        If preview = True Then
            rpt.ShowPreview()
        Else
            Try

            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Loads the vwprjinfo rows for prjNumber, binds them to the report and sets its Project
    ''' parameter. The project and system headers are attached, and the watermark is always applied,
    ''' zoomed.
    ''' </summary>
    Private Sub RunPrjInfoReport(preview As Boolean, prjNumber As Integer, filePath As String, fileName As String)
        Dim rptInfo As New rptPrjInfo

        Dim daPrjInfo As New MySqlDataAdapter
        Dim dtPrjInfo As New DataTable
        Dim strSql As String = "SELECT * FROM vwprjinfo WHERE PrjMaId=" & prjNumber
        LoadDataSimple(dtPrjInfo, daPrjInfo, strSql, "vwprjinfo")
        rptInfo.DataSource = dtPrjInfo
        rptInfo.Project.Value = prjNumber

        Dim rptHdr As New rptPrjHdr

        rptHdr = PrjHdrReport(prjNumber)
        rptInfo.rptPrjHdr.ReportSource = rptHdr

        Dim rptAlvariaHdr As rptPrirolioHeader = GetPrirolioHeaderReport()
        rptInfo.rptAlvariaSysHdr.ReportSource = rptAlvariaHdr

        rptInfo.Watermark.Image = imgWatermark
        rptInfo.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
        rptInfo.Watermark.ImageTransparency = watermarkTrans

        ' These are the default folder and file name offered when saving from the preview window.
        rptInfo.ExportOptions.PrintPreview.DefaultDirectory = filePath
        rptInfo.ExportOptions.PrintPreview.DefaultFileName = fileName

        If preview = True Then
            ' In preview the parameter prompt is turned off and hidden, because Project is already
            ' set. The document is built before it is shown.
            rptInfo.RequestParameters = False
            rptInfo.Project.Visible = False
            rptInfo.CreateDocument()
            rptInfo.ShowPreview()
        Else 'Export to PDF
            Try
                ' The path is a plain concatenation, so filePath must end with a separator. Export
                ' errors are shown in a message box and are not rethrown.
                rptInfo.ExportToPdf(filePath & fileName)

            Catch ex As Exception
                XtraMessageBox.Show(ex.Message, "Export to PDF", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Always previews. The folder and file name only become the defaults in the preview's save
    ''' dialog. For project 1042 the name is "1042_PrjInfo.pdf". A focused row is required here.
    ''' </summary>
    Private Sub RunPrjInfoRpt()
        Dim filePath As String = focusedPrjDirectory & defFolderSetup
        Dim fileName As String = dgvProjects.GetFocusedDataRow().Item("PrjMaId") & "_PrjInfo.pdf"
        RunPrjInfoReport(True, dgvProjects.GetFocusedDataRow().Item("PrjMaId"), filePath, fileName)
    End Sub

    Private Sub RunRptBidLog(preview As Boolean, filePath As String, fileName As String)
        Dim rpt As New DataSet
        Dim dt1 As New DataTable
        Dim da1 As New MySqlDataAdapter
        Dim strSql1 As String
        Dim dt As New DataTable
        Dim da As New MySqlDataAdapter
        Dim strSql As String

        Dim row As DataRow = dgvProjects.GetFocusedDataRow()

        ' Lists one line per company per project (grouped by PrjMaId and AddCoNu) for projects in
        ' defProjectStatus. CONCAT_WS with an empty separator joins the parts and drops NULLs. A
        ' stored office phone of 5551234567 becomes " O: (555) 123-4567"; a NULL or 0 phone adds
        ' nothing. Mobile numbers use " M:(" with no space.
        strSql = "SELECT prjprocn.PrjMaId,addcoma.AddCoNm,CONCAT_WS('',addcoma.AddCoNm,'-',addcocn.AddCnFn,' ',addcocn.AddCnLn, CASE IFNULL(addcoma.AddCoPh,0) WHEN 0 THEN '' ELSE CONCAT(
        ' O: (',LEFT(addcoma.AddCoPh,3),') ',MID(addcoma.AddCoPh,4,3),'-',MID(addcoma.AddCoPh,7,4)) END ,

        CASE IFNULL(addcocn.addcnphmob,0) WHEN 0 THEN '' ELSE CONCAT(' M:(',LEFT(addcocn.AddCnPhMob,3),') ',MID(addcocn.AddCnPhMob,4,3),'-',MID(addcocn.AddCnPhMob,7,4)) END) AS AddCoCnNmPh,prjma.PrjStPhId FROM addcocn INNER JOIN addcoma ON addcocn.AddCoNu = addcoma.AddCoNu INNER JOIN prjprocn ON prjprocn.AddCoCnId = addcocn.AddCoCnId INNER JOIN prjma ON prjprocn.PrjMaId = prjma.PrjMaId WHERE prjma.PrjStPhId=" & defProjectStatus & " GROUP BY prjprocn.PrjMaId,addcoma.AddCoNu ORDER BY prjprocn.PrjMaId "

        ' Lists projects in defProjectStatus with type and owner names, ordered by bid date. The
        ' outer joins keep projects that have no type or owner. Location parts are joined with
        ' spaces, and NULL parts are dropped.
        strSql1 = "SELECT prjma.PrjMaId,prjma.PrjMaDe,prjty.PrjTyDe,prjma.PrjMaBidDate,addcoma.AddCoNm, CONCAT_WS('',prjma.PrjMaLoc,' ', prjma.PrjMaLocCity,' ',prjma.PrjMaLocState,' ',prjma.PrjMaLocZip) AS PrjLocCityStateZip FROM prjma LEFT OUTER JOIN prjty ON prjma.PrjTyId = prjty.PrjTyId LEFT OUTER JOIN addcoma ON prjma.PrjMaOwn = addcoma.AddCoNu WHERE PrjStPhId =" & defProjectStatus & " ORDER BY prjma.PrjMaBidDate"

    End Sub
    ''' <summary>
    ''' Guards against two cases: no focused row gives an error, and a NULL map link gives a
    ''' warning. Otherwise the link is placed in a new project e-mail.
    ''' </summary>
    Private Sub SendMapLink()
        Dim row As DataRow = dgvProjects.GetFocusedDataRow()

        If IsNothing(row) Then
            XtraMessageBox.Show("No Project is Selected, please select a project and try again.", "Send Link", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If IsDBNull(row.Item("PrjMaLocGoogle")) Then
            XtraMessageBox.Show("No Map Link has been entered, add Link to Project and try again.", "Map Link", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim link As String = row.Item("PrjMaLocGoogle")

        NewPrjEmail("Click on link for Project Location: " & link, "Map Link")
    End Sub
    ''' <summary>
    ''' Follows the same checks as SendMapLink, but uses the plan room link field.
    ''' </summary>
    Private Sub SendPlanRoomLink()
        Dim row As DataRow = dgvProjects.GetFocusedDataRow()

        If IsNothing(row) Then
            XtraMessageBox.Show("No Project is Selected, please select a project and try again.", "Send Link", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If IsDBNull(row.Item("PrjMaPlanRoomLink")) Then
            XtraMessageBox.Show("No Plan Room Link has been entered, add Link to Plan Room and try again.", "Plan Room Link", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim link As String = row.Item("PrjMaPlanRoomLink")

        NewPrjEmail("Click on link for Plan Room: " & link, "Plan Room Link")
    End Sub
    ''' <summary>
    ''' The navigation bar is built first, which also loads the user's default status. Then the form
    ''' switches to the normal project grid.
    ''' </summary>
    Private Sub SetupForm()
        SetupNavBar()

        gridType = 1
        beiPrjLayout.Edit = DropDowns.rilPriroLioLayouts

        ' A UserProjectLayout of 0 leaves the layout selector blank. Any other value preselects
        ' that layout.
        If UserProjectLayout = 0 Then

        Else
            beiPrjLayout.EditValue = UserProjectLayout
        End If

        SetupEntity(14, DropDowns.dtPrjState, DropDowns.taPrjState, DropDowns.rilPrjState, "")

    End Sub

    ''' <summary>
    ''' Builds two groups, Status with per-status counts and Project Stage with entity items. The
    ''' Status group then selects and loads the item matching UserLoadProjectStatus.
    ''' </summary>
    Private Sub SetupNavBar()

        ' The counts leave out projects whose PrjTyId is 0 but keep those with a NULL type.
        Dim Sql As String = "SELECT COUNT(*) AS StatusCount, PrjStPhId FROM prjma WHERE (PrjTyId <>0 OR PrjTyId IS NULL) GROUP BY PrjStPhId"
        LoadDataTable(dtPrjStatusCount, taPrjStatusCount, Sql, True)

        ' PrjStPhId is made the key so that Rows.Find can look up each status's count.
        Dim pk(1) As DataColumn
        pk(0) = dtPrjStatusCount.Columns("PrjStPhId")
        dtPrjStatusCount.PrimaryKey = pk

        nbcProjects.LinkSelectionMode = LinkSelectionModeType.OneInGroup
        Dim pls As NavBarGroup = nbcProjects.Groups.Add

        pls.Name = "Status"
        pls.Caption = "Status"
        pls.Expanded = True

        AddNavBarAllItem(pls)

        nbcProjects.Appearance.Item.TextOptions.WordWrap = Utils.WordWrap.NoWrap

        Dim objrNAV As Object
        For Each objrNAV In DropDowns.DT_PrjStPh.Rows
            ' A status with no projects has no count row and shows "(0)". For example, four
            ' matching projects give "Description (4)".
            Dim StatusCount As Integer = 0

            Dim row As DataRow = dtPrjStatusCount.Rows.Find(objrNAV("PrjStPhId"))
            If IsNothing(row) Then
            Else
                StatusCount = dtPrjStatusCount.Rows.Find(objrNAV("PrjStPhId")).Item("StatusCount")
            End If


            Dim pli As New NavBarItem
            pli.Appearance.TextOptions.WordWrap = Utils.WordWrap.NoWrap
            pli.Tag = objrNAV("PrjStPhId")
            pli.Caption = objrNAV("PrjStPhDe") & " (" & StatusCount & ")"
            pls.ItemLinks.Add(pli)
        Next

        ' Only the first matching link is selected and loaded. If no Tag matches
        ' UserLoadProjectStatus, nothing is selected or loaded here.
        For Each link As NavBarItemLink In pls.ItemLinks
            If link.Item.Tag = UserLoadProjectStatus Then
                nbcProjects.SelectedLink = link
                PrjStatusSelected(link.Item)
                Exit For
            End If

        Next

        ' Stage items carry EntityItemId as their Tag and show no counts.
        Dim plp As NavBarGroup = nbcProjects.Groups.Add
        plp.Name = "ProjectStage"
        plp.Caption = "Project Stage"
        For Each objrNAV In DropDowns.dtPrjState.Rows
            Dim pli As New NavBarItem
            pli.Appearance.TextOptions.WordWrap = Utils.WordWrap.NoWrap
            pli.Tag = objrNAV("EntityItemId")
            pli.Caption = objrNAV("EntityItemDesc")
            plp.ItemLinks.Add(pli)
        Next

    End Sub
    ''' <summary>
    ''' Writes newId into fieldName on every selected row, then saves and refreshes.
    ''' </summary>
    Private Sub UpdatePrjectColumn(dgv As GridView, newId As Integer, fieldName As String)
        StartWaitForm("Prirolio", "Loading...")
        Dim lstSelectedEst As List(Of DataRow) = GetSelectedGridRows(dgv)

        Try
            ' BeginUpdate batches the row changes into one repaint. The Finally block ensures
            ' EndUpdate runs even if an assignment throws.
            dgv.BeginUpdate()
            For Each row As DataRow In lstSelectedEst
                row.Item(fieldName) = newId
            Next
        Finally
            dgv.EndUpdate()
        End Try
        UpdateProjects()
        RefreshProjects(True)
        StopWaitForm()
    End Sub

End Class
