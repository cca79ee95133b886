Imports Prirolio

' Billing (BI), time entry / HR / expenses (T) and reports & dashboards (R) jobs, run through the program as a user.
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

    ' A dashboard whose file is an uploaded document (docmaster), as Upload Dashboard stores it.
    Private Function NewStoredDashboard() As Integer
        Dim design As New DevExpress.DashboardCommon.Dashboard()
        design.Title.Text = name
        Dim file = IO.Path.GetTempFileName()
        design.SaveToXml(file)
        Dim documentId = Track("docmaster", "DocMaId", Exec("INSERT INTO docmaster (DocMaDe, DocMaTyId, DocMaBlob) VALUES (@p0, 3, @p1)", name, IO.File.ReadAllBytes(file)))
        IO.File.Delete(file)
        Return Track("dashboard", "DashboardId", Exec("INSERT INTO dashboard (DashboardDesc, DashboardDataSource, DocumentId, Module) VALUES (@p0, 1, @p1, 'Home')", name, documentId))
    End Function

    ' A mouse click on a tree node (nav bar links, tree lists).
    Private Shared Sub ClickNode(tree As TreeView, node As TreeNode)
        GetType(TreeView).GetMethod("OnNodeMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(tree, {New TreeNodeMouseClickEventArgs(node, MouseButtons.Left, 1, 0, 0)})
    End Sub

    Private Function NewBillingProject() As Integer
        Return Track("prjma", "PrjMaId", Exec("INSERT INTO prjma (PrjMaDe, PrjTyId, PrjStPhId, PrjMaRetDef, PrjMaContPrice, AlvariaCrBy) VALUES (@p0, 1, 1, 10, 1000, 1)", name))
    End Function

    Private Sub CloseDocument(c As Control)
        ProgramSession.Ui(Sub()
                              Dim doc = main.tabbedView.Documents.Cast(Of DevExpress.XtraBars.Docking2010.Views.BaseDocument)().FirstOrDefault(Function(d) d.Control Is c)
                              If doc IsNot Nothing Then main.tabbedView.Controller.Close(doc) Else c.FindForm()?.Close()
                          End Sub)
    End Sub

    ' BI-1, BI-2: Invoices → New Invoice, pick the project and the billing period; a draft invoice is written and opens.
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

    ' BI-3, BI-4: open a draft invoice from the list, Bill Remaining bills each pay item's open quantity; Receive Payment
    ' marks it paid.
    <Fact>
    Public Sub Invoice_BillRemaining_BillsOpenQuantity_ReceivePaymentMarksPaid()
        Dim project = NewBillingProject()
        Dim payItem = NewPayItem(project)
        Dim invoiceId = NewDraftInvoice(project)
        Dim list As xucInvoices = Nothing
        Dim invoice = OpenFromList(invoiceId, list)
        Post(Sub() invoice.btnBillRemaining.PerformClick())
        WaitFor(Function() Rows("SELECT 1 FROM ariitems WHERE AriMaId = @p0", invoiceId).Length > 0, "no invoice item was written")
        Dim item = Row("SELECT AriItemQty, AriItemTot, CmoPayId FROM ariitems WHERE AriMaId = @p0", invoiceId)
        AssertValues(item, ("AriItemQty", 10D), ("AriItemTot", 1000D))
        Assert.Equal(payItem, CInt(item("CmoPayId")))
        Post(Sub() invoice.btnInvPayment.PerformClick())
        Answer("Recieve Payment")   ' payment date: today
        Answer("Recieve Payment")   ' amount: the invoice total
        WaitFor(Function() CInt(Row("SELECT AriMaStatus FROM arima WHERE AriMaId = @p0", invoiceId)(0)) = 4, "the invoice is not marked paid")
        Assert.Equal(Today, CDate(Row("SELECT AriMaDatePaid FROM arima WHERE AriMaId = @p0", invoiceId)(0)).Date)
        CloseDocument(invoice)
        CloseDocument(list)
    End Sub

    ' BI-5: Send Invoice marks the invoice submitted and writes its PDF into the project's Invoices folder before the mail.
    <Fact>
    Public Sub Invoice_Send_MarksSubmittedAndWritesPdfInProjectInvoiceFolder()
        Dim project = NewBillingProject()
        NewPayItem(project)
        Dim invoiceId = NewDraftInvoice(project, 1)
        Dim folder = IO.Path.Combine(CaltaBex.modPrirolio.defDirectory.Replace("\", "/"), project.ToString(), defFolderInvoices)
        IO.Directory.CreateDirectory(folder) ' made with the project's folders when a project is created
        Dim list As xucInvoices = Nothing
        Dim invoice = OpenFromList(invoiceId, list)
        Post(Sub() invoice.btnSendInvoice.PerformClick())
        WaitFor(Function() IO.Directory.Exists(folder) AndAlso IO.Directory.GetFiles(folder, project & " Invoice " & invoiceId & " *.pdf").Length > 0,
                "no invoice PDF in " & folder)
        Assert.Equal(2, CInt(Row("SELECT AriMaStatus FROM arima WHERE AriMaId = @p0", invoiceId)(0)))
        CloseDocument(invoice)
        CloseDocument(list)
        IO.Directory.Delete(IO.Path.Combine(CaltaBex.modPrirolio.defDirectory.Replace("\", "/"), project.ToString()), True)
    End Sub

    ' T-1: Home → My Timesheets → New Timesheet (date confirmed) writes a draft sheet; Submit Timesheet sends it (20).
    <Fact>
    Public Sub MyTimesheets_NewTimesheetThenSubmit_WritesSheetAndSubmitsIt()
        Dim before = CInt(Row("SELECT IFNULL(MAX(TimeSheetId), 0) FROM timesheet")(0))
        ProgramSession.Ui(Sub() UserHome.titMyTimesheets.PerformItemClick())
        Dim sheets = Shown(Of frmTimeSheet)()
        Post(Sub() sheets.btnNewTimesheet.PerformClick())
        Answer("")   ' the proposed date
        WaitFor(Function() Rows("SELECT 1 FROM timesheet WHERE TimeSheetId > @p0 AND TimeSheetResp = @p1", before, curUser).Length > 0, "no timesheet was written")
        Dim sheetId = Track("timesheet", "TimeSheetId", CInt(Row("SELECT MAX(TimeSheetId) FROM timesheet WHERE TimeSheetResp = @p0", curUser)(0)))
        Assert.Equal(10, CInt(Row("SELECT TimeSheetStatus FROM timesheet WHERE TimeSheetId = @p0", sheetId)(0)))
        Dim h = ProgramSession.Ui(Function() sheets.dgvTimeSheet.LocateByValue("TimeSheetId", sheetId))
        ClickCell(sheets.dgvTimeSheet, h, "TimeSheetDate")
        WaitFor(Function() sheets.grcTimeSheet.FocusedView Is sheets.dgvTimeSheet AndAlso sheets.dgvTimeSheet.FocusedRowHandle = h, "the clicked sheet is not focused")
        ProgramSession.Ui(Sub() sheets.btnSubmit.PerformClick())
        Assert.Equal(20, CInt(Row("SELECT TimeSheetStatus FROM timesheet WHERE TimeSheetId = @p0", sheetId)(0)))
        ProgramSession.Ui(Sub() sheets.Close())
    End Sub

    ' T-1: My Timesheets → a sheet clicked → Enter Time: the project and its cost code picked in their dialogs, the user's
    ' own crew row (the resource set in My Settings) submitted: the hours land on the sheet, the project and the cost code.
    <Fact>
    Public Sub MyTimesheets_EnterTime_BooksTheUsersHoursOnTheProjectsCostCode()
        Dim prj = NewBillingProject()
        Dim code = Exec("INSERT INTO cmocosacc (PrjMaId, CmoCosAccCode, CmoCosAccDesc, CmoCosAccUm) VALUES (@p0, '02-100', 'Earthwork', 'EA')", prj)
        Dim labour = NewLibraryResource(100, -1, 40)
        Dim sheetId = Track("timesheet", "TimeSheetId", Exec("INSERT INTO timesheet (TimeSheetDate, TimeSheetResp, TimeSheetStatus) VALUES (CURDATE(), @p0, 10)", curUser))
        Track("resourceactual", "TimeSheetId", sheetId)
        Dim ownResource = ProgramSession.Ui(Function() CaltaBex.modPrirolio.drUser("ResourceId"))
        ProgramSession.Ui(Sub() CaltaBex.modPrirolio.drUser("ResourceId") = labour)
        Try
            ProgramSession.Ui(Sub() UserHome.titMyTimesheets.PerformItemClick())
            Dim sheets = Shown(Of frmTimeSheet)()
            ProgramSession.Ui(Sub() sheets.btnRefresh.PerformClick())
            WaitFor(Function() sheets.dgvTimeSheet.LocateByValue("TimeSheetId", sheetId) >= 0, "the sheet is not listed")
            Dim h = ProgramSession.Ui(Function() sheets.dgvTimeSheet.LocateByValue("TimeSheetId", sheetId))
            ClickCell(sheets.dgvTimeSheet, h, "TimeSheetDate")
            WaitFor(Function() sheets.dgvTimeSheet.FocusedRowHandle = h, "the clicked sheet is not focused")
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
            WaitFor(Function() Rows("SELECT 1 FROM resourceactual WHERE TimeSheetId = @p0", sheetId).Length > 0, "no time was booked")
            Dim booked = Row("SELECT * FROM resourceactual WHERE TimeSheetId = @p0", sheetId)
            Assert.Equal((prj, code, labour, CInt(curUser)), (CInt(booked("Project")), CInt(booked("CostAccount")), CInt(booked("ResourceLibraryId")), CInt(booked("Resource"))))
            Assert.Equal(8D, CDec(booked("ResourceQty")))
        Finally
            ProgramSession.Ui(Sub() CaltaBex.modPrirolio.drUser("ResourceId") = ownResource)
        End Try
        ProgramSession.Ui(Sub() Shown(Of frmTimeSheet)().Close())
    End Sub

    ' T-2: Timesheet Admin lists submitted sheets with the admin group shown; Approve sets the sheet and its entries to 30.
    <Fact>
    Public Sub TimesheetAdmin_ApproveSubmittedSheet_ApprovesSheetAndEntries()
        Dim sheetId = Track("timesheet", "TimeSheetId", Exec("INSERT INTO timesheet (TimeSheetDate, TimeSheetResp, TimeSheetStatus) VALUES ('2026-11-02', @p0, 20)", curUser))
        Track("resourceactual", "TimeSheetId", sheetId)
        Exec("INSERT INTO resourceactual (TimeSheetId, ResourceActualStatus) VALUES (@p0, 20)", sheetId)
        ProgramSession.Ui(Sub() main.btnTimeSheetAdmin.PerformClick())
        Dim admin = Shown(Of frmTimeSheet)()
        WaitFor(Function() admin.dgvTimeSheet.LocateByValue("TimeSheetId", sheetId) >= 0, "the submitted sheet is not listed")
        Assert.True(ProgramSession.Ui(Function() admin.pgrAdmin.Visible), "the Approve/Reject group is hidden")
        ProgramSession.Ui(Sub()
                              admin.dgvTimeSheet.FocusedRowHandle = admin.dgvTimeSheet.LocateByValue("TimeSheetId", sheetId)
                              admin.btnApprove.PerformClick()
                          End Sub)
        Dim sheet = Row("SELECT TimeSheetStatus, TimeSheetAppBy FROM timesheet WHERE TimeSheetId = @p0", sheetId)
        Assert.Equal(30, CInt(sheet("TimeSheetStatus")))
        Assert.Equal(CInt(curUser), CInt(sheet("TimeSheetAppBy")))
        Assert.Equal(30, CInt(Row("SELECT ResourceActualStatus FROM resourceactual WHERE TimeSheetId = @p0", sheetId)(0)))
        ProgramSession.Ui(Sub() admin.Close())
    End Sub

    ' T-5: Admin → Employees lists the contacts tracked as resources (not the others), and a click on one shows its pay log.
    <Fact>
    Public Sub Employees_ListsTheContactsTrackedAsResources_WithTheirPayLog()
        Dim worker = Track("addcocn", "AddCoCnId", Exec("INSERT INTO addcocn (AddCnFn, AddCnLn, AddCoNu, AddCnInAct, ResourceTracking) VALUES (@p0, 'Field', 1, 0, 1)", name))
        Dim office = Track("addcocn", "AddCoCnId", Exec("INSERT INTO addcocn (AddCnFn, AddCnLn, AddCoNu, AddCnInAct, ResourceTracking) VALUES (@p0, 'Office', 1, 0, 0)", name))
        Track("hrpaylog", "AddCoCnId", worker)
        Exec("INSERT INTO hrpaylog (AddCoCnId, HrPayLogStatus, HrPayLogType, HrPayLogRate, HrPayLogNotes) VALUES (@p0, 1, 1, 31.5, @p1)", worker, name)
        ProgramSession.Ui(Sub() main.btnEmployees.PerformClick())
        Dim employees = Shown(Of frmEmployees)()
        Dim h = ProgramSession.Ui(Function() employees.dgvEmployees.LocateByValue("AddCoCnId", worker))
        Assert.True(h >= 0, "the tracked contact is not listed")
        Assert.True(ProgramSession.Ui(Function() employees.dgvEmployees.LocateByValue("AddCoCnId", office)) < 0, "an untracked contact is listed")
        ClickCell(employees.dgvEmployees, h, "AddCnLn")
        WaitFor(Function() employees.dgvEmployees.FocusedRowHandle = h, "the clicked employee is not focused")
        Dim payLog = GridOf(employees.dgvHrPayLog)
        Assert.Equal({name}, ProgramSession.Ui(Function() payLog.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).
            Select(Function(r) CStr(r.Cells.Cast(Of DataGridViewCell)().Single(Function(c) TryCast(payLog.Columns(c.ColumnIndex).Tag, DevExpress.XtraGrid.Columns.GridColumn)?.FieldName = "HrPayLogNotes").FormattedValue)).ToArray()))
        ' Add Pay Rate Change: the resource ticked in the library gives the clicked employee a pay row at its rate.
        Dim labour = NewLibraryResource(100, -1, 42.5D)
        Post(Sub() employees.btnAddPayChange.PerformClick())
        Dim picker = Shown(Of diaSelectResources)()
        WaitFor(Function() picker.dgvSelectResources.LocateByValue("CmoResLiUi", labour) >= 0, "the resource is not offered")
        TickRow(picker.dgvSelectResources, ProgramSession.Ui(Function() picker.dgvSelectResources.LocateByValue("CmoResLiUi", labour)))
        ProgramSession.Ui(Sub() picker.btnOkDialog.PerformClick())
        WaitFor(Function() Rows("SELECT 1 FROM hrpaylog WHERE AddCoCnId = @p0 AND ResourceId = @p1", worker, labour).Length > 0, "no pay rate change was written")
        Assert.Equal(42.5D, CDec(Row("SELECT HrPayLogRate FROM hrpaylog WHERE AddCoCnId = @p0 AND ResourceId = @p1", worker, labour)(0)))
        CloseDocument(employees)
    End Sub

    ' R-1: a custom report stored in rptmaster.rptFile: Run and Export shows it, writes its xlsx into Exports and opens it;
    ' Edit Report → change in the designer → Save to Database writes the changed layout back to its row.
    <Fact>
    Public Sub ReportManager_RunAndExport_ThenEditAndSaveLayoutToItsRow()
        Dim reportId = NewStoredReport()
        Dim log = IO.Path.Combine(IO.Path.GetTempPath(), "r1-" & Guid.NewGuid().ToString("N") & ".log")
        Environment.SetEnvironmentVariable("PRIROLIO_OPEN_LOG", log)
        ProgramSession.Ui(Sub() main.btnReports.PerformClick())
        Dim manager = Shown(Of frmReportMaster)()
        WaitFor(Function() manager.dgvReports.LocateByValue("rptId", reportId) >= 0, "the report is not listed")
        ProgramSession.Ui(Sub()
                              manager.dgvReports.FocusedRowHandle = manager.dgvReports.LocateByValue("rptId", reportId)
                              manager.btnRunAndExport.PerformClick()
                          End Sub)
        Dim viewer = Shown(Of frmRptViewer)()
        Assert.Equal(name, ProgramSession.Ui(Function() viewer.Text))
        Dim exports = IO.Path.Combine(CaltaBex.modPrirolio.defDirectory.Replace("\", "/"), "Exports")
        Dim files = IO.Directory.GetFiles(exports, name & "_*.xlsx")
        Assert.Single(files)
        Assert.True(New IO.FileInfo(files(0)).Length > 0)
        ProgramSession.Pump(1000)
        Assert.Equal(files, IO.File.ReadAllLines(log))   ' the workbook opened
        IO.File.Delete(files(0))
        ProgramSession.Ui(Sub()
                              viewer.Close()
                              manager.btnEditReport.PerformClick()
                          End Sub)
        Dim designer = Shown(Of frmRptDesigner)()
        ProgramSession.Ui(Sub()
                              Dim label = designer.lstParts.Items.OfType(Of DevExpress.XtraReports.UI.XRLabel)().Single()
                              designer.lstParts.SelectedItem = label
                              label.Text = name & " edited"
                              designer.btnSaveDb.PerformClick()
                              designer.Close()
                          End Sub)
        Dim saved = New Text.UTF8Encoding(False).GetString(CType(Row("SELECT rptFile FROM rptmaster WHERE rptId = @p0", reportId)(0), Byte()))
        Assert.Contains(name & " edited", saved)
        ProgramSession.Ui(Sub() manager.Close())
    End Sub

    ' R-3: a dashboard whose file is an uploaded document: Dashboards → View opens it in a tab, Edit opens it in the designer.
    <Fact>
    Public Sub Dashboards_ViewAndEdit_LoadTheStoredDashboard()
        Dim dashboardId = NewStoredDashboard()
        ProgramSession.Ui(Sub() main.btnDashboards.PerformClick())
        Dim list = Shown(Of frmDashBoardList)()
        ProgramSession.Ui(Sub() list.btnRefresh.PerformClick())
        WaitFor(Function() list.dgvDbdList.LocateByValue("DashboardId", dashboardId) >= 0, "the dashboard is not listed")
        ProgramSession.Ui(Sub()
                              list.dgvDbdList.FocusedRowHandle = list.dgvDbdList.LocateByValue("DashboardId", dashboardId)
                              list.btnViewDashboard.PerformClick()
                          End Sub)
        Dim view = Shown(Of frmDashboard)()
        Assert.Equal(name, ProgramSession.Ui(Function() view.dbvMaster.Dashboard.Title.Text))
        ProgramSession.Ui(Sub() list.btnEditDashboard.PerformClick())
        Dim designer = Shown(Of frmDbDesigner)()
        Assert.Equal(name, ProgramSession.Ui(Function() designer.dbdDesigner.Dashboard.Title.Text))
        CloseDocument(designer)
        CloseDocument(view)
        ProgramSession.Ui(Sub() list.Close())
    End Sub

    ' R-2: Home → Reports lists the Home module's reports and dashboards as tiles; a report tile runs the report, a dashboard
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
