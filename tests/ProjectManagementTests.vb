Imports Prirolio

' Project management (tasks, project team, RFIs, submittals, dig notices, credentials) and the asset tree, started
' as a user starts them; each test asserts the rows the job writes.
Public Class ProjectManagementTests
    Implements IDisposable

    Private ReadOnly main As frmMaster = ProgramSession.Main
    Private ReadOnly tag As String = "PM " & Guid.NewGuid().ToString("N").Substring(0, 8)

    Public Sub Dispose() Implements IDisposable.Dispose
        DbFixture.Cleanup()
    End Sub

    ' A project that the project picker lists (status 1).
    Private Function PickableProject() As Integer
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
                                             Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible AndAlso x.Tag Is Nothing AndAlso fits(x))
                                             If f Is Nothing Then Return False
                                             f.Tag = "answered"
                                             act(f)
                                             Return True
                                         End Function)
            If done Then Return
            ProgramSession.Pump()
        Loop While DateTime.Now < deadline
        Assert.Fail("no dialog came up; messages: " & String.Join(" | ", ProgramSession.Messages) & "; open: " &
                    ProgramSession.Ui(Function() String.Join(", ", Application.OpenForms.Cast(Of Form)().Select(Function(x) x.GetType().Name & "/" & x.Text & "/" & x.Visible & "/" & Convert.ToString(x.Tag)))))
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

    ' The project's management page (Project Home), as the project list's "Project Management" opens it.
    Private Function OpenProjectHome(prj As Integer) As frmProjectHome
        ProgramSession.Ui(Sub() StandardModule.OpenProject(prj))
        Return ProgramSession.Find(Of frmProjectHome)()
    End Function

    ' PM-1: Home > Tasks lists every project's open tasks; a task typed into the grid is saved as an open task of the user.
    <Fact>
    Public Sub Tasks_NewTaskInGrid_IsSavedOpenForUser()
        Dim prj = DbFixture.NewProject()
        ProgramSession.Ui(Sub() main.btnTasks.PerformClick())
        Dim f = ProgramSession.Find(Of frmTasks)()
        Try
            ProgramSession.Ui(Sub()
                                  f.dgvIssMa.AddNewRow()
                                  f.dgvIssMa.SetFocusedRowCellValue("PrjMaId", prj)
                                  f.dgvIssMa.SetFocusedRowCellValue(f.colIssMaDe, tag)
                                  f.dgvIssMa.UpdateCurrentRow()
                              End Sub)
            Dim r = DbFixture.Row("SELECT * FROM issma WHERE PrjMaId = @p0", prj)
            Assert.Equal(tag, r!IssMaDe)
            Assert.Equal(701, CInt(r!IssMaStId))
            Assert.Equal(CInt(modUsers.curUser), CInt(r!IssMaRes))
        Finally
            Close(f)
        End Try
    End Sub

    ' PM-2: Project Home > Contacts > Add Contact puts the picked contact on the project team.
    <Fact>
    Public Sub ProjectTeam_AddContact_SavesTeamMember()
        Dim prj = DbFixture.NewProject()
        Dim home = OpenProjectHome(prj)
        Try
            Dim done = Click(home.Contacts.btnAddContacts)
            Answer(Of diaSelectContacts)(Function(d) True,
                                         Sub(d)
                                             d.dtSelectContacts.Select("AddCoCnId = 1").Single()!Selected = True
                                             d.btnDiaOK.PerformClick()
                                         End Sub)
            done()
            Dim r = DbFixture.Row("SELECT * FROM project_team WHERE ProjectId = @p0", prj)
            Assert.Equal(1, CInt(r!ContactId))
            Assert.Equal(1, CInt(r!CompanyId))
            Assert.Equal(1, ProgramSession.Ui(Function() home.Contacts.dgvPrjContacts.RowCount))
        Finally
            Close(home)
        End Try
    End Sub

    ' PM-3: Home > RFI > New RFI asks for the project, subject and description and saves the RFI.
    <Fact>
    Public Sub Rfi_NewRfi_SavesSubjectDescriptionForPickedProject()
        Dim prj = PickableProject()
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

    ' PM-4: Home > Submittals > New Submittal asks for the project and description and saves a submittal due now.
    <Fact>
    Public Sub Submittals_NewSubmittal_SavesForPickedProject()
        Dim prj = PickableProject()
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

    ' PM-5: Home > Dig Notices (811) > New Bluestake asks for the project and description and saves the notice.
    <Fact>
    Public Sub DigNotices_NewNotice_SavesForPickedProject()
        Dim prj = PickableProject()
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

    ' PM-6: Project Home > Credentials: an account typed into the grid is saved for the project.
    <Fact>
    Public Sub Credentials_NewAccountInGrid_IsSavedForProject()
        Dim prj = DbFixture.NewProject()
        Dim home = OpenProjectHome(prj)
        Try
            ProgramSession.Ui(Sub()
                                  Dim gv = home.Credentials.dgvPrjITServices
                                  gv.AddNewRow()
                                  gv.SetFocusedRowCellValue("ItAccDesc", tag)
                                  gv.SetFocusedRowCellValue("ItAccLogin", "site-login")
                                  gv.UpdateCurrentRow()
                              End Sub)
            Dim r = DbFixture.Row("SELECT * FROM itacc WHERE PrjMaId = @p0", prj)
            Assert.Equal(tag, r!ItAccDesc)
            Assert.Equal("site-login", r!ItAccLogin)
        Finally
            Close(home)
        End Try
    End Sub

    ' W-1: Home > Asset Tree: an asset typed into the top level is saved as a level-1 asset.
    <Fact>
    Public Sub AssetTree_NewAsset_IsSavedAtTopLevel()
        ProgramSession.Ui(Sub() main.btnAssetTree.PerformClick())
        Dim f = ProgramSession.Find(Of frmAssetTree)()
        Try
            ProgramSession.Ui(Sub()
                                  f.dgvAssets.AddNewRow()
                                  f.dgvAssets.SetFocusedRowCellValue(f.colAssetMaDesc, tag)
                                  f.dgvAssets.UpdateCurrentRow()
                              End Sub)
            Dim r = DbFixture.Row("SELECT * FROM asset_ma WHERE AssetMaDesc = @p0", tag)
            DbFixture.Track("asset_ma", "AssetMaId", CInt(r!AssetMaId))
            Assert.Equal(1, CInt(r!AssetMaLevel))
            Assert.Equal(1, CInt(r!AssetMaTypeId))
        Finally
            Close(f)
        End Try
    End Sub
End Class
