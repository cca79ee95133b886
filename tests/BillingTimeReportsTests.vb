Imports Prirolio

' Billing (BI), time entry / HR / expenses (T) and reports & dashboards (R) jobs, run through the program as a user.
Public Class BillingTimeReportsTests
    Implements IDisposable

    Private ReadOnly main As frmMaster = ProgramSession.Main
    Private ReadOnly name As String = "J6 " & Guid.NewGuid().ToString("N").Substring(0, 8)

    Public Sub Dispose() Implements IDisposable.Dispose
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

    Private Function NewBillingProject() As Integer
        Return Track("prjma", "PrjMaId", Exec("INSERT INTO prjma (PrjMaDe, PrjTyId, PrjStPhId, PrjMaRetDef, AlvariaCrBy) VALUES (@p0, 1, 1, 10, 1)", name))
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
        Dim found = ProgramSession.Ui(Function() picker.dgvProjects.LocateByValue("PrjMaId", project))
        Assert.True(found >= 0, "rows " & ProgramSession.Ui(Function() picker.dgvProjects.RowCount))
        ProgramSession.Ui(Sub()
                              picker.dgvProjects.FocusedRowHandle = found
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
End Class
