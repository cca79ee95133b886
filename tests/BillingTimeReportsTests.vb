Imports Prirolio

' Billing, time entry / HR / expenses and reports & dashboards jobs, run through the program as a user.
Public Class BillingTimeReportsTests
    Implements IDisposable

    Private ReadOnly main As frmMaster = ProgramSession.Main
    Private ReadOnly name As String = "J6 " & Guid.NewGuid().ToString("N").Substring(0, 8)

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Dialogs a failed test left open are closed, so the next test starts from the main window.
        ProgramSession.Ui(Sub()
                              For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).Reverse().ToList()
                                  f.DialogResult = DialogResult.Cancel
                              Next
                          End Sub)
        ProgramSession.Pump()
        Cleanup()
    End Sub

    ' Starts an action whose handler shows modal dialogs: posted to the UI thread, so the test can answer them.
    Private Sub Post(a As Action)
        main.BeginInvoke(a)
        ProgramSession.Pump()
    End Sub

    ' A screen the program should have shown; the messages it showed instead tell why not.
    Private Function Shown(Of T As Control)() As T
        Dim found = ProgramSession.Find(Of T)()
        Assert.True(found IsNot Nothing, GetType(T).Name & " did not show: " & String.Join(" | ", ProgramSession.Messages))
        Return found
    End Function

    ' Waits until the program has done what a test waits for (loads run when a screen shows).
    Private Sub WaitFor(condition As Func(Of Boolean), what As String)
        Dim deadline = DateTime.Now.AddSeconds(20)
        Do Until ProgramSession.Ui(condition)
            Assert.True(DateTime.Now < deadline, what & ": " & String.Join(" | ", ProgramSession.Messages))
            ProgramSession.Pump()
        Loop
    End Sub

    ' Accepts the open dialog with this caption (an input box or a program dialog) with its default answer.
    Private Sub Answer(caption As String)
        Dim dialog As Form = Nothing
        WaitFor(Function()
                    dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.Modal AndAlso f.Text = caption AndAlso
                                                                              f.AcceptButton IsNot Nothing AndAlso Not Equals(f.Tag, "answered"))
                    Return dialog IsNot Nothing
                End Function, "no dialog " & caption)
        ProgramSession.Ui(Sub()
                              dialog.Tag = "answered"
                              CType(dialog.AcceptButton, Button).PerformClick()
                          End Sub)
        ProgramSession.Pump()
    End Sub

    ' Invoices → the draft status link lists afresh → focus the invoice → Open Invoice.
    Private Function OpenFromList(invoiceId As Integer, ByRef list As xucInvoices) As xucInvoice
        ProgramSession.Ui(Sub() main.btnInvoices.PerformClick())
        Dim l = Shown(Of xucInvoices)()
        list = l
        ProgramSession.Ui(Sub() ClickNode(l.nbcInvoices, l.nbcInvoices.SelectedNode))
        WaitFor(Function() l.dgvInvoices.LocateByValue("AriMaId", invoiceId) >= 0, "the invoice is not listed")
        ProgramSession.Ui(Sub()
                              l.dgvInvoices.FocusedRowHandle = l.dgvInvoices.LocateByValue("AriMaId", invoiceId)
                              l.btnOpenInvoice.PerformClick()
                          End Sub)
        Return Shown(Of xucInvoice)()
    End Function

    Private Function NewDraftInvoice(project As Integer, Optional submitTo As Integer? = Nothing) As Integer
        Return Exec("INSERT INTO arima (PrjMaId, AriMaStatus, AriMaDesc, AriMaDate, AriMaDateBegin, AriMaDateThru, AriMaSubBy, AriMaSubTo) " &
                    "VALUES (@p0, 1, @p1, NOW(), '2026-11-01', '2026-11-30', 1, @p2)", project, name, submitTo)
    End Function

    Private Function NewPayItem(project As Integer) As Integer
        Return Exec("INSERT INTO cmopayma (PrjMaId, CorMaId, CmoPayNo, CmoPayDe, CmoPayQt, CmoPayUp, CmoPayTot, CmoPayType, CmoPaySt) " &
                    "VALUES (@p0, 0, '10', 'Paving', 10, 100, 1000, 1, 1)", project)
    End Function

    ' A custom report as the report designer stores it in rptmaster.rptFile: a title label with the test's name.
    Private Function NewStoredReport() As Integer
        Dim layout As New DevExpress.XtraReports.UI.XtraReport()
        Dim header As New DevExpress.XtraReports.UI.ReportHeaderBand()
        header.Controls.Add(New DevExpress.XtraReports.UI.XRLabel With {.Name = "lblTitle", .Text = name})
        layout.Bands.Add(header)
        Using ms As New IO.MemoryStream()
            layout.SaveLayoutToXml(ms)
            Return Track("rptmaster", "rptId", Exec("INSERT INTO rptmaster (rptDescription, rptDataSourceType, Module, rptFile) VALUES (@p0, 1, 'Home', @p1)", name, ms.ToArray()))
        End Using
    End Function

    Private Shared Function StatusLink(list As xucInvoices, text As String) As TreeNode
        Return list.nbcInvoices.Nodes.Cast(Of TreeNode)().SelectMany(Function(g) g.Nodes.Cast(Of TreeNode)()).Single(Function(n) n.Text = text)
    End Function

    ' A mouse click on a tree node (nav bar links, tree lists).
    Private Shared Sub ClickNode(tree As TreeView, node As TreeNode)
        GetType(TreeView).GetMethod("OnNodeMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(tree, {New TreeNodeMouseClickEventArgs(node, MouseButtons.Left, 1, 0, 0)})
    End Sub

    Private Function NewBillingProject() As Integer
        Return Track("prjma", "PrjMaId", Exec("INSERT INTO prjma (PrjMaDe, PrjTyId, PrjStPhId, PrjMaRetDef, PrjMaContPrice, AlvariaCrBy) VALUES (@p0, 1, 1, 10, 1000, @p1)", name, TestUser))
    End Function

    Private Sub CloseDocument(c As Control)
        ProgramSession.Ui(Sub()
                              Dim doc = main.tabbedView.Documents.Cast(Of DevExpress.XtraBars.Docking2010.Views.BaseDocument)().FirstOrDefault(Function(d) d.Control Is c)
                              If doc IsNot Nothing Then main.tabbedView.Controller.Close(doc) Else c.FindForm()?.Close()
                          End Sub)
    End Sub

    ' Invoices → New Invoice, pick the project and the billing period; a draft invoice is written and opens.
    <Fact>
    Public Sub Invoices_NewInvoice_PicksProjectAndPeriod_WritesDraftAndOpensIt()
        Dim project = NewBillingProject()
        ProgramSession.Ui(Sub() main.btnInvoices.PerformClick())
        Dim list = Shown(Of xucInvoices)()
        Post(Sub() list.btnNewInvoice.PerformClick())
        Dim picker = Shown(Of xucPrjInfo)()
        WaitFor(Function() picker.dgvProjects.LocateByValue("PrjMaId", project) >= 0, "the project is not in the picker")
        ProgramSession.Ui(Sub()
                              picker.dgvProjects.FocusedRowHandle = picker.dgvProjects.LocateByValue("PrjMaId", project)
                              CType(picker.FindForm(), diaUserControl).btnOk.PerformClick()
                          End Sub)
        Dim period = Shown(Of diaDateTime)()
        ProgramSession.Ui(Sub()
                              period.cacStart.DateTime = #2026-11-01#
                              period.cacEnd.DateTime = #2026-11-30#
                              period.btnOk.PerformClick()
                          End Sub)
        Dim invoice = Shown(Of xucInvoice)()
        Dim r = Row("SELECT AriMaId, AriMaStatus, AriMaDateBegin, AriMaDateThru FROM arima WHERE PrjMaId = @p0", project)
        Assert.Equal(1, CInt(r("AriMaStatus")))
        Assert.Equal(#2026-11-30#, CDate(r("AriMaDateThru")))
        Assert.Equal("Inv " & r("AriMaId"), ProgramSession.Ui(Function() CStr(invoice.Tag)))
        CloseDocument(invoice)
        CloseDocument(list)
    End Sub

    ' Open a draft invoice from the list, Bill Remaining bills each pay item's open quantity and keeps its retention
    ' percent (its Retention Total shows it); Receive Payment marks it paid.
    <Fact>
    Public Sub Invoice_BillRemaining_BillsOpenQuantity_ReceivePaymentMarksPaid()
        Dim project = NewBillingProject()
        Dim payItem = NewPayItem(project)
        Exec("UPDATE cmopayma SET CmoPayRetPer = 5 WHERE CmoPayId = @p0", payItem)
        Dim invoiceId = NewDraftInvoice(project)
        Dim list As xucInvoices = Nothing
        Dim invoice = OpenFromList(invoiceId, list)
        Post(Sub() invoice.btnBillRemaining.PerformClick())
        WaitFor(Function() Rows("SELECT 1 FROM ariitems WHERE AriMaId = @p0", invoiceId).Length > 0, "no invoice item was written")
        Dim item = Row("SELECT AriItemQty, AriItemTot, CmoPayId FROM ariitems WHERE AriMaId = @p0", invoiceId)
        AssertValues(item, ("AriItemQty", 10D), ("AriItemTot", 1000D))
        Assert.Equal(payItem, CInt(item("CmoPayId")))
        AssertValues(Row("SELECT CmoPayRetPer FROM cmopayma WHERE CmoPayId = @p0", payItem), ("CmoPayRetPer", 5D))
        Assert.Equal(50D, ProgramSession.Ui(Function() CDec(CellOf(GridOf(invoice.dgvBilling), invoice.dgvBilling.LocateByValue("CmoPayId", payItem), "CmoPayRetTot").Value)))
        Post(Sub() invoice.btnInvPayment.PerformClick())
        Answer("Recieve Payment")   ' payment date: today
        Answer("Recieve Payment")   ' amount: the invoice total
        WaitFor(Function() CInt(Row("SELECT AriMaStatus FROM arima WHERE AriMaId = @p0", invoiceId)(0)) = 4, "the invoice is not marked paid")
        Assert.Equal(Today, CDate(Row("SELECT AriMaDatePaid FROM arima WHERE AriMaId = @p0", invoiceId)(0)).Date)
        CloseDocument(invoice)
        CloseDocument(list)
    End Sub

    ' Send Invoice marks the invoice submitted and writes its PDF into the project's Invoices folder before the mail.
    ' The list's Reject Invoice on it (listed under All Invoices): it is listed under "Rejected", with that status name.
    <Fact>
    Public Sub Invoice_Send_MarksSubmittedAndWritesPdfInProjectInvoiceFolder()
        Dim project = NewBillingProject()
        NewPayItem(project)
        Dim invoiceId = NewDraftInvoice(project)
        Dim folder = IO.Path.Combine(CaltaBex.modPrirolio.defDirectory.Replace("\", "/"), project.ToString(), defFolderInvoices)
        IO.Directory.CreateDirectory(folder) ' made with the project's folders when a project is created
        Dim outbox = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "bi5-outbox-" & Guid.NewGuid().ToString("N"))).FullName
        Environment.SetEnvironmentVariable("PRIROLIO_OUTLOOK_OUTBOX", outbox)
        Dim list As xucInvoices = Nothing
        Dim invoice = OpenFromList(invoiceId, list)
        PickCell(invoice.dgvInvoice, 0, "AriMaSubTo", "Demo Administrator - Prirolio Demo Company")   ' the seeded contact 1
        ClickCell(invoice.dgvBilling, 0, Nothing)
        WaitFor(Function() Not IsDBNull(Row("SELECT AriMaSubTo FROM arima WHERE AriMaId = @p0", invoiceId)(0)), "the recipient is not saved")
        ClickItem(invoice.btnSendInvoice)
        WaitFor(Function() IO.Directory.Exists(folder) AndAlso IO.Directory.GetFiles(folder, project & " Invoice " & invoiceId & " *.pdf").Length > 0,
                "no invoice PDF in " & folder)
        Assert.Equal(2, CInt(Row("SELECT AriMaStatus FROM arima WHERE AriMaId = @p0", invoiceId)(0)))
        WaitFor(Function() IO.Directory.GetFiles(outbox).Length = 1, "no Outlook draft")
        Dim draft = IO.File.ReadAllText(IO.Directory.GetFiles(outbox).Single())
        Assert.Contains("To: admin@example.com", draft)
        Assert.Equal(IO.Directory.GetFiles(folder, project & " Invoice " & invoiceId & " *.pdf").Single(),
                     Text.RegularExpressions.Regex.Match(draft, "Attachment: (.*\.pdf)").Groups(1).Value.Replace("\", "/"))
        Assert.Contains("(" & invoiceId & ")", IO.File.ReadAllText(IO.Directory.GetFiles(folder, project & " Invoice " & invoiceId & " *.pdf").Single()))   ' its number
        CloseDocument(invoice)
        ProgramSession.Ui(Sub() ClickNode(list.nbcInvoices, StatusLink(list, "All Invoices")))
        WaitFor(Function() list.dgvInvoices.LocateByValue("AriMaId", invoiceId) >= 0, "the invoice is not listed under All Invoices")
        ProgramSession.Ui(Sub() list.dgvInvoices.FocusedRowHandle = list.dgvInvoices.LocateByValue("AriMaId", invoiceId))
        ClickItem(list.btnReject)
        WaitFor(Function() CInt(Row("SELECT AriMaStatus FROM arima WHERE AriMaId = @p0", invoiceId)(0)) = 6, "the invoice is not rejected")
        ProgramSession.Ui(Sub() ClickNode(list.nbcInvoices, StatusLink(list, "Rejected")))
        WaitFor(Function() list.dgvInvoices.LocateByValue("AriMaId", invoiceId) >= 0 AndAlso list.dgvInvoices.RowCount = CInt(Scalar("SELECT COUNT(*) FROM arima WHERE AriMaStatus = 6")),
                "the rejected invoice is not listed under Rejected")
        Assert.Equal("Rejected", ProgramSession.Ui(Function() CellOf(GridOf(list.dgvInvoices), list.dgvInvoices.LocateByValue("AriMaId", invoiceId), "AriMaStatus").FormattedValue))
        CloseDocument(list)
        IO.Directory.Delete(IO.Path.Combine(CaltaBex.modPrirolio.defDirectory.Replace("\", "/"), project.ToString()), True)
        IO.Directory.Delete(outbox, True)
    End Sub

    ' AIA form of a draft invoice billing 600.00 of a pay item at 10 %, after an earlier invoice billed 400.00 of it: line 5a
    ' (retainage on work completed to date, column D+E) holds the 40.00 retained before too, so 5a + 5b is line 5's total.
    <Fact>
    Public Sub Invoice_AiaForm_RetainageOnCompletedWorkIncludesEarlierInvoices()
        Dim project = NewBillingProject()
        Dim payItem = NewPayItem(project)
        Dim earlier = Exec("INSERT INTO arima (PrjMaId, AriMaStatus, AriMaDesc, AriMaDate, AriMaDateBegin, AriMaDateThru, AriMaRetPer) " &
                           "VALUES (@p0, 2, @p1, '2026-10-31', '2026-10-01', '2026-10-31', 10)", project, name)
        Exec("INSERT INTO ariitems (AriMaId, CmoPayId, PrjMaId, AriItemQty, AriItemTot) VALUES (@p0, @p1, @p2, 4, 400)", earlier, payItem, project)
        Dim invoiceId = Exec("INSERT INTO arima (PrjMaId, AriMaStatus, AriMaDesc, AriMaDate, AriMaDateBegin, AriMaDateThru, AriMaRetPer) " &
                             "VALUES (@p0, 1, @p1, '2026-11-30', '2026-11-01', '2026-11-30', 10)", project, name)
        Dim list As xucInvoices = Nothing
        Dim invoice = OpenFromList(invoiceId, list)
        Post(Sub() invoice.btnBillRemaining.PerformClick())
        WaitFor(Function() Rows("SELECT 1 FROM ariitems WHERE AriMaId = @p0 AND AriItemTot = 600", invoiceId).Length > 0, "the open 600.00 is not billed")
        ClickItem(invoice.btnRptAIA)
        Dim preview = Shown(Of DevExpress.XtraPrinting.Preview.PrintPreviewRibbonFormEx)()
        Dim lines = ProgramSession.Ui(Function() preview.Controls.OfType(Of TextBox)().Single().Lines)
        ProgramSession.Ui(Sub() preview.Close())
        Assert.Contains(100D.ToString("c2"), lines.Single(Function(l) l.Contains("TOTAL IN COLUMN I OF CONTINUATION SHEET")))
        Assert.Contains(100D.ToString("c2"), lines.Single(Function(l) l.Contains("% OF COMPLETED WORK")))
        CloseDocument(invoice)
        CloseDocument(list)
    End Sub

    ' Home → My Timesheets → New Timesheet proposes the day after the user's latest sheet (here a Tuesday's, so the
    ' date is confirmed in its box whatever today is) and writes a draft sheet; Enter Time on it, clicked, books the time on
    ' it; Submit Timesheet, clicked with its entry row focused, sends it and its entry (20).
    <Fact>
    Public Sub MyTimesheets_NewTimesheetThenSubmit_WritesSheetAndSubmitsIt()
        Dim latest = CDate(Scalar("SELECT GREATEST(IFNULL(MAX(TimeSheetDate), CURDATE()), CURDATE()) FROM timesheet WHERE TimeSheetResp = @p0", curUser))
        Dim tuesday = latest.Date.AddDays(((DayOfWeek.Tuesday - latest.DayOfWeek + 6) Mod 7) + 1)
        Track("timesheet", "TimeSheetId", Exec("INSERT INTO timesheet (TimeSheetDate, TimeSheetResp, TimeSheetStatus) VALUES (@p0, @p1, 30)", tuesday, curUser))
        Dim before = CInt(Row("SELECT IFNULL(MAX(TimeSheetId), 0) FROM timesheet")(0))
        ProgramSession.Ui(Sub() UserHome.titMyTimesheets.PerformItemClick())
        Dim sheets = Shown(Of frmTimeSheet)()
        Post(Sub() sheets.btnNewTimesheet.PerformClick())
        Answer("")   ' the proposed date
        WaitFor(Function() Rows("SELECT 1 FROM timesheet WHERE TimeSheetId > @p0 AND TimeSheetResp = @p1", before, curUser).Length > 0, "no timesheet was written")
        Dim sheetId = Track("timesheet", "TimeSheetId", CInt(Row("SELECT MAX(TimeSheetId) FROM timesheet WHERE TimeSheetResp = @p0", curUser)(0)))
        Dim sheet = Row("SELECT TimeSheetStatus, TimeSheetDate FROM timesheet WHERE TimeSheetId = @p0", sheetId)
        Assert.Equal((10, tuesday.AddDays(1)), (CInt(sheet(0)), CDate(sheet(1)).Date))
        Dim h = ProgramSession.Ui(Function() sheets.dgvTimeSheet.LocateByValue("TimeSheetId", sheetId))
        ClickCell(sheets.dgvTimeSheet, h, "TimeSheetDate")
        WaitFor(Function() sheets.grcTimeSheet.FocusedView Is sheets.dgvTimeSheet AndAlso sheets.dgvTimeSheet.FocusedRowHandle = h, "the clicked sheet is not focused")
        ' Enter Time books the hours on the new sheet, which lists them.
        Dim prj = NewBillingProject()
        Track("resourceactual", "TimeSheetId", sheetId)
        EnterTime(sheets, prj, Exec("INSERT INTO cmocosacc (PrjMaId, CmoCosAccCode, CmoCosAccDesc, CmoCosAccUm) VALUES (@p0, '02-100', 'Earthwork', 'EA')", prj))
        WaitFor(Function() Rows("SELECT 1 FROM resourceactual WHERE TimeSheetId = @p0 AND Project = @p1", sheetId, prj).Length > 0, "the time is not booked on the new sheet")
        WaitFor(Function() sheets.dgvTimeSheet.GetDataRow(h).GetChildRows("Timesheet_Actual").Length > 0, "the new sheet does not list its time")
        WaitFor(Function() sheets.dgvActual.RowCount = 1, "the sheet's entry is not shown under it")
        ClickCell(sheets.dgvActual, 0, "ResourceDescription")
        WaitFor(Function() sheets.grcTimeSheet.FocusedView Is sheets.dgvActual, "the clicked entry is not focused")
        ProgramSession.Ui(Sub() sheets.btnSubmit.PerformClick())
        Assert.True(CInt(Row("SELECT TimeSheetStatus FROM timesheet WHERE TimeSheetId = @p0", sheetId)(0)) = 20, "the sheet is not submitted: " & String.Join(" | ", ProgramSession.Messages))
        Assert.Equal(20, CInt(Row("SELECT ResourceActualStatus FROM resourceactual WHERE TimeSheetId = @p0", sheetId)(0)))
        ProgramSession.Ui(Sub() sheets.Close())
    End Sub

    ' Enter Time on the focused sheet: the project and its cost code picked in their dialogs, the user's own crew row
    ' (the resource set in My Settings) submitted.
    Private Sub EnterTime(sheets As frmTimeSheet, prj As Integer, code As Integer)
        Post(Sub() sheets.btnEnterTime.PerformClick())
        Dim projects = Shown(Of xucPrjInfo)()
        WaitFor(Function() projects.dgvProjects.LocateByValue("PrjMaId", prj) >= 0, "the project is not offered")
        ClickCell(projects.dgvProjects, ProgramSession.Ui(Function() projects.dgvProjects.LocateByValue("PrjMaId", prj)), "PrjMaDe")
        ProgramSession.Ui(Sub() DirectCast(projects.FindForm(), diaUserControl).btnDialogOK.PerformClick())
        Dim accounts = Shown(Of diaCostAccount)()
        WaitFor(Function() accounts.dgvCostAccount.LocateByValue("CmoCosAccId", code) >= 0, "the cost code is not offered")
        ClickCell(accounts.dgvCostAccount, ProgramSession.Ui(Function() accounts.dgvCostAccount.LocateByValue("CmoCosAccId", code)), "CmoCosAccCode")
        ProgramSession.Ui(Sub() accounts.btnOK.PerformClick())
        Dim entry = Shown(Of frmTimeEntry)()
        WaitFor(Function() entry.drTimeDetails IsNot Nothing AndAlso prj.Equals(entry.drTimeDetails("PrjMaId")), "the picked project is not the entry's")
        ProgramSession.Ui(Sub() entry.btnSubmit.PerformClick())
        ProgramSession.Ui(Sub() entry.btnCancel.PerformClick())   ' the dialog closed
    End Sub

    ' My Timesheets → a sheet clicked → Enter Time: the project and its cost code picked in their dialogs, the user's
    ' own crew row (the resource set in My Settings) submitted: the hours land on the sheet, the project and the cost code.
    <Fact>
    Public Sub MyTimesheets_EnterTime_BooksTheUsersHoursOnTheProjectsCostCode()
        Dim prj = NewBillingProject()
        Dim code = Exec("INSERT INTO cmocosacc (PrjMaId, CmoCosAccCode, CmoCosAccDesc, CmoCosAccUm) VALUES (@p0, '02-100', 'Earthwork', 'EA')", prj)
        Dim labour = CInt(Row("SELECT ResourceId FROM usersettings WHERE UserId = @p0", ProgramSession.LoginName)(0))   ' the seeded user's own
        Dim sheetId = Track("timesheet", "TimeSheetId", Exec("INSERT INTO timesheet (TimeSheetDate, TimeSheetResp, TimeSheetStatus) VALUES (CURDATE(), @p0, 10)", curUser))
        Track("resourceactual", "TimeSheetId", sheetId)
        ' The user's pay log says "Use Resource Rate": the entry (no rate of its own) is priced at the resource's 40 (the seeded rate)
        Track("hrpaylog", "HrPayLogId", Exec("INSERT INTO hrpaylog (AddCoCnId, HrPayLogStatus, HrPayLogStart, HrPayLogRate, ResourceId, ResourceRate) VALUES (@p0, 1, NOW(), 30, @p1, 1)", curUser, labour))
        ProgramSession.Ui(Sub() UserHome.titMyTimesheets.PerformItemClick())
        Dim sheets = Shown(Of frmTimeSheet)()
        ProgramSession.Ui(Sub() sheets.btnRefresh.PerformClick())
        WaitFor(Function() sheets.dgvTimeSheet.LocateByValue("TimeSheetId", sheetId) >= 0, "the sheet is not listed")
        Dim h = ProgramSession.Ui(Function() sheets.dgvTimeSheet.LocateByValue("TimeSheetId", sheetId))
        ClickCell(sheets.dgvTimeSheet, h, "TimeSheetDate")
        WaitFor(Function() sheets.dgvTimeSheet.FocusedRowHandle = h, "the clicked sheet is not focused")
        EnterTime(sheets, prj, code)
        WaitFor(Function() Rows("SELECT 1 FROM resourceactual WHERE TimeSheetId = @p0", sheetId).Length > 0, "no time was booked")
        Dim booked = Row("SELECT * FROM resourceactual WHERE TimeSheetId = @p0", sheetId)
        Assert.Equal((prj, code, labour, CInt(curUser)), (CInt(booked("Project")), CInt(booked("CostAccount")), CInt(booked("ResourceLibraryId")), CInt(booked("Resource"))))
        Assert.Equal((8D, 40D), (CDec(booked("ResourceQty")), CDec(booked("ResourceRate"))))
        Assert.Equal(320D, CDec(Row("SELECT PrjMaActCostLab FROM prjma WHERE PrjMaId = @p0", prj)(0)))
        ProgramSession.Ui(Sub() Shown(Of frmTimeSheet)().Close())
    End Sub

    ' With Time Tracking on: Home, the project's row focused, Clock in, its cost code picked: an open entry on a draft
    ' sheet of the user and the Clock out tile. Clocking in on another code while clocked in closes the open entry and opens one
    ' on the same sheet; Clock out closes that one.
    <Fact>
    Public Sub ClockInOut_FromHome_OpensAndClosesTheUsersEntries()
        Dim prj = NewBillingProject()
        Track("resourceactual", "Project", prj)
        Dim codes = {"01-100", "01-200"}.Select(Function(c) Exec("INSERT INTO cmocosacc (PrjMaId, CmoCosAccCode, CmoCosAccDesc, CmoCosAccUm) VALUES (@p0, @p1, 'Labour', 'HR')", prj, c)).ToArray()
        Track("timesheet", "TimeSheetId", Exec("INSERT INTO timesheet (TimeSheetDate, TimeSheetResp, TimeSheetStatus) VALUES (CURDATE(), @p0, 10)", curUser))
        ProgramSession.Ui(Sub() LoadMyProjects())
        Dim h = ProgramSession.Ui(Function() UserHome.tlvMyProjects.LocateByValue("PrjMaId", prj))
        Assert.True(h >= 0, "the project is not on the Home page")
        ProgramSession.Ui(Sub() UserHome.tlvMyProjects.FocusedRowHandle = h)
        Post(Sub() UserHome.titClockin.PerformItemClick())
        Dim accounts = Shown(Of diaCostAccount)()
        WaitFor(Function() accounts.dgvCostAccount.LocateByValue("CmoCosAccId", codes(0)) >= 0, "the cost code is not offered")
        ClickCell(accounts.dgvCostAccount, ProgramSession.Ui(Function() accounts.dgvCostAccount.LocateByValue("CmoCosAccId", codes(0))), "CmoCosAccCode")
        ProgramSession.Ui(Sub() accounts.btnOK.PerformClick())
        Dim open = "SELECT CostAccount, TimeSheetId FROM resourceactual WHERE Project = @p0 AND ResourceStartTime IS NOT NULL AND ResourceEndTime IS NULL"
        WaitFor(Function() Rows(open, prj).Length = 1, "the clock-in was not saved")
        Assert.Equal(codes(0), CInt(Row(open, prj)(0)))
        Dim sheetId = CInt(Row(open, prj)(1))
        Assert.True(ProgramSession.Ui(Function() UserHome.titClockout.Visible AndAlso Not UserHome.titClockin.Visible), "Home does not offer Clock out")
        Post(Sub() Accounting.ClockIn(prj, codes(1)))
        WaitFor(Function() Rows(open, prj).Length = 1 AndAlso CInt(Row(open, prj)(0)) = codes(1), "clocking in again did not switch the entry")
        Assert.Equal(sheetId, CInt(Row(open, prj)(1)))
        Assert.Equal(1, Rows("SELECT 1 FROM resourceactual WHERE Project = @p0 AND ResourceEndTime IS NOT NULL AND TimeEndEntryType = 1", prj).Length)
        Post(Sub() UserHome.titClockout.PerformItemClick())
        WaitFor(Function() Rows(open, prj).Length = 0, "the clock-out was not saved")
        Assert.Equal(2, Rows("SELECT 1 FROM resourceactual WHERE Project = @p0 AND ResourceEndTime IS NOT NULL", prj).Length)
        Assert.True(ProgramSession.Ui(Function() UserHome.titClockin.Visible), "Home does not offer Clock in again")
    End Sub

    ' Expenses: two rows typed into the grid's new row, each committed by clicking the next: both are saved, priced.
    <Fact>
    Public Sub Expenses_TwoTypedRows_AreSavedWithTheirTotals()
        ClickItem(CType(GetType(frmMaster).GetProperty("btnExpenses", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(main), DevExpress.XtraBars.BarItem))
        Dim expenses = Shown(Of frmAccPayExpenses)()
        Dim view = expenses.dgvExpenseItem
        For Each item In {(name & " lumber", "2", "12.5"), (name & " fuel", "3", "4")}
            Dim newRow = ProgramSession.Ui(Function() GridOf(view).RowCount - 1)
            TypeCell(view, newRow, "ExpenseItemDescription", item.Item1)
            TypeCell(view, newRow, "ExpenseItemQuantity", item.Item2)
            TypeCell(view, newRow, "ExpenseItemUnitPrice", item.Item3)
            LeaveRow(view, newRow + 1, "ExpenseItemDescription")
            WaitFor(Function() Rows("SELECT 1 FROM expenseitem WHERE ExpenseItemDescription = @p0", item.Item1).Length = 1, item.Item1 & " was not saved")
        Next
        Dim saved = Rows("SELECT ExpenseItemId, ExpenseItemTotal, ExpenseItemStatus FROM expenseitem WHERE ExpenseItemDescription LIKE @p0 ORDER BY ExpenseItemId", name & "%")
        For Each r In saved
            Track("expenseitem", "ExpenseItemId", CInt(r(0)))
        Next
        Assert.Equal({(25D, 1), (12D, 1)}, saved.Select(Function(r) (CDec(r(1)), CInt(r(2)))).ToArray())
        CloseDocument(expenses)
    End Sub

    ' Timesheet Admin lists submitted sheets with the admin group shown; a sheet clicked shows its entries on its
    ' Resources tab; Approve sets the sheet and its entries to 30.
    <Fact>
    Public Sub TimesheetAdmin_ApproveSubmittedSheet_ApprovesSheetAndEntries()
        Dim sheetId = Track("timesheet", "TimeSheetId", Exec("INSERT INTO timesheet (TimeSheetDate, TimeSheetResp, TimeSheetStatus) VALUES ('2026-11-02', @p0, 20)", curUser))
        Track("resourceactual", "TimeSheetId", sheetId)
        Dim entry = Exec("INSERT INTO resourceactual (TimeSheetId, ResourceActualStatus, Resource, ResourceDescription) VALUES (@p0, 20, @p1, @p2)", sheetId, curUser, name)
        ProgramSession.Ui(Sub() main.btnTimeSheetAdmin.PerformClick())
        Dim admin = Shown(Of frmTimeSheet)()
        WaitFor(Function() admin.dgvTimeSheet.LocateByValue("TimeSheetId", sheetId) >= 0, "the submitted sheet is not listed")
        Assert.True(ProgramSession.Ui(Function() admin.pgrAdmin.Visible), "the Approve/Reject group is hidden")
        ClickCell(admin.dgvTimeSheet, ProgramSession.Ui(Function() admin.dgvTimeSheet.LocateByValue("TimeSheetId", sheetId)), "TimeSheetDate")
        WaitFor(Function() admin.dgvActual.RowCount = 1 AndAlso admin.dgvActual.LocateByValue("ResourceActualUid", entry) = 0, "the sheet's entry is not on its Resources tab")
        ProgramSession.Ui(Sub() admin.btnApprove.PerformClick())
        Dim sheet = Row("SELECT TimeSheetStatus, TimeSheetAppBy FROM timesheet WHERE TimeSheetId = @p0", sheetId)
        Assert.Equal(30, CInt(sheet("TimeSheetStatus")))
        Assert.Equal(CInt(curUser), CInt(sheet("TimeSheetAppBy")))
        Assert.Equal(30, CInt(Row("SELECT ResourceActualStatus FROM resourceactual WHERE TimeSheetId = @p0", sheetId)(0)))
        ' Timesheet Report: the employee typed into the viewer's Employee box, Submit prints that employee's entries.
        ProgramSession.Ui(Sub() admin.btnTimesheetReport.PerformClick())
        Dim viewer = Shown(Of frmRptViewer)()
        Click(ProgramSession.Ui(Function() ProgramSession.AllControls(viewer).OfType(Of TextBox)().Single(Function(t) t.Name = "parResource")))
        Key("ctrl+a")
        Type(CStr(curUser))
        Click(ProgramSession.Ui(Function() ProgramSession.AllControls(viewer).OfType(Of Button)().Single(Function(b) b.Text = "Submit")))
        Assert.Contains(name, ViewerText(viewer))
        ProgramSession.Ui(Sub() viewer.Close())
        ProgramSession.Ui(Sub() admin.Close())
    End Sub

    ' Admin → Employees (opened a second time in the session) lists the contacts tracked as resources (not the others),
    ' and a click on one shows its pay log; a pay rate change is added and set to use its resource's rate.
    <Fact>
    Public Sub Employees_ListsTheContactsTrackedAsResources_WithTheirPayLog()
        Dim worker = Track("addcocn", "AddCoCnId", Exec("INSERT INTO addcocn (AddCnFn, AddCnLn, AddCoNu, AddCnInAct, ResourceTracking) VALUES (@p0, 'Field', 1, 0, 1)", name))
        Dim office = Track("addcocn", "AddCoCnId", Exec("INSERT INTO addcocn (AddCnFn, AddCnLn, AddCoNu, AddCnInAct, ResourceTracking) VALUES (@p0, 'Office', 1, 0, 0)", name))
        Track("hrpaylog", "AddCoCnId", worker)
        Exec("INSERT INTO hrpaylog (AddCoCnId, HrPayLogStatus, HrPayLogType, HrPayLogRate, HrPayLogNotes) VALUES (@p0, 1, 1, 31.5, @p1)", worker, name)
        Dim labour = NewLibraryResource(100, -1, 42.5D)
        ProgramSession.Ui(Sub() main.btnEmployees.PerformClick())
        CloseDocument(Shown(Of frmEmployees)())
        ProgramSession.Ui(Sub() main.btnEmployees.PerformClick())
        Dim employees = Shown(Of frmEmployees)()
        Dim h = ProgramSession.Ui(Function() employees.dgvEmployees.LocateByValue("AddCoCnId", worker))
        Assert.True(h >= 0, "the tracked contact is not listed")
        Assert.True(ProgramSession.Ui(Function() employees.dgvEmployees.LocateByValue("AddCoCnId", office)) < 0, "an untracked contact is listed")
        ClickCell(employees.dgvEmployees, h, "AddCnLn")
        WaitFor(Function() employees.dgvEmployees.FocusedRowHandle = h, "the clicked employee is not focused")
        Dim payLog = GridOf(employees.dgvHrPayLog)
        Assert.Equal({name}, ProgramSession.Ui(Function() payLog.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).
            Select(Function(r) CStr(CellOf(payLog, r.Index, "HrPayLogNotes").FormattedValue)).ToArray()))
        ' Add Pay Rate Change: the resource ticked in the library gives the clicked employee a pay row at its rate.
        Post(Sub() employees.btnAddPayChange.PerformClick())
        Dim picker = Shown(Of diaSelectResources)()
        WaitFor(Function() picker.dgvSelectResources.LocateByValue("CmoResLiUi", labour) >= 0, "the resource is not offered")
        TickRow(picker.dgvSelectResources, ProgramSession.Ui(Function() picker.dgvSelectResources.LocateByValue("CmoResLiUi", labour)))
        ProgramSession.Ui(Sub() picker.btnOkDialog.PerformClick())
        WaitFor(Function() Rows("SELECT 1 FROM hrpaylog WHERE AddCoCnId = @p0 AND ResourceId = @p1", worker, labour).Length > 0, "no pay rate change was written")
        Assert.Equal(42.5D, CDec(Row("SELECT HrPayLogRate FROM hrpaylog WHERE AddCoCnId = @p0 AND ResourceId = @p1", worker, labour)(0)))
        ' Its rate typed over, "Use Resource Rate" ticked and the row left with Return: the tick is saved with the resource's
        ' rate and shows in the grid, and again when Employees is opened again; a second click unticks it (0 saved).
        Dim payRow = ProgramSession.Ui(Function() employees.dgvHrPayLog.LocateByValue("ResourceId", labour))
        TypeCell(employees.dgvHrPayLog, payRow, "HrPayLogRate", "30")
        ClickTick(payLog, payRow, "ResourceRate")
        WaitFor(Function() Rows("SELECT 1 FROM hrpaylog WHERE AddCoCnId = @p0 AND ResourceId = @p1 AND ResourceRate = 1 AND HrPayLogRate = 42.5", worker, labour).Length > 0, "the tick is not saved with the resource's rate")
        Assert.Equal(True, TickShown(payLog, payRow))
        CloseDocument(employees)
        ProgramSession.Ui(Sub() main.btnEmployees.PerformClick())
        employees = Shown(Of frmEmployees)()
        ClickCell(employees.dgvEmployees, ProgramSession.Ui(Function() employees.dgvEmployees.LocateByValue("AddCoCnId", worker)), "AddCnLn")
        payLog = GridOf(employees.dgvHrPayLog)
        payRow = ProgramSession.Ui(Function() employees.dgvHrPayLog.LocateByValue("ResourceId", labour))
        Assert.Equal(True, TickShown(payLog, payRow))
        ClickTick(payLog, payRow, "ResourceRate")
        WaitFor(Function() Rows("SELECT 1 FROM hrpaylog WHERE AddCoCnId = @p0 AND ResourceId = @p1 AND ResourceRate = 0", worker, labour).Length > 0, "the untick is not saved")
        Assert.Equal(False, TickShown(payLog, payRow))
        CloseDocument(employees)
    End Sub

    ' The tick as the grid draws it: its check box cell's formatted value (a Boolean when it is a checked state).
    Private Function TickShown(grid As DataGridView, row As Integer) As Object
        Return ProgramSession.Ui(Function() CellOf(grid, row, "ResourceRate").FormattedValue)
    End Function

    ' A project report (a "Project" parameter, as the Projects and Cost Model buttons set it) or a project dashboard of a
    ' module: the project's pay items.
    Private Function NewProjectReport(moduleId As String) As Integer
        Dim layout As New DevExpress.XtraReports.UI.XtraReport() With {.DataMember = "PayItems"}
        layout.Parameters.Add(New DevExpress.XtraReports.Parameters.Parameter With {.Name = "Project", .Type = GetType(Integer), .Value = 0})
        Dim source As New DevExpress.DataAccess.Sql.SqlDataSource()
        Dim query As New DevExpress.DataAccess.Sql.CustomSqlQuery("PayItems", "SELECT CmoPayDe FROM cmopayma WHERE PrjMaId = @Project")
        query.Parameters.Add(New DevExpress.DataAccess.Sql.QueryParameter With {.Name = "Project", .Type = GetType(Integer), .Value = New DevExpress.DataAccess.Expression("?Project")})
        source.Queries.Add(query)
        layout.DataSource = source
        Dim detail As New DevExpress.XtraReports.UI.DetailBand()
        Dim label As New DevExpress.XtraReports.UI.XRLabel With {.Name = "lblPayItem"}
        label.ExpressionBindings.Add(New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayDe]"))
        detail.Controls.Add(label)
        layout.Bands.Add(detail)
        layout.Bands.Add(New DevExpress.XtraReports.UI.ReportHeaderBand())   ' where the company header goes
        Using ms As New IO.MemoryStream()
            layout.SaveLayoutToXml(ms)
            Return Track("rptmaster", "rptId", Exec("INSERT INTO rptmaster (rptDescription, rptDataSourceType, Module, rptFile) VALUES (@p0, 1, @p1, @p2)", name, moduleId, ms.ToArray()))
        End Using
    End Function

    Private Function NewProjectDashboard(moduleId As String) As Integer
        Dim xml = "<Dashboard><Title Text=""" & name & """ /><Parameters><Parameter Name=""Project"" Type=""System.Int32"" Value=""0"" Visible=""false"" /></Parameters><DataSources>" &
            "<SqlDataSource Name=""PayItems"" ComponentName=""ds1""><Connection Name=""prirolio"" ProviderKey=""MySql""><Parameters><Parameter Name=""server"" Value=""127.0.0.1"" />" &
            "<Parameter Name=""database"" Value=""prirolio_demo"" /><Parameter Name=""userid"" Value=""prirolio"" /></Parameters></Connection>" &
            "<Query Type=""CustomSqlQuery"" Name=""PayItems""><Sql>SELECT CmoPayDe FROM cmopayma WHERE PrjMaId = @Project</Sql>" &
            "<Parameter Name=""Project"" Type=""DevExpress.DataAccess.Expression"">(System.Int32)(?Project)</Parameter></Query></SqlDataSource></DataSources>" &
            "<Items><Grid ComponentName=""grid1"" Name=""Pay Items"" DataSource=""ds1"" DataMember=""PayItems"" /></Items></Dashboard>"
        Dim documentId = Track("docmaster", "DocMaId", Exec("INSERT INTO docmaster (DocMaDe, DocMaTyId, DocMaBlob) VALUES (@p0, 3, @p1)", name, Text.Encoding.UTF8.GetBytes(xml)))
        Return Track("dashboard", "DashboardId", Exec("INSERT INTO dashboard (DashboardDesc, DashboardDataSource, DocumentId, Module) VALUES (@p0, 1, @p1, @p2)", name, documentId, moduleId))
    End Function

    ' The report manager's and dashboard list's rows re-read where a user keeps them (the lists they open).
    Private Sub ReadReportLists()
        ClickItem(main.btnReports)
        ProgramSession.Ui(Sub() Shown(Of frmReportMaster)().Close())
        ClickItem(main.btnDashboards)
        ProgramSession.Ui(Sub() Shown(Of frmDashBoardList)().Close())
    End Sub

    ' The text a report viewer shows.
    Private Shared Function ViewerText(viewer As Control) As String
        Return ProgramSession.Ui(Function() String.Join(vbLf, ProgramSession.AllControls(viewer).OfType(Of TextBox)().Select(Function(t) t.Text)))
    End Function

    ' Reports, the stored report's row clicked: Run shows it, Run and Email puts it in an Outlook draft, Run and Export
    ' writes its workbook into Exports and opens it, Edit Report opens its layout and Save to Database writes it back.
    <Fact>
    Public Sub ReportManager_RunEmailExportAndEditTheStoredReport()
        Dim reportId = NewStoredReport()
        Dim outbox = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "r1-outbox-" & Guid.NewGuid().ToString("N"))).FullName
        Dim opened = IO.Path.Combine(IO.Path.GetTempPath(), "r1-open-" & Guid.NewGuid().ToString("N") & ".log")
        Environment.SetEnvironmentVariable("PRIROLIO_OUTLOOK_OUTBOX", outbox)
        Environment.SetEnvironmentVariable("PRIROLIO_OPEN_LOG", opened)
        ClickItem(main.btnReports)
        Dim manager = Shown(Of frmReportMaster)()
        WaitFor(Function() manager.dgvReports.LocateByValue("rptId", reportId) >= 0, "the report is not listed")
        ClickCell(manager.dgvReports, ProgramSession.Ui(Function() manager.dgvReports.LocateByValue("rptId", reportId)), "rptDescription")
        ClickItem(manager.btnRunReport)
        Dim viewer = Shown(Of frmRptViewer)()
        Assert.Contains(name, ViewerText(viewer))
        ProgramSession.Ui(Sub() viewer.Close())
        ClickItem(manager.btnRunAndEmail)
        WaitFor(Function() IO.Directory.GetFiles(outbox).Length = 1, "no Outlook draft")
        Dim draft = IO.File.ReadAllText(IO.Directory.GetFiles(outbox).Single())
        Assert.Contains("Subject: " & name, draft)
        Assert.Contains(name, draft.Substring(draft.IndexOf(vbLf & vbLf)))
        ClickItem(manager.btnRunAndExport)
        ProgramSession.Ui(Sub() Shown(Of frmRptViewer)().Close())
        Dim exports = IO.Path.Combine(CaltaBex.modPrirolio.defDirectory.Replace("\", "/"), "Exports")
        Dim workbook = IO.Directory.GetFiles(exports, name & "_*.xlsx").Single()
        Assert.True(New IO.FileInfo(workbook).Length > 0)
        WaitFor(Function() IO.File.Exists(opened), "the workbook was not opened")
        Assert.Equal(workbook, IO.File.ReadAllLines(opened).Single().Replace("\", "/"))
        IO.File.Delete(workbook)
        ClickItem(manager.btnEditReport)
        Dim designer = Shown(Of frmRptDesigner)()
        Dim label = ProgramSession.Ui(Function() designer.lstParts.Items.OfType(Of DevExpress.XtraReports.UI.XRLabel)().Single())
        Click(designer.lstParts, ProgramSession.Ui(Function() designer.lstParts.GetItemRectangle(designer.lstParts.Items.IndexOf(label)).Location + New Size(5, 5)))
        ProgramSession.Ui(Sub() label.Text = name & " edited")   ' typed into the property grid
        ClickItem(designer.btnSaveDb)
        Dim saved = New Text.UTF8Encoding(False).GetString(CType(Row("SELECT rptFile FROM rptmaster WHERE rptId = @p0", reportId)(0), Byte()))
        Assert.Contains(name & " edited", saved)
        ProgramSession.Ui(Sub()
                              designer.Close()
                              manager.Close()
                          End Sub)
        IO.Directory.Delete(outbox, True)
    End Sub

    ' Dashboards, the stored dashboard's row clicked: View shows its data in a tab, Export PDF writes them, Edit opens it
    ' in the designer, Set My Default makes it the dashboard the start shows.
    <Fact>
    Public Sub Dashboards_ViewExportEditAndSetMyDefault()
        Dim prj = NewBillingProject()
        NewPayItem(prj)
        Dim dashboardId = NewProjectDashboard("Home")
        Exec("UPDATE docmaster SET DocMaBlob = REPLACE(DocMaBlob, '@Project', @p0) WHERE DocMaId = (SELECT DocumentId FROM dashboard WHERE DashboardId = @p1)", prj, dashboardId)
        ClickItem(main.btnDashboards)
        Dim list = Shown(Of frmDashBoardList)()
        ClickItem(list.btnRefresh)
        WaitFor(Function() list.dgvDbdList.LocateByValue("DashboardId", dashboardId) >= 0, "the dashboard is not listed")
        Dim pick = Sub() ClickCell(list.dgvDbdList, ProgramSession.Ui(Function() list.dgvDbdList.LocateByValue("DashboardId", dashboardId)), "DashboardDesc")
        pick()
        ClickItem(list.btnViewDashboard)
        Dim view = Shown(Of frmDashboard)()
        Assert.Equal(name, ProgramSession.Ui(Function() view.dbvMaster.Dashboard.Title.Text))
        Dim pdf = IO.Path.Combine(Environment.CurrentDirectory, "DashboardExport.pdf")
        IO.File.Delete(pdf)
        ClickItem(view.btnExportPdf)
        WaitFor(Function() IO.File.Exists(pdf), "no PDF")
        Assert.Contains("Paving", IO.File.ReadAllText(pdf))
        ProgramSession.Ui(Sub() main.tabbedView.ActivateDocument(list))
        pick()
        ClickItem(list.btnEditDashboard)
        Dim designer = Shown(Of frmDbDesigner)()
        Assert.Equal(name, ProgramSession.Ui(Function() designer.dbdDesigner.Dashboard.Title.Text))
        CloseDocument(designer)
        ProgramSession.Ui(Sub() main.tabbedView.ActivateDocument(list))
        pick()
        Try
            ClickItem(list.btnSetMyDefault)
            Assert.Equal(dashboardId, CInt(Row("SELECT DashboardId FROM usersettings WHERE UserId = @p0", ProgramSession.LoginName)(0)))
        Finally
            Exec("UPDATE usersettings SET DashboardId = NULL WHERE UserId = @p0", ProgramSession.LoginName)
            ProgramSession.Ui(Sub() CaltaBex.modPrirolio.drUser("DashboardId") = DBNull.Value)
        End Try
        CloseDocument(view)
        ProgramSession.Ui(Sub() list.Close())
    End Sub

    ' A report put on "Projects" and a dashboard put on "Cost Model" are buttons there that run for the project;
    ' the cost model's own "Cost Model" report button runs the report it names (none here).
    <Fact>
    Public Sub ModuleButtons_ProjectsReportAndCostModelDashboardRunForTheProject()
        Dim prj = NewBillingProject()
        NewPayItem(prj)
        Dim reportId = NewProjectReport("Projects")
        Dim dashboardId = NewProjectDashboard("Cost Model")
        ReadReportLists()
        For Each open In ProgramSession.Ui(Function() Application.OpenForms.OfType(Of frmPrjUser)().ToList())
            CloseDocument(open)
        Next
        ClickItem(main.btnProjects)
        Dim projects = Shown(Of frmPrjUser)()
        WaitFor(Function() projects.dgvProjects.LocateByValue("PrjMaId", prj) >= 0, "the project is not listed")
        ClickCell(projects.dgvProjects, ProgramSession.Ui(Function() projects.dgvProjects.LocateByValue("PrjMaId", prj)), "PrjMaId")
        Assert.Equal(prj, ProgramSession.Ui(Function() CInt(projects.dgvProjects.GetFocusedRowCellValue("PrjMaId"))))
        Dim button = Function(ribbon As DevExpress.XtraBars.Ribbon.RibbonControl, id As Integer) ProgramSession.Ui(Function() ribbon.Items.Cast(Of DevExpress.XtraBars.BarItem)().
            Single(Function(i) TypeOf i.Tag Is Dictionary(Of String, Object) AndAlso CInt(CType(i.Tag, Dictionary(Of String, Object))("RptId")) = id))
        ClickItem(button(projects.RibbonControl1, reportId))
        Dim viewer = Shown(Of frmRptViewer)()
        Assert.Equal(prj & " " & name, ProgramSession.Ui(Function() viewer.Text))
        Assert.Contains("Paving", ViewerText(viewer))
        CloseDocument(viewer)
        ClickItem(projects.btnPrjCostModel)
        Dim costModel = Shown(Of frmPrjCmo)()
        ClickItem(button(costModel.RibbonControl1, dashboardId))
        Dim view = Shown(Of frmDashboard)()
        Assert.Equal(prj & " " & name, ProgramSession.Ui(Function() view.Text))
        Assert.Equal(prj, CInt(ProgramSession.Ui(Function() view.dbvMaster.Dashboard.Parameters("Project").Value)))
        CloseDocument(view)
        Assert.Empty(ProgramSession.Ui(Function() Application.OpenForms.OfType(Of frmRptViewer)().ToList()))   ' the dashboard's button runs no report
        ProgramSession.Messages.Clear()
        ClickItem(costModel.btnCostModelReport)
        Assert.Contains("No report was found.", ProgramSession.Messages)
        CloseDocument(costModel)
        CloseDocument(projects)
    End Sub

    ' Home → Reports lists the Home module's reports and dashboards as tiles; a report tile runs the report, a dashboard
    ' tile opens the dashboard.
    <Fact>
    Public Sub HomeReportsTiles_RunTheModulesReportAndDashboard()
        ' The seeded report and dashboard of the Home module (002_Prirolio/db/seed_instance.sql).
        Const reportId = 1, dashboardId = 1
        ' The lists are re-read where a user keeps them: the report manager and the dashboard list.
        ProgramSession.Ui(Sub() main.btnReports.PerformClick())
        ProgramSession.Ui(Sub() Shown(Of frmReportMaster)().Close())
        ProgramSession.Ui(Sub() main.btnDashboards.PerformClick())
        ProgramSession.Ui(Sub() Shown(Of frmDashBoardList)().Close())
        ProgramSession.Ui(Sub() UserHome.TileItem1.PerformItemClick())
        Dim tile = Function(tileName As String) ProgramSession.Ui(Function() UserHome.tileReports.Groups.Cast(Of DevExpress.XtraEditors.TileGroup)().
            SelectMany(Function(g) g.Items.Cast(Of DevExpress.XtraEditors.TileItem)()).Single(Function(t) t.Name = tileName))
        Dim reportTile = tile("Report_" & reportId)
        Assert.Equal("Project List", reportTile.Text)
        ProgramSession.Ui(Sub() reportTile.PerformItemClick())
        Dim viewer = Shown(Of frmRptViewer)()
        Assert.Equal("Project List", ProgramSession.Ui(Function() viewer.Text))
        ProgramSession.Ui(Sub() viewer.Close())
        ProgramSession.Ui(Sub() tile("Dashboard_" & dashboardId).PerformItemClick())
        Dim view = Shown(Of frmDashboard)()
        Assert.Equal("Projects", ProgramSession.Ui(Function() view.dbvMaster.Dashboard.Title.Text))
        CloseDocument(view)
    End Sub
End Class
