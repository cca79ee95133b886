Imports Prirolio

' Project management (tasks, project team, RFIs, submittals, dig notices, credentials) and the asset tree, started
' as a user starts them; each test asserts the rows the job writes.
Public Class ProjectManagementTests
    Implements IDisposable

    Private ReadOnly main As frmMaster = ProgramSession.Main
    Private ReadOnly tag As String = "PM " & Guid.NewGuid().ToString("N").Substring(0, 8)
    Private ReadOnly answered As New HashSet(Of Form)

    Public Sub Dispose() Implements IDisposable.Dispose
        DbFixture.Cleanup()
    End Sub

    ' A project with status 1, as the program gives each new project a status (the project picker lists these).
    Private Function NewProject() As Integer
        Dim prj = DbFixture.NewProject()
        DbFixture.Exec("UPDATE prjma SET PrjStPhId = 1, PrjMaDe = @p1 WHERE PrjMaId = @p0", prj, tag)
        Return prj
    End Function

    ' Closes the window (or the document host of the control) the test opened.
    Private Sub Close(c As Control)
        ProgramSession.Ui(Sub() CType(If(TryCast(c, Form), c.FindForm()), Form).Close())
        ProgramSession.Pump()
    End Sub

    ' Waits for a visible dialog that fits, then acts on it on the UI thread (once per dialog).
    Private Sub Answer(Of T As Form)(fits As Func(Of T, Boolean), act As Action(Of T))
        Dim deadline = DateTime.Now.AddSeconds(30)
        Do
            Dim done = ProgramSession.Ui(Function()
                                             Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible AndAlso Not answered.Contains(x) AndAlso fits(x))
                                             If f Is Nothing Then Return False
                                             answered.Add(f)
                                             act(f)
                                             Return True
                                         End Function)
            If done Then Return
            ProgramSession.Pump()
        Loop While DateTime.Now < deadline
        Assert.Fail("no " & GetType(T).Name & " came up; messages: " & String.Join(" | ", ProgramSession.Messages))
    End Sub

    ' Types text into the input box with this caption and presses OK.
    Private Sub Input(caption As String, text As String)
        Answer(Of Form)(Function(f) f.Text = caption AndAlso f.AcceptButton IsNot Nothing,
                        Sub(f)
                            f.Controls.OfType(Of DevExpress.XtraEditors.TextEdit)().Single().EditValue = text
                            f.AcceptButton.PerformClick()
                        End Sub)
    End Sub

    ' Picks the project in the project picker dialog and presses its OK.
    Private Sub PickProject(prj As Integer)
        Answer(Of frmPrjUser)(Function(f) f.diaPrjSelect,
                              Sub(f)
                                  f.dgvProjects.FocusedRowHandle = f.dgvProjects.LocateByValue("PrjMaId", prj)
                                  f.btnOk.PerformClick()
                              End Sub)
    End Sub

    ' Clicks an item whose handler shows dialogs; answer them, then call the returned action to wait for the end.
    Private Function Click(item As DevExpress.XtraBars.BarItem) As Action
        Dim failure As Exception = Nothing
        Dim r = main.BeginInvoke(New Action(Sub()
                                                Try
                                                    item.PerformClick()
                                                Catch ex As Exception
                                                    failure = ex
                                                End Try
                                            End Sub))
        Return Sub()
                   Assert.True(r.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(60)), "the click did not finish")
                   Assert.Null(failure)
               End Sub
    End Function

    ' The project's management page (Project Home) as the project list's "Project Management" opens it, on a tab.
    Private Function OpenProjectHome(prj As Integer, page As Func(Of frmProjectHome, DevExpress.XtraBars.Navigation.TabNavigationPage)) As frmProjectHome
        Dim home = ProgramSession.Ui(Function()
                                         StandardModule.OpenProject(prj)
                                         Return Application.OpenForms.OfType(Of frmProjectHome)().Single(Function(h) h.ProjectId = prj)
                                     End Function)
        ProgramSession.Ui(Sub() home.TabPane1.SelectedPage = page(home))
        ProgramSession.Pump()
        Return home
    End Function

    ' The project's folders, made from the folder template as Projects > Create/Update Prj Directory makes them.
    Private Shared Function Folders(prj As Integer) As String
        Dim dir = CaltaBex.modPrirolio.defDirectory & prj
        ProgramSession.Ui(Sub() CaltaBex.modPrirolio.AddFolders(dir, prj))
        Return dir
    End Function

    ' Home > Tasks lists every project's open tasks; a task typed into the grid is saved as an open task of the user,
    ' without a project, and Refresh still lists it.
    <Fact>
    Public Sub Tasks_NewTaskInGrid_IsSavedOpenForUser()
        ProgramSession.Ui(Sub() main.btnTasks.PerformClick())
        Dim f = ProgramSession.Find(Of frmTasks)()
        Try
            ProgramSession.Ui(Sub()
                                  f.dgvIssMa.AddNewRow()
                                  f.dgvIssMa.SetFocusedRowCellValue(f.colIssMaDe, tag)
                                  f.dgvIssMa.UpdateCurrentRow()
                              End Sub)
            Dim r = DbFixture.Row("SELECT * FROM issma WHERE IssMaDe = @p0", tag)
            DbFixture.Track("issma", "IssMaId", CInt(r!IssMaId))
            Assert.True(IsDBNull(r!PrjMaId))
            Assert.Equal(701, CInt(r!IssMaStId))
            Assert.Equal(CInt(modUsers.curUser), CInt(r!IssMaRes))
            ClickItem(f.btnRefresh)
            Assert.True(ProgramSession.Ui(Function() f.dgvIssMa.LocateByValue("IssMaDe", tag)) >= 0, "Refresh dropped the task")
        Finally
            Close(f)
        End Try
    End Sub

    ' Rule: the user picks the status "Closed" for a task: its completed date is stamped, and both are saved.
    <Fact>
    Public Sub Tasks_ClosingTask_StampsCompletedDate()
        Dim prj = NewProject()
        DbFixture.Exec("INSERT INTO issma (PrjMaId, CorMaId, IssMaStId, IssMaDe) VALUES (@p0, 0, 701, @p1)", prj, tag)
        ProgramSession.Ui(Sub() main.btnTasks.PerformClick())
        Dim f = ProgramSession.Find(Of frmTasks)()
        Try
            Dim h = ProgramSession.Ui(Function() f.dgvIssMa.LocateByValue("IssMaDe", tag))
            PickCell(f.dgvIssMa, h, "IssMaStId", "Closed")
            LeaveRow(f.dgvIssMa, ProgramSession.Ui(Function() GridOf(f.dgvIssMa).RowCount - 1), "IssMaDe")
            Dim r = DbFixture.Row("SELECT * FROM issma WHERE PrjMaId = @p0", prj)
            Assert.Equal(1, CInt(r!IssMaStId))
            Assert.InRange(CDate(r!IssMaDaCom), DateTime.Now.AddMinutes(-5), DateTime.Now.AddMinutes(5))
        Finally
            Close(f)
        End Try
    End Sub

    ' Tasks > Preview Task Summary shows the summary of the task the user clicked (its status in the header).
    <Fact>
    Public Sub Tasks_PreviewTaskSummary_ShowsClickedTask()
        Dim prj = NewProject()
        DbFixture.Exec("INSERT INTO issma (PrjMaId, CorMaId, IssMaStId, IssMaDe) VALUES (@p0, 0, 701, @p1)", prj, tag)
        ProgramSession.Ui(Sub() main.btnTasks.PerformClick())
        Dim f = ProgramSession.Find(Of frmTasks)()
        Dim preview As Form = Nothing
        Try
            ClickCell(f.dgvIssMa, ProgramSession.Ui(Function() f.dgvIssMa.LocateByValue("IssMaDe", tag)), "IssMaDe")
            ProgramSession.Ui(Sub() f.btnPreviewTaskSummary.PerformClick())
            preview = ProgramSession.Find(Of DevExpress.XtraPrinting.Preview.PrintPreviewRibbonFormEx)()
            Dim text = ProgramSession.Ui(Function() preview.Controls.OfType(Of TextBox)().Single().Text)
            Assert.Contains("Prirolio Task Update - Status: Open", text)
            Assert.Contains(tag, text)
        Finally
            If preview IsNot Nothing Then Close(preview)
            Close(f)
        End Try
    End Sub

    ' A project's Tasks (StandardModule.OpenProjectTasks, as the project list's Tasks opens them) open the project's
    ' tasks window also while the project's management window is open, and the other way round.
    <Fact>
    Public Sub Tasks_ProjectTasksAndManagementWindow_OpenBesideEachOther()
        Dim prj = NewProject()
        Dim home = OpenProjectHome(prj, Function(h) h.tnpDashboard)
        Dim f As frmTasks = Nothing
        Try
            f = ProgramSession.Ui(Function()
                                      StandardModule.OpenProjectTasks(prj)
                                      Return Application.OpenForms.OfType(Of frmTasks)().SingleOrDefault(Function(t) t.projectId = CStr(prj))
                                  End Function)
            Assert.NotNull(f)
            Close(home)
            home = OpenProjectHome(prj, Function(h) h.tnpDashboard)
        Finally
            If f IsNot Nothing Then Close(f)
            Close(home)
        End Try
    End Sub

    ' Project Home > Contacts > Add Contact puts the picked contact on the project team, also after a company
    ' (a team row without a contact, as Add Company leaves it).
    <Fact>
    Public Sub ProjectTeam_AddContact_SavesTeamMember()
        Dim prj = NewProject()
        DbFixture.Exec("INSERT INTO project_team (ProjectId, CompanyId) VALUES (@p0, 1)", prj)
        Dim home = OpenProjectHome(prj, Function(h) h.tnpContacts)
        Try
            Dim done = Click(home.Contacts.btnAddContacts)
            Dim d = ProgramSession.Find(Of diaSelectContacts)()
            TickRow(d.dgvSelectContacts, ProgramSession.Ui(Function() d.dgvSelectContacts.LocateByValue("AddCoCnId", 1)))
            ProgramSession.Ui(Sub() d.btnDiaOK.PerformClick())
            done()
            Dim r = DbFixture.Row("SELECT * FROM project_team WHERE ProjectId = @p0 AND ContactId = 1", prj)
            Assert.Equal(1, CInt(r!CompanyId))
            Assert.Equal(2, ProgramSession.Ui(Function() home.Contacts.dgvPrjContacts.RowCount))
        Finally
            Close(home)
        End Try
    End Sub

    ' Contacts > Export Emails writes the team's e-mail list into the project's Setup folder and opens the folder.
    <Fact>
    Public Sub ProjectTeam_ExportEmails_WritesTheListIntoTheSetupFolder()
        Dim prj = NewProject()
        DbFixture.Exec("INSERT INTO project_team (CompanyId, ContactId, ProjectId) VALUES (1, 1, @p0)", prj)
        Dim dir = Folders(prj)
        Dim log = IO.Path.Combine(IO.Path.GetTempPath(), "pm2-" & Guid.NewGuid().ToString("N") & ".log")
        Environment.SetEnvironmentVariable("PRIROLIO_OPEN_LOG", log)
        Dim home = OpenProjectHome(prj, Function(h) h.tnpContacts)
        Try
            ProgramSession.Ui(Sub() home.Contacts.btnEmailExcel.PerformClick())
            Assert.True(IO.File.Exists(IO.Path.Combine(dir, "Setup", prj & " Email List.xlsx")))
            ProgramSession.Pump(1000)
            Assert.Equal({"explorer.exe " & dir & "\Setup"}, IO.File.ReadAllLines(log))
        Finally
            Close(home)
            IO.Directory.Delete(dir, True)
        End Try
    End Sub

    ' Home > RFI > New RFI asks for the project, subject and description and saves the RFI.
    <Fact>
    Public Sub Rfi_NewRfi_SavesSubjectDescriptionForPickedProject()
        Dim prj = NewProject()
        ProgramSession.Ui(Sub() main.btnRFI.PerformClick())
        Dim uc = ProgramSession.Find(Of xucRFI)()
        Try
            Dim done = Click(uc.btnNewRFI)
            PickProject(prj)
            Input("New RFI", tag & " subject")
            Input("New RFI", tag & " question")
            done()
            Dim r = DbFixture.Row("SELECT * FROM rfimaster WHERE PrjMaId = @p0", prj)
            Assert.Equal(tag & " subject", r!RfimaSj)
            Assert.Equal(tag & " question", r!RfimaDe)
            Assert.Equal("1", CStr(r!RfimaStId))
        Finally
            Close(uc)
        End Try
    End Sub

    ' RFI > Send on Project Home writes the RFI's PDF into the project's RFI folder for the draft.
    <Fact>
    Public Sub Rfi_Send_WritesThePdfIntoTheProjectsRfiFolder()
        Dim prj = NewProject()
        DbFixture.Exec("INSERT INTO rfimaster (PrjMaId, RfimaStId, RfimaNu, RfimaSj, RfimaSentTo, RfimaSentBy, RfimaSentDa) VALUES (@p0, '1', 1, 'Door frame', 1, 1, NOW())", prj)
        Dim dir = Folders(prj)
        Dim home = OpenProjectHome(prj, Function(h) h.tnpRfi)
        Try
            ProgramSession.Ui(Sub()
                                  home.RFI.dgvPrjRfi.FocusedRowHandle = 0
                                  home.RFI.btnPrjRfiSend.PerformClick()
                              End Sub)
            Assert.True(IO.File.Exists(IO.Path.Combine(dir, "RFI", prj & "_1_1_Door_frame.pdf")), String.Join(" | ", ProgramSession.Messages))
        Finally
            Close(home)
            IO.Directory.Delete(dir, True)
        End Try
    End Sub

    ' Home > Submittals > New Submittal asks for the project and description and saves a submittal due now.
    <Fact>
    Public Sub Submittals_NewSubmittal_SavesForPickedProject()
        Dim prj = NewProject()
        ProgramSession.Ui(Sub() main.btnSubmittals.PerformClick())
        Dim f = ProgramSession.Find(Of frmPrjSubmittals)()
        Try
            Dim done = Click(f.btnNewSubmittal)
            PickProject(prj)
            Input("New Submittal", tag)
            done()
            Dim r = DbFixture.Row("SELECT * FROM subma WHERE PrjMaId = @p0", prj)
            Assert.Equal(tag, r!SubMaDe)
            Assert.Equal(10, CInt(r!SubStId))
            Assert.Equal(CInt(modUsers.curUser), CInt(r!SubMaBy))
        Finally
            Close(f)
        End Try
    End Sub

    ' Home > Submittals > Upload File stores the file picked in the file dialog, byte for byte; Preview leaves the
    ' sent date empty; Send writes the submittal's PDF into its project's Submittals folder.
    <Fact>
    Public Sub Submittals_Send_WritesThePdfIntoTheProjectsSubmittalsFolder()
        Dim prj = NewProject()
        DbFixture.Exec("INSERT INTO subma (PrjMaId, SubStId, SubMaNu, SubMaDe, SubMaTo) VALUES (@p0, 10, 1, @p1, 1)", prj, tag)
        Dim dir = Folders(prj)
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), tag.Replace(" ", "_") & ".pdf")
        IO.File.WriteAllBytes(file, {37, 80, 68, 70, 45})
        Dim outbox = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "pm-outbox-" & Guid.NewGuid().ToString("N"))).FullName
        ProgramSession.Ui(Sub() main.btnSubmittals.PerformClick())
        Dim f = ProgramSession.Find(Of frmPrjSubmittals)()
        Try
            ProgramSession.Ui(Sub() f.dgvPrjSubmittals.FocusedRowHandle = f.dgvPrjSubmittals.LocateByValue("SubMaDe", tag))
            Dim done = Click(f.btnUpload)
            Answer(Of Form)(Function(d) d.Text = "Open", Sub(d) d.Activate())
            ProgramSession.Pump(500)
            Type(file)
            Key("Return")
            done()
            Assert.Equal(IO.File.ReadAllBytes(file), CType(DbFixture.Row("SELECT SubMaFile FROM subma WHERE SubMaDe = @p0", tag)!SubMaFile, Byte()))
            ProgramSession.Answers.Enqueue(DialogResult.Yes) ' "No Vender has been selected, do you want to continue?"
            ProgramSession.Ui(Sub()
                                  f.dgvPrjSubmittals.FocusedRowHandle = f.dgvPrjSubmittals.LocateByValue("SubMaDe", tag)
                                  f.btnPreview.PerformClick()
                              End Sub)
            Close(ProgramSession.Ui(Function() Application.OpenForms.OfType(Of DevExpress.XtraPrinting.Preview.PrintPreviewRibbonFormEx)().Last()))
            Assert.IsType(Of DBNull)(DbFixture.Row("SELECT SubMaDaSen FROM subma WHERE SubMaDe = @p0", tag)!SubMaDaSen)
            ProgramSession.Answers.Enqueue(DialogResult.Yes) ' "No Vender has been selected, do you want to continue?"
            Environment.SetEnvironmentVariable("PRIROLIO_OUTLOOK_OUTBOX", outbox)
            ProgramSession.Ui(Sub()
                                  f.dgvPrjSubmittals.FocusedRowHandle = f.dgvPrjSubmittals.LocateByValue("SubMaDe", tag)
                                  f.btnSend.PerformClick()
                              End Sub)
            Assert.Single(IO.Directory.GetFiles(IO.Path.Combine(dir, "Submittals"), prj & "_*.pdf"))
            ' The mail names the row's project, also in this list of all projects' submittals.
            Assert.Contains("for: " & tag, IO.File.ReadAllText(IO.Directory.GetFiles(outbox).Single()))
        Finally
            Close(f)
            IO.Directory.Delete(outbox, True)
            IO.Directory.Delete(dir, True)
            IO.File.Delete(file)
        End Try
    End Sub

    ' Home > Dig Notices (811) > New Bluestake asks for the project and description and saves the notice.
    <Fact>
    Public Sub DigNotices_NewNotice_SavesForPickedProject()
        Dim prj = NewProject()
        ProgramSession.Ui(Sub() main.btnBluestake.PerformClick())
        Dim f = ProgramSession.Find(Of frmBluestake)()
        Try
            Dim done = Click(f.btnNewBluestake)
            PickProject(prj)
            Input("New Bluestake", tag)
            done()
            Dim r = DbFixture.Row("SELECT * FROM bluma WHERE PrjMaId = @p0", prj)
            Assert.Equal(tag, r!BluMaDe)
            Assert.Equal("1", CStr(r!BluMaStatus))
        Finally
            Close(f)
        End Try
    End Sub

    ' On Project Home: the RFI, Submittals and Dig Notices tabs list only this project's rows (a notice with
    ' its damage incidents), not those of other projects; Preview on the Submittals tab leaves the sent date empty.
    <Fact>
    Public Sub ProjectHome_RfiSubmittalAndDigNoticeTabs_ListOnlyThisProject()
        Dim prj = NewProject()
        Dim other = NewProject()
        For Each p In {prj, other}
            DbFixture.Exec("INSERT INTO rfimaster (PrjMaId, RfimaStId, RfimaSj) VALUES (@p0, '1', @p1)", p, tag)
            DbFixture.Exec("INSERT INTO subma (PrjMaId, SubStId, SubMaDe, SubMaTo) VALUES (@p0, 10, @p1, 1)", p, tag)
            Dim blu = DbFixture.Row("SELECT IFNULL(MAX(BluMaId), 10000) + 1 FROM bluma")(0)
            DbFixture.Exec("INSERT INTO bluma (BluMaId, PrjMaId, BluMaStatus, BluMaDe) VALUES (@p0, @p1, '1', @p2)", blu, p, tag)
            DbFixture.Exec("INSERT INTO bludam (BluMaId, PrjMaId, BluDamDe) VALUES (@p0, @p1, @p2)", blu, p, tag)
        Next
        Dim home = OpenProjectHome(prj, Function(h) h.tnpRfi)
        Try
            For Each page In {home.tnpSubmittals, home.tnpDigNotices}
                ProgramSession.Ui(Sub() home.TabPane1.SelectedPage = page)
                ProgramSession.Pump()
            Next
            Dim views = {home.RFI.dgvPrjRfi, home.Submittals.dgvPrjSubmittals, home.DigNotices.dgvPrjBluestake}
            For Each gv In views
                Assert.Equal({prj}, ProgramSession.Ui(Function() Enumerable.Range(0, gv.RowCount).Select(Function(h) CInt(gv.GetRowCellValue(h, "PrjMaId"))).ToArray()))
            Next
            Assert.Single(ProgramSession.Ui(Function() home.DigNotices.dgvPrjBluestake.GetDataRow(0).GetChildRows("blumabludam")))
            ProgramSession.Answers.Enqueue(DialogResult.Yes) ' "No Vender has been selected, do you want to continue?"
            ProgramSession.Ui(Sub()
                                  home.Submittals.dgvPrjSubmittals.FocusedRowHandle = 0
                                  home.Submittals.btnPreview.PerformClick()
                              End Sub)
            Close(ProgramSession.Ui(Function() Application.OpenForms.OfType(Of DevExpress.XtraPrinting.Preview.PrintPreviewRibbonFormEx)().Last()))
            Assert.IsType(Of DBNull)(DbFixture.Row("SELECT SubMaDaSen FROM subma WHERE PrjMaId = @p0", prj)!SubMaDaSen)
        Finally
            Close(home)
        End Try
    End Sub

    ' Project Home > Credentials: an account typed into the grid for a user picked from the list is saved for the
    ' project; Account List shows the project's accounts with the project named in the footer, User Accounts the
    ' accounts of the clicked row's user.
    <Fact>
    Public Sub Credentials_TypedAccount_IsSavedAndListed()
        Dim prj = NewProject()
        Dim home = OpenProjectHome(prj, Function(h) h.tnpCredentials)
        Dim previews As New List(Of Form)
        Try
            Dim gv = home.Credentials.dgvPrjITServices
            TypeCell(gv, 0, "ItAccDesc", tag)
            PickCell(gv, 0, "ItAccUser", "Demo Administrator")
            TypeCell(gv, 0, "ItAccLogin", "site-login")
            LeaveRow(gv, 1, "ItAccDesc")
            Dim r = DbFixture.Row("SELECT * FROM itacc WHERE PrjMaId = @p0", prj)
            Assert.Equal(tag, r!ItAccDesc)
            Assert.Equal("site-login", r!ItAccLogin)
            Assert.Equal(1, CInt(r!ItAccUser))
            For Each item In {home.Credentials.btnAccountList, home.Credentials.btnUserAccounts}
                ClickCell(gv, 0, "ItAccDesc")
                ProgramSession.Ui(Sub() item.PerformClick())
                Dim preview = ProgramSession.Ui(Function() Application.OpenForms.OfType(Of DevExpress.XtraPrinting.Preview.PrintPreviewRibbonFormEx)().LastOrDefault(Function(x) Not previews.Contains(x)))
                Assert.True(preview IsNot Nothing, item.Caption & " showed nothing: " & String.Join(" | ", ProgramSession.Messages))
                previews.Add(preview)
                Assert.Contains(tag, ProgramSession.Ui(Function() preview.Controls.OfType(Of TextBox)().Single().Text))
            Next
            Assert.Contains("Account Info For: " & prj & " " & tag, ProgramSession.Ui(Function() previews(0).Controls.OfType(Of TextBox)().Single().Text))
        Finally
            previews.ForEach(Sub(p) Close(p))
            Close(home)
        End Try
    End Sub

    ' Home > Asset Tree: two assets typed one after the other are saved at the top level, and an edit of the first
    ' is saved too (each save on its own connection, under the id the program gave the row).
    <Fact>
    Public Sub AssetTree_TwoTypedAssetsAndAnEdit_AreSaved()
        ProgramSession.Ui(Sub() main.btnAssetTree.PerformClick())
        Dim f = ProgramSession.Find(Of frmAssetTree)()
        Try
            Dim a = ProgramSession.Ui(Function() GridOf(f.dgvAssets).RowCount - 1)
            TypeCell(f.dgvAssets, a, "AssetMaDesc", tag & " A")
            TypeCell(f.dgvAssets, a + 1, "AssetMaDesc", tag & " B")
            TypeCell(f.dgvAssets, a, "AssetMaDesc", tag & " A2")
            LeaveRow(f.dgvAssets, a + 1, "AssetMaDesc")
            Dim rows = DbFixture.Rows("SELECT * FROM asset_ma WHERE AssetMaDesc LIKE @p0 ORDER BY AssetMaId", tag & "%")
            For Each r In rows
                DbFixture.Track("asset_ma", "AssetMaId", CInt(r!AssetMaId))
            Next
            Assert.True({tag & " A2", tag & " B"}.SequenceEqual(rows.Select(Function(r) CStr(r!AssetMaDesc))), "saved: " & String.Join(" | ", rows.Select(Function(r) r!AssetMaDesc)) & "; messages: " & String.Join(" | ", ProgramSession.Messages))
            Assert.All(rows, Sub(r) Assert.Equal(1, CInt(r!AssetMaLevel)))
        Finally
            Close(f)
        End Try
    End Sub

    ' The tree shows a level-2 asset under its parent (AssetMaParent).
    <Fact>
    Public Sub AssetTree_ChildAsset_ShowsUnderItsParent()
        Dim parent = DbFixture.Track("asset_ma", "AssetMaId", CInt(DbFixture.Scalar("SELECT IFNULL(MAX(AssetMaId), 10000) + 1 FROM asset_ma")))
        DbFixture.Exec("INSERT INTO asset_ma (AssetMaId, AssetMaDesc, AssetMaLevel) VALUES (@p0, @p1, 1)", parent, tag)
        DbFixture.Exec("INSERT INTO asset_ma (AssetMaId, AssetMaDesc, AssetMaLevel, AssetMaParent) VALUES (@p0, @p1, 2, @p2)",
                       DbFixture.Track("asset_ma", "AssetMaId", parent + 1), tag & " child", parent)
        ProgramSession.Ui(Sub() main.btnAssetTree.PerformClick())
        Dim f = ProgramSession.Find(Of frmAssetTree)()
        Try
            Dim children = ProgramSession.Ui(Function() f.dgvAssets.GetDataRow(f.dgvAssets.LocateByValue("AssetMaDesc", tag)).GetChildRows("asset_lev_2"))
            Assert.Equal(tag & " child", Assert.Single(children)!AssetMaDesc)
        Finally
            Close(f)
        End Try
    End Sub
End Class
