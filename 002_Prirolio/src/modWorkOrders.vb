' Handles work orders taken from DataRows and grid views. It pushes a new status through a work
' order's pay items and then recomputes the project's change and contract prices. It also previews
' a summary report for one work order and lists of work orders filtered by status or completion
' date, sets zero defaults on project cost columns, and opens a work order in its own document.
' Data is read with LoadData or LoadDataSimple into new DataTables and adapters, edited in memory,
' and saved with UpdateDatatable through the adapter that filled it. The project price is
' recomputed only after pay items, costs and resources are saved.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex

Module modWorkOrders
    ''' <summary>
    ''' drWorkOrder must hold integer CorMaId and PrjMaId values; every table loaded here for the
    ''' header goes into dsHeader so relations can join them.
    ''' </summary>
    Public Sub WorkOrderStatusUpdate(newStatus As Integer, drWorkOrder As DataRow)
        StartWaitForm("Updating Pay Items", "Loading...")
        Dim corId As Integer = drWorkOrder.Item("CorMaId")
        Dim prjNu As Integer = drWorkOrder.Item("PrjMaId")
        'header dataset and table
        Dim dsHeader As New DataSet
        'get the payitems 
        Dim tblPayItem As New DataTable
        Dim adPayItem As New MySqlDataAdapter

        Dim tblCosts As New DataTable
        Dim adCosts As New MySqlDataAdapter

        Dim tblResources As New DataTable
        Dim adResources As New MySqlDataAdapter

        Dim cmdPayItem As New MySqlCommand
        Dim cmdCosts As New MySqlCommand
        Dim cmdResources As New MySqlCommand

        ' All three queries filter on the same CorMaId, so the tables hold only this work order's
        ' pay items, costs and resources.
        Dim paySql As String = "SELECT * FROM cmopayma WHERE CorMaId=" & corId
        Dim costsql As String = "SELECT * FROM cmocosma WHERE CorMaId=" & corId
        Dim resourceSql As String = "SELECT * FROM cmoresma WHERE CorMaId=" & corId

        'the main sql string to load data into the paytems table
        Dim parentTableSql As String = paySql
        Dim strTable As String = "cmopayma"
        ' parentTableSql and strTable are reused only to pass each query and table name in turn;
        ' all three tables land in dsHeader, which the relations below need.
        LoadData(dsHeader, tblPayItem, adPayItem, parentTableSql, strTable)
        parentTableSql = costsql
        strTable = "cmocosma"
        LoadData(dsHeader, tblCosts, adCosts, parentTableSql, strTable)
        parentTableSql = resourceSql
        strTable = "cmoresma"
        LoadData(dsHeader, tblResources, adResources, parentTableSql, strTable)

        'add relations need to load costs
        Dim dr1 As New DataRelation("cmopayma_cmocosma", tblPayItem.Columns("CmoPayId"), tblCosts.Columns("CmoPayId"), True)
        dsHeader.Relations.Add(dr1)
        'add relationship to load resources. 
        Dim dr3 As New DataRelation("cmocosma_cmoresma", tblCosts.Columns("CmoCosMaId"), tblResources.Columns("CmoCosMaId"), True)
        dsHeader.Relations.Add(dr3)
        ' After the status change, tables are saved parent first, then children, in the same order
        ' as the relations.
        UpdateCorStatusPayItems(newStatus, tblPayItem)
        UpdateDatatable(tblPayItem, adPayItem, "")
        UpdateDatatable(tblCosts, adCosts, "")
        UpdateDatatable(tblResources, adResources, "")
        'now update the project values. Recalculate project price.
        Dim tblPrjMa As New DataTable
        Dim adPrjMa As New MySqlDataAdapter
        Dim prjHdrSQL As String = "SELECT * FROM prjma WHERE PrjMaId=" & prjNu
        Dim strTableHdr As String = "prjma"
        ' The project row is loaded only after the saves above, and into the same dsHeader.
        LoadData(dsHeader, tblPrjMa, adPrjMa, prjHdrSQL, strTableHdr)
        ' A prjma row must exist for PrjMaId; with none, Rows(0) throws.
        Dim drProject As DataRow = tblPrjMa.Rows(0)
        Dim dsApprovedChanges As New DataSet
        Dim tblApprovedChanges As New DataTable
        Dim adApprovedChanges As New MySqlDataAdapter
        ' Read after the work order tables are saved, so the view is queried against the updated
        ' rows.
        Dim sqlApprovedWorkOrders As String = "SELECT * FROM v_prjwoapproved WHERE PrjMaId=" & prjNu
        LoadData(dsApprovedChanges, tblApprovedChanges, adApprovedChanges, sqlApprovedWorkOrders, "v_prjwoapproved")
        Dim approvedChanges As Decimal
        ' Only the first row's ApprovedWOTotal is used; no row means no approved changes and
        ' counts as 0.
        If tblApprovedChanges.Rows.Count = 0 Then
            approvedChanges = 0
        Else
            approvedChanges = tblApprovedChanges.Rows(0).Item("ApprovedWOTotal")
        End If
        Dim prjOrigPrice As Decimal
        ' A null original price counts as 0, so the new price equals the approved changes alone.
        If IsDBNull(drProject.Item("PrjMaContPriceOriginal")) Then
            prjOrigPrice = 0
        Else
            prjOrigPrice = drProject.Item("PrjMaContPriceOriginal")
        End If
        ' Example: original 100000 and approved 12500 set PrjMaChgPrice to 12500 and
        ' PrjMaContPrice to 112500; with a null original both become 12500.
        Dim prjNewPrice As Decimal = approvedChanges + prjOrigPrice
        drProject.Item("PrjMaChgPrice") = approvedChanges
        drProject.Item("PrjMaContPrice") = prjNewPrice
        'update the datatable
        UpdateDatatable(tblPrjMa, adPrjMa, "")
        StopWaitForm()
    End Sub
    ''' <summary>
    ''' Previews a summary for the focused grid row, filling the main report and a task subreport
    ''' with rows for the same CorMaId.
    ''' </summary>
    Public Sub WoSummaryRpt(curView As GridView)
        Dim introw As Integer = curView.FocusedRowHandle
        ' Neither the invalid handle nor the auto filter row has a data row behind it, so both
        ' stop here with a message instead of reading a row.
        If introw = GridControl.InvalidRowHandle Then
            XtraMessageBox.Show("Please select a valid row and try again.")
        ElseIf curView.IsFilterRow(introw) Then
            XtraMessageBox.Show("Please select a valid row and try again.")
        Else
            Dim drWorkOrder As DataRow = curView.GetFocusedDataRow
            Dim corId As Integer = drWorkOrder.Item("CorMaId")
            Dim report As New rptWorkOrderSummary
            Dim tblCor As New DataTable
            Dim adCor As New MySqlDataAdapter
            Dim corSql As String = "SELECT * FROM v_corma WHERE CorMaId=" & corId
            LoadDataSimple(tblCor, adCor, corSql, "v_corma")
            report.DataSource = tblCor
            ' XrSubreport1 must hold an rptTaskSummary; its own table is bound separately because
            ' the subreport does not share the main report's data source.
            Dim rptTasks As rptTaskSummary = report.XrSubreport1.ReportSource
            Dim tblTasks As New DataTable
            Dim adTasks As New MySqlDataAdapter
            Dim taskSql As String = "SELECT * FROM vwtasksummary WHERE CorMaId=" & corId
            LoadDataSimple(tblTasks, adTasks, taskSql, "TaskSummary")
            rptTasks.DataSource = tblTasks
            report.rptAlvariaSysHdr.ReportSource = GetPrirolioHeaderReport()
            ' The project header subreport is built from the work order's PrjMaId, not from the
            ' grid.
            report.rptPrjHdr.ReportSource = PrjHdrReport(drWorkOrder.Item("PrjMaId"))
            PreviewReport(report)
        End If
    End Sub
    ''' <summary>
    ''' New rows in dt start with 0 instead of DBNull in these project columns; every named column
    ''' must exist, since Columns(name) gives Nothing for a missing name and setting DefaultValue
    ''' then throws.
    ''' </summary>
    Public Sub DefaultValuesWorkOrderPrjCosts(dt As DataTable)
        With dt
            .Columns("PrjMaTargetFee").DefaultValue = 0
            .Columns("PrjMaTargetPrice").DefaultValue = 0
            .Columns("PrjMaEstFee").DefaultValue = 0
            .Columns("PrjMaEstMargin").DefaultValue = 0
            .Columns("PrjMaActMargin").DefaultValue = 0
            .Columns("PrjMaContPrice").DefaultValue = 0
            .Columns("PrjMaTotCost").DefaultValue = 0
            .Columns("PrjMaDirCostLab").DefaultValue = 0
            .Columns("PrjMaDirCostLabHr").DefaultValue = 0
            .Columns("PrjMaDirCostMat").DefaultValue = 0
            .Columns("PrjMaDirCostEqp").DefaultValue = 0
            .Columns("PrjMaDirCostSub").DefaultValue = 0
            .Columns("PrjMaDirCostOth").DefaultValue = 0
            .Columns("PrjMaOhCost").DefaultValue = 0
            .Columns("PrjMaActCost").DefaultValue = 0
            .Columns("PrjMaActCostLab").DefaultValue = 0
            .Columns("PrjMaActCostLabHr").DefaultValue = 0
            .Columns("PrjMaActCostMat").DefaultValue = 0
            .Columns("PrjMaActCostEqp").DefaultValue = 0
            .Columns("PrjMaActCostSub").DefaultValue = 0
            .Columns("PrjMaActCostOth").DefaultValue = 0
            .Columns("PrjMaActCostSub").DefaultValue = 0
            .Columns("PrjMaContBilled").DefaultValue = 0
            .Columns("PrjMaContRem").DefaultValue = 0
            .Columns("PrjMaOhCostLab").DefaultValue = 0
            .Columns("PrjMaOhCostLabHr").DefaultValue = 0
            .Columns("PrjMaOhCostMat").DefaultValue = 0
            .Columns("PrjMaOhCostEqp").DefaultValue = 0
            .Columns("PrjMaOhCostSub").DefaultValue = 0
            .Columns("PrjMaOhCostOth").DefaultValue = 0
            .Columns("PrjMaEstCostLab").DefaultValue = 0
            .Columns("PrjMaEstCostLabHr").DefaultValue = 0
            .Columns("PrjMaEstCostMat").DefaultValue = 0
            .Columns("PrjMaEstCostEqp").DefaultValue = 0
            .Columns("PrjMaEstCostSub").DefaultValue = 0
            .Columns("PrjMaEstCostOth").DefaultValue = 0
        End With
    End Sub
    ''' <summary>
    ''' Activates an open document whose control Tag matches corID, searching floating documents,
    ''' then docked ones; only when neither matches does it open a new frmPrjCmo, whose Tag is set
    ''' to corID so later calls find it.
    ''' </summary>
    Public Sub OpenChangeOrder(prjNu As Integer, dr_wo As DataRow, Optional NewChangeOrder As Boolean = False)
        Dim corID As Integer = dr_wo.Item("CorMaId")
        'check to see if work order is open
        If IsDBNull(dr_wo.Item("CorMaDe")) Then
            XtraMessageBox.Show("Please enter Estimate Description")
            Exit Sub
        Else
            Dim cordesc As String = dr_wo.Item("CorMaDe")
            Dim strcordesc As String = corID & " " & cordesc
            Dim tabTitle As String
            ' Example: CorMaId 57 plus a 50-character description makes a 53-character string, cut
            ' to its first 40 characters for the tab and window title.
            If strcordesc.Length > 40 Then
                tabTitle = strcordesc.Substring(0, 40)
            Else
                tabTitle = strcordesc
            End If
            For Each doc As DevExpress.XtraBars.Docking2010.Views.BaseDocument In mainForm.tabbedView.FloatDocuments
                If doc.Control.Tag = corID.ToString Then
                    mainForm.tabbedView.ActivateDocument(doc.Control)
                    StopWaitForm()
                    Exit Sub
                End If
            Next
            For Each doc As DevExpress.XtraBars.Docking2010.Views.BaseDocument In mainForm.tabbedView.Documents
                If doc.Control.Tag = corID.ToString Then
                    mainForm.tabbedView.ActivateDocument(doc.Control)
                    Exit Sub
                End If
            Next
            ' The wait form starts only after both searches fail, so reactivating an open document
            ' shows none.
            StartWaitForm(tabTitle, "Loading...")

            Dim arCmoArgs(1) As Object
            arCmoArgs(0) = 3
            arCmoArgs(1) = dr_wo.Item("CorMaTyId")
            Dim report As New frmPrjCmo(prjNu, 2, corID) With {.woId = corID, .Text = "Cost Model CO " & tabTitle, .Tag = corID, .MdiParent = mainForm}
            report.Show()
            StopWaitForm()
        End If
    End Sub
    ''' <summary>
    ''' Counts the project's pay items whose CmoPaySuId is set; COUNT returns 0 rather than NULL
    ''' when nothing matches, and the connection closes when the Using block ends.
    ''' </summary>
    Public Function PrjPhaseCount(curPrjMaId As Integer) As Integer
        Dim recCount As Integer = 0
        Dim strSql As String = "SELECT IFNULL(Count(*),0) FROM cmopayma WHERE CmoPaySuId IS NOT NULL AND PrjMaId=" & curPrjMaId
        Using con As New MySqlConnection(csPrirolio)
            con.Open()
            Dim cmd As New MySqlCommand(strSql, con)
            recCount = cmd.ExecuteScalar
        End Using
        Return recCount
    End Function
    ''' <summary>
    ''' Lists one project's work orders in one status whose actual end date is on or after
    ''' dateCompleted, using the summary report layout with a title naming that date.
    ''' </summary>
    Public Sub RunWorkOrderLogStatusDate(prjNu As Integer, corStatus As Integer, dateCompleted As Date)
        Dim report As New rptWorkOrderSummary
        With report
            Dim rptHdr As rptPrjHdr = DirectCast(.rptPrjHdr.ReportSource, rptPrjHdr)
            ' The header subreport is replaced with one built for prjNu, rather than filled in
            ' place.
            .rptPrjHdr.ReportSource = PrjHdrReport(prjNu)
            .rptAlvariaSysHdr.ReportSource = GetPrirolioHeaderReport()
            Dim tblCorLog As New DataTable
            Dim adCorLog As New MySqlDataAdapter
            ' The date is formatted by DateTimeMySqlFormat and compared with >=, so a work order
            ' ending exactly at dateCompleted is included.
            Dim strSQL As String = "SELECT CorMaId,CorMaNu, CorMaDe, CorMaTotal, CorMaDur, CorMaStId, CorStDe,CorMaActEndDate,CorMaWorkPerfSummary FROM corma INNER JOIN corst ON corma.CorMaStId=corst.CorStId WHERE corma.CorMaStId=" & corStatus & " AND corma.PrjMaId=" & prjNu & " AND corma.CorMaActEndDate>='" & DateTimeMySqlFormat(dateCompleted) & "'"
            LoadDataSimple(tblCorLog, adCorLog, strSQL, "cormalog")
            With report
                .DataSource = tblCorLog
                ' The title shows only month, day and year, even when dateCompleted carries a time
                ' that the query compares.
                .lblTitle.Text = "Work Orders Completed Since " & dateCompleted.ToString("MM/dd/yyyy")
            End With

        End With

        PreviewReport(report)
    End Sub
    ''' <summary>
    ''' Lists one project's work orders in a single status in the log layout, with per-group and
    ''' whole-report totals of CorMaTotal.
    ''' </summary>
    Public Sub RunWorkOrderLogStatus(prjNu As Integer, corStatus As Integer)
        Dim report As New rptCorLog
        With report
            Dim rptHdr As rptPrjHdr = DirectCast(.rptPrjHdr.ReportSource, rptPrjHdr)
            .rptPrjHdr.ReportSource = PrjHdrReport(prjNu)
            .rptCydeTroHdr.ReportSource = GetPrirolioHeaderReport()
            Dim tblCorLog As New DataTable
            Dim adCorLog As New MySqlDataAdapter
            Dim strSQL As String = "SELECT CorMaId,CorMaNu, CorMaDe, CorMaTotal, CorMaDur, CorMaStId, CorStDe,CorMaActEndDate,CorMaWorkPerfSummary FROM corma INNER JOIN corst ON corma.CorMaStId=corst.CorStId WHERE corma.CorMaStId=" & corStatus & " AND corma.PrjMaId=" & prjNu
            LoadDataSimple(tblCorLog, adCorLog, strSQL, "cormalog")
            With report
                .DataSource = tblCorLog
                ' Bindings are added at run time to a new report on each call, so one call never
                ' binds a label twice.
                .lblCorNumber.DataBindings.Add("Text", tblCorLog, "CorMaNu")
                .lblCorDesc.DataBindings.Add("Text", tblCorLog, "CorMaDe")
                .lblCorTotal.DataBindings.Add("Text", tblCorLog, "CorMaTotal", "{0:c}")
                ' n0 shows the duration as a whole number with group separators, for example
                ' 1234.5 shows as 1,235.
                .lblCorDays.DataBindings.Add("Text", tblCorLog, "CorMaDur", "{0:n0}")
                .lblCorStatus.DataBindings.Add("Text", tblCorLog, "CorStDe")
                .lblFtrStatusDesc.DataBindings.Add("Text", tblCorLog, "CorStDe")
                Dim bndLbl = .lblCorStatusTotal
                With bndLbl
                    ' A group running sum resets at each report group, so the label shows that
                    ' group's total of CorMaTotal.
                    .Summary.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
                    .Summary.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
                    .DataBindings.Add("Text", tblCorLog, "CorMaTotal", "{0:c}")
                End With
                With .lblPrjCorTotal
                    ' A report running sum never resets; example: totals 1000 and 250 in one group
                    ' and 500 in another show group sums 1250 and 500 and a report sum of 1750.
                    .Summary.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
                    .Summary.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
                    .DataBindings.Add("Text", tblCorLog, "CorMaTotal", "{0:c}")
                End With
            End With

        End With

        PreviewReport(report)
    End Sub
    ''' <summary>
    ''' Unlike the status variants, fills the existing header subreport in place through
    ''' SetupPrjHdrRpt and takes statuses 10, 20, 30 and 40 at once.
    ''' </summary>
    Public Sub RunWorkOrderLog(prjNu As Integer)
        Dim report As New rptCorLog
        With report
            Dim rptHdr As rptPrjHdr = DirectCast(.rptPrjHdr.ReportSource, rptPrjHdr)
            SetupPrjHdrRpt(rptHdr, prjNu)
            .rptCydeTroHdr.ReportSource = GetPrirolioHeaderReport()
            Dim tblCorLog As New DataTable
            Dim adCorLog As New MySqlDataAdapter
            ' No CorMaId, end date or summary columns are selected, so only the fields bound below
            ' are available to the layout.
            Dim strSQL As String = "SELECT CorMaNu, CorMaDe, CorMaTotal, CorMaDur, CorMaStId, CorStDe FROM corma INNER JOIN corst ON corma.CorMaStId=corst.CorStId WHERE corma.CorMaStId IN (10,20,30,40) AND corma.PrjMaId=" & prjNu
            LoadDataSimple(tblCorLog, adCorLog, strSQL, "cormalog")
            With report
                .DataSource = tblCorLog
                .lblCorNumber.DataBindings.Add("Text", tblCorLog, "CorMaNu")
                .lblCorDesc.DataBindings.Add("Text", tblCorLog, "CorMaDe")
                .lblCorTotal.DataBindings.Add("Text", tblCorLog, "CorMaTotal", "{0:c}")
                ' Duration is bound here without a format string, so it prints as stored, unlike
                ' the n0 format in the single-status log.
                .lblCorDays.DataBindings.Add("Text", tblCorLog, "CorMaDur")
                .lblCorStatus.DataBindings.Add("Text", tblCorLog, "CorStDe")
                .lblFtrStatusDesc.DataBindings.Add("Text", tblCorLog, "CorStDe")
                Dim bndLbl = .lblCorStatusTotal
                With bndLbl
                    .Summary.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
                    .Summary.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
                    .DataBindings.Add("Text", tblCorLog, "CorMaTotal", "{0:c}")
                End With
                With .lblPrjCorTotal
                    .Summary.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
                    .Summary.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
                    .DataBindings.Add("Text", tblCorLog, "CorMaTotal", "{0:c}")
                End With
            End With

        End With

        PreviewReport(report)
    End Sub
End Module
