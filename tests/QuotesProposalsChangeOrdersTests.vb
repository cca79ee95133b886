Imports Prirolio

' Jobs of quotes / RFQ, proposals and change orders, started through the program on a project
' of their own; the recipient is the seeded address-book contact 1.
Public Class QuotesProposalsChangeOrdersTests
    Implements IDisposable

    ''' <summary>
    ''' Default recipient and vendor. AddProposal falls back to it when no recipients are passed,
    ''' and the assertions compare written AddCoCnId values against it.
    ''' </summary>
    Private Const Contact As Integer = 1
    ''' <summary>
    ''' Holds the exception text caught by a click that ClickLater posted, or "" when none was
    ''' caught. It is shared by every test: ClickLater resets it and Done asserts on it.
    ''' </summary>
    Private Shared failure As String = ""

    ''' <summary>
    ''' xUnit builds a new instance of the class for each fact. So the test database is selected
    ''' before every test, and Dispose runs Cleanup after it.
    ''' </summary>
    Public Sub New()
        UseTestDatabase()
    End Sub

    ''' <summary>
    ''' Pairs with the constructor: Cleanup runs once after each fact, whether its assertions passed
    ''' or failed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Cleanup()
    End Sub

    ''' <summary>
    ''' Status phase 1 is the value the submit test later expects the Project Submit Status setting
    ''' to replace. Contract price 1250 is the base that approving a 300 change order raises to
    ''' 1550, and that both sent proposals keep as PrjProTotal. Target 10 later scales costs by
    ''' 1.10.
    ''' </summary>
    Private Shared Function NewBiddingProject(name As String) As Integer
        ' Eight hex digits of a fresh GUID are appended to the name, so repeated runs insert
        ' distinct descriptions. Exec's result, the new row's id, passes through Track and is
        ' returned as the project id.
        Return Track("prjma", "PrjMaId", Exec("INSERT INTO prjma (PrjMaDe, PrjTyId, PrjStPhId, PrjMaTarget, PrjMaContPriceOriginal, PrjMaContPrice, PrjMaTotCost, AlvariaCrBy) VALUES (@p0, 1, 1, 10, 1250, 1250, 0, @p1)",
                                              name & " " & Guid.NewGuid().ToString("N").Substring(0, 8), TestUser))
    End Function

    ' Proposals of a project as its Proposals buttons open them (modProjects.LoadPrjProposals).
    Private Shared Function OpenProposals(prj As Integer) As frmProposals
        ' The proposals form is opened on the UI thread with the same call the project's buttons
        ' use.
        ProgramSession.Ui(Sub() modProjects.LoadPrjProposals(prj, 0))
        ' LastOrDefault over the forms whose prjNu matches picks the newest form for this project.
        ' An older form still open for the same project is then skipped.
        Dim f = ProgramSession.Ui(Function() Application.OpenForms.OfType(Of frmProposals)().LastOrDefault(Function(x) x.prjNu = prj))
        Assert.NotNull(f)
        Return f
    End Function

    ' Clicks a button whose handler shows a modal dialog; a failure of the handler fails the test at Done.
    Private Shared Sub ClickLater(item As DevExpress.XtraBars.BarItem)
        ' Cleared before posting, so a failure left by an earlier click is not reported against
        ' this one.
        failure = ""
        ' BeginInvoke queues the click on the main form's UI thread and returns at once. The test
        ' thread is then free to find and drive the modal dialog the handler opens; a synchronous
        ' call would block until the dialog closed.
        ProgramSession.Main.BeginInvoke(Sub()
                                            Try
                                                item.PerformClick()
                                            Catch ex As Exception
                                                ' An exception thrown on the UI thread cannot reach
                                                ' the test thread, so its full text is kept for Done
                                                ' to report.
                                                failure = ex.ToString()
                                            End Try
                                        End Sub)
    End Sub

    Private Shared Sub Done()
        ' Pumping lets the posted handler run to its end once its dialog has closed. Only then can
        ' its outcome be checked.
        ProgramSession.Pump()
        ' The caught exception text doubles as the assertion message, so a failing handler shows
        ' its stack in the test result.
        Assert.True(failure = "", failure)
    End Sub

    ' Add Proposal: the contact picker, each recipient's contact ticked, OK.
    Private Shared Sub AddProposal(f As frmProposals, ParamArray recipients As Integer())
        ' The button opens the contact picker modally, so the click is posted rather than
        ' performed directly.
        ClickLater(f.btnAddProposal)
        Dim dia = ProgramSession.Find(Of diaSelectContacts)()
        ' With no recipients passed, only Contact is ticked. AddProposal(f, Contact, second) ticks
        ' both rows, and one OK then writes one proposal per ticked contact.
        For Each recipient In If(recipients.Length = 0, {Contact}, recipients)
            TickRow(dia.dgvSelectContacts, ProgramSession.Ui(Function() dia.dgvSelectContacts.LocateByValue("AddCoCnId", recipient)))
        Next
        ' OK closes the picker, which lets the posted handler continue and write its rows before
        ' Done pumps and checks.
        ProgramSession.Ui(Sub() dia.btnDiaOK.PerformClick())
        Done()
    End Sub

    ' A second recipient in the address book, known to the program (Help > Refresh System Data).
    Private Shared Function SecondContact() As Integer
        ' The contact belongs to company 1 and is active (AddCnInAct 0), and Exec's id is tracked
        ' and returned.
        Dim second = Track("addcocn", "AddCoCnId", Exec("INSERT INTO addcocn (AddCoNu, AddCnFn, AddCnLn, AddCnEm, AddCnInAct) VALUES (1, 'Pat', 'Second', 'pat.second@example.com', 0)"))
        ' The refresh runs after the insert, so the program's loaded address-book data includes
        ' the new contact before any picker lists it.
        ProgramSession.Ui(Sub() ProgramSession.Main.btnRefreshSystemData.PerformClick())
        Return second
    End Function

    ' What the open handlers (stubs/shell) are given while the action runs.
    Private Shared Function Opened(action As Action) As String()
        ' Each call gets its own temp log path, so lines written by an earlier call are never read
        ' back.
        Dim log = IO.Path.Combine(IO.Path.GetTempPath(), "qpco-" & Guid.NewGuid().ToString("N") & ".log")
        ' Set in the test process, the variable tells the open handlers which file to append what
        ' they were given to.
        Environment.SetEnvironmentVariable("PRIROLIO_OPEN_LOG", log)
        ProgramSession.Ui(action)
        ' The second of pumping gives the handler time to write its line before the file is read.
        ProgramSession.Pump(1000)
        ' A missing log means nothing was opened. The empty array then fails any assertion
        ' expecting an "explorer.exe …" line.
        Return If(IO.File.Exists(log), IO.File.ReadAllLines(log), {})
    End Function

    ' The input box Add Change Order asks its description in, once it shows.
    Private Shared Function NewChangeOrderBox() As Form
        Dim box As Form = Nothing
        ' Polls at most 40 times, pumping between tries. The result is Nothing if no visible "New
        ' Change Order" box appeared.
        For i = 1 To 40
            ' Matching on the visible title finds the input box without knowing its form type.
            box = ProgramSession.Ui(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso x.Text = "New Change Order"))
            If box IsNot Nothing Then Exit For
            ProgramSession.Pump()
        Next
        Return box
    End Function

    Private Shared Sub Close(f As Form)
        ' Closing goes through the UI thread, which owns every form here.
        ProgramSession.Ui(Sub() f.Close())
    End Sub

    <Fact>
    Public Sub AddProposal_WritesRecipientRow_DeleteRemovesOnlyTheSelectedOne()
        Dim prj = NewBiddingProject("Proposal recipients")
        Dim f = OpenProposals(prj)
        Try
            ' Two proposals for the same contact: the first is written as "Proposal" and the
            ' second as "Revised Proposal", as the next assertion checks.
            AddProposal(f)
            AddProposal(f)
            ' CorMaId = 0 keeps only the project's own proposals, not a change order's. Ordering
            ' by id puts them in the order they were added.
            Dim written = Rows("SELECT * FROM prjprocn WHERE PrjMaId = @p0 AND CorMaId = 0 ORDER BY PrjProCnId", prj)
            Assert.Equal({"Proposal", "Revised Proposal"}, written.Select(Function(r) CStr(r("PrjProDe"))))
            Assert.Equal({Contact, Contact}, written.Select(Function(r) CInt(r("AddCoCnId"))))

            ProgramSession.Ui(Sub()
                                  ' Handle 0 is the grid's first row, so the delete acts on one
                                  ' proposal only.
                                  f.dgvProposals.FocusedRowHandle = 0
                                  f.btnDeleteProposal.PerformClick()
                              End Sub)
            ' The count has no CorMaId filter, so it also proves no other proposal row of the
            ' project was removed.
            Assert.Single(Rows("SELECT * FROM prjprocn WHERE PrjMaId = @p0", prj))
        Finally
            Close(f)
        End Try
    End Sub

    <Fact>
    Public Sub ImportScopes_CopiesTheCheckedLibraryScopeNumbered()
        Dim prj = NewBiddingProject("Proposal scopes")
        Dim text = "Test exclusion " & Guid.NewGuid().ToString("N")
        ' The library id is computed in the same statement as MAX plus one, with IFNULL giving 1
        ' on an empty table. The GUID in the description makes it unique among library rows.
        Exec("INSERT INTO prjproscopesstd (PrjProScopeStdId, PrjProScopeStdDe, PrjProScopeStdDefault, PrjProScopeStdType) " &
             "SELECT IFNULL(MAX(PrjProScopeStdId), 0) + 1, @p0, 0, 2 FROM prjproscopesstd", text)
        ' Looked up by its unique description, the new library id is tracked and kept to find its
        ' row in the dialog.
        Dim std = Track("prjproscopesstd", "PrjProScopeStdId", CInt(Row("SELECT PrjProScopeStdId FROM prjproscopesstd WHERE PrjProScopeStdDe = @p0", text)(0)))
        Dim f = OpenProposals(prj)
        Try
            ' Import Scopes opens frmScopes modally, so the click is posted.
            ClickLater(f.btnImportScopes)
            Dim dia = ProgramSession.Find(Of frmScopes)()
            ProgramSession.Ui(Sub()
                                  ' Every row handle is scanned. Only the row whose
                                  ' PrjProScopeStdId matches the new library entry is selected,
                                  ' which is what the dialog imports on OK.
                                  For h = 0 To dia.dgvScopes.RowCount - 1
                                      If CInt(dia.dgvScopes.GetDataRow(h)("PrjProScopeStdId")) = std Then dia.dgvScopes.SelectRow(h)
                                  Next
                                  dia.btnOK.PerformClick()
                              End Sub)
            Done()
            ' The first project-level scope row is read. It must be a copy of the library entry's
            ' description, id and type 2.
            Dim scope = Row("SELECT * FROM prjproscopes WHERE PrjMaId = @p0 AND CorMaId = 0", prj)
            Assert.Equal(text, CStr(scope("PrjProScopeDe")))
            Assert.Equal(std, CInt(scope("PrjProScopeStdId")))
            Assert.Equal(2, CInt(scope("PrjProScopeType")))
            ' PrjProScopeNu 1: the imported scope is the first, and only, scope numbered on this
            ' project.
            Assert.Equal(1, CInt(scope("PrjProScopeNu")))
        Finally
            Close(f)
        End Try
    End Sub

    ' Two scopes typed in the new row without a type: each takes the type it is numbered for and is clicked again.
    <Fact>
    Public Sub ScopesTypedWithoutAType_AreNumberedInTheirTypeAndCanBeClicked()
        Dim prj = NewBiddingProject("Typed scopes")
        Dim f = OpenProposals(prj)
        Try
            ' The scopes grid lives on its own tab page, which must be shown before its cells can
            ' be clicked.
            ClickTabPage(f.tpgScopes)
            For Each scopeText In {"Excludes traffic control", "Excludes permits"}
                ' RowCount - 1 is the last row handle, the new-item row. Text typed there and
                ' committed with Return adds a scope with no type chosen.
                TypeCell(f.dgvPrjScopes, ProgramSession.Ui(Function() GridOf(f.dgvPrjScopes).RowCount - 1), "PrjProScopeDe", scopeText, "Return")
                ' Clicking the first row moves focus off the new row; the form must survive this
                ' click, which the next assertion checks.
                ClickCell(f.dgvPrjScopes, 0, "PrjProScopeDe")
            Next
            ' If the form closed itself, the program's messages are joined into the failure text
            ' to show why.
            Assert.False(ProgramSession.Ui(Function() f.IsDisposed), String.Join(" | ", ProgramSession.Messages))
            Dim typed = Rows("SELECT PrjProScopeType, PrjProScopeNu FROM prjproscopes WHERE PrjMaId = @p0 ORDER BY PrjProScopeNu", prj)
            ' Each row is rendered as "type:number". Both scopes come out as type 0, numbered 1
            ' and 2 in the order they were typed.
            Assert.Equal({"0:1", "0:2"}, typed.Select(Function(r) r(0).ToString() & ":" & r(1).ToString()))
        Finally
            Close(f)
            ' The typed scope rows are deleted here after the form closes, whether the assertions
            ' passed or not.
            Exec("DELETE FROM prjproscopes WHERE PrjMaId = @p0", prj)
        End Try
    End Sub

    ' With "Proposal Pricing" on: two recipients' proposals added; on the second, a proposal of chosen items
    ' clicked, Select Pay Items puts the two pay items picked in its list; a proposal unit price typed for each gives
    ' each item its total and that proposal its price (the first keeps its own).
    <Fact>
    Public Sub SelectPayItems_TwoTypedPricesPriceTheProposal()
        Dim prj = NewBiddingProject("Proposal pricing")
        ' Each tuple is (item number, description) and a quantity: Paving has quantity 10 and Curb
        ' quantity 4. Both have unit price 1.
        For Each p In {({"10", "Paving"}, 10), ({"20", "Curb"}, 4)}
            Exec("INSERT INTO cmopayma (PrjMaId, CorMaId, CmoPayNo, CmoPayDe, CmoPayQt, CmoPayUp, PayItemType, CmoPaySt, CmoPayType) VALUES (@p0, 0, @p1, @p2, @p3, 1, 1, 1, 1)", prj, p.Item1(0), p.Item1(1), p.Item2)
        Next
        ' The current setting is saved so it can be put back once the form has opened with pricing
        ' on.
        Dim pricing = CStr(Row("SELECT SettingValue FROM settings_instance WHERE SettingId = 'Proposal Pricing'")(0))
        Exec("UPDATE settings_instance SET SettingValue = '1' WHERE SettingId = 'Proposal Pricing'")
        Dim f = OpenProposals(prj)
        ' The setting is restored right after opening and before the Try block. The shared row is
        ' then back to its old value even if a later step fails, and the open form keeps the
        ' pricing it started with.
        Exec("UPDATE settings_instance SET SettingValue = @p0 WHERE SettingId = 'Proposal Pricing'", pricing)
        Try
            Dim second = SecondContact()
            ' One OK with both contacts ticked writes two proposals, one per recipient.
            AddProposal(f, Contact, second)
            ' The second's proposal lists the pay items chosen for it, not all of them (its "All Pay Items" cleared).
            Dim chosen = CInt(Row("SELECT PrjProCnId FROM prjprocn WHERE PrjMaId = @p0 AND AddCoCnId = @p1", prj, second)(0))
            ' Two statements in one call clear the proposal's All Pay Items flag and drop its
            ' existing item links. The proposal then starts with no chosen items.
            Exec("UPDATE prjprocn SET AllPayItems = 0 WHERE PrjProCnId = @p0; DELETE FROM proposal_items WHERE ProposalId = @p0", chosen)
            ' Refresh reloads the proposals grid so it reflects the changed row.
            ClickItem(f.btnRefresh)
            ' Kept as a function so the handle is looked up again after each pump, because a
            ' reload can renumber the grid's rows.
            Dim handle = Function() ProgramSession.Ui(Function() f.dgvProposals.LocateByValue("PrjProCnId", chosen))
            For i = 1 To 20
                ' Waits until the second recipient's row is found and both proposals are listed,
                ' for at most 20 pumps.
                If handle() >= 0 AndAlso GridOf(f.dgvProposals).RowCount >= 2 Then Exit For
                ProgramSession.Pump()
            Next
            ' Clicking its description makes the second recipient's proposal the current one for
            ' Select Pay Items.
            ClickCell(f.dgvProposals, handle(), "prjProDe")
            ClickItem(f.btnSelectPayItems)
            Dim dia = ProgramSession.Find(Of diaGrid)()
            ' The pay-item dialog may fill after it shows, so both item rows are waited for.
            For i = 1 To 20
                If ProgramSession.Ui(Function() GridOf(dia.dgvGrid).RowCount) >= 2 Then Exit For
                ProgramSession.Pump()
            Next
            ' The first row is clicked, then the second with ctrl held, so both pay items are
            ' selected when OK is pressed.
            ClickCell(dia.dgvGrid, 0, "CmoPayDe")
            Xdo("keydown ctrl")
            ClickCell(dia.dgvGrid, 1, "CmoPayDe")
            Xdo("keyup ctrl")
            ClickItem(dia.btnDiaOK)
            Done()
            For i = 1 To 20
                ' Waits until the proposal's item grid lists exactly the two chosen items.
                If ProgramSession.Ui(Function() f.dgvProposalItems.RowCount) = 2 Then Exit For
                ProgramSession.Pump()
            Next
            ' Both descriptions are read because the item order in the grid is not fixed. The
            ' expected total depends on which item gets which price.
            Dim descriptions = ProgramSession.Ui(Function() {CStr(f.dgvProposalItems.GetRowCellValue(0, "CmoPayDe")), CStr(f.dgvProposalItems.GetRowCellValue(1, "CmoPayDe"))})
            TypeCell(f.dgvProposalItems, 0, "ItemPrice", "7")
            TypeCell(f.dgvProposalItems, 1, "ItemPrice", "3")
            ' Leaving the row commits the second typed price, so the totals are recomputed and
            ' saved.
            LeaveRow(f.dgvProposalItems, 0, "CmoPayDe")
            ' If row 0 is Paving, 7 applies to its quantity 10 and 3 to Curb's 4: 70 + 12 = 82.
            ' Otherwise Curb gets 7 and Paving 3: 28 + 30 = 58.
            Dim expected = If(descriptions(0) = "Paving", 10 * 7 + 4 * 3, 4 * 7 + 10 * 3)
            Assert.Equal(CDec(expected), CDec(Row("SELECT TotalPrice FROM prjprocn WHERE PrjProCnId = @p0", chosen)(0)))
            ' The first recipient's proposal still totals its items at unit price 1: 10 + 4 = 14.
            Assert.Equal(10D + 4D, CDec(Row("SELECT TotalPrice FROM prjprocn WHERE PrjMaId = @p0 AND PrjProCnId <> @p1", prj, chosen)(0)))   ' the first keeps its own
            Assert.Equal(1D, CDec(Row("SELECT Margin FROM prjprocn WHERE PrjProCnId = @p0", chosen)(0)))   ' no cost: all of the price, a share as its p2 column shows it
            ' Both chosen pay items are linked to the proposal and listed by description, whatever
            ' their grid order.
            Assert.Equal({"Curb", "Paving"}, Rows("SELECT p.CmoPayDe FROM proposal_items i JOIN cmopayma p ON p.CmoPayId = i.PayItemId WHERE i.ProposalId = @p0 ORDER BY p.CmoPayDe", chosen).Select(Function(r) CStr(r(0))))
        Finally
            Close(f)
            ' Item links are removed by project, which covers both proposals.
            Exec("DELETE FROM proposal_items WHERE ProjectId = @p0", prj)
        End Try
    End Sub

    ' With "Project Folders" on, two recipients' proposals selected and sent: each proposal's PDF (naming its own
    ' recipient) lies in the project's Proposals folder and each recipient gets an Outlook draft that carries it; with
    ' "Proposal Pricing" on it prints each phase's total once, after the phase's items.
    <Fact>
    Public Sub SendProposal_TwoRecipientsEachGetTheirOwnPdfInAnOutlookDraft()
        Dim prj = NewBiddingProject("Proposal send")
        Dim second = SecondContact()
        ' Each row holds id, e-mail and full name, ordered by id so Contact comes first. Each is
        ' matched to its own draft and PDF below.
        Dim recipients = Rows("SELECT AddCoCnId, AddCnEm, CONCAT(AddCnFn, ' ', AddCnLn) FROM addcocn WHERE AddCoCnId IN (@p0, @p1) ORDER BY AddCoCnId", Contact, second)
        Dim folders = CStr(Row("SELECT SettingValue FROM settings_instance WHERE SettingId = 'Project Folders'")(0))
        ' A fresh temp directory receives the drafts, so the count below only sees this test's
        ' files.
        Dim outbox = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "pr4-outbox-" & Guid.NewGuid().ToString("N"))).FullName
        Environment.SetEnvironmentVariable("PRIROLIO_OUTLOOK_OUTBOX", outbox)
        Dim pricing = CStr(Row("SELECT SettingValue FROM settings_instance WHERE SettingId = 'Proposal Pricing'")(0))
        ' Both settings are switched on before opening. Their old values were read just before and
        ' are put back right after the form opens.
        Exec("UPDATE settings_instance SET SettingValue = '1' WHERE SettingId IN ('Project Folders', 'Proposal Pricing')")
        ' One project scope with type 402. The PDF must print its group name "(Exclusions)".
        Exec("INSERT INTO prjproscopes (CorMaId, PrjMaId, PrjProScopeDe, PrjProScopeNu, PrjProScopeType) VALUES (0, @p0, 'Excludes permits', 1, 402)", prj)
        ' Four pay items with quantity 1 and unit prices 2, 3, 5 and 7. Phase A totals 2 + 3 = 5
        ' and Phase B totals 5 + 7 = 12, as the phase loop below expects.
        For Each p In {("Phase A", "10", 2), ("Phase A", "20", 3), ("Phase B", "30", 5), ("Phase B", "40", 7)}
            Exec("INSERT INTO cmopayma (PrjMaId, CorMaId, CmoPayCl, CmoPayNo, CmoPayDe, CmoPayQt, CmoPayUp, PayItemType, CmoPaySt, CmoPayType) VALUES (@p0, 0, @p1, @p2, @p3, 1, @p4, 1, 1, 1)", prj, p.Item1, p.Item2, "Item " & p.Item2, p.Item3)
        Next
        Dim f = OpenProposals(prj)
        Exec("UPDATE settings_instance SET SettingValue = @p0 WHERE SettingId = 'Project Folders'", folders)
        Exec("UPDATE settings_instance SET SettingValue = @p0 WHERE SettingId = 'Proposal Pricing'", pricing)
        Dim folder = ""
        Try
            AddProposal(f, Contact, second)
            ' Backslashes become the running platform's separator so the path can be checked on
            ' disk. The folder path ends with a separator.
            folder = ProgramSession.Ui(Function() f.ProposalDirectory).Replace("\", IO.Path.DirectorySeparatorChar)
            IO.Directory.CreateDirectory(folder)   ' with "Project Folders" on, the project's folders exist from its creation
            For i = 1 To 20
                ' Both proposals must be listed before the two rows can be selected.
                If ProgramSession.Ui(Function() GridOf(f.dgvProposals).RowCount) >= 2 Then Exit For
                ProgramSession.Pump()
            Next
            ' A Nothing column clicks the row itself. The second row is then added to the
            ' selection with ctrl held.
            ClickCell(f.dgvProposals, 0, Nothing)
            Xdo("keydown ctrl")
            ClickCell(f.dgvProposals, 1, Nothing)
            Xdo("keyup ctrl")
            ClickItem(f.btnSendProposal)
            Dim deadline = DateTime.Now.AddSeconds(20)
            ' Sending writes one draft per recipient. The test waits, pumping half a second at a
            ' time for at most 20 seconds, until two files exist.
            While IO.Directory.GetFiles(outbox).Length < 2 AndAlso DateTime.Now < deadline
                ProgramSession.Pump(500)
            End While
            Dim drafts = IO.Directory.GetFiles(outbox).Select(Function(d) IO.File.ReadAllText(d)).ToArray()
            ' Exactly two drafts. Otherwise the program's messages explain what happened.
            Assert.True(drafts.Length = 2, String.Join(" | ", ProgramSession.Messages))
            For Each r In recipients
                ' Single fails if no draft, or more than one, is addressed to this recipient's
                ' e-mail.
                Dim draft = drafts.Single(Function(d) d.Contains("To: " & CStr(r(1))))
                ' The PDF path is taken from the draft's "Attachment:" line, with separators
                ' converted as for the folder.
                Dim pdf = Text.RegularExpressions.Regex.Match(draft, "Attachment: (.*\.pdf)").Groups(1).Value.Replace("\", IO.Path.DirectorySeparatorChar)
                ' The attached PDF must sit directly in the project's proposals folder.
                Assert.Equal(folder, IO.Path.GetDirectoryName(pdf) & IO.Path.DirectorySeparatorChar)
                Dim content = IO.File.ReadAllText(pdf)
                Assert.StartsWith("%PDF", content)
                ' Each PDF names its own recipient, which is how the two sends are told apart.
                Assert.Contains(CStr(r(2)), content)
                Assert.True(content.Contains(CStr(Row("SELECT PrjMaDe FROM prjma WHERE PrjMaId = @p0", prj)(0))), content)
                Assert.True(content.Contains("(Exclusions)"), content)   ' the scope's group by name
                ' Collects the string operand of every PDF "(…) Tj" text-showing operator,
                ' allowing backslash escapes inside. The result is the printed lines in page
                ' order.
                Dim texts = Text.RegularExpressions.Regex.Matches(content, "\(((?:\\.|[^\\)])*)\) Tj").Cast(Of Text.RegularExpressions.Match)().Select(Function(m) m.Groups(1).Value).ToList()
                ' Each tuple gives a phase, its last item, its expected total and the next phase's
                ' first item. Nothing marks Phase B, which has no next phase.
                For Each phase In {("Phase A", "Item 20", 5D, "Item 30"), ("Phase B", "Item 40", 12D, Nothing)}
                    Dim total = texts.IndexOf("Total " & phase.Item1)
                    ' The "Total <phase>" line must come after the phase's last item and appear
                    ' only once: its first and last index are the same.
                    Assert.True(total > texts.IndexOf(phase.Item2) AndAlso texts.LastIndexOf("Total " & phase.Item1) = total, content)
                    Assert.True(phase.Item4 Is Nothing OrElse total < texts.IndexOf(phase.Item4), content)
                    ' The text right after the total line holds the amount formatted with two
                    ' decimals, such as 5.00 or 12.00.
                    Assert.EndsWith(phase.Item3.ToString("n2"), texts(total + 1))   ' the currency sign aside
                Next
            Next
            ' Sending leaves both proposals' PrjProTotal at the project's contract price of 1250.
            Assert.Equal({1250D, 1250D}, Rows("SELECT PrjProTotal FROM prjprocn WHERE PrjMaId = @p0", prj).Select(Function(r) CDec(r(0))))
            ' The folder button must hand the shell the proposals directory without its trailing
            ' backslash.
            Assert.Equal({"explorer.exe " & ProgramSession.Ui(Function() f.ProposalDirectory).TrimEnd("\"c)}, Opened(Sub() f.btnProposalFolder.PerformClick()))
        Finally
            Close(f)
            ' The parent of the proposals folder is deleted recursively, which removes the
            ' project's whole folder tree.
            If IO.Directory.Exists(folder) Then IO.Directory.Delete(IO.Path.GetDirectoryName(folder.TrimEnd(IO.Path.DirectorySeparatorChar)), True)
            IO.Directory.Delete(outbox, True)
            Exec("DELETE FROM prjproscopes WHERE PrjMaId = @p0; DELETE FROM proposal_items WHERE ProjectId = @p0", prj)
        End Try
    End Sub

    ' Send Email on a proposal gives its recipient an Outlook draft, also when the recipient's company has no
    ' abbreviation.
    <Fact>
    Public Sub SendEmail_RecipientsCompanyWithoutAbbreviation_GetsAnOutlookDraft()
        Dim prj = NewBiddingProject("Proposal e-mail")
        ' The company is inserted with only a name, so its abbreviation column is left unset.
        Dim company = Track("addcoma", "AddCoNu", Exec("INSERT INTO addcoma (AddCoNm) VALUES ('No Abbreviation Co')"))
        Dim recipient = Track("addcocn", "AddCoCnId", Exec("INSERT INTO addcocn (AddCoNu, AddCnFn, AddCnLn, AddCnEm, AddCnInAct) VALUES (@p0, 'Noa', 'Abb', 'noa.abb@example.com', 0)", company))
        ' The refresh runs after the inserts so the program knows the new company and contact.
        ProgramSession.Ui(Sub() ProgramSession.Main.btnRefreshSystemData.PerformClick())
        Dim outbox = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "pr5-outbox-" & Guid.NewGuid().ToString("N"))).FullName
        Environment.SetEnvironmentVariable("PRIROLIO_OUTLOOK_OUTBOX", outbox)
        Dim f = OpenProposals(prj)
        Try
            ' Only the new contact is ticked, so the project has a single proposal.
            AddProposal(f, recipient)
            ProgramSession.Ui(Sub()
                                  f.dgvProposals.FocusedRowHandle = 0
                                  ' Called directly, not through ClickLater, so the draft is
                                  ' written by the time the click returns.
                                  f.btnSendEmail.PerformClick()
                              End Sub)
            Dim drafts = IO.Directory.GetFiles(outbox)
            Assert.True(drafts.Length = 1, String.Join(" | ", ProgramSession.Messages))
            ' The draft's first line must carry the recipient's address.
            Assert.Contains("noa.abb@example.com", IO.File.ReadAllLines(drafts(0)).First())
        Finally
            Close(f)
            IO.Directory.Delete(outbox, True)
        End Try
    End Sub

    <Fact>
    Public Sub SaveAndSubmit_SetsTheProjectToTheSubmitStatusAndCloses()
        Dim prj = NewBiddingProject("Proposal submit")
        ' own is True when the setting row is missing. The test then inserts it with value 2 and
        ' deletes it again in Finally; an existing row is left as it is.
        Dim own = Rows("SELECT 1 FROM settings_instance WHERE SettingId = 'Project Submit Status'").Length = 0
        If own Then Exec("INSERT INTO settings_instance (SettingId, SettingModule, SettingValue, SettingDataType) VALUES ('Project Submit Status', 'Proposals', '2', 'Integer')")
        Try
            ' The expected status is read back from the setting, whichever way it came to exist.
            Dim status = CInt(Row("SELECT SettingValue FROM settings_instance WHERE SettingId = 'Project Submit Status'")(0))
            Dim f = OpenProposals(prj)
            ClickItem(f.btnSaveAndSubmit)
            ' The project's status phase moves from 1 to the setting's value.
            Assert.Equal(status, CInt(Row("SELECT PrjStPhId FROM prjma WHERE PrjMaId = @p0", prj)(0)))
            ' Either outcome counts as closing: the form was disposed or merely hidden.
            Assert.True(ProgramSession.Ui(Function() f.IsDisposed OrElse Not f.Visible))
        Finally
            If own Then Exec("DELETE FROM settings_instance WHERE SettingId = 'Project Submit Status'")
        End Try
    End Sub

    ' Change orders of a project as its Change Orders button opens them (modProjects.OpenPrjChangeOrders).
    Private Shared Function OpenChangeOrders(prj As Integer) As xucWorkOrders
        ' The project's data row, not its id, is what the change-order opener takes.
        ProgramSession.Ui(Sub() modProjects.OpenPrjChangeOrders(modProjects.GetProjectDataRow(prj)))
        Dim uc As xucWorkOrders = Nothing
        ' Polls at most 20 times. The change-order control is nested inside a form, so every open
        ' form's descendants are searched.
        For i = 1 To 20
            uc = ProgramSession.Ui(Function() Application.OpenForms.Cast(Of Form)().SelectMany(Function(f) Descendants(f)).OfType(Of xucWorkOrders)().
                                       LastOrDefault(Function(x) Not x.IsDisposed AndAlso x.PrjMaId = prj.ToString()))
            If uc IsNot Nothing Then Exit For
            ProgramSession.Pump()
        Next
        Assert.True(uc IsNot Nothing, String.Join(" | ", ProgramSession.Messages))
        Return uc
    End Function

    ''' <summary>
    ''' Walks the control tree depth first: each child is yielded before its own descendants.
    ''' </summary>
    Private Shared Iterator Function Descendants(c As Control) As IEnumerable(Of Control)
        For Each child As Control In c.Controls
            Yield child
            For Each x In Descendants(child)
                Yield x
            Next
        Next
    End Function

    Private Shared Sub CloseCostModels(changeOrder As Integer)
        ProgramSession.Ui(Sub()
                              ' ToList copies the matching forms first, because closing a form
                              ' removes it from OpenForms while the loop runs.
                              For Each c In Application.OpenForms.OfType(Of frmPrjCmo)().Where(Function(x) x.woId = changeOrder).ToList()
                                  c.Close()
                              Next
                          End Sub)
    End Sub

    ' A pending change order of the project with one priced pay item (CorMaTotal is what the estimate writes back).
    Private Shared Function NewChangeOrder(prj As Integer, desc As String, total As Decimal) As Integer
        ' The change order starts in status 10 with its total set. Approval later moves it to 30.
        Dim co = Track("corma", "CorMaId", Exec("INSERT INTO corma (PrjMaId, CorMaDe, CorMaStId, CorMaTyId, CorMaTotal, AlvariaCrBy) VALUES (@p0, @p1, 10, 1, @p2, @p3)",
                                               prj, desc, total, TestUser))
        ' The new pay item (status 2, tied to the change order) is renamed "Extra work", lump sum,
        ' with unit price and total equal to the order's total. For 300, the item is priced 300.
        Exec("UPDATE cmopayma SET CmoPayDe = 'Extra work', CmoPayUm = 'LS', CmoPayUp = @p1, CmoPayTot = @p1 WHERE CmoPayId = @p0",
             NewPayItem(prj, 1, 0, status:=2, changeOrder:=co), total)
        Return co
    End Function

    Private Shared Sub FocusChangeOrder(uc As xucWorkOrders, co As Integer)
        ProgramSession.Ui(Sub()
                              Dim v = uc.woInfo.dgvWorkOrders
                              ' LocateByValue gives a negative handle when the change order is not
                              ' listed. Callers pass orders the current view shows.
                              v.FocusedRowHandle = v.LocateByValue("CorMaId", co)
                              ' The row is also selected, not only focused.
                              v.SelectRow(v.FocusedRowHandle)
                          End Sub)
    End Sub

    <Fact>
    Public Sub ApproveLocksPayItemsAndRaisesTheContractPrice_DeleteRemovesTheSelectedOne()
        Dim prj = NewBiddingProject("Change orders")
        Dim co = NewChangeOrder(prj, "Extra footing", 300)
        Dim dropped = NewChangeOrder(prj, "Dropped fence", 200)
        Dim uc = OpenChangeOrders(prj)
        Try
            FocusChangeOrder(uc, co)
            ' Called directly; approving asks nothing the test must answer.
            ProgramSession.Ui(Sub() uc.btnApprove.PerformClick())
            Dim order = Row("SELECT * FROM corma WHERE CorMaId = @p0", co)
            ' Approval sets status 30 and fills the approval date.
            Assert.Equal(30, CInt(order("CorMaStId")))
            Assert.False(IsDBNull(order("CorMaDaApp")))
            Dim pay = Row("SELECT * FROM cmopayma WHERE CorMaId = @p0", co)
            ' The change order's pay item goes from status 2 to 1 and gets its unit price locked.
            Assert.Equal(1, CInt(pay("CmoPaySt")))
            Assert.Equal(1, CInt(pay("CmoPayUpLock")))
            ' The 300 change order becomes the change price, and the contract price rises from
            ' 1250 to 1250 + 300 = 1550.
            AssertValues(Row("SELECT * FROM prjma WHERE PrjMaId = @p0", prj), ("PrjMaChgPrice", 300), ("PrjMaContPrice", 1550))

            FocusChangeOrder(uc, dropped)   ' still pending, so still listed
            ' Queued answer for the delete confirmation the handler asks.
            ProgramSession.Answers.Enqueue(DialogResult.Yes)
            ClickLater(uc.btnWoDelete)
            ' Up to 20 rounds: each Done pumps and checks the posted delete for an exception,
            ' stopping once the row is gone.
            For i = 1 To 20
                Done()
                If Rows("SELECT * FROM corma WHERE CorMaId = @p0", dropped).Length = 0 Then Exit For
            Next
            Assert.True(Rows("SELECT * FROM corma WHERE CorMaId = @p0", dropped).Length = 0, String.Join(" | ", ProgramSession.Messages))
            ' The dropped order's pay item goes with it, while the approved order stays.
            Assert.Empty(Rows("SELECT * FROM cmopayma WHERE CorMaId = @p0", dropped))
            Assert.Single(Rows("SELECT * FROM corma WHERE CorMaId = @p0", co))
        Finally
            ' The control's parent form is closed, taking the control with it.
            Close(uc.FindForm())
        End Try

        ' Change Orders of all projects: Add Change Order asks for the project, the one whose row header is clicked.
        ProgramSession.Ui(Sub() ProgramSession.Main.btnWorkOrders.PerformClick())
        ' The change-order control of all projects, opened by the main button.
        Dim all = ProgramSession.Find(Of xucWorkOrders)()
        ' Add asks for a project in a modal picker, so the click is posted.
        ClickLater(all.btnAddWorkOrder)
        Dim picker As frmPrjUser = Nothing
        For i = 1 To 40
            ' Polls at most 40 times for the visible project picker in select mode, until it lists
            ' this test's project.
            picker = ProgramSession.Ui(Function() Application.OpenForms.OfType(Of frmPrjUser)().FirstOrDefault(Function(x) x.diaPrjSelect AndAlso x.Visible))
            If picker IsNot Nothing AndAlso ProgramSession.Ui(Function() picker.dgvProjects.LocateByValue("PrjMaId", prj)) >= 0 Then Exit For
            ProgramSession.Pump()
        Next
        ' A Nothing column clicks the row header of the project's row.
        ClickCell(picker.dgvProjects, ProgramSession.Ui(Function() picker.dgvProjects.LocateByValue("PrjMaId", prj)), Nothing)
        ClickItem(picker.btnOk)
        ' Used only as a wait: typing must not start before the input box shows.
        NewChangeOrderBox()
        ' Select-all first, so the typed description replaces whatever text the box starts with.
        Key("ctrl+a")
        Type("Added curb")
        Key("Return")
        Done()
        ' The new change order is found by its description, and the cost model opened for it is
        ' closed.
        CloseCostModels(CInt(Row("SELECT CorMaId FROM corma WHERE PrjMaId = @p0 AND CorMaDe = 'Added curb'", prj)(0)))
        Close(all.FindForm())
    End Sub

    ' Add Change Order makes the change order's folder in the project's Change Orders folder; Directory opens it.
    <Fact>
    Public Sub AddChangeOrder_MakesItsFolderInTheProjectsChangeOrdersFolder()
        Dim prj = NewBiddingProject("Change order folder")
        Dim uc = OpenChangeOrders(prj)
        ' The project's folder path is the default directory with the project id appended.
        Dim dir = CaltaBex.modPrirolio.defDirectory & prj
        Try
            ClickLater(uc.btnAddWorkOrder)
            Dim box = NewChangeOrderBox()
            ProgramSession.Ui(Sub()
                                  ' The box's only text editor gets the description directly, then
                                  ' its accept button confirms it.
                                  box.Controls.OfType(Of DevExpress.XtraEditors.TextEdit)().Single().EditValue = "Extra footing"
                                  box.AcceptButton.PerformClick()
                              End Sub)
            Dim folder = ""
            ' Up to 20 rounds: after Done, the Directory column of the project's first change
            ' order is read. "" means no row or no value yet. The loop stops once that folder
            ' exists under Change Orders.
            For i = 1 To 20
                Done()
                folder = CStr(If(Rows("SELECT Directory FROM corma WHERE PrjMaId = @p0", prj).FirstOrDefault()?(0), ""))
                If folder <> "" AndAlso IO.Directory.Exists(IO.Path.Combine(dir, "Change Orders", folder)) Then Exit For
            Next
            Assert.True(IO.Directory.Exists(IO.Path.Combine(dir, "Change Orders", folder)), folder & ": " & String.Join(" | ", ProgramSession.Messages))
            ' The highest CorMaId of the project is the change order just added.
            FocusChangeOrder(uc, CInt(Row("SELECT MAX(CorMaId) FROM corma WHERE PrjMaId = @p0", prj)(0)))
            ' The Directory button must open exactly the new change order's folder.
            Assert.Equal({"explorer.exe " & dir & "\Change Orders\" & folder}, Opened(Sub() uc.btnCOFolder.PerformClick()))
        Finally
            ' IFNULL gives 0 when no change order was written.
            CloseCostModels(CInt(Row("SELECT IFNULL(MAX(CorMaId), 0) FROM corma WHERE PrjMaId = @p0", prj)(0)))
            Close(uc.FindForm())
            ' The whole project folder, with its Change Orders subfolder, is removed.
            If IO.Directory.Exists(dir) Then IO.Directory.Delete(dir, True)
        End Try
    End Sub

    ' A change order set to the status named "Paid" keeps it: its status cell opens no editor, while another change
    ' order's still opens its list.
    <Fact>
    Public Sub PaidChangeOrder_StatusCellCanNotBeEdited()
        ' An extra status 90 named "Paid", with CmoPaySt 1, is added and tracked.
        Exec("INSERT INTO corst (CorStId, CorStDe, CorStSeq, CmoPaySt) VALUES (90, 'Paid', 90, 1)")
        Track("corst", "CorStId", 90)
        Dim prj = NewBiddingProject("Paid change order")
        Dim paid = NewChangeOrder(prj, "Paid curb", 100)
        Dim other = NewChangeOrder(prj, "Open fence", 50)
        Dim uc = OpenChangeOrders(prj)
        Try
            Dim view = uc.woInfo.dgvWorkOrders
            Dim rowOf = Function(co As Integer) ProgramSession.Ui(Function() view.LocateByValue("CorMaId", co))
            ' Clicks the status cell, presses F2 to start editing and reads whether the grid
            ' entered edit mode. Escape then cancels, so the next check starts from a closed
            ' editor.
            Dim opensEditor = Function(co As Integer)
                                  ClickCell(view, rowOf(co), "CorMaStId")
                                  Key("F2")
                                  Dim editing = ProgramSession.Ui(Function() GridOf(view).IsCurrentCellInEditMode)
                                  Key("Escape")
                                  Return editing
                              End Function
            ' The paid change order's status is picked from the cell's list.
            PickCell(view, rowOf(paid), "CorMaStId", "Paid")
            ' Clicking another row commits the picked status so it is saved.
            ClickCell(view, rowOf(other), "CorMaDe")
            ' The saved status is 90, the Paid row added above.
            Assert.Equal(90, CInt(Row("SELECT CorMaStId FROM corma WHERE CorMaId = @p0", paid)(0)))
            Assert.False(opensEditor(paid))
            Assert.True(opensEditor(other))
        Finally
            Close(uc.FindForm())
        End Try
    End Sub

    <Fact>
    Public Sub CostModelButton_OpensTheChangeOrdersOwnEstimate()
        Dim prj = NewBiddingProject("Change order estimate")
        Dim co = NewChangeOrder(prj, "Added driveway", 500)
        Dim uc = OpenChangeOrders(prj)
        ' Counting messages now lets the check below look only at messages raised after opening.
        Dim before = ProgramSession.Messages.Count
        Try
            FocusChangeOrder(uc, co)
            ProgramSession.Ui(Sub() uc.btnWoOpen.PerformClick())
            ' SingleOrDefault also fails the test if two cost models were opened for this change
            ' order.
            Dim cm = ProgramSession.Ui(Function() Application.OpenForms.OfType(Of frmPrjCmo)().SingleOrDefault(Function(x) x.woId = co))
            Assert.True(cm IsNot Nothing, String.Join(" | ", ProgramSession.Messages))
            ' The estimate loads only the change order's own pay item, not the project's.
            Assert.Equal({"Extra work"}, ProgramSession.Ui(Function() cm.clsCostModel.DT_CmoPayMa.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("CmoPayDe"))).ToArray()))
            ' The header (the change order's row) paints its Total Price without an error.
            ProgramSession.Pump()
            Assert.DoesNotContain(ProgramSession.Messages.Skip(before), Function(m) m.StartsWith("Exception"))
        Finally
            CloseCostModels(co)
            Close(uc.FindForm())
        End Try
    End Sub

    ' A text typed into the input box a click opens (its text selected), confirmed with Return.
    Private Shared Sub Answer(item As DevExpress.XtraBars.BarItem, text As String)
        ClickItem(item)
        ' Half a second for the input box to show before typing. After Return, the same wait lets
        ' the program write the new row.
        ProgramSession.Pump(500)
        Type(text)
        Key("Return")
        ProgramSession.Pump(500)
    End Sub

    ' The change order's estimate priced as a cost model: a pay item added and its quantity typed, a work task added
    ' under it, a library material ticked as the task's resource; Calc Project prices the item and the change order.
    <Fact>
    Public Sub ChangeOrderEstimate_PricedFromAPayItemATaskAndAResource()
        Dim prj = NewBiddingProject("Change order pricing")
        Dim co = NewChangeOrder(prj, "Added apron", 0)   ' with its first pay item, "Extra work" (no cost)
        Dim rock = NewLibraryResource(300, 0, 27)
        Dim uc = OpenChangeOrders(prj)
        Try
            Dim grid = uc.woInfo.dgvWorkOrders
            ' Clicking the change order's description makes it the focused row for the open
            ' button.
            ClickCell(grid, ProgramSession.Ui(Function() grid.LocateByValue("CorMaId", co)), "CorMaDe")
            ClickItem(uc.btnWoOpen)
            Dim cm As frmPrjCmo = Nothing
            ' Polls at most 30 times for the estimate form of this change order.
            For i = 1 To 30
                cm = ProgramSession.Ui(Function() Application.OpenForms.OfType(Of frmPrjCmo)().SingleOrDefault(Function(x) x.woId = co))
                If cm IsNot Nothing Then Exit For
                ProgramSession.Pump()
            Next
            Assert.True(cm IsNot Nothing, String.Join(" | ", ProgramSession.Messages))
            Answer(cm.btnAddPayItem, "Concrete apron")
            ' The new pay item is found by its typed description within this change order.
            Dim pay = CInt(Row("SELECT CmoPayId FROM cmopayma WHERE CorMaId = @p0 AND CmoPayDe = 'Concrete apron'", co)(0))
            ' Re-located on each call, because the pay-item grid can reorder after edits.
            Dim payRow = Function() ProgramSession.Ui(Function() cm.dgvCmoPayMa.LocateByValue("CmoPayId", pay))
            For i = 1 To 20
                If payRow() >= 0 Then Exit For
                ProgramSession.Pump()
            Next
            ' Quantity 50 is typed, then clicking the description cell commits it.
            TypeCell(cm.dgvCmoPayMa, payRow(), "CmoPayQt", "50")
            ClickCell(cm.dgvCmoPayMa, payRow(), "CmoPayDe")
            ' The task is added under the pay item focused just before.
            Answer(cm.btnCmoAddCostItem, "Pour apron")
            Dim task = CInt(Row("SELECT CmoCosMaId FROM cmocosma WHERE CmoPayId = @p0", pay)(0))
            ' With two pay items, this picks whichever row the new item is not in.
            ClickCell(cm.dgvCmoPayMa, If(payRow() = 0, 1, 0), "CmoPayDe")   ' the other pay item, then this one again
            ClickCell(cm.dgvCmoPayMa, payRow(), "CmoPayDe")
            For i = 1 To 20
                If ProgramSession.Ui(Function() cm.dgvCmoCosMa.LocateByValue("CmoCosMaId", task)) >= 0 Then Exit For
                ProgramSession.Pump()
            Next
            ' On failure, the message reports how many task rows are shown against how many are
            ' loaded.
            Assert.True(ProgramSession.Ui(Function() cm.dgvCmoCosMa.LocateByValue("CmoCosMaId", task)) >= 0, "the task is not listed: " & ProgramSession.Ui(Function() cm.dgvCmoCosMa.RowCount & " rows, " & cm.clsCostModel.DT_CmoCosMa.Rows.Count & " tasks loaded"))
            ClickCell(cm.dgvCmoCosMa, ProgramSession.Ui(Function() cm.dgvCmoCosMa.LocateByValue("CmoCosMaId", task)), "CmoCosMaDe")
            ' Add Resource opens the resource picker for the focused task.
            ClickItem(cm.btnResAddResource)
            Dim pick = ProgramSession.Find(Of diaSelectResources)()
            ' The library resource's row is located by id, retrying up to 30 times while the
            ' dialog fills, and ticked.
            TickRow(pick.dgvSelectResources, RowInDialog(pick, pick.dgvSelectResources, "CmoResLiUi", rock, tries:=30))
            ClickItem(pick.btnOkDialog)
            ProgramSession.Pump(1000)
            ' The resource's quantity follows its pay item's 50.
            Assert.Equal(50D, CDec(Row("SELECT CmoResQty FROM cmoresma WHERE CmoCosMaId = @p0 AND CmoResLiId = @p1", task, rock)(0)))
            ClickItem(cm.btnCalcProject)
            ProgramSession.Pump(1000)
            ' Read back from the project rather than assumed: NewBiddingProject wrote 10.
            Dim target = CDec(Row("SELECT PrjMaTarget FROM prjma WHERE PrjMaId = @p0", prj)(0))
            ' A 1350 cost with target 10 gives 1350 × 1.10 = 1485 as the pay item's total. 1350 is
            ' the quantity 50 times 27, NewLibraryResource's last argument.
            AssertValues(Row("SELECT * FROM cmopayma WHERE CmoPayId = @p0", pay), ("CmoPayQt", 50), ("CmoPayCostTot", 1350), ("CmoPayTot", 1350 * (1 + target / 100)))
            ' The change order's total is this item's total, since the other item adds 0.
            Assert.Equal(1350 * (1 + target / 100), CDec(Row("SELECT CorMaTotal FROM corma WHERE CorMaId = @p0", co)(0)))   ' the other item is at 0
            ' Edit Pay Item: a plug cost typed into its vertical grid and committed with Return is saved, and the program goes on.
            Exec("UPDATE corma SET PrjMaTarget = @p1 WHERE CorMaId = @p0", co, target)   ' the editor reads the change order's target
            ClickCell(cm.dgvCmoPayMa, payRow(), "CmoPayDe")
            ClickItem(cm.btnEditPayItem)
            Dim editor = ProgramSession.Find(Of frmEditPayItem)()
            ' The plug values grid is hosted as the vertical grid's only DataGridView child.
            Dim plug = ProgramSession.Ui(Function() editor.vgcPlugValues.Controls.OfType(Of DataGridView)().Single())
            ' The display rectangle of the value column in the row whose first cell reads "Labor
            ' Unit".
            Dim cell = ProgramSession.Ui(Function() plug.GetCellDisplayRectangle(1, plug.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = "Labor Unit").Index, False))
            Dim shown = ProgramSession.Messages.Count
            ' The click lands 20 pixels into the cell, halfway down it, to start editing there.
            Click(plug, New Point(cell.X + 20, cell.Y + cell.Height \ 2))
            Type("12")
            Key("Return")
            ' No message may appear after Return; the count taken just before the click marks
            ' where to start.
            Assert.Empty(ProgramSession.Messages.Skip(shown))
            ' The typed 12 is saved as the item's labor unit plug cost.
            Assert.Equal(12D, CDec(Row("SELECT CmoPayCostPlugLabUp FROM cmopayma WHERE CmoPayId = @p0", pay)(0)))
            ProgramSession.Ui(Sub() editor.Close())
        Finally
            CloseCostModels(co)
            Close(uc.FindForm())
        End Try
    End Sub

    ' The "Approved" link of the status bar, which lists the approved change orders.
    Private Shared Sub ShowApproved(uc As xucWorkOrders)
        ProgramSession.Ui(Sub()
                              ' The status tree's groups hold child nodes whose Tag is a nav bar
                              ' link. The link whose item Tag is "30", the approved status, is the
                              ' one clicked.
                              Dim node = uc.nbcStatus.Nodes.Cast(Of TreeNode)().SelectMany(Function(g) g.Nodes.Cast(Of TreeNode)()).
                                  First(Function(n) CStr(CType(n.Tag, DevExpress.XtraNavBar.NavBarItemLink).Item.Tag) = "30")
                              ' OnNodeMouseClick is a non-public TreeView method, reached by
                              ' reflection. It raises the tree's node-click handling as a left
                              ' single click at (0, 0) would.
                              GetType(TreeView).GetMethod("OnNodeMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                                  Invoke(uc.nbcStatus, {New TreeNodeMouseClickEventArgs(node, MouseButtons.Left, 1, 0, 0)})
                          End Sub)
    End Sub

    <Fact>
    Public Sub CreateInvoice_OnAnApprovedChangeOrderWritesTheProjectsInvoice()
        Dim prj = NewBiddingProject("Change order invoice")
        Dim co = NewChangeOrder(prj, "Approved curb", 400)
        ' The change order is marked approved in the database, skipping the approve button.
        Exec("UPDATE corma SET CorMaStId = 30, CorMaDaApp = NOW() WHERE CorMaId = @p0", co)
        Dim uc = OpenChangeOrders(prj)
        Try
            ' Approved change orders are shown first, so this order is listed and can be focused.
            ShowApproved(uc)
            FocusChangeOrder(uc, co)
            ' Create Invoice asks for dates modally, so the click is posted.
            ClickLater(uc.btnWOInvoice)
            Dim dates = ProgramSession.Find(Of diaDateTime)()
            ' OK accepts the dialog's default dates.
            ProgramSession.Ui(Sub() dates.btnOk.PerformClick())
            Done()
            Dim inv = Row("SELECT * FROM arima WHERE PrjMaId = @p0", prj)
            Track("arima", "AriMaId", CInt(inv("AriMaId")))
            Assert.Equal("Approved curb", CStr(inv("AriMaDesc")))
            Assert.Equal(1, CInt(inv("AriMaStatus")))
            ' AddDays(1 - Day) gives the first of the current month; on day 17 it subtracts 16.
            ' AddMonths(-1) then gives the first of the previous month.
            Assert.Equal(Date.Today.AddDays(1 - Date.Today.Day).AddMonths(-1), CDate(inv("AriMaDateBegin")))
            Dim invoice = ProgramSession.Find(Of xucInvoice)(5)
            Assert.True(invoice IsNot Nothing, String.Join(" | ", ProgramSession.Messages))
            Close(invoice.FindForm())
        Finally
            Close(uc.FindForm())
        End Try
    End Sub

    ' Change Orders of all projects: after Directory was used on one project's change order, Create Invoice on
    ' another project's approved change order writes the invoice of that order's project.
    <Fact>
    Public Sub CreateInvoice_InChangeOrdersOfAllProjects_WritesTheFocusedOrdersProjectsInvoice()
        Dim prj = NewBiddingProject("Change order invoice")
        Dim other = NewBiddingProject("Change order folder")
        Dim co = NewChangeOrder(prj, "Approved gate", 300)
        Dim seen = NewChangeOrder(other, "Approved wall", 200)
        ' Both change orders, on two different projects, are marked approved in one statement.
        Exec("UPDATE corma SET CorMaStId = 30, CorMaDaApp = NOW() WHERE CorMaId IN (@p0, @p1)", co, seen)
        ProgramSession.Ui(Sub() ProgramSession.Main.btnWorkOrders.PerformClick())
        Dim all = ProgramSession.Find(Of xucWorkOrders)()
        Try
            ShowApproved(all)
            FocusChangeOrder(all, seen)
            ' The prompt raised because the folder does not exist is answered No.
            ProgramSession.Answers.Enqueue(DialogResult.No)   ' its folder is not there: not made
            ' What was opened is ignored. The Directory click only has to run on the other
            ' project's order before the invoice.
            Opened(Sub() all.btnCOFolder.PerformClick())
            FocusChangeOrder(all, co)
            ClickLater(all.btnWOInvoice)
            Dim dates = ProgramSession.Find(Of diaDateTime)()
            ProgramSession.Ui(Sub() dates.btnOk.PerformClick())
            Done()
            ' Only the invoice project's id may come back, never the project whose order's folder
            ' was used before.
            Assert.Equal({prj}, Rows("SELECT PrjMaId FROM arima WHERE AriMaDesc = 'Approved gate' AND PrjMaId IN (@p0, @p1)", prj, other).Select(Function(r) CInt(r(0))))
            Close(ProgramSession.Find(Of xucInvoice)(5).FindForm())
        Finally
            Close(all.FindForm())
        End Try
    End Sub

    ' The project's cost model as its starts open it (StandardModule.OpenCostModel); it has a first pay item of the trade.
    Private Shared Function OpenCostModel(prj As Integer, trade As Integer) As frmPrjCmo
        ' The project's pay item is renamed, given LF as its unit and tied to the given trade,
        ' before the cost model opens.
        Exec("UPDATE cmopayma SET CmoPayDe = 'Curb and gutter', CmoPayUm = 'LF', TdeId = @p1 WHERE CmoPayId = @p0", NewPayItem(prj, 100, 0), trade)
        ProgramSession.Ui(Sub() StandardModule.OpenCostModel(prj))
        ' woId 0 marks the project's own cost model, not a change order's. Single fails if none or
        ' several match.
        Return ProgramSession.Ui(Function() Application.OpenForms.OfType(Of frmPrjCmo)().Single(Function(f) f.curProject = prj AndAlso f.woId = 0))
    End Function

    ' The cost model's Quotes ribbon page, which shows its RFQ grid.
    Private Shared Sub ShowQuotes(cm As frmPrjCmo)
        ' The Quotes page is selected on the main ribbon, then a pump lets its grid show.
        ProgramSession.Ui(Sub() ProgramSession.Main.RibbonControl1.SelectedPage = cm.rpgQuotes)
        ProgramSession.Pump()
    End Sub

    ' The database numbers the new RFQ past the id the program proposed; its Vendors and Trades tabs show the picks at once.
    <Fact>
    Public Sub NewTaskSubcontractRfq_PicksTradeAndVendor_WritesRfqNamedAfterTheTrade()
        Dim prj = NewBiddingProject("Quotes")
        ' The RFQ row is inserted and deleted again at once, so the database's next number moves
        ' past the id the program would propose.
        Exec("DELETE FROM rfqma WHERE RfqMaId = @p0", Exec("INSERT INTO rfqma (PrjMaId, CorMaId) VALUES (@p0, 0)", prj))
        Dim cm = OpenCostModel(prj, 2)
        Try
            ' The trade picker is modal, so the click is posted.
            ClickLater(cm.btnNewPayCostQuote)
            Dim trades = ProgramSession.Find(Of diaPrjQteTdeSel)()
            ' Trade 2 is ticked, the same trade OpenCostModel put on the pay item.
            TickRow(trades.dgvTradeSelection, ProgramSession.Ui(Function() trades.dgvTradeSelection.LocateByValue("TdeId", 2)))
            ProgramSession.Ui(Sub() trades.btnDiaOk.PerformClick())
            Dim vendors = ProgramSession.Find(Of diaSelectContacts)()
            ' The vendor picker follows the trade picker. A handler failure is shown here along
            ' with the messages.
            Assert.True(vendors IsNot Nothing, failure & String.Join(" | ", ProgramSession.Messages))
            TickRow(vendors.dgvSelectContacts, ProgramSession.Ui(Function() vendors.dgvSelectContacts.LocateByValue("AddCoCnId", Contact)))
            ProgramSession.Ui(Sub() vendors.btnDiaOK.PerformClick())
            Done()
            Dim rfq = Row("SELECT * FROM rfqma WHERE PrjMaId = @p0", prj)
            Dim id = CInt(rfq("RfqMaId"))
            ' The RFQ takes trade 2's description, "Earthwork", as its name.
            Assert.Equal("Earthwork", CStr(rfq("RfqMaDe")))
            Assert.Equal(2, CInt(rfq("RfqEntityId")))
            Assert.False(IsDBNull(rfq("RfqMaDateDue")))
            ' The picked trade and vendor are stored under the RFQ's real id, not the proposed
            ' one.
            Assert.Equal(2, CInt(Row("SELECT tdeid FROM rfqtdesel WHERE rfqmaid = @p0", id)(0)))
            Assert.Equal(Contact, CInt(Row("SELECT AddCoCnId FROM rfqmacn WHERE RfqMaId = @p0", id)(0)))
            ShowQuotes(cm)
            ' Both grids are checked on the Quotes page without a refresh.
            Assert.True(ProgramSession.Ui(Function() cm.dgvRfqMaCn.LocateByValue("AddCoCnId", Contact) >= 0 AndAlso cm.dgvRfqTdeSel.LocateByValue("tdeid", 2) >= 0),
                        "the new RFQ's vendor and trade are not on its tabs")
        Finally
            Close(cm)
        End Try
    End Sub

    ' A new RFQ cancelled at its trade list is deleted again, also when the database numbers it past the id the
    ' program proposed.
    <Fact>
    Public Sub NewRfqCancelledAtItsTrades_LeavesNoRfq()
        Dim prj = NewBiddingProject("Quotes cancel")
        ' The same numbering push as in the RFQ test above, so the cancel path must delete an RFQ
        ' whose id differs from the proposed one.
        Exec("DELETE FROM rfqma WHERE RfqMaId = @p0", Exec("INSERT INTO rfqma (PrjMaId, CorMaId) VALUES (@p0, 0)", prj))
        Dim cm = OpenCostModel(prj, 2)
        Try
            ClickLater(cm.btnNewPayCostQuote)
            Dim trades = ProgramSession.Find(Of diaPrjQteTdeSel)()
            ProgramSession.Ui(Sub() trades.btnDiaCancel.PerformClick())
            Done()
            Assert.Empty(Rows("SELECT RfqMaId FROM rfqma WHERE PrjMaId = @p0", prj))
        Finally
            Close(cm)
        End Try
    End Sub

    <Fact>
    Public Sub SendAll_ExportsEachVendorsRfqPdfIntoTheProjectRfqFolder()
        Dim prj = NewBiddingProject("RFQ send")
        Dim rfq = Exec("INSERT INTO rfqma (PrjMaId, CorMaId, RfqEntityId, RfqMaDe, RfqMaDateDue) VALUES (@p0, 0, 2, 'Earthwork', '2030-01-15')", prj)
        Exec("INSERT INTO rfqtdesel (PrjMaId, CorMaId, RfqMaId, tdeid) VALUES (@p0, 0, @p1, 2)", prj, rfq)
        ' One vendor on the RFQ, with status 75, no quote total and no award.
        Exec("INSERT INTO rfqmacn (PrjMaId, CorMaId, RfqMaId, AddCoCnId, RfqMaCnStatus, RfqQteTot, RfqQteAward) VALUES (@p0, 0, @p1, @p2, 75, 0, 0)", prj, rfq, Contact)
        Dim cm = OpenCostModel(prj, 2)
        Dim folder = ""
        Try
            ' The RFQ folder path, with separators converted for checking on disk.
            folder = ProgramSession.Ui(Function() cm.clsCostModel.filePathRfq).Replace("\", IO.Path.DirectorySeparatorChar)
            IO.Directory.CreateDirectory(folder)   ' with "Project Folders" on, the project's folders exist from its creation
            ShowQuotes(cm)
            ClickCell(cm.dgvRfqMa, ProgramSession.Ui(Function() cm.dgvRfqMa.LocateByValue("RfqMaId", rfq)), "RfqMaDe")
            ' Row 0 is the RFQ's only vendor.
            ClickCell(cm.dgvRfqMaCn, 0, "RfqQteTot")   ' the vendor's row in the RFQ's detail grid
            ProgramSession.Ui(Sub() cm.btnRfqSendAll.PerformClick())
            ProgramSession.Pump()
            ' The file name starts with the project id and "_RFQ_PDC_". Exactly one PDF is
            ' expected for the single vendor.
            Dim pdfs = IO.Directory.GetFiles(folder, prj & "_RFQ_PDC_*.pdf")
            Assert.True(pdfs.Length = 1, folder & ": " & String.Join(" | ", ProgramSession.Messages))
            Dim content = IO.File.ReadAllText(pdfs(0))
            Assert.StartsWith("%PDF", content)
            Assert.Contains("Earthwork", content)
            ' The due date is printed month first, with dashes.
            Assert.Contains("01-15-2030", content)
            Assert.Contains("Prirolio Demo Company", content)
            ' The Quotes folder button must open the RFQ folder without its trailing backslash.
            Assert.Equal({"explorer.exe " & ProgramSession.Ui(Function() cm.clsCostModel.filePathRfq).TrimEnd("\"c)}, Opened(Sub() cm.btnQuotesFolder.PerformClick()))
        Finally
            Close(cm)
            ' The RFQ folder's parent is removed recursively.
            If IO.Directory.Exists(folder) Then IO.Directory.Delete(IO.Path.GetDirectoryName(folder.TrimEnd(IO.Path.DirectorySeparatorChar)), True)
        End Try
    End Sub

    <Fact>
    Public Sub AwardVendor_MakesItsQuotedPriceThePayItemsSubcontractCost()
        Dim prj = NewBiddingProject("Quote award")
        Dim rfq = Exec("INSERT INTO rfqma (PrjMaId, CorMaId, RfqEntityId, RfqMaDe) VALUES (@p0, 0, 2, 'Earthwork')", prj)
        Exec("INSERT INTO rfqtdesel (PrjMaId, CorMaId, RfqMaId, tdeid) VALUES (@p0, 0, @p1, 2)", prj, rfq)
        ' Exec's result is the vendor row's id, RfqMaCnId, used to find and check the row later.
        Dim vendor = Exec("INSERT INTO rfqmacn (PrjMaId, CorMaId, RfqMaId, AddCoCnId, RfqMaCnStatus, RfqQteTot, RfqQteAward) VALUES (@p0, 0, @p1, @p2, 75, 0, 0)", prj, rfq, Contact)
        Dim cm = OpenCostModel(prj, 2)
        Try
            ' The project's only pay item, made by OpenCostModel.
            Dim pay = CInt(Row("SELECT CmoPayId FROM cmopayma WHERE PrjMaId = @p0", prj)(0))
            ' the vendor's price for the pay item, as recorded on its quote line
            Exec("INSERT INTO qtema_pay (PrjMaId, CorMaId, RfqMaId, RfqCnId, AddCoCnId, CmoResLiId, QteItemType, QteTdeId, QteMaQty, QteMaUp, QteMaTot) " &
                 "VALUES (@p0, 0, @p1, @p2, @p3, @p4, 1, 2, 100, 12, 1200)", prj, rfq, vendor, Contact, pay)
            ProgramSession.Ui(Sub() cm.btnRefreshData.PerformClick())   ' Project Tools > Refresh Data shows the line recorded meanwhile
            ' the quote line clicked under its vendor, two levels below the RFQ
            ShowQuotes(cm)
            ' The RFQ is clicked first, then its vendor, then the quote line on the detail tab
            ' below.
            ClickCell(cm.dgvRfqMa, ProgramSession.Ui(Function() cm.dgvRfqMa.LocateByValue("RfqMaId", rfq)), "RfqMaDe")
            ClickCell(cm.dgvRfqMaCn, ProgramSession.Ui(Function() cm.dgvRfqMaCn.LocateByValue("RfqMaCnId", vendor)), "RfqQteTot")
            ShowDetailTab(cm.dgvQteMaPay)
            ClickCell(cm.dgvQteMaPay, 0, "QteMaUp")
            ProgramSession.Ui(Sub() cm.btnQteAward.PerformClick())
            ProgramSession.Pump()
            ' Awarding writes the quoted 12 as the pay item's subcontract unit cost, sets its cost
            ' source to 3 and records the awarded vendor.
            AssertValues(Row("SELECT * FROM cmopayma WHERE CmoPayId = @p0", pay), ("CmoPayCostQuoteSubUp", 12), ("CmoPayCostSource", 3), ("RfqCnId", vendor))
            ' The vendor is marked awarded, moves from status 75 to 77, and takes the line total
            ' 1200 as its quote total.
            AssertValues(Row("SELECT * FROM rfqmacn WHERE RfqMaCnId = @p0", vendor), ("RfqQteAward", 1), ("RfqMaCnStatus", 77), ("RfqQteTot", 1200))
            Assert.Equal(1, CInt(Row("SELECT QteAward FROM qtema_pay WHERE RfqCnId = @p0", vendor)(0)))
        Finally
            Close(cm)
        End Try
    End Sub

    <Fact>
    Public Sub EstimateTasks_PreviewsTheChangeOrderSummaryReport()
        Dim prj = NewBiddingProject("Change order report")
        Dim co = NewChangeOrder(prj, "Storm drain reroute", 900)
        Dim uc = OpenChangeOrders(prj)
        Dim preview As Form = Nothing
        Try
            FocusChangeOrder(uc, co)
            ' Called directly; the preview form is then found by type.
            ProgramSession.Ui(Sub() uc.btnWorkOrderSummary.PerformClick())
            preview = ProgramSession.Find(Of DevExpress.XtraPrinting.Preview.PrintPreviewRibbonFormEx)()
            Assert.True(preview IsNot Nothing, String.Join(" | ", ProgramSession.Messages))
            ' The preview's single TextBox holds the report text that the assertions read.
            Dim text = ProgramSession.Ui(Function() preview.Controls.OfType(Of TextBox)().Single().Text)
            Assert.DoesNotContain("could not be built", text)
            Assert.Contains("Storm drain reroute", text)
        Finally
            ' The preview is closed only if it was found.
            If preview IsNot Nothing Then Close(preview)
            Close(uc.FindForm())
        End Try
    End Sub
End Class
