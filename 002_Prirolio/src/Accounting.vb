' Records employee clock-in and clock-out sessions in the resourceactual table and keeps
' general-ledger entries in sync. ClockIn closes any open session through ClockOut, finds or
' creates the user's open timesheet, asks for a project and cost account if none were passed, then
' saves a new session row and updates the main form. ClockOut works out the quarter-hour hours for
' each open row; shifts over 12 hours go through OverrideClockout. The module-level tables and
' adapters are shared by these routines and the ledger helpers. SetupAccountingData must run
' before the ledger helpers.
Imports MySqlConnector
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports CaltaBex.modPrirolio
Imports Prirolio.MySqlConnections
Imports System.Math

Module Accounting

    Public genLedLabor As Integer = 5100 ' 501
    Public genLedMat As Integer = 5300 ' 503
    Public genLedOther As Integer = 5500 ' 505
    Public genLedPayroll As Integer = 3100 'payroll liability
    Public genLedPO As Integer = 3300
    Public genLedSub As Integer = 5400 ' 504
    Public genLedEquip As Integer = 5200 ' 502

    ''' <summary>
    ''' Holds the current user's open sessions. ClockIn and ClockOut both load it on first use and
    ''' refill it afterwards through the same adapter.
    ''' </summary>
    Public dtClockedIn As New DataTable
    Public taClockedIn As New MySqlDataAdapter
    Public TA_GenLed As New MySqlDataAdapter
    Public cmd_GenLedEntries As New MySqlCommand
    Public TA_GenLedEntries As New MySqlDataAdapter
    Public DS_Accounting As New DataSet
    Public DT_GenLed As New DataTable

    Public DT_GenLedEntries As New DataTable

    Public Sub ClockIn(Optional Project As Integer = Nothing, Optional CostAccountId As Integer = Nothing)

        Dim TimeSheetId As Integer
        Dim sql As String
        ' An empty column set means the table has never been loaded. The first load defines its
        ' columns and the adapter's query; later calls only clear and refill.
        If dtClockedIn.Columns.Count = 0 Then
            sql = "SELECT * FROM resourceactual WHERE ResourceStartTime IS NOT NULL AND ResourceEndTime IS NULL AND Resource=@Resource"
            Using cn = New MySqlConnection(csPrirolioMySqlAdmin)
                cn.Open()
                Dim cmd = New MySqlCommand(sql, cn)
                cmd.Parameters.AddWithValue("@Resource", curUser)
                LoadDataTableCmdPar(dtClockedIn, taClockedIn, cmd, True)
            End Using
        Else
            dtClockedIn.Clear()
            FillDatatable(dtClockedIn, taClockedIn, False)
        End If

        SetDecimalDefaultValues(dtClockedIn) ' MUST run after all fill table methods

        'clocked in logic
        If dtClockedIn.Rows.Count > 0 Then
            ' An open session already exists. Its timesheet is kept and the session is closed
            ' first, so the user has only one open session when the new one is added below.
            TimeSheetId = dtClockedIn.Rows(0)("TimeSheetId")
            ClockOut()
            sql = "SELECT * FROM timesheet WHERE TimeSheetId=@TimeSheetId"
        Else
            'not clocked in logic
            sql = "SELECT * FROM timesheet t WHERE t.TimeSheetResp=@Resource AND t.TimeSheetStatus=10 ORDER BY t.TimeSheetDate DESC LIMIT 1"
        End If

        'get resultset based on criteria above
        Dim dt As New DataTable
        Dim ta As New MySqlDataAdapter
        Using cn = New MySqlConnection(csPrirolio)
            cn.Open()
            Dim cmd = New MySqlCommand(sql, cn)
            ' Both parameters are bound whichever query was chosen. When the user was not clocked
            ' in, TimeSheetId is still 0, but that query never reads it.
            cmd.Parameters.AddWithValue("@TimeSheetId", TimeSheetId)
            cmd.Parameters.AddWithValue("@Resource", curUser)
            LoadDataTableCmdPar(dt, ta, cmd, True)
            SetupAutoIncrement(ta, "TimeSheetId")
        End Using

        'if an existing timesheet isn't found, create one
        'some minor protection against creating mulitple timesheets if we just came in here
        Dim NewTimeSheet As Boolean = False
        Dim dr As DataRow
        If dt.Rows.Count = 0 Then
            dr = dt.NewRow
            dr("TimeSheetDate") = Today
            dr("TimeSheetResp") = curUser
            dr("TimeSheetStatus") = 10
            dt.Rows.Add(dr)
            UpdateDatatable(dt, ta, "")
        Else
            dr = dt.Rows(0)
        End If
        TimeSheetId = dr("TimeSheetId")

        'fill the datatable for the clock in screen
        FillDatatable(dtClockedIn, taClockedIn, False)

        Dim dialResult As DialogResult
        ' An Integer compared with Nothing is compared with 0, so a project id of 0 counts as "not
        ' passed" and opens the project picker.
        If Project = Nothing Then
            SelectProjectCostAccount(Project, CostAccountId, dialResult)
            If dialResult = DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        ' SelectCostAccount returns 0 when its dialog is cancelled. Clocking in then stops with a
        ' warning, and no session row is written.
        If CostAccountId = Nothing Then
            SelectCostAccount(Project, CostAccountId)
            If CostAccountId = Nothing Then
                XtraMessageBox.Show("You must select a cost account to clock in.", "No Cost Account", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        End If

        Try
            Dim drClockIn As DataRow = dtClockedIn.NewRow
            ' Location is always stored as 0,0 here. ClockOut writes the same zeros.
            Dim startLat As Decimal = 0
            Dim startLon As Decimal = 0

            'set the 'needed' values
            Dim CurrentTime As Date = Now
            drClockIn("TimeStartLat") = startLat
            drClockIn("TimeStartLon") = startLon
            drClockIn("Resource") = curUser
            drClockIn("ResourceDate") = CurrentTime.Date
            ' Date and time of day go in separate columns. ClockOut subtracts this TimeSpan from
            ' the current time of day.
            drClockIn("ResourceStartTime") = CurrentTime.TimeOfDay
            drClockIn("TimeSheetId") = TimeSheetId
            drClockIn("Project") = Project
            drClockIn("CostAccount") = CostAccountId
            drClockIn("ResourceType") = 100
            ' Hours stay 0 while the session is open. ClockOut or OverrideClockout fills them in.
            drClockIn("ResourceQty") = 0
            drClockIn("ResourceUm") = "HR"
            drClockIn("ResourceDescription") = curUserFullName
            drClockIn("ResourceTimeType") = 1
            drClockIn("ResourceActualStatus") = 10
            drClockIn("TimeStartEntryType") = 1

            ALVARIAValues(drClockIn, True)
            dtClockedIn.Rows.Add(drClockIn)

            UpdateDatatable(dtClockedIn, taClockedIn, "")

            Dim prjDesc As String = String.Concat(Project, " ", GetPrjDesc(Project, True))
            Dim CostAccountCodeDesc As String = GetCostAccountCodeDesc(CostAccountId, True)

            ' The main form is changed only after the row has saved. If any step throws, the catch
            ' shows the error and the form stays as it was.
            mainForm.btnClockInTime.EditValue = CurrentTime
            mainForm.pgrClockInInfo.Visible = False
            mainForm.btnClockIn.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            mainForm.txtClockInProject.Caption = prjDesc
            mainForm.txtClockInAccount.Caption = CostAccountCodeDesc
        Catch ex As Exception
            XtraMessageBox.Show("Could not clock in: " & ex.Message, "Clock In", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Lets the user correct a session's times in diaClockOut. The row changes only on OK, and this
    ''' routine does not save it, so the caller must call UpdateDatatable.
    ''' </summary>
    Public Sub OverrideClockout(dr As DataRow)

        Dim ClockInTime As TimeSpan
        Dim ClockOutTime As TimeSpan
        Using frm As New diaClockOut
            With frm

                If IsDBNull(dr("ResourceStartTime")) Then
                    ' With no recorded start, the dialog proposes 07:00 today.
                    .teClockIn.EditValue = Date.Today.Add(TimeSpan.FromHours(7))
                Else
                    ClockInTime = dr("ResourceStartTime")
                    .teClockIn.EditValue = Date.Today.Add(ClockInTime)
                End If

                If IsDBNull(dr("ResourceEndTime")) Then

                Else
                    ClockOutTime = dr("ResourceEndTime")
                    .teClockOut.EditValue = Date.Today.Add(ClockOutTime)
                End If

                If IsDBNull(dr("ResourceQty")) Then
                Else
                    .teHoursWorked.EditValue = dr("ResourceQty")
                    ' When hours are already stored, the proposed clock-out is the clock-in plus
                    ' those hours, replacing the stored end time. For example, 08:00 plus 8.5
                    ' hours gives 16:30.
                    .teClockOut.EditValue = .teClockIn.Time.Add(TimeSpan.FromHours(dr("ResourceQty")))
                End If

                .ShowDialog()

                If .DialogResult = DialogResult.OK Then

                    ClockInTime = .teClockIn.Time.TimeOfDay
                    ClockOutTime = .teClockOut.Time.TimeOfDay

                    dr("ResourceStartTime") = ClockInTime
                    dr("ResourceEndTime") = ClockOutTime
                    dr("ResourceQty") = .teHoursWorked.EditValue
                    ' End entry type 2 marks a manual override, where a normal ClockOut writes 1.
                    dr("TimeEndEntryType") = 2

                End If

            End With
        End Using

    End Sub

    Public Sub ClockOut()

        Dim sql As String
        ' This uses the same first-load and refill pattern as ClockIn, but without clearing the
        ' table first.
        If dtClockedIn.Columns.Count = 0 Then
            sql = "SELECT * FROM resourceactual WHERE ResourceStartTime IS NOT NULL AND ResourceEndTime IS NULL AND Resource=@Resource"
            Using cn = New MySqlConnection(csPrirolioMySqlAdmin)
                cn.Open()
                Dim cmd = New MySqlCommand(sql, cn)
                cmd.Parameters.AddWithValue("@Resource", curUser)
                LoadDataTableCmdPar(dtClockedIn, taClockedIn, cmd, True)
            End Using
        Else
            FillDatatable(dtClockedIn, taClockedIn, False)
        End If


        If dtClockedIn.Rows.Count = 0 Then
            XtraMessageBox.Show("You are not clocked in.", "Not Clocked In", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else

            For Each dr In dtClockedIn.Rows
                Dim ResourceStartTime As TimeSpan = dr("ResourceStartTime")
                ' A negative difference means the shift crossed midnight, so one day is added. For
                ' example, a start at 22:00 and a clock-out at 06:00 gives -16 h, which becomes 8
                ' h.
                Dim TimeDiff As TimeSpan = Now.TimeOfDay - ResourceStartTime
                If TimeDiff < TimeSpan.Zero Then
                    TimeDiff = TimeDiff.Add(TimeSpan.FromDays(1))
                End If

                ' Hours are rounded to the nearest quarter hour. For example, 3 h 10 min is 3.1667
                ' h, times 4 is 12.667, which rounds to 13, divided by 4 gives 3.25. Math.Round
                ' rounds a midpoint to even, so 7.5 minutes (0.5 after multiplying) rounds to 0.
                Dim ResourceQty As Decimal = Round(TimeDiff.TotalHours * 4, 0) / 4
                If ResourceQty > 12 Then
                    If XtraMessageBox.Show("You have worked more than 12 hours, did you forget to clock out?  Click yes to override.", "Long Shift", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                        OverrideClockout(dr)
                        mainForm.btnClockInTime.EditValue = Nothing
                        UpdateDatatable(dtClockedIn, taClockedIn, "")
                    End If
                    ' Exit Sub returns whichever button is pressed. Any later open rows are left
                    ' unchanged, and the save and refill at 244 and 247 are skipped for this call.
                    Exit Sub
                End If

                dr("resourceQty") = ResourceQty
                dr("TimeEndEntryType") = 1
                dr("ResourceActualStatus") = 10
                dr("ResourceEndTime") = Now.TimeOfDay
                mainForm.btnClockInTime.EditValue = Nothing

                Dim startLat As Decimal = 0
                Dim startLon As Decimal = 0

                dr("TimeEndDeviceIp") = DeviceHostIp
                dr("TimeStartLat") = startLat
                dr("TimeStartLon") = startLon
            Next

            ' All the closed rows are saved in one update after the loop.
            UpdateDatatable(dtClockedIn, taClockedIn, "")


            FillDatatable(dtClockedIn, taClockedIn, True)


        End If


    End Sub
    ''' <summary>
    ''' Adds one ledger row and saves it straight away. DT_GenLedEntries must already have its
    ''' columns from SetupAccountingData. Rows stay in the table across calls until UpdateGLEntry
    ''' clears it.
    ''' </summary>
    Public Sub AddNewGLEntry(sourceModule As Integer, SourceId As Integer, account As Integer, amount As Decimal, transType As Integer, transDate As Date)
        Dim dr As DataRow = DT_GenLedEntries.NewRow
        dr("Source") = sourceModule
        dr("SourceId") = SourceId
        dr("Account") = account
        dr("Amount") = amount
        dr("Type") = transType
        dr("TransDate") = transDate
        AssignALVARIAValues(dr)
        ' The key comes from GetMaxValue on gen_led_ent, with 10000 passed as its third argument,
        ' and is assigned before the row joins the table.
        dr("gen_led_ent_Id") = MySqlConnections.GetMaxValue("gen_led_ent", "gen_led_ent_Id", 10000)
        DT_GenLedEntries.Rows.Add(dr)
        UpdateGenLedEntries()
    End Sub

    Public Sub AssignALVARIAValues(ByRef dr As DataRow)

        ' The creation and modification fields get the same user. Each time comes from a separate
        ' call to Now.
        dr("AlvariaCrBy") = curUser
        dr("AlvariaCrByDa") = MySqlConnections.DateTimeMySqlFormat(Now)
        dr("AlvariaMoBy") = curUser
        dr("AlvariaMoByDa") = MySqlConnections.DateTimeMySqlFormat(Now)

    End Sub

    Public Sub SelectCostAccount(ByRef Project As Integer, ByRef CostAccountId As Integer)

        Using frm As New diaCostAccount(Project)
            With frm
                Dim title As String = GetPrjDesc(Project, False)
                .Text = "Select Cost Account for: " & title
                ' Closes the wait form that SelectProjectCostAccount started, so it does not stay
                ' over the dialog.
                StopWaitForm()
                .ShowDialog()
                If .DialogResult = DialogResult.OK Then
                    CostAccountId = .CostAccountId
                Else
                    ' A cancelled dialog returns 0. ClockIn treats 0 as having no cost account.
                    CostAccountId = Nothing
                End If
            End With
        End Using

    End Sub

    ''' <summary>
    ''' Returns Cancel and project 0 if the picker is cancelled. On OK, the result is OK even when
    ''' the grid row fails validation, and in that case ProjectId and CostAccountId keep their
    ''' incoming values.
    ''' </summary>
    Public Sub SelectProjectCostAccount(ByRef ProjectId As Integer, ByRef CostAccountId As Integer, ByRef diaResult As DialogResult)

        Dim prjId As Integer
        StartWaitForm("Projects", "Loading...")
        Using frm As New diaUserControl
            With frm


                'load the project info form
                Dim ucPrjInfo As New xucPrjInfo
                ucPrjInfo.Parent = .pnlMain
                ucPrjInfo.Dock = DockStyle.Fill

                ucPrjInfo.gridType = 3
                ucPrjInfo.prjLookupStatus = 1

                .ShowDialog()
                If .DialogResult = DialogResult.Cancel Then
                    diaResult = DialogResult.Cancel
                    ProjectId = Nothing
                    Exit Sub
                End If

                diaResult = DialogResult.OK

                Dim view As DevExpress.XtraGrid.Views.Grid.GridView = ucPrjInfo.dgvProjects
                If ValidateGridRow(view, "Select Valid Project", True) Then
                    ' The project id is read from the grid's focused row. That id, not the
                    ' incoming ProjectId, is passed to the cost-account dialog.
                    prjId = ucPrjInfo.dgvProjects.GetFocusedRowCellValue(ucPrjInfo.colPrjMaId)
                    ProjectId = prjId

                    StartWaitForm("Cost Accounts", "Loading...")

                    SelectCostAccount(prjId, CostAccountId)
                End If


            End With
        End Using

    End Sub

    Public Sub SetupAccountingData()

        Dim sql As String
        sql = "SELECT * FROM gen_led"
        LoadData(DS_Accounting, DT_GenLed, TA_GenLed, sql, "gen_led", True)

        ' Only rows with id 0 are fetched. The table gets the column layout that AddNewGLEntry's
        ' NewRow needs without loading the whole ledger.
        sql = "SELECT * FROM gen_led_ent" & " WHERE gen_led_ent_Id = 0"
        LoadData(DS_Accounting, DT_GenLedEntries, TA_GenLedEntries, sql, "gen_led_ent", True)

    End Sub

    Public Sub SetupPayRates()
        ' The first call loads the pay-rate table, sets its key to AddCoCnId, and attaches the
        ' @Employee parameter, starting at 0, to the select command. Later calls only clear and
        ' refill, so the parameter is attached once.
        If dtEmpPayRates.Columns.Count = 0 Then
            LoadData(DS_CompanyData, dtEmpPayRates, taEmpPayRates, sqlEmpPayRates, "emppayrate", True)
            Dim keys(1) As DataColumn
            keys(0) = dtEmpPayRates.Columns("AddCoCnId")
            dtEmpPayRates.PrimaryKey = keys

            ParSetup(parEmpId, "@Employee", MySqlDbType.Int32, 0)
            taEmpPayRates.SelectCommand.Parameters.Add(parEmpId)
        Else
            dtEmpPayRates.Clear()
            FillDatatable(dtEmpPayRates, taEmpPayRates, False)
        End If

    End Sub

    Public Sub UpdateGenLedEntries()
        UpdateDatatable(DT_GenLedEntries, TA_GenLedEntries, "")
    End Sub

    Public Sub UpdateGLEntry(sourceModule As Integer, SourceId As Integer, amount As Decimal, transDate As Date)

        'This proc will be used to update timesheet entries from the labor module
        'Once timesheet entry is saved the Gen Led Enry needs to be undated
        'If the payroll on the timesheet is pulled in then it the GLEnt will already exist
        'When a timesheet entry is changed it should delete any existing payroll entries, then run the headerTimeSheet payroll procedure
        'The procedure headerTimeSheet payroll will either call the add NewGLEntry or this can only if the GL Entry already exists

        'This procedure will populate the DT_GenLedEntries

        DT_GenLedEntries.Clear()
        ' Both values are Integers, so the filter contains only digits. For example, source 4 and
        ' id 1234 give "WHERE Source=4 AND SourceId=1234". The select command must already exist,
        ' and it keeps this text for later fills.
        Dim sql As String = "SELECT * FROM gen_led_ent" & " WHERE Source=" & sourceModule & " AND SourceId=" & SourceId
        TA_GenLedEntries.SelectCommand.CommandText = sql

        ' Refills through the adapter's select command, now set to the query above.
        FillDatatable(DT_GenLedEntries, TA_GenLedEntries, False)

        ' Each matching entry gets the same amount and date, and only the modification fields are
        ' stamped. If nothing matches, nothing is changed before the save.
        For Each dr In DT_GenLedEntries.Rows
            dr("Amount") = amount
            dr("TransDate") = transDate
            dr("AlvariaMoBy") = curUser
            dr("AlvariaMoByDa") = DateTimeMySqlFormat(Now)
        Next

        UpdateGenLedEntries()

    End Sub
End Module
