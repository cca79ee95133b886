' Shows timesheets, also called expense reports in its messages, filtered by status and by
' responsible user, with each sheet's resourceactual entries as a detail grid underneath. The Load
' handler must run first: it builds the shared MySQL parameters, adapters and the Timesheet_Actual
' relation, and every later fill reuses those adapters. Status drives the workflow: 10 (Draft)
' sheets take entries and can be deleted, Submit sets 20 and Approve sets 30, Reject sets 10
' again. Each of these writes the status both to the sheet row and, by direct UPDATE, to all of
' its entries. Expanding a sheet or opening Enter Time first sets the shared @TimeSheetId
' parameter and then fills the one entries table, dtActual. Focus changes store the sheet's id,
' responsible user and date in fields that the time-period check and the entry dialog read later.
Imports CaltaBex

Public Class frmTimeSheet
    Public FormType As String
    Dim dsTimesheet As New DataSet
    Dim dtTimesheet As New DataTable
    Dim taTimesheet As New MySqlConnector.MySqlDataAdapter
    Public ExpenseReportId As Integer
    Public ResSheetDate As Date
    Dim parTimesheetLabActual As New MySqlConnector.MySqlParameter
    Dim parTimesheetEqpActual As New MySqlConnector.MySqlParameter
    Dim parTimesheetLabSched As New MySqlConnector.MySqlParameter
    Dim parTimesheetEqpSched As New MySqlConnector.MySqlParameter
    Dim parTimesheetStatus As New MySqlConnector.MySqlParameter
    Dim parTimesheetResp As New MySqlConnector.MySqlParameter
    Public resSheetResp As String
    ''' <summary>
    ''' Kept as a String. The Select Case in NavLinkClick compares it with the numbers 10 and 20,
    ''' relying on VB's implicit conversion.
    ''' </summary>
    Public curStatusId As String
    ''' <summary>
    ''' One table for the entries of whichever sheet id was last put in parTimesheetLabActual.
    ''' CalcTimeSheet sums every row in it, so it must hold only that sheet's entries.
    ''' </summary>
    Dim dtActual As New DataTable
    Dim taActual As New MySqlConnector.MySqlDataAdapter
    Dim dtCostAccountResources As New DataTable
    Dim taCostAccountResources As New MySqlConnector.MySqlDataAdapter
    Dim parCostAccount As New MySqlConnector.MySqlParameter
    Dim PrjId As Integer
    Dim dtTimePeriod As New DataTable
    Dim taTimePeriod As New MySqlConnector.MySqlDataAdapter
    Dim cmdTimePeriod As New MySqlConnector.MySqlCommand
    Dim rilTimePeriod As New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Dim sqlTimePeriod As String
    Dim rilTimeEntryStatus As New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Dim dtTimeEntryStatus As New DataTable
    Dim taTimeEntryStatus As New MySqlConnector.MySqlDataAdapter
    Dim rilTimeEntryType As New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Dim dtTimeEntryType As New DataTable
    Dim taTimeEntryType As New MySqlConnector.MySqlDataAdapter
    Public PayPeriodType As Integer = 1
    ''' <summary>
    ''' Length of a new period in days. CreatePayPeriod sets end = start + 7, and TimePeriodCheck
    ''' treats that end as exclusive, so periods run back to back from Sunday to Sunday.
    ''' </summary>
    Dim payPeriodDuration As Integer = 7
    ''' <summary>
    ''' Set by TimePeriodCheck, either from the matching row or by CreatePayPeriod.
    ''' </summary>
    Dim TimePeriodId As Integer
    Dim timePeriodStart As Date
    Dim timePeriodEnd As Date
    Dim valTimeSheetResp As Object
    Public StatusId As String
    Dim LayoutId_Timesheet As Integer
    Dim LayoutId_Labor As Integer
    ''' <summary>
    ''' A MemoryStream holding the entries grid's designer layout. It is rewound after each use so
    ''' it can be read again.
    ''' </summary>
    Dim strLayoutDefault As IO.Stream

    ''' <summary>
    ''' Load is attached here by AddHandler because frmTimeSheet_Load carries no Handles clause.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf frmTimeSheet_Load
    End Sub

    ''' <summary>
    ''' Called before the sheets are refilled, so that no entries remain from a sheet that the new
    ''' status or user filter no longer lists.
    ''' </summary>
    Private Sub ClearDetaiTables()
        dtActual.Clear()
    End Sub

    Private Sub NavLinkClick()
        Try
            curStatusId = CType(nbcStatus.SelectedLink.Item, DevExpress.XtraNavBar.NavElement).Tag
            Select Case curStatusId
                Case 10
                    pgrStatus.Visible = True
                Case 20
                    pgrStatus.Visible = True
                Case Else
                    pgrStatus.Visible = False
            End Select
            ' The parameter must change before FillTimesheets, because the adapter's query reads
            ' it at fill time.
            parTimesheetStatus.Value = curStatusId
            FillTimesheets()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("Could not load data, please try again.", "Load Timesheets")
        End Try
    End Sub

    ''' <summary>
    ''' Refills the sheets with whatever status and responsible parameters are current. Entries are
    ''' cleared first and come back only when a row is expanded again.
    ''' </summary>
    Private Sub FillTimesheets()

        ClearDetaiTables()
        FillDatatable(dtTimesheet, taTimesheet, True)

    End Sub

    ''' <summary>
    ''' Creates and saves a period that contains dateNow, then reloads all periods, newest first,
    ''' into dtTimePeriod. That table is also the period lookup's data source, so the lookup ends up
    ''' listing every period.
    ''' </summary>
    Public Sub CreatePayPeriod(ByVal dateNow As Date)

        ' Moves back to the Sunday of the week, since DayOfWeek counts Sunday as 0, and .Date
        ' drops the time. For example, a Wednesday (3) goes back 3 days to Sunday, and the end
        ' becomes the following Sunday.
        timePeriodStart = dateNow.AddDays(-CInt(dateNow.DayOfWeek)).Date
        timePeriodEnd = timePeriodStart.AddDays(payPeriodDuration)
        Dim newTimePeriod As DataRow = dtTimePeriod.NewRow
        ' GetMaxValue is called with the table, the key column and 10000, and the result becomes
        ' the new period's id.
        TimePeriodId = GetMaxValue("timeperiod", "TimePeriodId", 10000)
        newTimePeriod("TimePeriodId") = TimePeriodId
        newTimePeriod("TimePeriodStart") = timePeriodStart
        newTimePeriod("TimePeriodLength") = payPeriodDuration
        newTimePeriod("TimePeriodEnd") = timePeriodEnd
        newTimePeriod("TimePeriodStatus") = 1
        newTimePeriod("TimePeriodWeek") = 0
        dtTimePeriod.Rows.Add(newTimePeriod)
        UpdateDatatable(dtTimePeriod, taTimePeriod)
        ' After the save, the adapter's select is replaced. Later fills through taTimePeriod read
        ' all periods until TimePeriodCheck sets its filtered query again.
        sqlTimePeriod = "SELECT * FROM timeperiod ORDER BY TimePeriodStart DESC"
        taTimePeriod.SelectCommand.CommandText = sqlTimePeriod
        FillDatatable(dtTimePeriod, taTimePeriod)

    End Sub

    ''' <summary>
    ''' Finds the period containing ResSheetDate, which a focus change or the New Timesheet button
    ''' sets, and stores its id and bounds. If none exists, it creates one starting on that date's
    ''' Sunday. Because dtTimePeriod is shared with rilTimePeriod, this fill also changes what the
    ''' period lookup lists.
    ''' </summary>
    Private Sub TimePeriodCheck()

        ' The start bound is inclusive and the end bound strict. A sheet dated exactly on a
        ' period's end belongs to the next period.
        sqlTimePeriod = "SELECT * FROM timeperiod WHERE TimePeriodStart<='" & DateTimeMySqlFormat(ResSheetDate) & "' AND TimePeriodEnd>'" & DateTimeMySqlFormat(ResSheetDate) & "'"
        taTimePeriod.SelectCommand.CommandText = sqlTimePeriod
        FillDatatable(dtTimePeriod, taTimePeriod, True)

        ' No covering period means none was ever made for that week, so one is created from the
        ' sheet's date, not from today.
        If dtTimePeriod.Rows.Count = 0 Then
            Dim dateNow As Date = Now.ToShortDateString
            CreatePayPeriod(ResSheetDate)
        Else
            TimePeriodId = dtTimePeriod.Rows(0).Item("TimePeriodId")
            sqlTimePeriod = "SELECT * FROM timeperiod ORDER BY TimePeriodStart DESC"
            timePeriodStart = dtTimePeriod.Rows(0).Item("TimePeriodStart")
            timePeriodEnd = dtTimePeriod.Rows(0).Item("TimePeriodEnd")
        End If

    End Sub

    ''' <summary>
    ''' Loads every period into the dataset under the name "time_period" and binds the lookup. The
    ''' lookup stores TimePeriodId and shows the start date in a single visible "Begin Date" column.
    ''' </summary>
    Private Sub SetupTImePeriod()

        sqlTimePeriod = "SELECT * FROM timeperiod"
        LoadData(dsTimesheet, dtTimePeriod, taTimePeriod, sqlTimePeriod, "time_period", False)
        rilTimePeriod.DataSource = dtTimePeriod
        DefaultRepGridItemLookup(rilTimePeriod, False)
        With rilTimePeriod
            .ValueMember = "TimePeriodId"
            .DisplayMember = "TimePeriodStart"
            With .View
                With .Columns("TimePeriodStart")
                    .Caption = "Begin Date"
                    .Visible = True
                    .Width = 200
                End With
            End With
        End With

    End Sub

    ''' <summary>
    ''' Total = rate × quantity. For example, rate 25 and quantity 8 give 200. Both columns must
    ''' hold numbers, because DBNull cannot convert to Decimal and the conversion throws.
    ''' </summary>
    Public Sub CalcLabor(ByRef dr As DataRow)

        Dim resourceRate As Decimal = dr("ResourceRate")
        Dim resourceQty As Decimal = dr("ResourceQty")
        Dim resourceTotal As Decimal = resourceRate * resourceQty
        dr("ResourceRate") = resourceRate
        dr("ResourceTotal") = resourceTotal
    End Sub

    ''' <summary>
    ''' Saves sheet rows first, then entry rows, each through its own adapter.
    ''' </summary>
    Private Sub UpdateTimesheet()
        UpdateDatatable(dtTimesheet, taTimesheet)
        UpdateDatatable(dtActual, taActual)
    End Sub

    ''' <summary>
    ''' The detail parameter takes the id of the expanded row before dtActual is
    ''' refilled. The expanded sheet therefore shows its own entries.
    ''' </summary>
    Private Sub dgvTimeSheet_MasterRowExpanding(sender As Object, e As DevExpress.XtraGrid.Views.Grid.MasterRowCanExpandEventArgs) Handles dgvTimeSheet.MasterRowExpanding
        parTimesheetLabActual.Value = dgvTimeSheet.GetRowCellValue(e.RowHandle, colResourceSheetId)
        RefreshResources()
    End Sub

    Private Sub RefreshResources()
        FillDatatable(dtActual, taActual)
    End Sub

    Private Sub dgvLabor_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles dgvActual.ShowingEditor

    End Sub

    ''' <summary>
    ''' A new project invalidates the chosen cost account. The cost-account editor is filtered by
    ''' project in dgvActual_ShownEditor, so the old value is cleared.
    ''' </summary>
    Private Sub dgvLabor_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvActual.CellValueChanged
        Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = sender
        Dim drTimeSheet As DataRow = dgvTimeSheet.GetFocusedDataRow
        Dim drActual As DataRow = dgv.GetFocusedDataRow
        ' Suspends grid refresh while the row is changed; UpdateCurrentRow then commits the edit.
        dgv.BeginDataUpdate()
        Select Case e.Column.Name
            Case colProject.Name
                drActual("CostAccount") = System.DBNull.Value
        End Select
        dgv.EndDataUpdate()
        dgv.UpdateCurrentRow()

    End Sub

    ''' <summary>
    ''' Adds up the entry hours of dtActual by ResourceType: 100 counts as labor and 200 as
    ''' equipment, and other types are ignored. For example, entries of type 100 with 8 and 2 hours
    ''' and type 200 with 3 hours give 10 labor hours and 3 equipment hours. The two amount columns
    ''' are written as 0 here. The row is then saved and its grand total recomputed.
    ''' </summary>
    Public Sub CalcTimeSheet(ByRef drTimeSheet As DataRow)

        Dim timeSheetLabor As Decimal = 0
        Dim timeSheetLaborHours As Decimal = 0
        Dim timeSheetEquipment As Decimal = 0
        Dim timeSheetEquipmentHours As Decimal = 0
        ' Every row of dtActual is counted, so the table must hold only drTimeSheet's entries at
        ' this point.
        For Each drLabor As DataRow In dtActual.Rows
            Select Case drLabor("ResourceType")
                Case 100
                    timeSheetLaborHours += drLabor("ResourceQty")
                Case 200
                    timeSheetEquipmentHours += drLabor("ResourceQty")
            End Select
        Next
        drTimeSheet("TimeSheetLabor") = timeSheetLabor
        drTimeSheet("TimeSheetLaborHours") = timeSheetLaborHours
        drTimeSheet("TimeSheetEquipment") = timeSheetEquipment
        drTimeSheet("TimeSheetEquipmentHours") = timeSheetEquipmentHours
        UpdateTimesheet()
        CalcTimesheetTotal(drTimeSheet)

    End Sub

    ''' <summary>
    ''' TimeSheetAmount = labor + equipment + materials + subs + other. For example, 0 + 0 + 120 + 0
    ''' + 30 gives 150. All five columns must be non-null to convert, and the result is saved at
    ''' once.
    ''' </summary>
    Public Sub CalcTimesheetTotal(ByVal drTimesheet As DataRow)

        Dim timeSheetLabor As Decimal = drTimesheet.Item("TimeSheetLabor")
        Dim timeSheetEquipment As Decimal = drTimesheet.Item("TimeSheetEquipment")
        Dim timeSheetMaterial As Decimal = drTimesheet.Item("TimeSheetMaterials")
        Dim timeSheetSubs As Decimal = drTimesheet.Item("TimeSheetSubs")
        Dim timeSheetOther As Decimal = drTimesheet.Item("TimeSheetOther")
        Dim timeSheetTotal As Decimal = timeSheetLabor + timeSheetEquipment + timeSheetMaterial + timeSheetSubs + timeSheetOther
        drTimesheet("TimeSheetAmount") = timeSheetTotal
        UpdateTimesheet()

    End Sub

    ''' <summary>
    ''' Statuses below 20 may take entries. 20 is refused as submitted and 30 or more as approved.
    ''' ExpenseReportId and the entries' parameter take the id of the row read here: the dialog
    ''' books to that sheet, and the entries it reloads are that sheet's.
    ''' </summary>
    Private Sub btnEnterTime_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEnterTime.ItemClick

        Dim selectedRowHandle As Integer = dgvTimeSheet.FocusedRowHandle
        ' The new-item row and the auto-filter row have no DataRow behind them, so Enter Time is
        ' refused on both.
        If dgvTimeSheet.IsNewItemRow(selectedRowHandle) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Please select a valid row and try again.", "Enter Resources")
            Exit Sub
        Else
            If Me.dgvTimeSheet.IsFilterRow(selectedRowHandle) Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Please select a valid row and try again.", "Enter Resources")
                Exit Sub
            End If
        End If
        Dim expenseReport As DataRow = dgvTimeSheet.GetFocusedDataRow
        If IsNothing(expenseReport) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Please select a valid Expense Report.", "Enter Resources")
            Exit Sub
        End If
        If expenseReport("TimeSheetStatus") = 20 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Expense Report has been submitted for Approval, no updating allowed.", "Enter Resources")
            Exit Sub
        End If
        If expenseReport("TimeSheetStatus") >= 30 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Expense Report Approved, no updating allowed.", "Enter Resources")
            Exit Sub
        End If
        ExpenseReportId = expenseReport("TimeSheetId")
        parTimesheetLabActual.Value = ExpenseReportId
        EnterExpenses(ExpenseReportId)

    End Sub

    ''' <summary>
    ''' The parameter has no type, so it arrives as Object. The dialog receives this form's dtActual
    ''' and taActual, so entries it adds show up in the expanded detail and are saved through the
    ''' same adapter.
    ''' </summary>
    Public Sub EnterExpenses(ByVal ExpenseReportId)

        Dim frmLabor As New frmTimeEntry
        frmLabor.formType = FormType
        frmLabor.EntryType = "Actual"
        frmLabor.Text = "Enter Expense Details"
        frmLabor.TimeSheetId = ExpenseReportId
        frmLabor.resSheetDate = Today
        ' Uses the form's ResSheetDate, taken from the focused sheet, not the Today handed to the
        ' dialog. If no period covers that date, a period row is created.
        TimePeriodCheck()
        frmLabor.dtL = dtActual
        frmLabor.taL = taActual
        frmLabor.ShowDialog()

    End Sub

    Private Sub dgvLabor_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvActual.FocusedRowChanged

    End Sub

    ''' <summary>
    ''' Stores the focused sheet's id, responsible user (as display text) and date for later use by
    ''' Enter Time and TimePeriodCheck. It then locks or unlocks the sheet's detail view when one is
    ''' open.
    ''' </summary>
    Private Sub dgvTimeSheet_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvTimeSheet.FocusedRowChanged

        Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = sender
        Dim iRow As Integer = e.FocusedRowHandle
        ' GetDetailView returns Nothing while the row is collapsed, and then there is nothing to
        ' lock.
        Dim dgvL As DevExpress.XtraGrid.Views.Grid.GridView = dgv.GetDetailView(iRow, 0)
        If dgv.IsNewItemRow(iRow) Then
        ElseIf dgv.IsFilterRow(iRow) Then
        Else
            ExpenseReportId = dgv.GetFocusedRowCellValue(colResourceSheetId)
            resSheetResp = dgv.GetFocusedRowCellDisplayText(colResourceSheetResponsibility)
            ResSheetDate = dgv.GetFocusedRowCellValue(colResourceSheetDate)
        End If
        If IsNothing(dgvL) Then
            Exit Sub
        End If
        Dim timesheetStatus As Integer = dgv.GetFocusedRowCellValue(colTimeSheetStatus)
        ' Only Draft (10 or lower) leaves entries editable; Submitted (20) and Approved (30)
        ' become read-only.
        If timesheetStatus <= 10 Then
            dgvL.OptionsBehavior.ReadOnly = False
        Else
            dgvL.OptionsBehavior.ReadOnly = True
        End If

    End Sub

    ''' <summary>
    ''' A detail view exists only once the row has expanded, so the same read-only rule is applied
    ''' here as well as on focus change.
    ''' </summary>
    Private Sub dgvTimeSheet_MasterRowExpanded(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomMasterRowEventArgs) Handles dgvTimeSheet.MasterRowExpanded

        Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = sender
        Dim iRow As Integer = e.RowHandle
        Dim dgvL As DevExpress.XtraGrid.Views.Grid.GridView = dgv.GetDetailView(iRow, 0)
        If IsNothing(dgvL) Then
            Exit Sub
        End If
        Dim timesheetStatus As Integer = dgv.GetRowCellValue(iRow, colTimeSheetStatus)
        If timesheetStatus <= 10 Then
            dgvL.OptionsBehavior.ReadOnly = False
        Else
            dgvL.OptionsBehavior.ReadOnly = True
        End If

    End Sub

    ''' <summary>
    ''' Applies the read-only rule again when the status cell is edited directly in the grid, so the
    ''' open detail view follows the new status.
    ''' </summary>
    Private Sub dgvTimeSheet_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvTimeSheet.CellValueChanged

        Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = sender
        Dim iRow As Integer = e.RowHandle
        Dim dgvL As DevExpress.XtraGrid.Views.Grid.GridView = dgv.GetDetailView(iRow, 0)
        Select Case e.Column.Name

            Case colTimeSheetStatus.Name
                If IsNothing(dgvL) Then
                    Exit Sub
                End If
                Dim timesheetStatus As Integer = dgv.GetFocusedRowCellValue(colTimeSheetStatus)
                If timesheetStatus <= 10 Then
                    dgvL.OptionsBehavior.ReadOnly = False
                Else
                    dgvL.OptionsBehavior.ReadOnly = True
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Works whether the focus is in the sheets grid or in an entries grid, because it always acts
    ''' on the master row. Submitting is refused while any clock-in entry is still open.
    ''' </summary>
    Private Sub btnSubmit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSubmit.ItemClick

        Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = grcTimeSheet.FocusedView
        If ValidateGridRow(dgv, "Submit Timesheet", True) = False Then
            Exit Sub
        End If

        Try
            Dim dgvParent As DevExpress.XtraGrid.Views.Grid.GridView
            If dgv.IsDetailView Then
                dgvParent = dgv.ParentView
            Else
                dgvParent = dgv
            End If
            Dim drTimesheet As DataRow = dgvParent.GetFocusedDataRow
            Dim timesheetId As Integer = drTimesheet.Item("TimeSheetId")
            Dim dtTimestart As New DataTable
            Dim taTimeStart As New MySqlConnector.MySqlDataAdapter
            ' Only entries clocked in normally (TimeStartEntryType = 1) block submission. Override
            ' starts are marked 2 in btnOverrideClockIn_ItemClick and are not counted.
            Dim sqlTimeStart As String = "SELECT * FROM resourceactual WHERE ResourceStartTime IS NOT NULL AND ResourceEndTime IS NULL AND TimeStartEntryType = 1 AND TimeSheetId=" & timesheetId
            Using conSQL As New MySqlConnector.MySqlConnection(csPrirolio)
                conSQL.Open()
                Dim cmdSQL As New MySqlConnector.MySqlCommand(sqlTimeStart, conSQL)
                LoadDataTableCmdPar(dtTimestart, taTimeStart, cmdSQL, True)
            End Using
            If dtTimestart.Rows.Count = 0 Then
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show("Timesheet has open time entries, please close all time entries before submitting.", "Submit Timesheet")
                Exit Sub
            End If
            ' The entries are updated in the database first. Then the sheet row is changed and
            ' saved, and the list is refilled, because the status filter may no longer include the
            ' sheet, for example when viewing Draft.
            Dim newTimesheetStatus As Integer = 20
            UpdateResourceStatus(timesheetId, newTimesheetStatus)
            drTimesheet(colTimeSheetStatus.FieldName) = newTimesheetStatus
            ALVARIAValues(drTimesheet, False)
            UpdateTimesheet()
            FillTimesheets()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("Timesheet could not be submitted, please try again.", "Submit Timesheet")
        End Try

    End Sub

    ''' <summary>
    ''' Writes the new status to every resourceactual row of the sheet and stamps the current user
    ''' and time through parameters. Both ids are Integers, so only digits are concatenated into the
    ''' SQL.
    ''' </summary>
    Private Sub UpdateResourceStatus(ByVal TimesheetId As Integer, ByVal TimesheetStatus As Integer)

        Dim sqlStatus As String = "UPDATE resourceactual SET ResourceActualStatus=" & TimesheetStatus & ", AlvariaMoBy=@User, AlvariaMoByDa=@Updated " &
            " WHERE TimeSheetId=" & TimesheetId
        Using connSQL As New MySqlConnector.MySqlConnection(csPrirolio)
            connSQL.Open()
            Dim cmdSql As New MySqlConnector.MySqlCommand(sqlStatus, connSQL)
            cmdSql.Parameters.AddWithValue("@User", curUser)
            cmdSql.Parameters.AddWithValue("@Updated", Now)
            cmdSql.ExecuteNonQuery()
        End Using

    End Sub

    ''' <summary>
    ''' Approving also stamps the approver and the approval time on the sheet row, which Submit does
    ''' not do.
    ''' </summary>
    Private Sub btnApprove_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnApprove.ItemClick

        Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = grcTimeSheet.FocusedView
        Dim dgvParent As DevExpress.XtraGrid.Views.Grid.GridView
        If dgv.IsDetailView Then
            dgvParent = dgv.ParentView
        Else
            dgvParent = dgv
        End If
        Dim drTimesheet As DataRow = dgvParent.GetFocusedDataRow
        Dim timesheetId As Integer = drTimesheet.Item("TimeSheetId")
        Dim newTimesheetStatus As Integer = 30
        UpdateResourceStatus(timesheetId, newTimesheetStatus)
        drTimesheet(colTimeSheetStatus.FieldName) = newTimesheetStatus
        drTimesheet(colTimeSheetAppBy.FieldName) = curUser
        drTimesheet(colTimeSheetAppDate.FieldName) = Now
        ALVARIAValues(drTimesheet, False)
        UpdateTimesheet()
        FillTimesheets()

    End Sub

    ''' <summary>
    ''' Runs only for the column whose FieldName is "CostAcccount". It limits that column's lookup
    ''' to cost accounts whose PrjMaId equals the focused row's project.
    ''' </summary>
    Private Sub dgvActual_ShownEditor(sender As Object, e As EventArgs) Handles dgvActual.ShownEditor

        Dim view As DevExpress.XtraGrid.Views.Base.ColumnView = sender

        If Not view.FocusedColumn.FieldName = "CostAcccount" Then Return

        Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = grcTimeSheet.FocusedView
        PrjId = dgv.GetFocusedRowCellValue(colProject)

        'SETUP THE EDITOR FOR FILTER
        Dim edit As DevExpress.XtraEditors.GridLookUpEdit = CType(view.ActiveEditor, DevExpress.XtraEditors.GridLookUpEdit)
        ' Clears the old filter, sets the filter string, and then adds a column filter with the
        ' same condition.
        edit.Properties.View.ActiveFilter.Clear()
        edit.Properties.View.ActiveFilterString = "([PrjMaId]=" & PrjId & ")"
        edit.Properties.View.ActiveFilter.Add(edit.Properties.View.Columns("PrjMaId"), _
            New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[PrjMaId] =" & PrjId, ""))


    End Sub

    ''' <summary>
    ''' Adds one sheet for the current user on the date NextTimeSheet proposes or the user picks.
    ''' Responsible user and status 10 come from the column defaults set in Load. TimePeriodCheck
    ''' makes sure a period covers the date before the row is saved.
    ''' </summary>
    Private Sub btnNewTimesheet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNewTimesheet.ItemClick

        Dim drTimeSheet As DataRow = dtTimesheet.NewRow
        Dim valTimeSheetResp As Object = NextTimeSheet()

        ' NextTimeSheet returns DBNull when the date dialog gave no value.
        If IsDBNull(valTimeSheetResp) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Valid date was not entered, please try again.")
            Exit Sub
        End If

        ResSheetDate = CDate(valTimeSheetResp)
        drTimeSheet("TimeSheetDate") = ResSheetDate
        TimePeriodCheck()
        dtTimesheet.Rows.Add(drTimeSheet)
        UpdateTimesheet()


    End Sub

    ''' <summary>
    ''' The next sheet date is the day after the user's latest TimeSheetDate, or now if the user has
    ''' none. A Saturday or Sunday may skip ahead to Monday. Otherwise the user confirms or changes
    ''' the date in a date dialog. The function has no declared type, so it returns Object, either a
    ''' date or DBNull.
    ''' </summary>
    Private Function NextTimeSheet()

        Dim sqlTimeSheets As String = "SELECT COUNT(*) AS Timesheets FROM timesheet WHERE TimeSheetResp=@Resp"
        Dim sqllastTimeSheetDate As String = "SELECT MAX(TimeSheetDate) AS LastTimeSheetDate FROM timesheet WHERE TimeSheetResp=@Resp"
        Dim dateLastTimeSheet As Date
        Dim valReturn As Object
        Using connSQL As New MySqlConnector.MySqlConnection(csPrirolio)
            connSQL.Open()
            Dim cmdSQL As New MySqlConnector.MySqlCommand(sqllastTimeSheetDate, connSQL)
            cmdSQL.Parameters.AddWithValue("@Resp", curUser)
            Dim valLastTimeSheet As Object = cmdSQL.ExecuteScalar
            If IsDBNull(valLastTimeSheet) Then
                valReturn = Now()
            Else
                cmdSQL.CommandText = sqllastTimeSheetDate
                dateLastTimeSheet = cmdSQL.ExecuteScalar
                ' For example, a latest sheet on a Friday gives Saturday. Answering anything but
                ' No on the prompt then adds 2 days to reach Monday.
                valReturn = DateAdd("d", 1, dateLastTimeSheet)
            End If
        End Using
        Dim isValidDate As Boolean = False
        If IsDBNull(dateLastTimeSheet) Then
            GoTo ValidDate
        End If
        ' valReturn is an Object, so DayOfWeek is resolved by late binding.
        Select Case valReturn.DayOfWeek
            Case DayOfWeek.Saturday
                Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Next Timesheet is on Saturday, do you want to skip to Monday?", "New Timesheet", MessageBoxButtons.YesNo)
                If result <> DialogResult.No Then
                    valReturn = DateAdd("d", 2, valReturn)
                    isValidDate = True
                End If
            Case DayOfWeek.Sunday
                Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Next Timesheet is on Sunday, do you want to skip to Monday?", "New Timesheet", MessageBoxButtons.YesNo)
                If result <> DialogResult.No Then
                    valReturn = DateAdd("d", 1, valReturn)
                    isValidDate = True
                End If
            Case Else
        End Select
        If isValidDate = True Then
            GoTo ValidDate
        End If
        Dim newTimesheetDate As Object
        Dim dialogSDate As New DevExpress.XtraEditors.XtraInputBoxArgs()
        Dim dialogSDateEdit As New DevExpress.XtraEditors.DateEdit
        dialogSDateEdit.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Fluent
        dialogSDateEdit.Properties.Mask.EditMask = "MMMM d, yyyy"
        dialogSDate.Buttons = {DialogResult.OK}
        dialogSDate.DefaultButtonIndex = 0
        dialogSDate.Editor = dialogSDateEdit
        ' The date dialog opens on the proposed date. Pressing OK returns the editor's value, and
        ' Nothing is turned into DBNull below.
        dialogSDate.DefaultResponse = valReturn
        newTimesheetDate = DevExpress.XtraEditors.XtraInputBox.Show(dialogSDate)
        If IsNothing(newTimesheetDate) Then
            valReturn = DBNull.Value
        Else
            valReturn = newTimesheetDate
        End If
ValidDate:
        Return valReturn

    End Function

    ''' <summary>
    ''' Writes a fresh id into the focused row's column. The id comes from GetMaxValue, called with
    ''' the DataTable's TableName, the column's FieldName and 10000, so the TableName must match the
    ''' database table.
    ''' </summary>
    Public Sub dgvGetRowId(ByVal dgv As DevExpress.XtraGrid.Views.Grid.GridView, ByVal dt As DataTable, ByVal col As DevExpress.XtraGrid.Columns.GridColumn)
        Dim tableName As String = dt.TableName
        Dim columnName As String = col.FieldName
        Dim setVal As Integer = GetMaxValue(tableName, columnName, 10000)
        Dim dr As DataRow = dgv.GetFocusedDataRow
        dr.Item(columnName) = setVal
    End Sub

    ''' <summary>
    ''' Deletes the selected rows of whichever view has focus, sheets or entries.
    ''' dgvTimeSheet_RowDeleting can cancel a sheet deletion. Any exception is reported as the sheet
    ''' still having entries.
    ''' </summary>
    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick

        Try
            Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = grcTimeSheet.FocusedView
            dgv.DeleteSelectedRows()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("Timesheet has entries, remove them and try again.", "Delete Timesheet")
        End Try

    End Sub

    ''' <summary>
    ''' Only Draft sheets (status 10 or lower) may be deleted, and only after a Yes answer. Any
    ''' other answer sets e.Cancel.
    ''' </summary>
    Private Sub dgvTimeSheet_RowDeleting(sender As Object, e As DevExpress.Data.RowDeletingEventArgs) Handles dgvTimeSheet.RowDeleting
        StopWaitForm()
        Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = grcTimeSheet.FocusedView
        Dim timeSheetStatus As Integer = dgv.GetFocusedRowCellValue(colTimeSheetStatus)
        If timeSheetStatus > 10 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Only Timesheets in a Status of Draft can be deleted.", "Delete Timesheet")
            e.Cancel = True
            Exit Sub
        End If

        Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Are you sure you want to delete timesheet?  Data will not be able to be recovered.",
                                                                                "Delete Timesheet", MessageBoxButtons.YesNo)
        If result = DialogResult.Yes Then
            Exit Sub
        End If
        e.Cancel = True

    End Sub
    ''' <summary>
    ''' The item caption is used as the key. If CheckForForm finds it already open, no second
    ''' scheduling form is made.
    ''' </summary>
    Public Sub btnScheduleResources_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnScheduleResources.ItemClick

        Dim formName As String = e.Item.Caption
        If CheckForForm(formName) = True Then Exit Sub
        Dim frmScheduling As New frmScheduling
        OpenForm(frmScheduling, e.Item.Caption)

    End Sub

    ''' <summary>
    ''' Moves the dragged entry rows to a sheet by overwriting their TimeSheetId, then saves.
    ''' e.Handled is set so the grid does not also apply its default drop.
    ''' </summary>
    Private Sub DragDropEvents1_DragDrop_1(sender As Object, e As DevExpress.Utils.DragDrop.DragDropEventArgs)
        Dim gridSrc As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(e.Source, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim dde As DevExpress.XtraGrid.Views.Grid.DragDropGridEventArgs = DirectCast(e, DevExpress.XtraGrid.Views.Grid.DragDropGridEventArgs)
        Dim gridSrc1 As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(dde.Source, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim gridTarget As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(dde.Target, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim view As DevExpress.XtraGrid.Views.Base.BaseView = grcTimeSheet.GetViewAt(grcTimeSheet.PointToClient(e.Location))

        ' If you drag from one grid to another
        If gridSrc1 IsNot Nothing AndAlso gridTarget IsNot Nothing Then
            Dim value As Object = gridSrc.GetRowCellValue(gridTarget.SourceRowHandle, "TimeSheetId")
            For Each item As DataRowView In dde.DataRows
                item.Row("TimeSheetId") = value
            Next
            e.Handled = True
            UpdateTimesheet()
        End If

    End Sub

    Private Sub nbcStatus_Click(sender As Object, e As EventArgs) Handles nbcStatus.Click

    End Sub

    ''' <summary>
    ''' Reloads the employee and cost-account lookups only. The sheets and entries are not
    ''' refetched.
    ''' </summary>
    Private Sub btnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick

        SetupDropDownEmployee()
        SetupPrjCostAccounts()

    End Sub

    ''' <summary>
    ''' Sets status 10 on the selected sheet rows through UpdateSelectedRows, and resets the entry
    ''' status for the focused sheet's id.
    ''' </summary>
    Private Sub btnReject_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReject.ItemClick

        Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = grcTimeSheet.FocusedView
        Dim dgvParent As DevExpress.XtraGrid.Views.Grid.GridView
        If dgv.IsDetailView Then
            dgvParent = dgv.ParentView
        Else
            dgvParent = dgv
        End If
        Dim timesheetId As Integer = dgvParent.GetFocusedRowCellValue("TimeSheetId")
        Dim newTimesheetStatus As Integer = 10
        UpdateSelectedRows(dgvParent, colTimeSheetStatus.FieldName, newTimesheetStatus, True, True)
        UpdateResourceStatus(timesheetId, newTimesheetStatus)
        UpdateTimesheet()
        FillTimesheets()

    End Sub

    ''' <summary>
    ''' Same report as btnTimesheetReport_ItemClick, but limited to the current user through a
    ''' hidden parResource parameter.
    ''' </summary>
    Private Sub btnRptTimeEntries_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptTimeEntries.ItemClick

        Dim rptTimesheetReport As New rptTimeCard
        rptTimesheetReport.SqlDataSource1.ConnectionParameters = connParReports
        rptTimesheetReport.rptAlvariaSysHdr.ReportSource = GetPrirolioHeaderReport()
        Dim frmReportViewer As New frmRptViewer
        frmReportViewer.Text = "Timesheet Report"
        frmReportViewer.dvwReport.DocumentSource = rptTimesheetReport
        rptTimesheetReport.parResource.Value = curUser
        rptTimesheetReport.parResource.Visible = False
        mainForm.documentManager.View.AddDocument(frmReportViewer)
        frmReportViewer.Show()

    End Sub

    Private Sub frmTimeSheet_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    End Sub

    ''' <summary>
    ''' Rewinding after the restore leaves the stream at its start, so the next click can read the
    ''' layout again.
    ''' </summary>
    Private Sub btnResetLayout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnResetLayout.ItemClick

        dgvActual.RestoreLayoutFromStream(strLayoutDefault)
        strLayoutDefault.Seek(0, IO.SeekOrigin.Begin)

    End Sub

    Private Sub btnClockOut_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

        Accounting.ClockOut()

    End Sub

    ''' <summary>
    ''' The time clock ribbon page is shown only while the entries grid has focus.
    ''' </summary>
    Private Sub dgvLabor_GotFocus(sender As Object, e As EventArgs) Handles dgvActual.GotFocus
        pgrTimeClock.Visible = True
    End Sub
    Private Sub dgvLabor_LostFocus(sender As Object, e As EventArgs) Handles dgvActual.LostFocus
        pgrTimeClock.Visible = False

    End Sub

    Private Sub btnClockIn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

        Accounting.ClockIn(0, 0)

    End Sub

    ''' <summary>
    ''' Acts on the focused row of the focused view, expected to be an entry, and then saves the
    ''' entries table.
    ''' </summary>
    Private Sub btnClockOutOverride_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClockOutOverride.ItemClick

        Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = grcTimeSheet.FocusedView
        Dim drActual As DataRow = dgv.GetFocusedDataRow
        Accounting.OverrideClockout(drActual)
        UpdateActual()

    End Sub

    ''' <summary>
    ''' Lets the user set an entry's start time by hand. The picker starts at the entry's end time,
    ''' or at the current time if there is none. If an end time exists, the quantity becomes the
    ''' hours between start and end, rounded to a quarter hour.
    ''' </summary>
    Private Sub btnOverrideClockIn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOverrideClockIn.ItemClick

        Dim dia As New diaDatePicker
        Dim dgvActual As DevExpress.XtraGrid.Views.Grid.GridView = grcTimeSheet.FocusedView
        Dim startTimeSpan As TimeSpan = Now.TimeOfDay
        If IsDBNull(dgvActual.GetFocusedRowCellValue(colResourceEndTime)) Then
        Else
            startTimeSpan = dgvActual.GetFocusedRowCellValue(colResourceEndTime)
        End If
        dia.tedTime.EditValue = Date.Today.Add(startTimeSpan)
        dia.tabDate.PageVisible = False
        dia.tpnDateTime.SelectedPage = dia.tabTime
        dia.ShowDialog()
        If dia.DialogResult = System.Windows.Forms.DialogResult.OK Then
            Dim rowActual As DataRow = dgvActual.GetFocusedDataRow
            startTimeSpan = CDate(dia.tedTime.EditValue).TimeOfDay
            rowActual(colResourceStartTime.FieldName) = startTimeSpan
            If IsDBNull(rowActual(colResourceEndTime.FieldName)) Then
            Else
                Dim endTime As TimeSpan = dgvActual.GetFocusedRowCellValue(colResourceEndTime)
                ' For example, a start of 8:10 and an end of 12:00 give 230 minutes. Then 230 / 60
                ' × 4 = 15.33, which rounds to 15, and 15 / 4 = 3.75 hours. Whole minutes never
                ' land on a .5 in this formula, so Math.Round's midpoint rule never applies. An
                ' end before the start gives a negative quantity.
                Dim resourceQty As Decimal = DateDiff(DateInterval.Minute, Date.Today.Add(startTimeSpan), Date.Today.Add(endTime))
                resourceQty = resourceQty / 60 * 4
                resourceQty = Math.Round(resourceQty, 0) / 4
                rowActual(colResourceQty.FieldName) = resourceQty
            End If
            ' Marks the start as an override (2), so Submit's open-entry check, which looks only
            ' for type 1, ignores this entry.
            rowActual(colTimeStartEntryType.FieldName) = 2
        End If
        ' Runs on Cancel too, so any pending entry changes are saved either way.
        UpdateActual()

    End Sub

    Public Sub UpdateActual()
        UpdateDatatable(dtActual, taActual)
    End Sub


    ''' <summary>
    ''' Needs a project on the focused entry. If selectedCostAccount is still 0 after the dialog,
    ''' the row keeps its cost account. The entries are then saved and refetched.
    ''' </summary>
    Private Sub btnSelectCostAccountCol_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnSelectCostAccountCol.ButtonClick

        Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = grcTimeSheet.FocusedView
        Dim drActual As DataRow = dgv.GetFocusedDataRow
        If IsDBNull(dgv.GetFocusedRowCellValue(colProject)) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Please select a project and try again.", "Select Cost Account")
        Else
            Dim optionalParent As Integer = dgv.GetFocusedRowCellValue(colProject)
            Dim selectedCostAccount As Integer
            Accounting.SelectCostAccount(optionalParent, selectedCostAccount)
            If selectedCostAccount = 0 Then
            Else
                drActual.Item("CostAccount") = selectedCostAccount
            End If
        End If
        UpdateTimesheet()
        RefreshResources()
        PostGridChanges(dgv)

    End Sub

    ''' <summary>
    ''' Pending edits are posted first so the project read from the row matches what the user typed.
    ''' Cancel, or a cost account of 0, leaves the row unchanged. Otherwise Project and CostAccount
    ''' are written from the dialog's results.
    ''' </summary>
    Private Sub btnSelectProject_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnSelectProject.ButtonClick

        Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = grcTimeSheet.FocusedView
        PostGridChanges(dgv)
        Dim drActual As DataRow = dgv.GetFocusedDataRow

        Dim optionalParent As Integer
        If Not IsDBNull(dgv.GetFocusedRowCellValue(colProject)) Then optionalParent = dgv.GetFocusedRowCellValue(colProject)
        Dim selectedCostAccount As Integer
        Dim selectDialog As DialogResult
        Accounting.SelectProjectCostAccount(optionalParent, selectedCostAccount, selectDialog)
        If selectDialog = DialogResult.Cancel Then
            Exit Sub
        End If
        If selectedCostAccount = 0 Then
        Else
            drActual.Item("Project") = optionalParent
            drActual.Item("CostAccount") = selectedCostAccount
        End If
        UpdateTimesheet()
        RefreshResources()

    End Sub

    Private Sub btnTimesheetReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTimesheetReport.ItemClick

        Dim rptTimesheetReport As New rptTimeCard
        rptTimesheetReport.SqlDataSource1.ConnectionParameters = connParReports
        rptTimesheetReport.rptAlvariaSysHdr.ReportSource = GetPrirolioHeaderReport()
        Dim frmReportViewer As New frmRptViewer
        frmReportViewer.Text = "Timesheet Report"
        frmReportViewer.dvwReport.DocumentSource = rptTimesheetReport
        mainForm.documentManager.View.AddDocument(frmReportViewer)
        frmReportViewer.Show()

    End Sub

    ''' <summary>
    ''' Loads the timesheets of the status picked in the nav bar (StatusId first), every user's for
    ''' "Admin" and the user's own otherwise, with each sheet's entries (resourceactual) as the
    ''' Timesheet_Actual detail, filled on expand. Grid edits and deletes are saved at once.
    ''' </summary>
    Private Sub frmTimeSheet_Load(sender As Object, e As EventArgs)
        curStatusId = StatusId
        ParSetup(parTimesheetStatus, "@Status", MySqlConnector.MySqlDbType.VarChar, curStatusId)
        ' "%" combined with LIKE lets an Admin form list every user's sheets.
        ParSetup(parTimesheetResp, "@Resp", MySqlConnector.MySqlDbType.VarChar, If(FormType = "Admin", "%", curUser))
        ParSetup(parTimesheetLabActual, "@TimeSheetId", MySqlConnector.MySqlDbType.Int32, 0)
        ' The schemas are read without the filters, whose parameters are added to the commands.
        LoadData(dsTimesheet, dtTimesheet, taTimesheet, "SELECT * FROM timesheet", "Query", False)
        taTimesheet.SelectCommand.CommandText = "SELECT * FROM timesheet WHERE TimeSheetStatus LIKE @Status AND TimeSheetResp LIKE @Resp ORDER BY TimeSheetDate DESC"
        taTimesheet.SelectCommand.Parameters.Add(parTimesheetStatus)
        taTimesheet.SelectCommand.Parameters.Add(parTimesheetResp)
        LoadData(dsTimesheet, dtActual, taActual, "SELECT *, GetProjectNoDesc(Project) 'ProjectNoDesc', GetCostAccount(CostAccount) 'CostAccountDesc' FROM resourceactual", "resourceactual", False)
        ' The entries query keeps its computed ProjectNoDesc and CostAccountDesc columns and is
        ' limited to one sheet id at fill time.
        taActual.SelectCommand.CommandText &= " WHERE TimeSheetId=@TimeSheetId"
        taActual.SelectCommand.Parameters.Add(parTimesheetLabActual)
        ' New sheet rows start as Draft and belong to the current user, which
        ' btnNewTimesheet_ItemClick relies on.
        dtTimesheet.Columns("TimeSheetResp").DefaultValue = curUser
        dtTimesheet.Columns("TimeSheetStatus").DefaultValue = 10
        DefALVARIAValues(dtTimesheet)
        DefALVARIAValues(dtActual)
        ' createConstraints is False, so the dataset enforces no key between sheets and entries.
        ' The relation only drives the master-detail grid.
        dsTimesheet.Relations.Add("Timesheet_Actual", dtTimesheet.Columns("TimeSheetId"), dtActual.Columns("TimeSheetId"), False)
        ' Filled before binding, so the grid opens on the chosen status.
        FillTimesheets()
        grcTimeSheet.DataSource = dsTimesheet

        SetupTImePeriod()
        SetupDropDownEmployee()
        SetupResourceLibrary()   ' the resource look-up Enter Time copies, as the scheduler sets it up before its time entry
        SetupPrjCostAccounts()
        colResourceSheetResponsibility.ColumnEdit = rilEmployees
        colTimeSheetAppBy.ColumnEdit = rilEmployees
        Dim dtStatus As New DataTable
        dtStatus.Columns.Add("StatusId")
        dtStatus.Columns.Add("StatusDesc")
        dtStatus.Rows.Add("10", "Draft")
        dtStatus.Rows.Add("20", "Submitted")
        dtStatus.Rows.Add("30", "Approved")
        SetupNavBar(nbcStatus, dtStatus, "StatusId", "StatusDesc", curStatusId)
        AddHandler nbcStatus.LinkClicked, AddressOf NavLinkClick
        ' Same rule as NavLinkClick: the status page shows only for Draft and Submitted.
        pgrStatus.Visible = (curStatusId = "10" OrElse curStatusId = "20")
        pgrAdmin.Visible = (FormType = "Admin")

        ' Kept so Reset Layout can restore the designer layout of the entries grid.
        strLayoutDefault = New IO.MemoryStream()
        dgvActual.SaveLayoutToStream(strLayoutDefault)
        strLayoutDefault.Seek(0, IO.SeekOrigin.Begin)
        ' Every committed or deleted row in either grid is saved at once through its adapter.
        AddHandler dgvTimeSheet.RowUpdated, Sub() UpdateTimesheet()
        AddHandler dgvTimeSheet.RowDeleted, Sub() UpdateTimesheet()
        AddHandler dgvActual.RowUpdated, Sub() UpdateActual()
        AddHandler dgvActual.RowDeleted, Sub() UpdateActual()
    End Sub
End Class
