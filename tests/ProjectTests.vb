Imports System.Reflection
Imports MySqlConnector
Imports Prirolio

' Projects: the Projects tab (frmPrjUser) and what its ribbon starts, driven as a user drives it.
Public Class ProjectTests
    ' A project row of the test's own, with the given status.
    Private Shared Function NewProject(name As String, Optional status As Integer = 1) As Integer
        Return CInt(Scalar("INSERT INTO prjma (PrjMaDe, PrjStPhId, PrjTyId) VALUES (@p0, @p1, 1); SELECT LAST_INSERT_ID()", name, status))
    End Function

    Private Shared Sub DropProject(id As Integer)
        Scalar("DELETE FROM prjma WHERE PrjMaId=@p0", id)
    End Sub

    ' Opens the Projects tab from the main ribbon (or finds it open).
    Private Shared Function OpenProjects() As frmPrjUser
        Dim main = ProgramSession.Main
        ProgramSession.Ui(Sub() main.btnProjects.PerformClick())
        Dim f = ProgramSession.Find(Of frmPrjUser)()
        Assert.NotNull(f)
        Return f
    End Function

    ' Clicks the nav bar link whose caption starts with the text, with the mouse.
    Private Shared Sub ClickNavLink(f As frmPrjUser, captionStart As String)
        Dim at = ProgramSession.Ui(Function()
                                       Dim node = f.nbcProjects.Nodes.Cast(Of TreeNode)().SelectMany(Function(g) g.Nodes.Cast(Of TreeNode)()).First(Function(n) n.Text.StartsWith(captionStart))
                                       node.EnsureVisible()
                                       Return New Point(node.Bounds.X + 5, node.Bounds.Y + node.Bounds.Height \ 2)
                                   End Function)
        UserInput.Click(f.nbcProjects, at)
        ProgramSession.Pump(500)
    End Sub

    ' The captions of a nav bar group's links.
    Private Shared Function NavCaptions(f As frmPrjUser, group As String) As String()
        Return ProgramSession.Ui(Function() f.nbcProjects.Nodes.Cast(Of TreeNode)().First(Function(g) g.Text = group).Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
    End Function

    ' Shows all projects and focuses the given one in the grid (once the grid shows it).
    Private Shared Sub FocusProject(f As frmPrjUser, id As Integer)
        ClickNavLink(f, "All")
        Dim deadline = DateTime.Now.AddSeconds(15)
        Do
            Dim found = ProgramSession.Ui(Function()
                                              f.dgvProjects.ClearSelection()
                                              f.dgvProjects.FocusedRowHandle = f.dgvProjects.LocateByValue("PrjMaId", id)
                                              f.dgvProjects.SelectRow(f.dgvProjects.FocusedRowHandle)
                                              Return CInt(If(f.dgvProjects.GetFocusedDataRow()?("PrjMaId"), 0)) = id
                                          End Function)
            If found Then Return
            ProgramSession.Ui(Sub() RefreshProjects(True))
            ProgramSession.Pump(500)
        Loop While DateTime.Now < deadline
        Assert.Fail("project " & id & " is not in the grid: " & ProgramSession.Ui(Function() f.dgvProjects.RowCount))
    End Sub

    ' Waits for a form (the program's dialogs) of the given type or title, shown by a click started with BeginInvoke.
    Private Shared Function FindForm(match As Func(Of Form, Boolean)) As Form
        Dim deadline = DateTime.Now.AddSeconds(20)
        Do
            Dim found = ProgramSession.Ui(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso match(x)))
            If found IsNot Nothing Then Return found
            ProgramSession.Pump()
        Loop While DateTime.Now < deadline
        Throw New Xunit.Sdk.XunitException("no such form showed: " & String.Join(" | ", ProgramSession.Messages) & " forms: " & ProgramSession.Ui(Function() String.Join(",", Application.OpenForms.Cast(Of Form)().Select(Function(x) x.GetType().Name & ":" & x.Text & ":" & x.Visible))))
    End Function

    ' Clicks a ribbon item the way the user does; a modal dialog it opens is left for the test to answer.
    Private Shared Sub ClickLater(item As DevExpress.XtraBars.BarItem)
        ProgramSession.Main.BeginInvoke(Sub() item.PerformClick())
        ProgramSession.Pump()
    End Sub

    ' Waits until the condition, checked on the UI thread, holds (a grid shows its rows once the form has laid out).
    Private Shared Sub WaitFor(what As String, cond As Func(Of Boolean))
        Dim deadline = DateTime.Now.AddSeconds(15)
        While Not ProgramSession.Ui(cond)
            If DateTime.Now > deadline Then Assert.Fail("timed out waiting for " & what & ": " & String.Join(" | ", ProgramSession.Messages))
            ProgramSession.Pump(300)
        End While
    End Sub

    ' A fresh log for the stand-in open handlers (stubs/shell), which this process's children inherit.
    Private Shared Function OpenLog() As String
        Dim log = IO.Path.Combine(IO.Path.GetTempPath(), "prj-open-" & Guid.NewGuid().ToString("N") & ".log")
        Environment.SetEnvironmentVariable("PRIROLIO_OPEN_LOG", log)
        Return log
    End Function

    ' The lines the open handlers logged, once the log exists.
    Private Shared Function WaitLines(log As String) As String()
        Dim deadline = DateTime.Now.AddSeconds(10)
        While Not IO.File.Exists(log) AndAlso DateTime.Now < deadline
            Threading.Thread.Sleep(100)
        End While
        Return If(IO.File.Exists(log), IO.File.ReadAllLines(log), {})
    End Function

    ' The status links of the nav bar filter the project grid and recount the statuses, not the stages; the margin,
    ' stored as a share, shows as a percentage. A name typed into a project's cell is saved once another row is clicked
    ' (the grid's change handler posts the row once).
    <Fact>
    Public Sub Browse_StatusLinkShowsOnlyProjectsOfThatStatus()
        Dim name = "P1 browse " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim id = NewProject(name, 2)
        Scalar("UPDATE prjma SET PrjMaEstMargin = 0.0909 WHERE PrjMaId = @p0", id)
        Dim other = NewProject(name & " b", 2)
        Try
            Dim f = OpenProjects()
            ClickNavLink(f, "In Progress")
            Dim rows = ProgramSession.Ui(Function() CaltaBex.modPrirolio.dtProjects.Rows.Cast(Of DataRow)().ToList())
            Assert.Contains(rows, Function(r) CInt(r("PrjMaId")) = id)
            Assert.All(rows, Sub(r) Assert.Equal(2, CInt(r("PrjStPhId"))))
            Assert.Contains(NavCaptions(f, "Status"), Function(c) c Like "In Progress (#*)")
            Assert.Equal({"Active", "On Hold"}, NavCaptions(f, "Project Stage")) ' the stages keep their names, counted or not

            WaitFor("the projects listed", Function() f.dgvProjects.LocateByValue("PrjMaId", other) >= 0)
            Assert.Equal((0.0909D).ToString("p2"), ProgramSession.Ui(Function() f.dgvProjects.GetRowCellDisplayText(f.dgvProjects.LocateByValue("PrjMaId", id), "PrjMaEstMargin")))
            ClickCell(f.dgvProjects, ProgramSession.Ui(Function() f.dgvProjects.LocateByValue("PrjMaId", id)), "PrjMaDe")
            Type(name & " renamed")   ' (F2 opens the project's dialog here)
            ClickCell(f.dgvProjects, ProgramSession.Ui(Function() f.dgvProjects.LocateByValue("PrjMaId", other)), "PrjMaDe")
            Assert.Equal(name & " renamed", CStr(Scalar("SELECT PrjMaDe FROM prjma WHERE PrjMaId = @p0", id)))
        Finally
            DropProject(id)
            DropProject(other)
        End Try
    End Sub

    ' "Add New Project" opens the project dialog; Save and Close writes the project and, with the seeded "Project
    ' Folders" on, makes its folders under the user's directory (where RFI, Submittals and the cost model write).
    <Fact>
    Public Sub Create_AddNewProjectSavesTheProject()
        Dim name = "P2 new " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim f = OpenProjects()
        ProgramSession.Answers.Clear()
        ProgramSession.Messages.Clear()
        ProgramSession.Answers.Enqueue(DialogResult.No) ' "Do you want to open the new Project?"
        ClickLater(f.btnPrjAddNew)
        Dim dlg = CType(FindForm(Function(x) TypeOf x Is frmEditProject), frmEditProject)
        Dim edit = ProgramSession.Find(Of xucProjectEdit)()
        ProgramSession.Ui(Sub()
                              edit.txtProjectName.EditValue = name
                              edit.txtCity.EditValue = "Springfield"
                          End Sub)
        ProgramSession.Ui(Sub() dlg.btnSaveAndClose.PerformClick())
        ProgramSession.Pump(1000)
        Dim id = Scalar("SELECT PrjMaId FROM prjma WHERE PrjMaDe=@p0", name)
        Assert.NotNull(id)
        Assert.Contains("Do you want to open the new Project?", ProgramSession.Messages)
        Dim dir = CaltaBex.modPrirolio.defDirectory & id & " " & name
        Try
            Assert.Equal("Springfield", CStr(Scalar("SELECT PrjMaLocCity FROM prjma WHERE PrjMaId=@p0", id)))
            Assert.Equal(id & " " & name, CStr(Scalar("SELECT ItDirId FROM prjma WHERE PrjMaId=@p0", id)))
            Assert.All({"RFI", "Submittals", "Estimate"}, Sub(d) Assert.True(IO.Directory.Exists(IO.Path.Combine(dir, d)), d))
            Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM event_history WHERE EventType='Add Project' AND ProjectId=@p0", id)))
        Finally
            DropProject(CInt(id))
            If IO.Directory.Exists(dir) Then IO.Directory.Delete(dir, True)
        End Try
    End Sub

    ' "New Prj w/Old No." keeps the number the user types for the new project.
    <Fact>
    Public Sub Create_NewProjectWithOldNumberKeepsTheTypedNumber()
        Dim number = 800000 + New Random().Next(99999)
        Dim name = "P2 old number " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Try
            Dim f = OpenProjects()
            ProgramSession.Answers.Clear()
            ProgramSession.Answers.Enqueue(DialogResult.No) ' "Do you want to open the new Project?"
            ClickLater(f.btnPrjNewOldNumber)
            Dim dlg = CType(FindForm(Function(x) TypeOf x Is frmEditProject), frmEditProject)
            Dim edit = ProgramSession.Find(Of xucProjectEdit)()
            ProgramSession.Ui(Sub()
                                  edit.txtProjectId.EditValue = number
                                  edit.txtProjectName.EditValue = name
                              End Sub)
            ProgramSession.Ui(Sub() dlg.btnSaveAndClose.PerformClick())
            ProgramSession.Pump(1000)
            Assert.Equal(name, CStr(Scalar("SELECT PrjMaDe FROM prjma WHERE PrjMaId=@p0", number)))
        Finally
            DropProject(number)
        End Try
    End Sub

    ' "Edit Project" opens the focused project in the dialog; Save and Close writes the change. Pasting coordinates
    ' while the clipboard holds none says so and keeps the project's coordinates.
    <Fact>
    Public Sub Edit_EditProjectSavesTheChangedFields()
        Dim id = NewProject("P3 edit " & Guid.NewGuid().ToString("N").Substring(0, 8))
        Scalar("UPDATE prjma SET LocationCoordinates='40.7608,-111.8910' WHERE PrjMaId=@p0", id)
        Try
            Dim f = OpenProjects()
            FocusProject(f, id)
            ClickLater(f.btnEditProject)
            Dim dlg = CType(FindForm(Function(x) TypeOf x Is frmEditProject), frmEditProject)
            Dim edit = ProgramSession.Find(Of xucProjectEdit)()
            Assert.Equal(CStr(id), ProgramSession.Ui(Function() CStr(edit.txtProjectId.EditValue)))
            ProgramSession.Ui(Sub() edit.txtZip.EditValue = "84101")
            ProgramSession.Messages.Clear()
            ProgramSession.Ui(Sub() Clipboard.SetText("Salt Lake City"))
            ClickItem(dlg.btnPasteCoordinates)
            Assert.Contains("Clipboard does not contain valid coordinates (lat,lng).", ProgramSession.Messages)
            Assert.Equal("40.7608,-111.8910", ProgramSession.Ui(Function() CStr(edit.txtLocationCoordinates.EditValue)))
            ProgramSession.Ui(Sub() dlg.btnSaveAndClose.PerformClick())
            ProgramSession.Pump(500)
            Assert.Equal("84101", CStr(Scalar("SELECT PrjMaLocZip FROM prjma WHERE PrjMaId=@p0", id)))
        Finally
            DropProject(id)
        End Try
    End Sub

    ' Save and Close with the status cleared says why and leaves the dialog open with what was typed (its wait form
    ' taken down); with a status picked again it saves.
    <Fact>
    Public Sub Edit_SaveAndCloseWithoutAStatusKeepsTheDialogOpen()
        Dim id = NewProject("P3c status " & Guid.NewGuid().ToString("N").Substring(0, 8))
        Dim dlg As frmEditProject = Nothing
        Try
            Dim f = OpenProjects()
            FocusProject(f, id)
            ClickLater(f.btnEditProject)
            dlg = CType(FindForm(Function(x) TypeOf x Is frmEditProject), frmEditProject)
            Dim edit = ProgramSession.Find(Of xucProjectEdit)()
            ProgramSession.Messages.Clear()
            ProgramSession.Ui(Sub()
                                  edit.txtZip.EditValue = "84102"
                                  edit.gluProjectStatus.EditValue = Nothing
                              End Sub)
            ProgramSession.Ui(Sub() dlg.btnSaveAndClose.PerformClick())
            ProgramSession.Pump(500)
            Assert.Contains("Project Status cannot be empty.", ProgramSession.Messages)
            Assert.True(ProgramSession.Ui(Function() dlg.Visible), "the dialog closed")
            Assert.False(ProgramSession.Ui(Function() Application.OpenForms.OfType(Of alvariaWaitForm)().Any(Function(w) w.Visible)), "the wait form stayed")
            ProgramSession.Ui(Sub() edit.gluProjectStatus.EditValue = 1)
            ProgramSession.Ui(Sub() dlg.btnSaveAndClose.PerformClick())
            ProgramSession.Pump(500)
            Assert.Equal("84102", CStr(Scalar("SELECT PrjMaLocZip FROM prjma WHERE PrjMaId=@p0", id)))
        Finally
            If dlg IsNot Nothing Then ProgramSession.Ui(Sub() If dlg.Visible Then dlg.Close())
            DropProject(id)
        End Try
    End Sub

    ' Save of a new project with the status cleared says why, takes its wait form down and keeps what was typed; the
    ' Proposals tab, which saves too, then offers no bidders for the project not created.
    <Fact>
    Public Sub Create_SaveWithoutAStatusTakesTheWaitFormDown()
        Dim name = "P2c new " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim f = OpenProjects()
        ClickLater(f.btnPrjAddNew)
        Dim dlg = CType(FindForm(Function(x) TypeOf x Is frmEditProject), frmEditProject)
        Try
            Dim edit = ProgramSession.Find(Of xucProjectEdit)()
            ProgramSession.Messages.Clear()
            ProgramSession.Ui(Sub()
                                  edit.txtProjectName.EditValue = name
                                  edit.gluProjectStatus.EditValue = Nothing
                              End Sub)
            ProgramSession.Ui(Sub() dlg.btnSave.PerformClick())
            ProgramSession.Pump(500)
            Assert.Contains("Project Status cannot be empty.", ProgramSession.Messages)
            Assert.False(ProgramSession.Ui(Function() Application.OpenForms.OfType(Of alvariaWaitForm)().Any(Function(w) w.Visible)), "the wait form stayed")
            Assert.Equal(name, ProgramSession.Ui(Function() CStr(edit.txtProjectName.EditValue)))
            Assert.Null(Scalar("SELECT PrjMaId FROM prjma WHERE PrjMaDe=@p0", name))
            ClickTabPage(dlg.tpgProposals)
            ProgramSession.Pump(500)
            Assert.False(ProgramSession.Ui(Function() Application.OpenForms.OfType(Of diaSelectContacts)().Any(Function(w) w.Visible)), "bidders were offered")
        Finally
            ProgramSession.Ui(Sub() Application.OpenForms.OfType(Of diaSelectContacts)().ToList().ForEach(Sub(w) w.Close()))
            ProgramSession.Ui(Sub() dlg.btnCancel.PerformClick())
        End Try
    End Sub

    ' The project dialog's Project Settings tab, clicked open; the grid and row of the test's setting 9913 (asserted
    ' listed, as a ticked check box).
    Private Shared Function TickedSetting(dlg As frmEditProject) As (Grid As DataGridView, Row As Integer)
        ClickTabPage(dlg.tpgProjectSettings)
        ProgramSession.Pump(500)
        Dim grid = GridOf(dlg.dgvProjectSettings)
        Dim row = ProgramSession.Ui(Function() dlg.dgvProjectSettings.LocateByValue("SettingId", "9913"))
        Assert.True(row >= 0, "the setting is not listed")
        Assert.Equal(True, ProgramSession.Ui(Function() CellOf(grid, row, "SettingValue").FormattedValue))
        Return (grid, row)
    End Function

    ' "Edit Project" lists the project's settings on its Project Settings tab (the value rows the sync writes for
    ' each project setting); a Boolean setting is a check box (Default Um a list of the units), and a click stores the
    ' other value for the project once Save and Close posts the row. A new project's settings, reloaded after its first
    ' Save, show the same way.
    <Fact>
    Public Sub Edit_ProjectSettingsTabListsABooleanSettingAsACheckBox()
        Dim id = NewProject("P3b settings " & Guid.NewGuid().ToString("N").Substring(0, 8))
        Dim name = "P3b new " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Scalar("INSERT INTO settings_project (SettingId, ID, SettingDataType, SettingModule, SettingValue) VALUES ('P3b Tax Exempt', 9913, 'Boolean', 'Project', '1')")
        Scalar("INSERT INTO settings_project (SettingId, ID, SettingName, SettingDataType, SettingModule, SettingValue) VALUES ('P3b Default Um', 9914, 'Default Um', 'Text', 'Project', 'EA')")
        Try
            Dim f = OpenProjects()
            FocusProject(f, id)
            ClickLater(f.btnEditProject)
            Dim dlg = CType(FindForm(Function(x) TypeOf x Is frmEditProject), frmEditProject)
            Dim setting = TickedSetting(dlg)
            Dim um = ProgramSession.Ui(Function() dlg.dgvProjectSettings.LocateByValue("SettingId", "9914"))
            Assert.IsAssignableFrom(Of DataGridViewComboBoxCell)(ProgramSession.Ui(Function() CellOf(setting.Grid, um, "SettingValue")))
            ClickTick(setting.Grid, setting.Row, "SettingValue")
            ProgramSession.Ui(Sub() dlg.btnSaveAndClose.PerformClick())
            ProgramSession.Pump(500)
            Assert.Equal("0", CStr(Scalar("SELECT SettingValue FROM settings_project_values WHERE ProjectId=@p0 AND SettingId='9913'", id)))

            ClickLater(f.btnPrjAddNew)
            dlg = CType(FindForm(Function(x) TypeOf x Is frmEditProject), frmEditProject)
            ProgramSession.Ui(Sub() ProgramSession.Find(Of xucProjectEdit)().txtProjectName.EditValue = name)
            ProgramSession.Ui(Sub() dlg.btnSave.PerformClick())
            TickedSetting(dlg)
            ProgramSession.Ui(Sub() dlg.btnCancel.PerformClick())
        Finally
            Scalar("DELETE FROM settings_project_values WHERE SettingId IN ('9913', '9914', 'P3b Tax Exempt'); DELETE FROM settings_project WHERE ID IN (9913, 9914)")
            DropProject(id)
            Dim added = Scalar("SELECT PrjMaId FROM prjma WHERE PrjMaDe=@p0", name)
            If added IsNot Nothing Then
                DropProject(CInt(added))
                Dim dir = CaltaBex.modPrirolio.defDirectory & added & " " & name
                If IO.Directory.Exists(dir) Then IO.Directory.Delete(dir, True)
            End If
        End Try
    End Sub

    ' Project Tools updates status, stage, lead estimator and project manager of the selected projects.
    <Fact>
    Public Sub BulkUpdate_StatusStageEstimatorAndManagerAreWrittenToSelectedProjects()
        Dim id = NewProject("P4 bulk " & Guid.NewGuid().ToString("N").Substring(0, 8))
        Try
            Dim f = OpenProjects()
            FocusProject(f, id)
            ClickLater(f.btnUpdateStatus)
            Dim st = CType(FindForm(Function(x) TypeOf x Is diaStatusUpdate), diaStatusUpdate)
            ProgramSession.Ui(Sub()
                                  st.gluStatus.EditValue = 3
                                  st.btnOK.PerformClick()
                              End Sub)
            ProgramSession.Pump(500)
            Assert.Equal(3, CInt(Scalar("SELECT PrjStPhId FROM prjma WHERE PrjMaId=@p0", id)))

            FocusProject(f, id)
            ClickLater(f.btnUpdateState)
            Dim stage = CType(FindForm(Function(x) TypeOf x Is frmEntityItems), frmEntityItems)
            ProgramSession.Ui(Sub()
                                  stage.dgvEntityItems.FocusedRowHandle = stage.dgvEntityItems.LocateByValue("EntityItemId", 1402)
                                  stage.btnDiaOK.PerformClick()
                              End Sub)
            ProgramSession.Pump(500)
            Assert.Equal(1402, CInt(Scalar("SELECT PrjStateId FROM prjma WHERE PrjMaId=@p0", id)))

            For Each pick In {Tuple.Create(f.btnUpdateEstimator, "PrjMaEstId"), Tuple.Create(f.btnPrjManager, "PrjMaPrjManId")}
                FocusProject(f, id)
                ClickLater(pick.Item1)
                Dim who = CType(FindForm(Function(x) TypeOf x Is diaSelectContacts), diaSelectContacts)
                WaitFor("the contacts", Function() who.dgvSelectContacts.LocateByValue("AddCoCnId", 1) >= 0)
                ClickCell(who.dgvSelectContacts, ProgramSession.Ui(Function() who.dgvSelectContacts.LocateByValue("AddCoCnId", 1)), "AddCnFnLn")
                ProgramSession.Ui(Sub() who.btnDiaOK.PerformClick())
                ProgramSession.Pump(500)
                Assert.Equal(1, CInt(Scalar("SELECT IFNULL(" & pick.Item2 & ",0) FROM prjma WHERE PrjMaId=@p0", id)))
            Next
        Finally
            DropProject(id)
        End Try
    End Sub

    ' "Delete Project" asks for the project's password (its number unless one is set); a wrong one keeps the project.
    <Fact>
    Public Sub Delete_NeedsTheProjectPassword()
        Dim id = NewProject("P5 delete " & Guid.NewGuid().ToString("N").Substring(0, 8))
        Try
            Dim f = OpenProjects()
            For Each typed In {"wrong", CStr(id)}
                FocusProject(f, id)
                ProgramSession.Answers.Clear()
                ProgramSession.Answers.Enqueue(DialogResult.Yes) ' "Are you sure you want to delete this project?"
                ClickLater(f.btnPrjDelete)
                Dim box = FindForm(Function(x) x.Text = "Delete Project " & id)
                ProgramSession.Ui(Sub()
                                      box.Controls.OfType(Of DevExpress.XtraEditors.TextEdit)().Single().EditValue = typed
                                      CType(box.AcceptButton, Button).PerformClick()
                                  End Sub)
                ProgramSession.Pump(1000)
                Assert.Equal(If(typed = "wrong", 1L, 0L), CLng(Scalar("SELECT COUNT(*) FROM prjma WHERE PrjMaId=@p0", id)))
            Next
            Assert.Contains(ProgramSession.Messages, Function(m) m.Contains("Password was incorrect"))
        Finally
            DropProject(id)
        End Try
    End Sub

    ' "Create/Update Prj Directory" names the project's folder, makes it under the user's directory with the folders
    ' of the template (named as the folder settings) and opens it.
    <Fact>
    Public Sub Folders_CreateProjectDirectoryMakesAndOpensTheFolder()
        Dim name = "P6 folder " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim id = NewProject(name)
        Dim log = OpenLog()
        Dim dir = CaltaBex.modPrirolio.defDirectory & id & " " & name
        Try
            Dim f = OpenProjects()
            FocusProject(f, id)
            ProgramSession.Ui(Sub() f.btnUpdatePrjDirectory.PerformClick())
            Assert.Equal(id & " " & name, CStr(Scalar("SELECT ItDirId FROM prjma WHERE PrjMaId=@p0", id)))
            Assert.True(IO.Directory.Exists(dir), dir)
            Assert.All({"Estimate", "Proposals", "Change Orders", "Billing"}, Sub(d) Assert.True(IO.Directory.Exists(IO.Path.Combine(dir, d)), d))
            Assert.Contains("explorer.exe " & dir, WaitLines(log))
        Finally
            DropProject(id)
            If IO.Directory.Exists(dir) Then IO.Directory.Delete(dir, True)
        End Try
    End Sub

    ' "Plan Room" and "Map Link" open the project's plan room link and a map of its address in the browser.
    <Fact>
    Public Sub Links_PlanRoomAndMapOpenInTheBrowser()
        Dim id = NewProject("P7 links " & Guid.NewGuid().ToString("N").Substring(0, 8))
        Scalar("UPDATE prjma SET PrjMaPlanRoomLink='planroom.example/bid/42', PrjMaLoc='12 Main St', PrjMaLocCity='Ogden', PrjMaLocState='UT' WHERE PrjMaId=@p0", id)
        Dim log = OpenLog()
        Try
            Dim f = OpenProjects()
            FocusProject(f, id)
            ProgramSession.Ui(Sub() f.btnPlanRoom.PerformClick())
            ProgramSession.Ui(Sub() f.btnMapLink.PerformClick())
            Dim deadline = DateTime.Now.AddSeconds(10)
            While WaitLines(log).Length < 2 AndAlso DateTime.Now < deadline
                Threading.Thread.Sleep(100)
            End While
            Assert.Equal({"https://planroom.example/bid/42", "https://maps.google.com/?q=12%20Main%20St%20Ogden%2C%20UT"}, WaitLines(log))
        Finally
            DropProject(id)
        End Try
    End Sub

    ' "Map Link" on a project with coordinates opens the map at them, also after a paste of coordinates from a
    ' clipboard that holds none.
    <Fact>
    Public Sub Links_MapOfProjectWithCoordinatesOpensAtThem()
        Dim id = NewProject("P8 coordinates " & Guid.NewGuid().ToString("N").Substring(0, 8))
        Scalar("UPDATE prjma SET LocationCoordinates='40.7608,-111.8910' WHERE PrjMaId=@p0", id)
        Dim log = OpenLog()
        Try
            Dim f = OpenProjects()
            FocusProject(f, id)
            ProgramSession.Ui(Sub() Clipboard.SetText("Salt Lake City"))
            ClickItem(f.btnPasteCoordinates)
            ClickItem(f.btnMapLink)
            Assert.Equal({"https://www.google.com/maps?q=40.7608%2C-111.8910"}, WaitLines(log))
        Finally
            DropProject(id)
        End Try
    End Sub

    ' "Pay Item Resources" of a project without folders makes them when the user agrees and exports the report
    ' into its Estimate folder; its pricing part prints the estimate's margin (a share) as a percentage.
    <Fact>
    Public Sub Reports_PayItemResourcesExportsIntoTheEstimateFolder()
        Dim id = NewProject("P11 resources " & Guid.NewGuid().ToString("N").Substring(0, 8))
        Exec("UPDATE prjma SET PrjMaEstMargin = 0.0909 WHERE PrjMaId = @p0", id)
        Dim f = OpenProjects()
        Dim dir = CaltaBex.modPrirolio.defDirectory & id
        Try
            FocusProject(f, id)
            ProgramSession.Answers.Enqueue(DialogResult.Yes) ' "Could not locate Directory, Do you want to create it?"
            ProgramSession.Ui(Sub() f.btnPayItemResources.PerformClick())
            Assert.Contains("Margin: 9.09", IO.File.ReadAllText(Assert.Single(IO.Directory.GetFiles(IO.Path.Combine(dir, "Estimate"), id & "_*.pdf"))))
        Finally
            DropProject(id)
            If IO.Directory.Exists(dir) Then IO.Directory.Delete(dir, True)
        End Try
    End Sub

    ' Clicks the tab of a document (a form shown in the main window's tabs).
    Private Shared Sub ClickTab(document As Form)
        ClickTabPage(ProgramSession.Ui(Function() ProgramSession.Main.Controls.OfType(Of TabControl)().First().TabPages.Cast(Of TabPage)().
            First(Function(p) CType(p.Tag, DevExpress.XtraBars.Docking2010.Views.BaseDocument).Control Is document)))
    End Sub

    ' Enter Bid Results: the bidder picked in the address book (refreshed, the row clicked, OK); its items window opens.
    Private Shared Function EnterBidder(bids As xucPrjBids, company As String) As frmPrjBidResults
        ClickItem(bids.btnEnterBidResults)
        Dim book = CType(FindForm(Function(x) TypeOf x Is frmAddressBook), frmAddressBook)
        ClickItem(book.btnRefreshAddBook)
        ClickCell(book.dgvCompany, ProgramSession.Ui(Function() book.dgvCompany.LocateByValue("AddCoNm", company)), "AddCoNm")
        ClickItem(book.rbtnOk)
        Return CType(FindForm(Function(x) TypeOf x Is frmPrjBidResults AndAlso x.Text.EndsWith(company)), frmPrjBidResults)
    End Function

    ' "Bid Results": each new bidder gets an item for each pay item; one bidder's prices typed, the other's pasted
    ' from Excel, each bid calculated; "Process Bid Results" sets each pay item's average, lowest and highest bid.
    <Fact>
    Public Sub BidResults_TwoBiddersPricedThenProcessed()
        Dim id = NewProject("P9 bids " & Guid.NewGuid().ToString("N").Substring(0, 8))
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim pays = {Exec("INSERT INTO cmopayma (PrjMaId, CorMaId, CmoPayDe, CmoPayQt) VALUES (@p0, 0, 'Asphalt', 10)", id),
                    Exec("INSERT INTO cmopayma (PrjMaId, CorMaId, CmoPayDe, CmoPayQt) VALUES (@p0, 0, 'Curb', 3)", id)}
        Dim cos = {Exec("INSERT INTO addcoma (AddCoNm) VALUES (@p0)", "P9 Acme " & tag), Exec("INSERT INTO addcoma (AddCoNm) VALUES (@p0)", "P9 Beta " & tag)}
        Try
            Dim f = OpenProjects()
            FocusProject(f, id)
            ClickItem(f.btnPrjBidResults)
            Dim bids = ProgramSession.Find(Of xucPrjBids)()
            Dim acme = EnterBidder(bids, "P9 Acme " & tag)
            WaitFor("the bidder's items", Function() acme.dgvPrjBidResItems.RowCount = 2)
            Dim typed = ProgramSession.Ui(Function() {CInt(acme.dgvPrjBidResItems.GetRowCellValue(0, "CmoPayId")), CInt(acme.dgvPrjBidResItems.GetRowCellValue(1, "CmoPayId"))})
            TypeCell(acme.dgvPrjBidResItems, 0, "PrjBidRes_Items_Bid", "12.5")
            TypeCell(acme.dgvPrjBidResItems, 1, "PrjBidRes_Items_Bid", "20")
            LeaveRow(acme.dgvPrjBidResItems, 0, "CmoPayDe")
            ClickItem(acme.btnCalcBidResults)
            ClickTab(bids.FindForm())
            Dim beta = EnterBidder(bids, "P9 Beta " & tag)
            ProgramSession.Ui(Sub() Clipboard.SetText("15" & vbCrLf & "25")) ' the Unit Price column copied from Excel
            ClickItem(beta.btnPasteFromExcel)
            ClickItem(beta.btnCalcBidResults)
            Dim acmeTotal = If(typed(0) = pays(0), 12.5 * 10 + 20 * 3, 12.5 * 3 + 20 * 10)
            Assert.Equal($"{acmeTotal:0.00}|225.00", CStr(Scalar("SELECT GROUP_CONCAT(ROUND(PrjBidResBid_Ext_Total,2) ORDER BY PrjBidResAddCo SEPARATOR '|') FROM prjbidres WHERE PrjMaId=@p0", id)))
            Dim low = Math.Min(acmeTotal, 225), high = Math.Max(acmeTotal, 225)   ' "Percent Back" (p2) is the share above the low bid
            Assert.Equal($"{(high - low) / low:0.0000}", CStr(Scalar("SELECT ROUND(MAX(PrjBidResPerBack),4) FROM prjbidres WHERE PrjMaId=@p0", id)))
            ClickTab(bids.FindForm())
            ClickItem(bids.btnRefresh)
            Dim bidders = ProgramSession.Ui(Function() GridOf(bids.dgvPrjBids).Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(GridOf(bids.dgvPrjBids).Columns.Cast(Of DataGridViewColumn)().
                First(Function(c) TryCast(c.Tag, DevExpress.XtraGrid.Columns.GridColumn)?.FieldName = "PrjBidResAddCo").Index).FormattedValue)).OrderBy(Function(t) t).ToArray())
            Assert.Equal({"P9 Acme " & tag, "P9 Beta " & tag}, bidders)   ' each bidder by its name
            ClickItem(bids.btnUpdatePayItemPricing)
            Dim acmeAsphalt = If(typed(0) = pays(0), 12.5, 20)
            Assert.Equal($"{(acmeAsphalt + 15) / 2:0.00}|{Math.Min(acmeAsphalt, 15):0.00}|{Math.Max(acmeAsphalt, 15):0.00}",
                         CStr(Scalar("SELECT CONCAT_WS('|', ROUND(PayItemPriceAvg,2), ROUND(PayItemPriceMin,2), ROUND(PayItemPriceMax,2)) FROM cmopayma WHERE CmoPayId=@p0", pays(0))))
            ProgramSession.Ui(Sub()
                                  acme.Close()
                                  beta.Close()
                                  bids.FindForm().Close()
                              End Sub)
        Finally
            Scalar("DELETE FROM prjbidres_items WHERE PrjMaId=@p0; DELETE FROM prjbidres WHERE PrjMaId=@p0; DELETE FROM cmopayma WHERE PrjMaId=@p0", id)
            Scalar("DELETE FROM addcoma WHERE AddCoNu IN (@p0, @p1)", cos(0), cos(1))
            DropProject(id)
        End Try
    End Sub

    ' Prices pasted for fewer items than listed stay on screen unsaved; Calculate totals them as it saves them. A price
    ' pasted after a blank cell is not put on the blank's item.
    <Fact>
    Public Sub BidResults_CalculateTotalsThePricesPasted()
        Dim id = NewProject("P9c bids " & Guid.NewGuid().ToString("N").Substring(0, 8))
        Dim company = "P9c Acme " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Exec("INSERT INTO cmopayma (PrjMaId, CorMaId, CmoPayDe, CmoPayQt) VALUES (@p0, 0, 'Asphalt', 10), (@p0, 0, 'Curb', 3)", id)
        Dim co = Exec("INSERT INTO addcoma (AddCoNm) VALUES (@p0)", company)
        Try
            Dim f = OpenProjects()
            FocusProject(f, id)
            ClickItem(f.btnPrjBidResults)
            Dim bids = ProgramSession.Find(Of xucPrjBids)()
            Dim acme = EnterBidder(bids, company)
            WaitFor("the bidder's items", Function() acme.dgvPrjBidResItems.RowCount = 2)
            ProgramSession.Ui(Sub() Clipboard.SetText("15"))   ' one price copied for two items
            ClickItem(acme.btnPasteFromExcel)
            ClickItem(acme.btnCalcBidResults)
            Dim priced = CStr(Scalar("SELECT ROUND(SUM(PrjBidRes_Items_Bid * CmoPayQt), 2) FROM prjbidres_items WHERE PrjMaId=@p0", id))
            Assert.Contains(priced, {"150.00", "45.00"})   ' 15 on the item listed first
            Assert.Equal(priced, CStr(Scalar("SELECT ROUND(PrjBidResBid_Ext_Total, 2) FROM prjbidres WHERE PrjMaId=@p0", id)))
            ProgramSession.Ui(Sub() Clipboard.SetText("15" & vbCrLf & vbCrLf & "25"))   ' the second item's cell blank
            ClickItem(acme.btnPasteFromExcel)
            ClickItem(acme.btnCalcBidResults)
            Assert.Equal(priced, CStr(Scalar("SELECT ROUND(SUM(PrjBidRes_Items_Bid * CmoPayQt), 2) FROM prjbidres_items WHERE PrjMaId=@p0", id)))   ' 25 not on it
            ProgramSession.Ui(Sub()
                                  acme.Close()
                                  bids.FindForm().Close()
                              End Sub)
        Finally
            Scalar("DELETE FROM prjbidres_items WHERE PrjMaId=@p0; DELETE FROM prjbidres WHERE PrjMaId=@p0; DELETE FROM cmopayma WHERE PrjMaId=@p0", id)
            Scalar("DELETE FROM addcoma WHERE AddCoNu=@p0", co)
            DropProject(id)
        End Try
    End Sub

    ' "Clean" removes the project's work tasks whose pay item is gone, and resources whose work task is gone.
    <Fact>
    Public Sub Clean_RemovesCostRowsWhoseParentIsGone()
        Dim id = NewProject("P10 clean " & Guid.NewGuid().ToString("N").Substring(0, 8))
        Dim pay = CInt(Scalar("INSERT INTO cmopayma (PrjMaId, CmoPayDe) VALUES (@p0, 'Kept'); SELECT LAST_INSERT_ID()", id))
        Dim kept = CInt(Scalar("INSERT INTO cmocosma (PrjMaId, CmoPayId) VALUES (@p0, @p1); SELECT LAST_INSERT_ID()", id, pay))
        Dim orphan = CInt(Scalar("INSERT INTO cmocosma (PrjMaId, CmoPayId) VALUES (@p0, @p1); SELECT LAST_INSERT_ID()", id, pay + 100000))
        Dim keptRes = CInt(Scalar("INSERT INTO cmoresma (PrjMaId, CmoCosMaId) VALUES (@p0, @p1); SELECT LAST_INSERT_ID()", id, kept))
        Dim orphanRes = CInt(Scalar("INSERT INTO cmoresma (PrjMaId, CmoCosMaId) VALUES (@p0, @p1); SELECT LAST_INSERT_ID()", id, orphan))
        Try
            Dim f = OpenProjects()
            FocusProject(f, id)
            ProgramSession.Ui(Sub() f.btnPrjClean.PerformClick())
            Assert.Equal(CStr(kept), CStr(Scalar("SELECT GROUP_CONCAT(CmoCosMaId) FROM cmocosma WHERE PrjMaId=@p0", id)))
            Assert.Equal(CStr(keptRes), CStr(Scalar("SELECT GROUP_CONCAT(CmoResMaId) FROM cmoresma WHERE PrjMaId=@p0", id)))
            Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM cmopayma WHERE PrjMaId=@p0", id)))
        Finally
            Scalar("DELETE FROM cmoresma WHERE PrjMaId=@p0; DELETE FROM cmocosma WHERE PrjMaId=@p0; DELETE FROM cmopayma WHERE PrjMaId=@p0", id)
            DropProject(id)
        End Try
    End Sub

    ' "Prj Info" previews the project's information report.
    <Fact>
    Public Sub Reports_PrjInfoPreviewsTheProject()
        Dim name = "P11 report " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim id = NewProject(name)
        Try
            Dim f = OpenProjects()
            FocusProject(f, id)
            ProgramSession.Ui(Sub() f.btnRptPrjInfo.PerformClick())
            Dim preview = FindForm(Function(x) TypeOf x Is DevExpress.XtraPrinting.Preview.PrintPreviewRibbonFormEx)
            Dim text = ProgramSession.Ui(Function() String.Join(vbLf, preview.Controls.OfType(Of TextBox)().Select(Function(t) t.Text)))
            ProgramSession.Ui(Sub() preview.Close())
            Assert.Contains(name, text)
        Finally
            DropProject(id)
        End Try
    End Sub

    ' "Project Management" opens the project's home; a name typed in its details is saved to the project once the
    ' user clicks outside the details.
    <Fact>
    Public Sub ProjectManagement_OpensProjectHomeAndSavesDetails()
        Dim id = NewProject("P12 home " & Guid.NewGuid().ToString("N").Substring(0, 8))
        Try
            Dim f = OpenProjects()
            FocusProject(f, id)
            ProgramSession.Ui(Sub() f.btnOpenProject.PerformClick())
            Dim home = CType(FindForm(Function(x) TypeOf x Is frmProjectHome AndAlso CType(x, frmProjectHome).ProjectId = id), frmProjectHome)
            WaitFor("the project details", Function() home.dgvProjectDetails.RowCount = 1)
            TypeCell(home.dgvProjectDetails, 0, "PrjMaDe", "P12 renamed")
            ClickCell(home.dgvProjectCostSummary, 0, "PrjMaDirCost")
            ' the click reaches the program through its message loop, so the save may come a little later
            WaitFor("the renamed project saved", Function() CStr(Scalar("SELECT PrjMaDe FROM prjma WHERE PrjMaId=@p0", id)) = "P12 renamed")
            ProgramSession.Ui(Sub() home.Close())
        Finally
            DropProject(id)
        End Try
    End Sub
End Class
