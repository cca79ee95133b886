' Loads a window of resource-schedule rows and per-resource quantity totals from MySQL, shows them
' in a grid and a scheduler control, and writes edits back through the schedule adapter. The Load
' handler builds every adapter and parameter once. Later refreshes only change the values of those
' parameter fields and refill the tables, so nothing may fill before Load has run. Changing either
' date picker reruns a weeks stored procedure and rebuilds the week list in the nav bar. Picking a
' week sets WeekOf and reloads both tables. The time-entry form is handed the same schedule table
' and adapter.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar
Imports CaltaBex

Public Class frmScheduling
    Dim dsWeeks As New DataSet
    Dim dtWeeks As New DataTable
    Dim taWeeks As New MySqlConnector.MySqlDataAdapter
    Dim parDateStart As New MySqlConnector.MySqlParameter
    Dim parDateEnd As New MySqlConnector.MySqlParameter
    Dim parProject As New MySqlConnector.MySqlParameter
    Dim parResourceType As New MySqlConnector.MySqlParameter

    Dim dsScheduling As New DataSet
    Dim dtResourceSchedule As New DataTable
    Dim taResourceSchedule As New MySqlConnector.MySqlDataAdapter
    Dim sqlResourceSchedule As String = "SELECT *,GetResourceDesc(Resource) 'ResourceDesc',GetProjectNoDesc(Project) 'ProjectNoDesc',GetCostAccount(CostAccount) 'CostAccountCodeDesc' " & _
                                        "FROM resourceschedule " & _
                                        "WHERE ( ResourceDate + INTERVAL (-( dayofweek( ResourceDate)) + 1 ) DAY )>=@DateStart AND ResourceDate<=@DateEnd AND ResourceType LIKE @Type AND Project LIKE @Project "
    Dim dtResourcesUtilized As New DataTable
    Dim taResourcesUtilized As New MySqlConnector.MySqlDataAdapter
    Dim sqlResourcesUtilized As String = ""

    Dim WeekOf As Date
    ''' <summary>
    ''' Date.DayOfWeek is 0 for Sunday, so this is the Sunday of the current week: on a Wednesday
    ''' (3) it steps back 3 days. WeekOfEnd is the Sunday six weeks later.
    ''' </summary>
    Dim WeekOfStart As Date = Date.Today.AddDays(-1 * Date.Today.DayOfWeek) '6 weeks
    Dim WeekOfEnd As Date = DateAdd(DateInterval.Day, 42, WeekOfStart)

    Dim SchedWorkStart As Date = WeekOfStart
    ''' <summary>
    ''' Six days past WeekOfEnd is the Saturday closing that last week, so the first load spans 49
    ''' days from WeekOfStart.
    ''' </summary>
    Dim SchedWorkEnd As Date = DateAdd(DateInterval.Day, 6, WeekOfEnd)

    Dim parWeekOfStart As New MySqlConnector.MySqlParameter
    Dim parWeekOfEnd As New MySqlConnector.MySqlParameter


    Dim sqlWeeks As String = "CALL PriroLioGetWeeks(@WeekOfStart,@WeekOfEnd);"
    Dim cmdWeeks As New MySqlConnector.MySqlCommand
    ''' <summary>
    ''' Must be "%" (every project, through LIKE) or integer text, because btnSchedule_ItemClick
    ''' passes any other value through CInt.
    ''' </summary>
    Public defProject As String = "%"
    ''' <summary>
    ''' Parsed with TimeSpan.Parse in SetupCalendar, so both values must stay in hh:mm:ss form.
    ''' </summary>
    Dim WorkTimeStart As String = "06:00:00"
    Dim WorkTimeEnd As String = "14:30:00"

    Dim TimeEntry As frmTimeEntry

    ''' <summary>
    ''' Kept as fields so FillScheduling can move the utilization window without rebuilding the
    ''' command. They are Nothing until Load assigns them.
    ''' </summary>
    Dim parResourceUtilizedWeekOf As MySqlConnector.MySqlParameter
    Dim parResourceUtilizedWeekThru As MySqlConnector.MySqlParameter

    Private Sub frmScheduling_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Using cnPrirolio As New MySqlConnector.MySqlConnection(csPrirolio)
            cnPrirolio.Open()


            ' Sums ResourceQty for each resource over the window. The inner joins drop schedule
            ' rows whose resource has no library entry, or whose library entry has no trade.
            Dim sqlResourceUtilized = "SELECT rl.CmoResLiUi, rl.CmoResLiDe,rl.CmoResLiTy,
                                    t.TdeDesc 'Trade',
                                    SUM(rs.ResourceQty) 'Quantity'

                                    FROM resourceschedule rs

                                    JOIN cmoresli rl ON rs.Resource=rl.CmoResLiUi
                                    JOIN trade t ON t.TdeId=rl.CmoResLiTde

                                    WHERE rs.ResourceDate>=@WeekOf AND rs.ResourceDate<=@WeekThru

                                    GROUP BY rl.CmoResLiUi,rl.CmoResLiDe, rl.CmoResLiTy,t.TdeDesc"

            Dim cmdUtilization As New MySqlConnector.MySqlCommand(sqlResourceUtilized, cnPrirolio)

            parResourceUtilizedWeekOf = New MySqlConnector.MySqlParameter("@WeekOf", MySqlConnector.MySqlDbType.DateTime)
            parResourceUtilizedWeekOf.Value = SchedWorkStart
            cmdUtilization.Parameters.Add(parResourceUtilizedWeekOf)

            parResourceUtilizedWeekThru = New MySqlConnector.MySqlParameter("@WeekThru", MySqlConnector.MySqlDbType.DateTime)
            parResourceUtilizedWeekThru.Value = SchedWorkEnd
            cmdUtilization.Parameters.Add(parResourceUtilizedWeekThru)

            LoadDataTableCmd(taResourcesUtilized, cmdUtilization, dtResourcesUtilized, True)
            grcResourceUtilization.DataSource = dtResourcesUtilized

            SetupResourceLibrary()

            ' The weeks procedure is called by name as a StoredProcedure command. taWeeks is only
            ' built here and is first filled when the date pickers are set near the end of Load.
            sqlWeeks = "PriroLioGetWeeks"
            cmdWeeks = New MySqlConnector.MySqlCommand(sqlWeeks, cnPrirolio)
            cmdWeeks.CommandType = CommandType.StoredProcedure

            ParSetup(parWeekOfStart, "WeekOfStart", MySqlConnector.MySqlDbType.Date, WeekOfStart)

            ParSetup(parWeekOfEnd, "WeekOfEnd", MySqlConnector.MySqlDbType.Date, WeekOfEnd)

            taWeeks = New MySqlConnector.MySqlDataAdapter(cmdWeeks)

            taWeeks.SelectCommand.Parameters.Add(parWeekOfStart)
            taWeeks.SelectCommand.Parameters.Add(parWeekOfEnd)


        End Using
        LoadData(dsScheduling, dtResourceSchedule, taResourceSchedule, sqlResourceSchedule, "ResourceSchedule", False)

        ' These four parameters go onto the select command of the adapter that LoadData has just
        ' built, so LoadData has to run first.
        ParSetup(parDateStart, "@DateStart", MySqlConnector.MySqlDbType.DateTime, SchedWorkStart)
        ParSetup(parDateEnd, "@DateEnd", MySqlConnector.MySqlDbType.DateTime, SchedWorkEnd)
        ' With defProject left at "%", every project matches. Integer text matches one project.
        ParSetup(parProject, "@Project", MySqlConnector.MySqlDbType.VarChar, defProject)
        ParSetup(parResourceType, "@Type", MySqlConnector.MySqlDbType.VarChar, "%")

        ' labor tab stuff
        taResourceSchedule.SelectCommand.Parameters.Add(parDateStart)
        taResourceSchedule.SelectCommand.Parameters.Add(parDateEnd)
        taResourceSchedule.SelectCommand.Parameters.Add(parProject)
        taResourceSchedule.SelectCommand.Parameters.Add(parResourceType)
        grcResource.DataSource = dtResourceSchedule
        With dtResourceSchedule
            SetDecimalDefaultValues(dtResourceSchedule)
            DefALVARIAValues(dtResourceSchedule)
        End With

        SetupResourceTrackingColumnEdits(dgvResource)

        colResource.ColumnEdit = DropDowns.rilResLibCodeDesc

        colResourceType.ColumnEdit = DropDowns.rilResType
        colResourceType_Utilization.ColumnEdit = DropDowns.rilResType
        colProject.ColumnEdit = DropDowns.rilPrj


        SetupPrjCostAccounts()
        SetupPrjDropDown()

        ' Copies the shared project cost-account lookup into this form's own editor, so the filter
        ' set in rilSchedCostAccounts_BeforePopup stays local to this form.
        rilSchedCostAccounts.Assign(DropDowns.rilPrjCostAccounts)

        SetupDropDownAssetsRates()


        With dgvResource

            AddHandler .KeyDown, AddressOf modGridView.devGridDeleteKey 'Enable the delete key to delete records.

            ' Saves after every deleted or committed grid row. dgvResource_CellValueChanged
            ' commits the row on each cell change, so edits are written at once.
            AddHandler .RowDeleted, AddressOf UpdateSchedule
            AddHandler .RowUpdated, AddressOf UpdateSchedule

        End With
        ' Setting the pickers raises their EditValueChanged handlers, which fill the weeks and
        ' select the first week, and that selection reloads the schedule. This must come after
        ' taWeeks and the schedule parameters exist.
        dteFrom.EditValue = WeekOfStart
        dteThru.EditValue = WeekOfEnd

        SetupCalendar()

    End Sub
    ''' <summary>
    ''' Appointments link to resources through Resource = CmoResLiUi. An appointment therefore
    ''' appears only under a resource that has a row in the utilization totals for the current
    ''' window.
    ''' </summary>
    Private Sub SetupCalendar()

        ' SCHEDULE LABOR TAB
        With sdsResourceSchedule.Resources
            .DataSource = dtResourcesUtilized

            With .Mappings
                .Id = "CmoResLiUi"
                .Caption = "CmoResLiDe"
            End With
        End With

        With sdsResourceSchedule.Appointments
            .DataSource = dtResourceSchedule

            With .Mappings
                .Start = "ResourceStart"
                .End = "ResourceEndTime"
                .Subject = "ProjectNoDesc"
                .Description = "CostAccountCodeDesc"
                .ResourceId = "Resource"
            End With

        End With


        ' WORK TIME START

        With schResourceSchedule.Views.WorkWeekView
            .ShowWorkTimeOnly = True
            ' Both week views show only 06:00 to 14:30.
            .WorkTime.Start = TimeSpan.Parse(WorkTimeStart)
            .WorkTime.End = TimeSpan.Parse(WorkTimeEnd)
        End With

        With schResourceSchedule.Views.FullWeekView
            .ShowWorkTimeOnly = True
            .WorkTime.Start = TimeSpan.Parse(WorkTimeStart)
            .WorkTime.End = TimeSpan.Parse(WorkTimeEnd)
        End With

    End Sub
    ''' <summary>
    ''' Called from the grid row events and from the scheduler's AppointmentsChanged, so changes
    ''' made in either view go through the same adapter.
    ''' </summary>
    Private Sub UpdateSchedule()

        UpdateDatatable(dtResourceSchedule, taResourceSchedule, "")

    End Sub
    ''' <summary>
    ''' Rebuilds the group with one link per row from the weeks procedure, using WeekOf as both tag
    ''' and caption. Selecting the first link raises SelectedLinkChanged, which reloads the schedule
    ''' for that week.
    ''' </summary>
    Private Sub SetupNavBarWeeks(nbg As NavBarGroup)

        With nbg
            .ItemLinks.Clear()

            nbcScheduling.LinkSelectionMode = LinkSelectionModeType.OneInGroup

            Dim nbiWeeks_Add As New NavBarItem

            For Each weekrow In dtWeeks.Rows
                Dim nbiWeeks As New NavBarItem
                With nbiWeeks
                    .Tag = weekrow!WeekOf
                    ' The caption is read back as a Date in nbcScheduling_SelectedLinkChanged, so
                    ' its text must convert to a date.
                    .Caption = weekrow!WeekOf

                    nbg.ItemLinks.Add(nbiWeeks)
                End With
            Next

            If dtWeeks.Rows.Count > 0 Then nbcScheduling.SelectedLink = nbgWeeks.ItemLinks(0)

        End With


    End Sub
    Private Sub nbcScheduling_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles nbcScheduling.LinkClicked

    End Sub
    ''' <summary>
    ''' The window runs from WeekOf to WeekOf plus dayInterval days. With a Sunday WeekOf, the
    ''' default of 6 ends on the Saturday of that week. Both queries read the parameter fields, so
    ''' only their values change here.
    ''' </summary>
    Public Sub FillScheduling(Optional ByVal dayInterval = 6)

        SchedWorkStart = WeekOf
        SchedWorkEnd = DateAdd(DateInterval.Day, dayInterval, WeekOf)

        parDateStart.Value = SchedWorkStart

        parDateEnd.Value = SchedWorkEnd

        ' Moves the scheduler's visible start to the new window.
        schResourceSchedule.Start = SchedWorkStart

        parResourceUtilizedWeekOf.Value = SchedWorkStart
        parResourceUtilizedWeekThru.Value = SchedWorkEnd

        ' Utilization is refilled before the schedule, so the scheduler's resource list matches
        ' the window before its appointments load.
        FillDatatable(dtResourcesUtilized, taResourcesUtilized, True)

        FillDatatable(dtResourceSchedule, taResourceSchedule, True)

    End Sub

    ''' <summary>
    ''' Opens a scheduled-entry form unless CheckForForm reports one with this caption already open.
    ''' The form gets the schedule table and adapter, so rows it adds land in the table the grid and
    ''' scheduler display.
    ''' </summary>
    Private Sub btnSchedule_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSchedule.ItemClick

        Dim msg = e.Item.Caption

        If CheckForForm(msg) = True Then Exit Sub
        TimeEntry = New frmTimeEntry
        TimeEntry.Text = e.Item.Caption
        TimeEntry.EntryType = "Scheduled"


        TimeEntry.pgrTimeClock.Visible = False
        TimeEntry.ResourceType = 100
        Dim dtt As DateTime = Date.Now
        TimeEntry.resSheetDate = defDateStart

        TimeEntry.dtL = dtResourceSchedule
        TimeEntry.taL = taResourceSchedule

        ' "%" means no project filter, so the child keeps its own default project. Otherwise CInt
        ' converts the project text and throws on non-numeric text.
        If defProject = "%" Then
        Else
            TimeEntry.defProject = CInt(defProject)

        End If

        TimeEntry.Scheduler = Me

        OpenForm(TimeEntry, e.Item.Caption) 'Open form, if it is not already open.
        TimeEntry.Show()

    End Sub
    ''' <summary>
    ''' e.Link is Nothing when no link is selected, such as after ItemLinks.Clear in
    ''' SetupNavBarWeeks.
    ''' </summary>
    Private Sub nbcScheduling_SelectedLinkChanged(sender As Object, e As DevExpress.XtraNavBar.ViewInfo.NavBarSelectedLinkChangedEventArgs) Handles nbcScheduling.SelectedLinkChanged
        If IsNothing(e.Link) Then Exit Sub

        WeekOf = e.Link.Item.Caption
        FillScheduling(6)
    End Sub

    ''' <summary>
    ''' Only the ResourceStart column is checked. A start earlier than the current moment is marked
    ''' invalid, which raises InvalidValueException below. In the edit form the event args carry the
    ''' column; otherwise the focused column is used.
    ''' </summary>
    Private Sub dgvScheduling_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles dgvResource.ValidatingEditor
        Dim view As GridView = CType(sender, GridView)

        If view Is Nothing Then Exit Sub

        Dim ed = TryCast(e, DevExpress.XtraGrid.Views.Grid.EditFormValidateEditorEventArgs)
        Dim view_column = If(ed?.Column, view.FocusedColumn)
        Dim editField As String = view_column.FieldName

        Select Case editField
            Case colResourceStart.FieldName
                If e.Value < Now Then
                    e.Valid = False
                End If
            Case Else

        End Select

    End Sub
    ''' <summary>
    ''' Every invalid value in this grid gets the past-date message, because the column is not
    ''' checked. HideEditor closes the editor without posting the rejected value.
    ''' </summary>
    Private Sub dgvScheduling_InvalidValueException(sender As Object, e As DevExpress.XtraEditors.Controls.InvalidValueExceptionEventArgs) Handles dgvResource.InvalidValueException
        Dim view As GridView = CType(sender, GridView)

        If view Is Nothing Then Exit Sub
        e.ExceptionMode = ExceptionMode.DisplayError
        e.WindowCaption = "Input Error"
        e.ErrorText = "Scheduled Dates can not be in the past."

        view.HideEditor()
    End Sub

    ''' <summary>
    ''' Widens the window to 1000 days from WeekOf.
    ''' </summary>
    Private Sub btnShowAllFuture_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnShowAllFuture.ItemClick
        FillScheduling(1000)
    End Sub
    ''' <summary>
    ''' Groups by project, then by resource inside each project.
    ''' </summary>
    Private Sub btnGroupByProject_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGroupByProject.ItemClick
        dgvResource.ClearGrouping()
        colProject.Group()
        colResource.Group()

    End Sub

    ''' <summary>
    ''' A new start date reruns the weeks procedure and rebuilds the nav bar. That selects the first
    ''' week again and reloads the schedule. dteThru_EditValueChanged does the same for the end
    ''' date.
    ''' </summary>
    Private Sub dteFrom_EditValueChanged(sender As Object, e As EventArgs) Handles dteFrom.EditValueChanged

        If IsNothing(dteFrom.EditValue) Then Exit Sub

        parWeekOfStart.Value = dteFrom.EditValue
        FillDatatable(dtWeeks, taWeeks, True)
        SetupNavBarWeeks(nbgWeeks)
    End Sub
    Private Sub dteThru_EditValueChanged(sender As Object, e As EventArgs) Handles dteThru.EditValueChanged

        If IsNothing(dteThru.EditValue) Then Exit Sub

        parWeekOfEnd.Value = dteThru.EditValue
        FillDatatable(dtWeeks, taWeeks, True)
        SetupNavBarWeeks(nbgWeeks)

    End Sub

    Private Sub sdsResourceSchedule_AppointmentsChanged(sender As Object, e As DevExpress.XtraScheduler.PersistentObjectsEventArgs) Handles sdsResourceSchedule.AppointmentsChanged
        UpdateSchedule()

    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
        FillScheduling()
    End Sub

    ''' <summary>
    ''' Closes any open time-entry form so it does not outlive the form whose table and adapter it
    ''' uses.
    ''' </summary>
    Private Sub frmScheduling_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If IsNothing(TimeEntry) Then Exit Sub

        TimeEntry.Close()

    End Sub

    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick
        dgvResource.DeleteSelectedRows()
    End Sub

    Private Sub dgvResource_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvResource.CellValueChanged
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = sender

        Dim drv As DataRow
        drv = view.GetFocusedDataRow

        Select Case e.Column.FieldName
            Case "PrjMaId"
                Dim prjId As Integer = e.Value

            Case "CmoCosAccId"
            Case Else
        End Select

        ' Posting the editor and then committing the row raises RowUpdated, which saves the change
        ' through UpdateSchedule.
        If view.PostEditor Then view.UpdateCurrentRow()

    End Sub

    Private Sub btnChangeCostAccount_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnChangeCostAccount.ItemClick

    End Sub

    ''' <summary>
    ''' Limits the cost-account dropdown to the focused row's project: project 12 gives the filter
    ''' "[PrjMaId]=12".
    ''' </summary>
    Private Sub rilSchedCostAccounts_BeforePopup(sender As System.Object, e As System.EventArgs) Handles rilSchedCostAccounts.BeforePopup

        Dim prjid As Integer

        prjid = dgvResource.GetRowCellValue(dgvResource.FocusedRowHandle, colProject)

        rilSchedCostAccounts.View.ActiveFilterString = "[PrjMaId]=" & prjid

    End Sub
End Class
