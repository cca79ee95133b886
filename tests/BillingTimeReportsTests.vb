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
                    dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.Text = caption AndAlso f.Tag IsNot "answered")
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
End Class
