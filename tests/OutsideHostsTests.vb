Imports System.Configuration
Imports System.IO
Imports System.Security.Cryptography.X509Certificates
Imports CaltaBex
Imports MimeKit
Imports Prirolio

' Jobs that end in an outside host, run through the program against the stand-ins (stubs/): Outlook, SMTP, the
' vendor web API, Google Maps and PlanSwift. The session logs in as README's user, whose login is its e-mail address
' (the program mails to and signs in with the login).
Public Class OutsideHostsTests
    ''' <summary>
    ''' Each call makes a new folder under the system temp path, named with a GUID so runs never
    ''' share files. Nothing here deletes the folder afterwards.
    ''' </summary>
    Private Shared Function TempFolder() As String
        Dim d = Path.Combine(Path.GetTempPath(), "prirolio-hosts-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    ''' <summary>
    ''' Returns only the messages recorded after index from. Tests read Messages.Count before acting
    ''' and pass it here, so earlier messages never affect a check. The copy is taken while holding
    ''' a lock on the same list object.
    ''' </summary>
    Private Shared Function NewMessages(from As Integer) As List(Of String)
        SyncLock ProgramSession.Messages
            Return ProgramSession.Messages.Skip(from).ToList()
        End SyncLock
    End Function

    ' A main-window ribbon item (some are Private fields of frmMaster), as the user clicks it.
    Private Shared Function MainItem(name As String) As DevExpress.XtraBars.BarItem
        ' GetProperty with Instance, NonPublic and Public finds the member whatever its access. If
        ' no property has this name, GetProperty returns Nothing and GetValue throws, so a renamed
        ' item fails the test here.
        Return CType(GetType(frmMaster).GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(ProgramSession.Main), DevExpress.XtraBars.BarItem)
    End Function

    ''' <summary>
    ''' Checks the condition, pumps the session, and repeats until the deadline passes. It then
    ''' checks once more, so a condition that became true during the last pump still counts.
    ''' </summary>
    Private Shared Function WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 20) As Boolean
        ' The deadline is compared only between pumps, so the total wait can run past the given
        ' seconds by up to one pump.
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        Do
            If condition() Then Return True
            ProgramSession.Pump(200)
        Loop While DateTime.Now < deadline
        Return condition()
    End Function

    ' A send fills the shared recipient and attachment tables and calls SendOutlookEmail; classic Outlook
    ' shows the draft with its attachments.
    <Fact>
    Public Sub SendOutlookEmail_ShowsDraftWithRecipientsAndAttachments()
        Dim main = ProgramSession.Main
        Dim dir = TempFolder()
        Dim outbox = Path.Combine(dir, "outbox")
        ' The draft output folder lies inside this test's own temp folder. The test later expects
        ' exactly one file in it.
        Environment.SetEnvironmentVariable("PRIROLIO_OUTLOOK_OUTBOX", outbox)
        ' The attachment has to exist under this name, because the draft line asserted below is
        ' built from the folder and the file name.
        File.WriteAllText(Path.Combine(dir, "invoice-7.pdf"), "pdf")
        Dim before = ProgramSession.Messages.Count
        ' Both shared tables are filled and the send is called in a single UI-thread call, so the
        ' send sees the rows just added.
        ProgramSession.Ui(Sub()
                              dtEmailTo.Rows.Add("Ann Owner", "ann@example.com")
                              dtEmailTo.Rows.Add("Bob Builder", "bob@example.com")
                              ' The folder column holds the path with a trailing separator and the
                              ' file column holds only the name. The expected draft line is
                              ' Path.Combine(dir, "invoice-7.pdf"), which equals the two joined.
                              dtEmailAttList.Rows.Add(dir & Path.DirectorySeparatorChar, "invoice-7.pdf")
                              SendOutlookEmail("Invoice 7", "<p>Please find the invoice attached.</p>")
                          End Sub)
        ' No new message is allowed, so any message box raised during the send fails the test.
        Assert.Empty(NewMessages(before))
        ' Single() fails if the send wrote no draft or more than one.
        Dim draft = File.ReadAllLines(Directory.GetFiles(outbox).Single())
        Assert.Equal("To: ann@example.com;bob@example.com;", draft(0))
        Assert.Equal("Subject: Invoice 7", draft(1))
        Assert.Equal("Attachment: " & Path.Combine(dir, "invoice-7.pdf"), draft(2))
        Assert.Contains("<p>Please find the invoice attached.</p>", draft)
        ' Both shared tables must be empty after the send, so a later send carries none of these
        ' rows. Adding the two counts checks both in one UI call.
        Assert.Equal(0, ProgramSession.Ui(Function() dtEmailTo.Rows.Count + dtEmailAttList.Rows.Count))
    End Sub

    ' Tasks > Send Summary mails the summary of the task the user clicked to the user and the notify
    ' address, over the connection SmtpSetup makes from the instance's SMTP settings (STARTTLS, AUTH).
    <Fact>
    Public Sub Tasks_SendSummary_MailsClickedTaskOverSmtp()
        Dim main = ProgramSession.Main
        Dim dir = TempFolder()
        Dim pfx = If(Environment.GetEnvironmentVariable("PRIROLIO_SMTP_PFX"), Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), ".prirolio", "smtp-localhost.pfx"))
        ' Port 0 lets the system choose a free port. The chosen port is read back from server.Port
        ' once the server has started.
        Dim server As New SmtpStandIn.SmtpServer(0, Path.Combine(dir, "outbox"), New X509Certificate2(pfx, ""))
        server.Start()
        ' The seeded port is saved so the Finally block can restore it. settings_instance is
        ' shared by every test that uses this database.
        Dim seededPort = DbFixture.Scalar("SELECT SettingValue FROM settings_instance WHERE SettingId = 'SMTP Port'")
        DbFixture.Exec("UPDATE settings_instance SET SettingValue = @p0 WHERE SettingId = 'SMTP Port'", server.Port)
        ' An eight-character GUID suffix makes the task description unique, so LocateByValue finds
        ' this row and no older one.
        Dim task = "j8 task " & Guid.NewGuid().ToString("N").Substring(0, 8)
        DbFixture.Exec("INSERT INTO issma (PrjMaId, CorMaId, IssMaStId, IssMaDe) VALUES (@p0, 0, 701, @p1)", DbFixture.NewProject(), task)
        Dim before = ProgramSession.Messages.Count
        Dim f As frmTasks = Nothing
        Try
            ' The Tasks screen is opened and the new row clicked before Send Summary, because the
            ' summary covers the clicked task.
            ProgramSession.Ui(Sub() main.btnTasks.PerformClick())
            f = ProgramSession.Find(Of frmTasks)()
            ClickCell(f.dgvIssMa, ProgramSession.Ui(Function() f.dgvIssMa.LocateByValue("IssMaDe", task)), "IssMaDe")
            ProgramSession.Ui(Sub() f.btnSendSummary.PerformClick())
        Finally
            ProgramSession.Ui(Sub()
                                  ' The shared EmailClient is disconnected even when a step above
                                  ' fails, so no connection to this server outlives the test.
                                  ' MailKit's Disconnect(True) sends QUIT before closing.
                                  CType(EmailClient, MailKit.Net.Smtp.SmtpClient).Disconnect(True)
                                  ' f is still Nothing if opening Tasks failed, hence the
                                  ' null-conditional calls.
                                  f?.FindForm()?.Close()
                              End Sub)
            server.Stop()
            ' Restoring the saved value brings the port back to what it was before this test.
            DbFixture.Exec("UPDATE settings_instance SET SettingValue = @p0 WHERE SettingId = 'SMTP Port'", seededPort)
            DbFixture.Cleanup()
        End Try
        ' The assertions run after cleanup and read what the server stored on disk.
        Assert.Empty(NewMessages(before))
        Dim stored = Directory.GetFiles(Path.Combine(dir, "outbox")).Single()
        Dim text = File.ReadAllText(stored)
        ' The stored text must show that the session used TLS and authenticated as the SMTP
        ' Username setting.
        Assert.Contains("X-Tls: yes", text)
        Assert.Contains("X-Auth-User: " & CStr(DbFixture.Scalar("SELECT SettingValue FROM settings_instance WHERE SettingId = 'SMTP Username'")), text)
        Dim msg = MimeMessage.Load(stored)
        ' Exactly two To addresses, in this order: the login name, then the notify address.
        Assert.Equal({ProgramSession.LoginName, "tasks@notify.example"}, msg.To.Mailboxes.Select(Function(m) m.Address))
        Assert.Equal("Prirolio Task Update - Status: Open", msg.Subject)
        Assert.Contains(task, msg.HtmlBody)
    End Sub

    ' With the user setting "New Outlook", Contacts > Send Email to the picked contacts signs in to Microsoft (the
    ' browser's part: the open handler follows the sign-in page, whose redirect brings the code to the program's
    ' listener) and sends the mail through Graph's me/sendMail.
    <Fact>
    Public Sub NewOutlook_SendEmail_SignsInAndSendsThroughGraph()
        Dim main = ProgramSession.Main
        Dim dir = TempFolder()
        ' The host listens on the port of the configured MicrosoftGraphBaseUrl, so the program's
        ' calls to that URL reach it. The mail it receives is written as JSON into dir.
        Dim host As New HttpHosts.MicrosoftGraphHost(New Uri(ConfigurationManager.AppSettings("MicrosoftGraphBaseUrl")).Port, dir)
        host.Start()
        ' ON DUPLICATE KEY UPDATE sets the value to '1' whether or not the user already has a row.
        ' The Finally block sets it back to '0' and leaves the row in place.
        DbFixture.Exec("INSERT INTO settings_user (UserId, SettingId, SettingValue, SettingType, SettingModule) VALUES (@p0, 'New Outlook', '1', 1, 'User') " &
                       "ON DUPLICATE KEY UPDATE SettingValue = '1'", ProgramSession.LoginName)
        ' Exec returns the new contact's id here. The Finally block deletes the contact by that id
        ' as AddCoCnId.
        Dim other = DbFixture.Exec("INSERT INTO addcocn (AddCoNu, AddCnFn, AddCnLn, AddCnEm, AddCnInAct) VALUES (1, 'Mail', 'Tester', 'mail.tester@example.com', 0)")
        Dim before = ProgramSession.Messages.Count
        Dim f As frmContacts = Nothing
        Try
            ProgramSession.Ui(Sub() MainItem("btnAddressBook").PerformClick())   ' a contact added since the start: Address Book > Refresh reads it
            Dim book = ProgramSession.Find(Of frmAddressBook)()
            ProgramSession.Ui(Sub()
                                  book.btnRefreshAddBook.PerformClick()
                                  book.Close()
                              End Sub)
            ' The click is posted with BeginInvoke and not waited for, so the test thread stays
            ' free for Find to wait on the Contacts form.
            main.BeginInvoke(Sub() MainItem("btnContacts").PerformClick())
            f = ProgramSession.Find(Of frmContacts)()
            ' Both row handles are read in one UI call, before any click changes focus or
            ' selection.
            Dim rows = ProgramSession.Ui(Function() {f.dgvContacts.LocateByValue("AddCnEm", "admin@example.com"), f.dgvContacts.LocateByValue("AddCnEm", "mail.tester@example.com")})
            ' This first click focuses the grid on a data cell before the layout option is
            ' switched.
            ClickCell(f.dgvContacts, rows(0), "AddCnLn")
            ProgramSession.Ui(Sub() MainItem("btnMultiSelectRow").PerformClick()) ' Appearance > Layout Options > Multi Select Row
            ' With Multi Select Row on, a plain click selects the first contact and a click with
            ' ctrl held adds the second, so two contacts are picked.
            ClickCell(f.dgvContacts, rows(0), Nothing)
            Xdo("keydown ctrl") : ClickCell(f.dgvContacts, rows(1), Nothing) : Xdo("keyup ctrl")
            ' The answer must be queued before the click that asks the question.
            ProgramSession.Answers.Enqueue(DialogResult.Yes) ' "New Outlook detected!": Yes signs in through Microsoft Graph
            ' Posted and not waited for, so the test thread can poll for the result while the send
            ' runs.
            main.BeginInvoke(Sub() f.btnSendEmail.PerformClick())
            ' The wait is 60 seconds, three times the default, to leave room for the sign-in round
            ' trip. On failure the assertion message lists every new message.
            Assert.True(WaitFor(Function() NewMessages(before).Contains("Email sent successfully!"), 60), String.Join(" | ", NewMessages(before)))
        Finally
            host.Stop()
            ' One Exec call runs both statements: the setting is reset and the added contact is
            ' deleted.
            DbFixture.Exec("UPDATE settings_user SET SettingValue = '0' WHERE UserId = @p0 AND SettingId = 'New Outlook'; DELETE FROM addcocn WHERE AddCoCnId = @p1", ProgramSession.LoginName, other)
            ProgramSession.Ui(Sub() f?.FindForm()?.Close())
        End Try
        ' Exactly one JSON file must exist. Its toRecipients must list the admin first and the
        ' added contact second.
        Dim sent = Newtonsoft.Json.Linq.JObject.Parse(File.ReadAllText(Directory.GetFiles(dir, "*.json").Single()))
        Assert.Equal({"admin@example.com", "mail.tester@example.com"}, sent("message")("toRecipients").Select(Function(t) CStr(t("emailAddress")("address"))))
    End Sub

    ' With "New Outlook", answering No to the Microsoft sign-in opens a mailto link to the picked contact instead.
    <Fact>
    Public Sub NewOutlook_SendEmailByMailto_OpensTheMailLink()
        Dim main = ProgramSession.Main
        Dim log = Path.Combine(TempFolder(), "opened.log")
        ' The test expects the opened link to appear as a line in this file.
        Environment.SetEnvironmentVariable("PRIROLIO_OPEN_LOG", log)
        DbFixture.Exec("INSERT INTO settings_user (UserId, SettingId, SettingValue, SettingType, SettingModule) VALUES (@p0, 'New Outlook', '1', 1, 'User') " &
                       "ON DUPLICATE KEY UPDATE SettingValue = '1'", ProgramSession.LoginName)
        Dim f As frmContacts = Nothing
        Try
            main.BeginInvoke(Sub() MainItem("btnContacts").PerformClick())
            f = ProgramSession.Find(Of frmContacts)()
            ClickCell(f.dgvContacts, ProgramSession.Ui(Function() f.dgvContacts.LocateByValue("AddCnEm", "admin@example.com")), "AddCnLn")
            ' The answer is queued before the click, so it replies to the question that click
            ' raises.
            ProgramSession.Answers.Enqueue(DialogResult.No) ' "New Outlook detected!": No opens the mail client by mailto
            main.BeginInvoke(Sub() f.btnSendEmail.PerformClick())
            Assert.True(WaitFor(Function() File.Exists(log)), String.Join(" | ", ProgramSession.Messages))
            ' The @ is percent-encoded as %40 and the subject is empty. Exactly one link was
            ' opened.
            Assert.Equal({"mailto:admin%40example.com?subject="}, File.ReadAllLines(log))
        Finally
            ' Only the setting is reset. This test adds no contact.
            DbFixture.Exec("UPDATE settings_user SET SettingValue = '0' WHERE UserId = @p0 AND SettingId = 'New Outlook'", ProgramSession.LoginName)
            ProgramSession.Ui(Sub() f?.FindForm()?.Close())
        End Try
    End Sub

    ' Test Connection on the main window reads health, logs in with the configured credentials and reads "me".
    <Fact>
    Public Sub TestConnection_ReadsHealthLogsInAndReadsMe()
        Dim main = ProgramSession.Main
        ' The host listens on the port of the configured VendorApiBaseUrl and is given the system
        ' connection string.
        Dim host As New HttpHosts.VendorApiHost(New Uri(ConfigurationManager.AppSettings("VendorApiBaseUrl")).Port, modPrirolio.csPrirolioSystem)
        host.Start()
        Dim before = ProgramSession.Messages.Count
        Try
            ProgramSession.Ui(Sub() main.btnTestConnection.PerformClick())
            ' The wait lasts until at least two new messages arrive. The health message is
            ' expected first and the "me" message second.
            Assert.True(WaitFor(Function() NewMessages(before).Count >= 2), String.Join(" | ", NewMessages(before)))
        Finally
            host.Stop()
        End Try
        Dim shown = NewMessages(before)
        Assert.StartsWith("Health: ", shown(0))
        Assert.Contains("healthy", shown(0))
        Assert.StartsWith("Me: ", shown(1))
        ' The "me" text must hold the login name as JSON, as "userId":"<login>".
        Assert.Contains("""userId"":""" & ProgramSession.LoginName & """", shown(1))
    End Sub

    ''' <summary>
    ''' Calls the API client directly, without any form. A wrong password must throw with a message
    ''' starting "Login failed (401)" and leave AccessToken as Nothing.
    ''' </summary>
    <Fact>
    Public Sub ApiClient_WrongPassword_FailsWith401()
        Dim host As New HttpHosts.VendorApiHost(New Uri(ConfigurationManager.AppSettings("VendorApiBaseUrl")).Port, modPrirolio.csPrirolioSystem)
        host.Start()
        Try
            Dim api As New PrirolioApiClient(host.BaseUrl)
            ' GetAwaiter().GetResult() rethrows the task's own exception rather than an
            ' AggregateException, so the client's message is the one checked.
            Dim ex = Assert.ThrowsAny(Of Exception)(Sub() api.LoginAsync("prirolio_demo", ProgramSession.LoginName, "wrong").GetAwaiter().GetResult())
            Assert.StartsWith("Login failed (401)", ex.Message)
            Assert.Null(api.AccessToken)
        Finally
            host.Stop()
        End Try
    End Sub

    ' Distance and travel time between two addresses, each geocoded first; the address book's
    ' coordinates go through GoogleGeocodingService.
    <Fact>
    Public Sub GoogleMaps_GeocodesAddressesAndMeasuresDistance()
        Dim dir = TempFolder()
        Dim table = Path.Combine(dir, "places.txt")
        ' Each line holds an address, a tab, and "latitude,longitude". The two places differ only
        ' by 0.1 degree of latitude.
        File.WriteAllLines(table, {"1 Main St, Springfield" & vbTab & "40.0,-75.0", "9 Elm St, Shelbyville" & vbTab & "40.1,-75.0"})
        Dim host As New HttpHosts.GoogleMapsHost(New Uri(modPrirolio.googleMapsBaseUrl).Port, table)
        host.Start()
        Try
            Dim miles As Decimal, minutes As Decimal, err As String = ""
            ' miles, minutes and err are filled through the ByRef parameters. err becomes the
            ' assertion message if the call returns False.
            Assert.True(modPrirolio.GetGoogleMapsDistanceAndDuration("1 Main St, Springfield", "9 Elm St, Shelbyville", miles, minutes, err), err)
            Assert.Equal(6.91D, miles)
            Assert.Equal(8.3D, minutes)
            ' .Result blocks the test thread until the lookup task completes.
            Dim place = GoogleGeocodingService.GetCoordinatesFromAddressAsync("9 Elm St, Shelbyville").Result
            Assert.True(place.Success)
            Assert.Equal(40.1D, place.Latitude.Value)
            Assert.Equal(-75D, place.Longitude.Value)
            ' An address missing from the table makes the call return False, with NOT_FOUND in
            ' err. miles and minutes are not checked after a failure.
            Assert.False(modPrirolio.GetGoogleMapsDistanceAndDuration("1 Main St, Springfield", "Nowhere 0", miles, minutes, err))
            Assert.Contains("NOT_FOUND", err)
        Finally
            host.Stop()
        End Try
    End Sub

    ' The takeoff import screen lists the items of PlanSwift's open job (folders walked, zero
    ' quantities left out) as pay items or as work items; Uncheck Selected unticks them.
    <Theory>
    <InlineData("Pay Item", "CmoPayDe", "CmoPayQt", "CmoPayUm")>
    <InlineData("Work Item", "CmoCosMaDe", "CmoCosMaQ1", "CmoCosMaQ1Um")>
    Public Sub TakeoffImport_ListsItemsOfPlanSwiftJob(importType As String, nameColumn As String, qtyColumn As String, umColumn As String)
        Dim main = ProgramSession.Main
        Dim dir = TempFolder()
        Dim xml = Path.Combine(dir, "planswift.xml")
        ' The job's name matches PrjId. One item sits directly in the Takeoff folder, one is
        ' nested in a Site subfolder, and one has quantity 0.
        File.WriteAllText(xml,
            "<PlanSwift><Item Name=""987654"" Type=""Job""><Item Name=""Takeoff"" Type=""Folder"">" &
            "<Item Name=""Curb and gutter"" Type=""Linear""><Property Name=""Qty"" Formula=""120.4"" Units=""LF"" /><Property Name=""Takeoff"" Formula=""[Length]"" /></Item>" &
            "<Item Name=""Site"" Type=""Folder""><Item Name=""Paving"" Type=""Area""><Property Name=""Qty"" Formula=""2500"" Units=""SF"" /><Property Name=""Takeoff"" Formula=""[Area]"" /></Item></Item>" &
            "<Item Name=""Signs"" Type=""Count""><Property Name=""Qty"" Formula=""0"" Units=""EA"" /><Property Name=""Takeoff"" Formula="""" /></Item>" &
            "</Item></Item></PlanSwift>")
        Environment.SetEnvironmentVariable("PRIROLIO_PLANSWIFT", xml)
        Dim before = ProgramSession.Messages.Count
        Dim dia As diaTakeoffImport = Nothing
        Try
            ProgramSession.Ui(Sub()
                                  ' All properties are set before Show, because the rows are read
                                  ' as soon as this UI call returns.
                                  dia = New diaTakeoffImport With {.ImportFrom = "Planswift", .mainForm = main, .PrjId = 987654, .importType = importType}
                                  dia.Show()
                              End Sub)
            ' No message is expected while the dialog loads the takeoff.
            Assert.Empty(NewMessages(before))
            Dim rows = ProgramSession.Ui(Function() dia.dtPlanswiftImport.Rows.Cast(Of DataRow)().Select(Function(r) $"{r(nameColumn)} {r(qtyColumn)} {r(umColumn)}").ToList())
            ' Paving, though nested in a subfolder, is listed, and Signs, with quantity 0, is not.
            ' Formula 120.4 is expected to show as 120, so the quantity held in the row has no
            ' fractional part.
            Assert.Equal({"Curb and gutter 120 LF", "Paving 2500 SF"}, rows)
            ProgramSession.Ui(Sub() dia.UncheckSelectedToolStripMenuItem.PerformClick())
            ' Both listed rows must have Import set to False after Uncheck Selected.
            Assert.Equal({False, False}, ProgramSession.Ui(Function() dia.dtPlanswiftImport.Rows.Cast(Of DataRow)().Select(Function(r) CBool(r("Import"))).ToArray()))
        Finally
            ProgramSession.Ui(Sub() dia?.Close())
        End Try
    End Sub

    ' A pay item whose takeoff rounding is left blank cannot be read: the import says so.
    <Fact>
    Public Sub TakeoffImport_ItemThatCannotBeRead_SaysSo()
        Dim main = ProgramSession.Main
        Dim xml = Path.Combine(TempFolder(), "planswift.xml")
        ' The item carries the type and id properties, but its takeoff rounding formula is left
        ' blank.
        File.WriteAllText(xml,
            "<PlanSwift><Item Name=""987654"" Type=""Job""><Item Name=""Takeoff"" Type=""Folder"">" &
            "<Item Name=""Curb and gutter"" Type=""Linear""><Property Name=""Qty"" Formula=""120.4"" Units=""LF"" /><Property Name=""Takeoff"" Formula=""[Length]"" />" &
            "<Property Name=""Prirolio Type"" Formula=""Pay Item"" /><Property Name=""Prirolio Id"" Formula=""12"" /><Property Name=""Prirolio Takeoff Rounding"" Formula="""" /></Item>" &
            "</Item></Item></PlanSwift>")
        Environment.SetEnvironmentVariable("PRIROLIO_PLANSWIFT", xml)
        Dim before = ProgramSession.Messages.Count
        Dim dia As diaTakeoffImport = Nothing
        Try
            ProgramSession.Ui(Sub()
                                  dia = New diaTakeoffImport With {.ImportFrom = "Planswift", .mainForm = main, .PrjId = 987654, .importType = "Pay Item"}
                                  dia.Show()
                              End Sub)
            ' Only the start of the message is compared.
            Assert.Contains(NewMessages(before), Function(m) m.StartsWith("Planswift could not load all takeoff items, "))
        Finally
            ProgramSession.Ui(Sub() dia?.Close())
        End Try
    End Sub

    ' PlanSwift not running: the import says so and lists nothing.
    <Fact>
    Public Sub TakeoffImport_PlanSwiftNotRunning_SaysSo()
        Dim main = ProgramSession.Main
        ' The path names a file that is never written, so there is no takeoff to read.
        Environment.SetEnvironmentVariable("PRIROLIO_PLANSWIFT", Path.Combine(TempFolder(), "none.xml"))
        Dim before = ProgramSession.Messages.Count
        Dim dia As diaTakeoffImport = Nothing
        Try
            ProgramSession.Ui(Sub()
                                  dia = New diaTakeoffImport With {.ImportFrom = "Planswift", .mainForm = main, .PrjId = 987654, .importType = "Pay Item"}
                                  dia.Show()
                              End Sub)
            Assert.Contains("Planswift could not load takeoff, open project and try again.", NewMessages(before))
            ' After the failure message, the import table must be empty.
            Assert.Equal(0, ProgramSession.Ui(Function() dia.dtPlanswiftImport.Rows.Count))
        Finally
            ProgramSession.Ui(Sub() dia?.Close())
        End Try
    End Sub

    ' Admin-defined command buttons whose commands run on MS Access and on SQL Server, neither reachable
    ' here: each click ends in the program's error message and the program goes on. A button also assigned to a
    ' second form runs its commands once: its MySQL insert adds one row.
    <Fact>
    Public Sub CommandButton_UnreachableAccessAndSqlServer_ShowErrorAndProgramGoesOn()
        Dim main = ProgramSession.Main
        ' The tag names the ribbon page, the extra form and every connection row. Cleanup finds
        ' them all by it.
        Dim tag = "j8-" & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' Each tuple holds a connection type, a connection string, command text and a command type
        ' id. The SQL Server target uses port 1 with a two-second connect timeout, and the Access
        ' target points at a file that is never created.
        Dim targets = {("Access", "Provider=Microsoft.ACE.OLEDB.16.0;Data Source=" & Path.Combine(TempFolder(), "none.accdb") & ";", "SELECT * FROM Items", 4),
                       ("SQL", "Data Source=127.0.0.1,1;Initial Catalog=EosDev;User ID=sa;Password=x;Connect Timeout=2", "SELECT * FROM Items", 4),
                       ("MySQL", DbFixture.ConnectionString, "INSERT INTO itdataconn (ConnectionDescription) VALUES ('" & tag & "-ran')", 2)}
        ' A second form named with the tag. Every button is assigned to it as well as to
        ' frmMaster.
        Dim otherForm = DbFixture.Exec("INSERT INTO forms (name) VALUES (@p0)", tag)
        Dim made As New List(Of (Conn As Integer, Cmd As Integer, Btn As Integer))
        For Each t In targets
            ' Builds one chain per target: a connection, then a command using it, then a button
            ' running that command.
            Dim conn = DbFixture.Exec("INSERT INTO itdataconn (ConnectionDescription, ConnectionString, ConnectionType) VALUES (@p0, @p1, @p2)", tag, t.Item2, t.Item1)
            Dim cmd = DbFixture.Exec("INSERT INTO commands (command_text, command_type_id, connection_id, display_text, is_enabled, name, show_grid) VALUES (@p2, @p3, @p0, 'Items', 1, @p1, 0)", conn, tag, t.Item3, t.Item4)
            Dim btn = DbFixture.Exec("INSERT INTO command_buttons (button_display_text, is_enabled, ribbon_page, ribbon_page_group) VALUES (@p0, 1, @p1, 'Outside')", t.Item1 & " items", tag)
            DbFixture.Exec("INSERT INTO command_assignments (command_id, command_button_id, sort_order) VALUES (@p0, @p1, 1)", cmd, btn)
            ' INSERT ... SELECT gives each button two assignment rows, one for frmMaster and one
            ' for the tag form. The assertion after the Finally block checks that this still runs
            ' the MySQL command once.
            DbFixture.Exec("INSERT INTO command_button_assignments (command_button_id, form_id) SELECT @p0, id FROM forms WHERE name = 'frmMaster' OR id = @p1", btn, otherForm)
            made.Add((conn, cmd, btn))
        Next
        Dim before = ProgramSession.Messages.Count
        Dim ran As Long
        Try
            ' The ribbon items are built from the rows inserted above, so this call must come
            ' after them.
            ProgramSession.Ui(Sub() SetupPrirolioCommands(main.Name, main.RibbonControl1))
            For Each m In made
                ' Each ribbon item is found by the name "command_button_" plus the button id.
                ProgramSession.Ui(Sub() main.RibbonControl1.Items.Cast(Of DevExpress.XtraBars.BarItem)().First(Function(i) i.Name = "command_button_" & m.Btn).PerformClick())
            Next
        Finally
            ProgramSession.Ui(Sub()
                                  ' ToList copies the matches first, because removing items from
                                  ' the collection while enumerating it would fail.
                                  For Each i In main.RibbonControl1.Items.Cast(Of DevExpress.XtraBars.BarItem)().Where(Function(b) made.Any(Function(m) b.Name = "command_button_" & m.Btn)).ToList()
                                      main.RibbonControl1.Items.Remove(i)
                                  Next
                                  For Each p In main.RibbonControl1.Pages.Cast(Of DevExpress.XtraBars.Ribbon.RibbonPage)().Where(Function(x) x.Text = tag).ToList()
                                      main.RibbonControl1.Pages.Remove(p)
                                  Next
                              End Sub)
            For Each m In made
                DbFixture.Exec("DELETE FROM command_button_assignments WHERE command_button_id = @p0", m.Btn)
                DbFixture.Exec("DELETE FROM command_assignments WHERE command_id = @p0", m.Cmd)
                DbFixture.Exec("DELETE FROM command_buttons WHERE id = @p0", m.Btn)
                DbFixture.Exec("DELETE FROM commands WHERE id = @p0", m.Cmd)
                DbFixture.Exec("DELETE FROM itdataconn WHERE ConnectionId = @p0", m.Conn)
            Next
            DbFixture.Exec("DELETE FROM forms WHERE id = @p0", otherForm)
            ' The count of inserted rows is read before they are deleted and kept for the
            ' assertion after the Finally block.
            ran = CLng(DbFixture.Scalar("SELECT COUNT(*) FROM itdataconn WHERE ConnectionDescription = @p0", tag & "-ran"))
            DbFixture.Exec("DELETE FROM itdataconn WHERE ConnectionDescription = @p0", tag & "-ran")
        End Try
        ' Exactly one row means the MySQL command ran once, even though its button has two form
        ' assignments.
        Assert.Equal(1L, ran)
        Dim shown = NewMessages(before)
        ' Exactly two messages: one for each unreachable target, and none for MySQL.
        Assert.Equal(2, shown.Count)
        Assert.All(shown, Sub(m) Assert.StartsWith("Error executing command: ", m))
        Assert.True(ProgramSession.Ui(Function() main.Visible))
    End Sub

    ' Sage assemblies: pick a SQL Server connection in the data connections dialog; the server is not there, so
    ' the screen says it could not connect and stays usable.
    <Fact>
    Public Sub SageAssemblies_UnreachableServer_SaysCouldNotConnect()
        Dim main = ProgramSession.Main
        Dim tag = "j8-sage-" & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' The SQL Server connection points at port 1 on the local machine, so connecting fails
        ' within the two-second timeout.
        Dim conn = DbFixture.Exec("INSERT INTO itdataconn (ConnectionDescription, ConnectionString, ConnectionType, Server, DefaultDatabase, User, Password) VALUES (@p0, @p1, 'SQL Server', '127.0.0.1,1', 'EosDev', 'sa', 'x')",
                                  tag, "Data Source=127.0.0.1,1;Initial Catalog=EosDev;User ID=sa;Password=x;Connect Timeout=2")
        Dim before = ProgramSession.Messages.Count
        Dim sage As frmSageDbAssy = Nothing
        Try
            ' Posted and not waited for, so the test can find the data connections dialog while it
            ' is open.
            main.BeginInvoke(Sub() main.btnSageAssemblies.PerformClick())
            Dim dia = ProgramSession.Find(Of frmDataConnections)()
            Assert.NotNull(dia)
            ProgramSession.Ui(Sub()
                                  ' The grid's table is reloaded so it includes the row inserted
                                  ' above.
                                  RefreshDataConnections()
                              End Sub)
            ProgramSession.Pump()
            ProgramSession.Ui(Sub()
                                  ' Focus moves to the row whose ConnectionId matches the new row.
                                  ' If none matches, focus stays where it was.
                                  For h = 0 To dia.dgvDataConn.RowCount - 1
                                      If CInt(dia.dgvDataConn.GetDataRow(h)("ConnectionId")) = conn Then dia.dgvDataConn.FocusedRowHandle = h
                                  Next
                                  dia.btnDiaOk.PerformClick()
                              End Sub)
            Assert.True(WaitFor(Function() NewMessages(before).Contains("Could not connect to data connection.")), String.Join(" | ", NewMessages(before)))
            sage = ProgramSession.Find(Of frmSageDbAssy)()
            ' The assemblies screen must still open, holding the chosen connection's server in its
            ' connection string.
            Assert.Contains("127.0.0.1,1", ProgramSession.Ui(Function() sage.dcSage.ConnectionString))
        Finally
            If sage IsNot Nothing Then ProgramSession.Ui(Sub() sage.Close())
            DbFixture.Exec("DELETE FROM itdataconn WHERE ConnectionId = @p0", conn)
            ' The table is refreshed again after the delete, so the removed row does not stay in
            ' the shared table.
            ProgramSession.Ui(Sub() RefreshDataConnections())
        End Try
    End Sub

    ' The program reads its data connections once per run; the test's own row shows after a refresh.
    Private Shared Sub RefreshDataConnections()
        ' The shared adapter is given a fresh connection for this fill only. Clearing first leaves
        ' exactly the current rows, rather than the old rows plus a second copy.
        Using cn As New MySqlConnector.MySqlConnection(modPrirolio.csPrirolio)
            taDataConn.SelectCommand.Connection = cn
            dtDataConn.Clear()
            taDataConn.Fill(dtDataConn)
        End Using
    End Sub

    ' The company document library opens a stored PDF in the program's PDF viewer.
    <Fact>
    Public Sub Documents_OpenStoredPdf_ShowsItAsDocument()
        Dim main = ProgramSession.Main
        ' The smallest readable PDF: a header, one catalog object, a trailer and the end marker.
        Dim pdf = System.Text.Encoding.ASCII.GetBytes("%PDF-1.4" & vbLf & "1 0 obj << /Type /Catalog >> endobj" & vbLf & "trailer << /Root 1 0 R >>" & vbLf & "%%EOF")
        Dim name = "j8-spec-" & Guid.NewGuid().ToString("N").Substring(0, 8) & ".pdf"
        ' The document is stored as a blob with type 1 and a .pdf extension, and its new id is
        ' returned.
        Dim id = DbFixture.Exec("INSERT INTO docmaster (DocMaDe, DocMaTyId, DocumentFileExtension, DocMaBlob) VALUES (@p0, 1, '.pdf', @p1)", name, pdf)
        Dim docs As frmDocuments = Nothing, viewer As frmDocPdf = Nothing
        Try
            ProgramSession.Ui(Sub() main.btnDocuments.PerformClick())
            docs = ProgramSession.Find(Of frmDocuments)()
            ' Refresh is clicked so the grid includes the row just inserted.
            ProgramSession.Ui(Sub() docs.btnRefresh.PerformClick())
            ProgramSession.Pump()
            ProgramSession.Ui(Sub()
                                  For h = 0 To docs.dgvPrjDocs.RowCount - 1
                                      ' Focus moves to the row with the new DocMaId, so Open opens
                                      ' this document.
                                      If CInt(docs.dgvPrjDocs.GetDataRow(h)("DocMaId")) = id Then docs.dgvPrjDocs.FocusedRowHandle = h
                                  Next
                                  docs.btnOpenDoc.PerformClick()
                              End Sub)
            viewer = ProgramSession.Find(Of frmDocPdf)()
            ' The viewer's title is the id, a space, then the stored name, for example "42
            ' j8-spec-1a2b3c4d.pdf".
            Assert.Equal(id & " " & name, ProgramSession.Ui(Function() viewer.Text))
        Finally
            ProgramSession.Ui(Sub()
                                  viewer?.Close()
                                  docs?.FindForm()?.Close()
                              End Sub)
            ' The document row is deleted even if the viewer failed to open.
            DbFixture.Exec("DELETE FROM docmaster WHERE DocMaId = @p0", id)
        End Try
    End Sub
End Class
