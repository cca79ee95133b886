Imports System.IO
Imports System.Reflection
Imports MySqlConnector
Imports Prirolio

' Session, shell, home and Address book & contacts, driven through the program as a user drives them.
Public Class SessionAddressBookTests

    Private Shared Function Db(sql As String, ParamArray values() As Object) As Object
        Return DbFixture.Scalar(sql, values)
    End Function

    Private Shared Function Unique(prefix As String) As String
        ' The "N" format is 32 hex digits with no hyphens, so Unique("AB2") gives "AB2 " plus
        ' eight of them: 12 characters in all. The random suffix lets each test find and delete
        ' only its own rows, even when earlier runs left rows behind.
        Return prefix & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ' Clicks a main-window ribbon item (some are Private fields of frmMaster) as the user does.
    Private Shared Sub ClickMain(name As String, Optional later As Boolean = False)
        Dim main = ProgramSession.Main
        ' Looks up a property by name, with the NonPublic flag so items that are not public are
        ' found too. A wrong name makes GetProperty return Nothing, and the GetValue call then
        ' throws.
        Dim item = CType(GetType(frmMaster).GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(main), DevExpress.XtraBars.BarItem)
        ' With later, BeginInvoke queues the click and returns at once. The test can then go on
        ' while the handler runs, as the Issue test needs in order to find and fill the dialog
        ' that the click opens. Otherwise the click goes through ProgramSession.Ui.
        If later Then main.BeginInvoke(Sub() item.PerformClick()) Else ProgramSession.Ui(Sub() item.PerformClick())
    End Sub

    ' The lines the shell's open handler (stubs/shell/xdg-open) was given from now on.
    Private Shared Function OpenLog() As String
        ' A fresh name on each call keeps an earlier test's log from being read as this one's. The
        ' file is not created here; Opened waits for it to appear. The variable is set on the test
        ' process, so the program reads the new path from then on.
        Dim log = Path.Combine(Path.GetTempPath(), "j1-open-" & Guid.NewGuid().ToString("N") & ".log")
        Environment.SetEnvironmentVariable("PRIROLIO_OPEN_LOG", log)
        Return log
    End Function

    Private Shared Function Opened(log As String) As String
        Dim deadline = DateTime.Now.AddSeconds(10)
        ' Polls every 100 ms for up to 10 seconds, because the file appears only when the open
        ' handler runs, and that may be after the click has returned.
        While Not File.Exists(log) AndAlso DateTime.Now < deadline
            Threading.Thread.Sleep(100)
        End While
        Assert.True(File.Exists(log), "nothing was opened: " & String.Join(" | ", ProgramSession.Messages))
        ' Single throws unless the log holds exactly one line, so an empty log or two opens from
        ' one click also fail the test.
        Return File.ReadAllLines(log).Single()
    End Function

    ' Error path: a wrong password ends in the program's own "Invalid Credentials" message and Logout
    ' (Environment.Exit), so it runs in a child Prirolio.exe with a clean HOME (the login form shows the saved defaults).
    <Fact>
    Public Sub LogIn_WrongPassword_ShowsInvalidCredentialsAndEndsWithoutMainWindow()
        ' Each run gets its own empty HOME, so no settings or logs from another run can make the
        ' login form behave differently.
        Dim home = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "j1-login-" & Guid.NewGuid().ToString("N"))).FullName
        Dim psi As New ProcessStartInfo("mono", "--debug Prirolio.exe") With {
            .UseShellExecute = False, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory,
            .RedirectStandardOutput = True, .RedirectStandardError = True}
        psi.EnvironmentVariables("HOME") = home
        ' With the XDG variables removed, the child keeps its data and config under the new HOME.
        ' The reads of user.config and .local/share below depend on this.
        psi.EnvironmentVariables.Remove("XDG_DATA_HOME")
        psi.EnvironmentVariables.Remove("XDG_CONFIG_HOME")
        Using p = Process.Start(psi)
            ' Reading both redirected streams asynchronously keeps the child from stalling on a
            ' full pipe.
            p.BeginOutputReadLine()
            p.BeginErrorReadLine()
            Try
                Dim login = Xdo("search --sync --onlyvisible --name ""^Fabrikam Data Services$""").Split(ChrW(10)).First()
                ' Records the OK windows that are already visible, so the loop below can take only
                ' a window that appears later, by using Except.
                Dim okBefore = Xdo("search --onlyvisible --name ""^OK$""").Split(ChrW(10))
                Threading.Thread.Sleep(2000)
                Xdo("windowfocus " & login)
                Xdo("mousemove --window " & login & " 200 100 click 1")
                Threading.Thread.Sleep(1000)
                ' End, then twelve BackSpaces, erases up to twelve characters of the field's saved
                ' value before wrong-pw is typed.
                Xdo("key Tab End")
                Xdo("key --repeat 12 BackSpace")
                Xdo("type wrong-pw")
                Xdo("key Return")
                ' The message box's OK button is a window of its own.
                Dim ok = ""
                Dim deadline = DateTime.Now.AddSeconds(60)
                ' Stops when a new OK window is found, after 60 seconds, or when the child exits.
                ' FirstOrDefault gives Nothing when there is no new window, and in Visual Basic
                ' Nothing = "" is True, so the loop keeps polling.
                While ok = "" AndAlso DateTime.Now < deadline AndAlso Not p.HasExited
                    ok = Xdo("search --onlyvisible --name ""^OK$""").Split(ChrW(10)).Except(okBefore).FirstOrDefault()
                    If ok = "" Then Threading.Thread.Sleep(500)
                End While
                Assert.False(String.IsNullOrEmpty(ok), "no message box showed")
                ' Clicks 10 pixels in from the top-left corner of the OK window itself.
                Xdo("mousemove --window " & ok & " 10 10 click 1")
                Assert.True(p.WaitForExit(60000), "the program did not end")
                Assert.Equal(1, p.ExitCode) ' Logout's Environment.Exit(1)
                ' Exactly one user.config must exist under the temporary HOME. It holds the typed
                ' password even though the login failed.
                Dim saved = File.ReadAllText(Directory.GetFiles(home, "user.config", SearchOption.AllDirectories).Single())
                Assert.Contains("<value>wrong-pw</value>", saved)
                Dim logs = Path.Combine(home, ".local", "share", "Prirolio 26.1", "Logs")
                ' Passes when there is no Logs folder, or when no file in it contains "Login
                ' Successful".
                Assert.False(Directory.Exists(logs) AndAlso Directory.GetFiles(logs).Any(Function(f) File.ReadAllText(f).Contains("Login Successful")))
            Finally
                ' Runs when an assert failed while the child was still open, so no stray process
                ' outlives the test before its HOME is deleted.
                If Not p.HasExited Then p.Kill()
                Directory.Delete(home, True)
            End Try
        End Using
    End Sub

    ' The Home tab lists the user's projects (Prirolio_MyProjects) grouped by status.
    <Fact>
    Public Sub Home_MyProjectsShowsTheUsersProjectUnderItsStatus()
        Dim name = Unique("S2 mine")
        ' The insert and LAST_INSERT_ID run in one batch on one connection, so id is this row's
        ' key. CurUserId ties the project to the signed-in user, so it belongs in that user's
        ' list.
        Dim id = CInt(Db("INSERT INTO prjma (PrjMaDe, PrjStPhId, PrjTyId, PrjMaEstId) VALUES (@p0, 2, 1, @p1); SELECT LAST_INSERT_ID()", name, CaltaBex.modPrirolio.CurUserId))
        Try
            Dim home = ProgramSession.Find(Of frmUserHome)()
            Assert.NotNull(home)
            ' The list is (re)loaded as after the Home page's New Project.
            ProgramSession.Ui(Sub() LoadMyProjects())
            Dim tile = ProgramSession.Ui(Function()
                                             ' LocateByValue gives a negative handle when no row
                                             ' has this id. The lambda then returns Nothing, so
                                             ' the Equal below fails and shows the value instead
                                             ' of throwing.
                                             Dim h = home.tlvMyProjects.LocateByValue("PrjMaId", id)
                                             ' Joining name and status with "|" lets one Equal
                                             ' check both. The expected status text is read from
                                             ' prjstph for status 2 rather than written into the
                                             ' test.
                                             Return If(h < 0, Nothing, home.tlvMyProjects.GetRowCellValue(h, "PrjMaDe") & "|" & home.tlvMyProjects.GetRowCellValue(h, "Status"))
                                         End Function)
            Assert.Equal(name & "|" & CStr(Db("SELECT PrjStPhDe FROM prjstph WHERE PrjStPhId=2")), tile)
        Finally
            ' Deletes by key even when an assert failed.
            Db("DELETE FROM prjma WHERE PrjMaId=@p0", id)
        End Try
    End Sub

    ' Help opens the vendor's support site in the browser.
    <Fact>
    Public Sub Help_OpensSupportSite()
        Dim log = OpenLog()
        ClickMain("btnHelp")
        ' Opened takes the single line that the handler logged for this click.
        Assert.Equal("https://support.vendor.example/", Opened(log))
    End Sub

    ' Issue-Idea submits the text as a support ticket to the operations database.
    <Fact>
    Public Sub SubmitIssue_WritesTicketToOperationsDatabase()
        Dim text = Unique("S5 issue")
        ' Posted with later, so the test can find and fill the dialog that the click opens.
        ClickMain("btnIssue", later:=True)
        Dim dlg = ProgramSession.Find(Of frmSubmitIssue)()
        Assert.NotNull(dlg)
        ProgramSession.Ui(Sub() dlg.medIssue.Text = text)
        ProgramSession.Ui(Sub() dlg.btnSubmit.PerformClick())
        ProgramSession.Pump()
        Dim ops = CaltaBex.modPrirolio.csPrirolioOperations
        Try
            ' CONCAT_WS joins the four columns into one string, so one Equal checks the whole
            ' ticket. The query runs on the operations connection, not the main one.
            Assert.Equal("1|100020|418|0", CStr(DbFixture.ScalarOn(ops, "SELECT CONCAT_WS('|', IssMaRes, PrjMaId, IssMaTyId, IssMaStId) FROM issma WHERE IssMaDe=@p0", text)))
            ' A count of zero in the main database shows the ticket was written only to the
            ' operations database.
            Assert.Equal(0L, CLng(Db("SELECT COUNT(*) FROM issma WHERE IssMaDe=@p0", text)))
            ' The dialog must have closed after the submit.
            Assert.False(ProgramSession.Ui(Function() dlg.Visible))
        Finally
            DbFixture.ScalarOn(ops, "DELETE FROM issma WHERE IssMaDe=@p0", text)
        End Try
    End Sub

    Private Shared Function OpenAddressBook() As frmAddressBook
        ClickMain("btnAddressBook")
        Dim f = ProgramSession.Find(Of frmAddressBook)()
        Assert.NotNull(f)
        Return f
    End Function

    ' Types a value into a grid cell as the user does (the grid's own cell, not the row behind it).
    Private Shared Sub TypeCell(view As DevExpress.XtraGrid.Views.Grid.GridView, rowHandle As Integer, column As DevExpress.XtraGrid.Columns.GridColumn, value As Object)
        ' Searches every DataGridView inside the grid control for the column whose Tag is the
        ' given GridColumn; First throws if there is none. rowHandle is then used directly as that
        ' grid's row index.
        Dim cells = Grids(view.GridControl).SelectMany(Function(g) g.Columns.Cast(Of DataGridViewColumn)()).First(Function(c) c.Tag Is column)
        cells.DataGridView.Rows(rowHandle).Cells(cells.Index).Value = value
    End Sub

    ''' <summary>
    ''' Depth-first: each control is yielded before the grids inside it.
    ''' </summary>
    Private Shared Iterator Function Grids(c As Control) As IEnumerable(Of DataGridView)
        If TypeOf c Is DataGridView Then Yield CType(c, DataGridView)
        For Each child As Control In c.Controls
            For Each g In Grids(child)
                Yield g
            Next
        Next
    End Function

    ' A company added in the address book is saved, an edit of it is saved, a delete removes it.
    <Fact>
    Public Sub AddressBook_AddEditDeleteCompanySavesToAddcoma()
        Dim name = Unique("AB1 Co")
        Dim f = OpenAddressBook()
        Try
            ProgramSession.Ui(Sub()
                                  f.dgvCompany.AddNewRow()
                                  f.dgvCompany.SetFocusedRowCellValue(f.colAddCoNm, name)
                                  ' UpdateCurrentRow commits the new row. The count read right
                                  ' after it shows the save happened during that call.
                                  f.dgvCompany.UpdateCurrentRow()
                              End Sub)
            Assert.Equal(1L, CLng(Db("SELECT COUNT(*) FROM addcoma WHERE AddCoNm=@p0", name)))
            ProgramSession.Ui(Sub()
                                  ' Focuses the company's row first, so UpdateCurrentRow commits
                                  ' the edit to that row.
                                  f.dgvCompany.FocusedRowHandle = f.dgvCompany.LocateByValue("AddCoNm", name)
                                  TypeCell(f.dgvCompany, f.dgvCompany.FocusedRowHandle, f.colAddCoCi, "Springfield")
                                  f.dgvCompany.UpdateCurrentRow()
                              End Sub)
            Assert.Equal("Springfield", CStr(Db("SELECT AddCoCi FROM addcoma WHERE AddCoNm=@p0", name)))
            ' Selects the row by clicking its name cell, so Delete acts on it as it would after a
            ' user's click.
            ClickCell(f.dgvCompany, ProgramSession.Ui(Function() f.dgvCompany.LocateByValue("AddCoNm", name)), "AddCoNm")
            ProgramSession.Ui(Sub() f.btnDelete.PerformClick())
            ' ProgramSession.Messages goes into the failure text, to show why the delete did not
            ' happen.
            Assert.True(0L = CLng(Db("SELECT COUNT(*) FROM addcoma WHERE AddCoNm=@p0", name)), "not deleted: " & String.Join(" | ", ProgramSession.Messages))
        Finally
            ' Removes the row if any step failed. After a successful delete it matches nothing.
            Db("DELETE FROM addcoma WHERE AddCoNm=@p0", name)
            ProgramSession.Ui(Sub() f.Close())
        End Try
    End Sub

    ' Map Link opens the company's address, or its coordinates, in Google Maps.
    <Fact>
    Public Sub AddressBook_MapLinkOpensCompanyAddress()
        Dim name = Unique("AB4 Co")
        Dim f = OpenAddressBook()
        ' The row is inserted straight into the database, so the grid sees it only after the
        ' refresh below.
        Db("INSERT INTO addcoma (AddCoNm, AddCoAdd, AddCoCi, AddCoSt, AddCoZi) VALUES (@p0, '12 Main St', 'Springfield', 'IL', '62701')", name)
        Try
            ProgramSession.Ui(Sub()
                                  f.btnRefreshAddBook.PerformClick()
                                  f.dgvCompany.FocusedRowHandle = f.dgvCompany.LocateByValue("AddCoNm", name)
                              End Sub)
            Dim log = OpenLog()
            ProgramSession.Ui(Sub() f.btnMapLink.PerformClick())
            ' The address is built as street, city, a comma, state and zip. EscapeDataString turns
            ' its spaces into %20 and the comma into %2C.
            Assert.Equal("https://maps.google.com/?q=" & Uri.EscapeDataString("12 Main St Springfield, IL 62701"), Opened(log))
            ' With coordinates the map opens at them.
            Db("UPDATE addcoma SET LocationCoordinates='40.7608,-111.8910' WHERE AddCoNm=@p0", name)
            ' After the coordinates change, the grid is refreshed and the row focused again so the
            ' click reads the new value.
            ProgramSession.Ui(Sub()
                                  f.btnRefreshAddBook.PerformClick()
                                  f.dgvCompany.FocusedRowHandle = f.dgvCompany.LocateByValue("AddCoNm", name)
                              End Sub)
            ' A new log for each open, because Opened expects exactly one line.
            log = OpenLog()
            ProgramSession.Ui(Sub() f.btnMapLink.PerformClick())
            Assert.Equal("https://www.google.com/maps?q=40.7608%2C-111.8910", Opened(log))
        Finally
            Db("DELETE FROM addcoma WHERE AddCoNm=@p0", name)
            ProgramSession.Ui(Sub()
                                  ' The refresh after the delete runs before the form is closed.
                                  f.btnRefreshAddBook.PerformClick()
                                  f.Close()
                              End Sub)
        End Try
    End Sub

    ' Opens Contacts and adds a contact of company 1 through its grid, as the user does.
    Private Shared Function AddContact(last As String) As frmContacts
        ClickMain("btnContacts")
        Dim f = ProgramSession.Find(Of frmContacts)()
        Assert.NotNull(f)
        ProgramSession.Ui(Sub()
                              f.dgvContacts.AddNewRow()
                              ' Company number 1 is written into AddCoNu; the add test reads it
                              ' back as the first field.
                              f.dgvContacts.SetFocusedRowCellValue(f.colAddCoNu, 1)
                              f.dgvContacts.SetFocusedRowCellValue(f.colAddCnFn, "Ada")
                              f.dgvContacts.SetFocusedRowCellValue(f.colAddCnLn, last)
                              f.dgvContacts.SetFocusedRowCellValue(f.colAddCnEm, "ada@example.com")
                              f.dgvContacts.UpdateCurrentRow()
                          End Sub)
        Return f
    End Function

    Private Shared Sub DropContact(f As frmContacts, last As String)
        If f IsNot Nothing Then
            ProgramSession.Ui(Sub()
                                  ' The grid row is deleted only when it is found. The database
                                  ' delete after it removes the contact in either case.
                                  Dim h = f.dgvContacts.LocateByValue("AddCnLn", last)
                                  If h >= 0 Then f.dgvContacts.DeleteRow(h)
                                  f.Close()
                              End Sub)
        End If
        Db("DELETE FROM addcocn WHERE AddCnLn=@p0", last)
    End Sub

    ' A contact added in the Contacts list is saved to addcocn.
    <Fact>
    Public Sub Contacts_AddContactSavesToAddcocn()
        Dim last = Unique("AB2")
        ' Declared outside the Try, so Finally can pass Nothing to DropContact when AddContact
        ' throws; DropContact then skips the form.
        Dim f As frmContacts = Nothing
        Try
            f = AddContact(last)
            Assert.Equal("1|Ada|ada@example.com", CStr(Db("SELECT CONCAT_WS('|', AddCoNu, AddCnFn, AddCnEm) FROM addcocn WHERE AddCnLn=@p0", last)))
        Finally
            DropContact(f, last)
        End Try
    End Sub

    ' Send Email (Outlook) opens a draft addressed to the selected contacts.
    <Fact>
    Public Sub Contacts_SendEmailAddressesDraftToSelectedContacts()
        Dim last = Unique("AB3")
        Dim outbox = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "j1-outbox-" & Guid.NewGuid().ToString("N"))).FullName
        ' The directory is named through this variable before the click, so the draft written by
        ' Send Email lands where the test reads it.
        Environment.SetEnvironmentVariable("PRIROLIO_OUTLOOK_OUTBOX", outbox)
        Dim f As frmContacts = Nothing
        Try
            f = AddContact(last)
            ProgramSession.Ui(Sub()
                                  ' Clearing the selection first leaves only the new contact
                                  ' selected, so the draft has one recipient.
                                  f.dgvContacts.ClearSelection()
                                  f.dgvContacts.FocusedRowHandle = f.dgvContacts.LocateByValue("AddCnLn", last)
                                  f.dgvContacts.SelectRow(f.dgvContacts.FocusedRowHandle)
                                  f.btnSendEmail.PerformClick()
                              End Sub)
            Dim draft = Directory.GetFiles(outbox)
            ' Exactly one file is allowed; with none, ProgramSession.Messages shows why.
            Assert.True(draft.Length = 1, "no draft: " & String.Join(" | ", ProgramSession.Messages))
            ' The draft's first line lists the recipients, each followed by a semicolon.
            Assert.Equal("To: ada@example.com;", File.ReadAllLines(draft(0)).First())
        Finally
            DropContact(f, last)
            ' Deleted after DropContact, whether or not a draft was written.
            Directory.Delete(outbox, True)
        End Try
    End Sub
End Class
