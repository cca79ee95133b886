''' <summary>
''' Collects one block of time entries: a single details row (dates, project, cost account) plus
''' five resource tables (crew, equipment, materials, subcontract, other), each bound to its own
''' grid. Callers set the public fields (formType, defProject, TimePeriodId, ResourceType,
''' TimeSheetId, EntryType, dtL, taL) before showing the form, because Load reads them to build the
''' tables and filters. On load the form may preload the signed-in user into the crew and then opens
''' the project and cost account picker. Submitting first commits pending grid edits into
''' drTimeDetails and dtCrew, then checks the details row, posts the labor through SubmitLabor and
''' recalculates the project's actual cost.
''' </summary>
Public Class frmTimeEntry
    Dim DS_Time As New DataSet
    Dim dtSchPrj As New DataTable
    Dim taSchPrj As New MySqlConnector.MySqlDataAdapter
    Dim rilSchPrj As New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Dim dtSchPrjCostAcc As New DataTable
    Dim taSchPrjCostAcc As New MySqlConnector.MySqlDataAdapter
    Dim rilSchPrjCostAcc As New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit

    Dim parPrjSchId As New MySqlConnector.MySqlParameter
    Dim sqlTimeEntry As String
    ''' <summary>
    ''' Project last chosen in a grid's PrjMaId cell; the handlers below write it.
    ''' </summary>
    Dim selPrj As Integer
    Dim lastPayItem As Integer
    Dim lastCostItem As Integer
    ''' <summary>
    ''' Result of the last SubmitTime call. It is True only after SubmitLabor returned without
    ''' throwing, and bbtSubmitTime_ItemClick reads it to decide whether to close.
    ''' </summary>
    Dim submitOk As Boolean
    Public dtTimeDetails As New DataTable
    Public resSheetDate As Date
    Public TimePeriodId As Integer
    Public timePeriodStart As Date
    Public timePeriodEnd As Date
    ''' <summary>
    ''' The one row of dtTimeDetails that SetupTimeDetails creates. The buttons and validation read
    ''' and write this row directly instead of going through the grid.
    ''' </summary>
    Public drTimeDetails As DataRow
    Dim rilTimeStatus As New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Dim DT_TimeStatus As New DataTable
    Public dtCrew As New DataTable
    Public taCrew As New MySqlConnector.MySqlDataAdapter
    Public dtEquip As New DataTable
    Public taEquip As New MySqlConnector.MySqlDataAdapter
    Public dtMaterials As New DataTable
    Public taMaterials As New MySqlConnector.MySqlDataAdapter
    Public dtSubcontract As New DataTable
    Public taSubcontract As New MySqlConnector.MySqlDataAdapter
    Public dtOther As New DataTable
    Public taOther As New MySqlConnector.MySqlDataAdapter

    Public TimeSheetId As Integer
    ''' <summary>
    ''' Passed unchanged to SubmitLabor and ClockInResources together with TimeSheetId, so the
    ''' caller must assign them before submitting.
    ''' </summary>
    Public dtL As DataTable
    Public taL As MySqlConnector.MySqlDataAdapter
    ''' <summary>
    ''' "User" locks the crew to the signed-in user, and "Admin" opens the labor picker after a
    ''' project is chosen. Any other value only opens the project picker.
    ''' </summary>
    Public formType As String
    Public EntryType As String
    ''' <summary>
    ''' Project used to prefill the details row. Zero means no default project.
    ''' </summary>
    Public defProject As Integer
    ''' <summary>
    ''' Indicate 100=Labor; 200=Equipment; 300=Material; 400=Subcontract; 500=Other
    ''' </summary>
    ''' <remarks></remarks>
    Dim rilResources As New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    ''' <summary>
    ''' Read once in Load to filter rilResources, so a value set after the form loads has no effect
    ''' on that filter.
    ''' </summary>
    Public ResourceType As Integer

    Public Scheduler As frmScheduling
    ''' <summary>
    ''' Used to pass project selected from other forms
    ''' </summary>
    ''' <remarks></remarks>
    Public ProjectId As Integer
    Public CostAccountId As Integer

    Private Sub frmTimeEntry_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Setup table to hold labor
        SetupResourceTable(dtCrew)
        grcCrew.DataSource = dtCrew
        'Setup table to hold equipment
        SetupResourceTable(dtEquip)
        grcEquip.DataSource = dtEquip
        'Setup table to hold Materials
        SetupResourceTable(dtMaterials)
        grcMaterials.DataSource = dtMaterials
        'Setup table to hold subcontractors
        SetupResourceTable(dtSubcontract)
        grcSubcontract.DataSource = dtSubcontract
        'Setup table to hold other resources
        SetupResourceTable(dtOther)
        grcOther.DataSource = dtOther
        ' Copies the resource lookup's settings, then hides the CmoResLiBr column and restricts
        ' the list. With ResourceType = 200, for example, the filter keeps only rows with
        ' CmoResLiTy 200 that are active and actual.
        rilResources.Assign(rilResLibCodeDesc)
        rilResources.View.Columns("CmoResLiBr").Visible = False
        rilResources.View.ActiveFilterString = "[CmoResLiTy]=" & ResourceType & " AND [InActive]=false AND [Actual]=true"
        rilResources.View.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never

        ' Editors must be assigned before the setup calls, and SetupTimeDetails must run before
        ' SelectProject, because SelectProject writes into drTimeDetails.
        colTimePayType_Labor.ColumnEdit = rilTimeType
        colResource_Labor.ColumnEdit = rilAddUsers
        SetupTimeType()
        SetupTimeDetails()
        SetupDrpStatus()
        Select Case formType
            ' Clock in/out mode. Because the resource column is read-only and the labor button is
            ' hidden, the user can only book their own time.
            Case "User" 'Come from clock in/out form
                colResource_Labor.OptionsColumn.ReadOnly = True
                btnEnterLabor.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                ' drUser supplies the contact and resource-library ids. The new row takes the
                ' resource-table defaults, so it starts as Include=True, Qty=8, TimePayType=1.
                Dim contactId As Integer = drUser("ContactId")
                Dim resLiBr As Integer = drUser("ResourceId")
                'load the current user into the crew
                Dim drNewResource As DataRow = dtCrew.NewRow
                drNewResource("Resource") = contactId
                drNewResource("ResourceLibId") = resLiBr
                dtCrew.Rows.Add(drNewResource)
                SelectProject()
            Case Else
                SelectProject()
        End Select
    End Sub

#Region "Form setup"

    Private Sub SetupPrjSchCostAccounts()
        Using cn As New MySqlConnector.MySqlConnection(CaltaBex.modPrirolio.csPrirolio)
            cn.Open()
            Dim SQLPrjCnt As String = "SELECT * FROM vwprjresschcosacc WHERE PrjMaId=@Prj AND EmpMaId=@Emp"
            Dim cmd As New MySqlConnector.MySqlCommand(SQLPrjCnt, cn)
            parPrjSchId = New MySqlConnector.MySqlParameter("@Prj", MySqlConnector.MySqlDbType.Int32)
            cmd.Parameters.Add(parPrjSchId)
            cmd.Parameters.AddWithValue("@Emp", curUser)
            LoadDataTableCmd(taSchPrjCostAcc, cmd, dtSchPrjCostAcc, False)
        End Using
        ' The lookup stores the CmoCosAccId value and shows the CmoCosAccIdDe text under the
        ' caption "Account".
        rilSchPrjCostAcc.DataSource = dtSchPrjCostAcc
        DefaultRepGridItemLookup(rilSchPrjCostAcc, False)
        With rilSchPrjCostAcc
            With .View
                With (.Columns("CmoCosAccIdDe"))
                    .Visible = True
                    .Caption = "Account"
                End With
                .OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
            End With
            .ValueMember = "CmoCosAccId"
            .DisplayMember = "CmoCosAccIdDe"
        End With
    End Sub
    ''' <summary>
    ''' Gives a resource table its five columns. A table that already has columns is left as it is,
    ''' so calling this twice never throws a duplicate-column error.
    ''' </summary>
    Sub SetupResourceTable(dt As DataTable)
        If dt.Columns.Count > 0 Then
            Exit Sub
        End If
        dt.Columns.Add("Resource", Type.GetType("System.Int32"))
        dt.Columns.Add("ResourceLibId", Type.GetType("System.Int32"))
        dt.Columns.Add("Include", Type.GetType("System.Boolean"))
        ' Defaults apply to every row created with NewRow, so a picked resource starts included,
        ' with 8 units and pay type 1.
        dt.Columns("Include").DefaultValue = True
        dt.Columns.Add("Qty", Type.GetType("System.Decimal"))
        dt.Columns("Qty").DefaultValue = 8.0
        dt.Columns.Add("TimePayType", Type.GetType("System.Int32"))
        dt.Columns("TimePayType").DefaultValue = 1
    End Sub
    ''' <summary>
    ''' Table containing time details such as project, cost account, pay type and hours, etc for the crew.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetupTimeDetails()
        ' DateFrom and DateThru default to the date part of defDateStart. The TimePeriodId default
        ' is captured when the column is created, so changing the field later does not alter it.
        With dtTimeDetails
            .Columns.Add("DateFrom", Type.GetType("System.DateTime"))
            .Columns("DateFrom").DefaultValue = defDateStart.Date
            .Columns.Add("DateThru", Type.GetType("System.DateTime"))
            .Columns("DateThru").DefaultValue = defDateStart.Date
            .Columns.Add("DateFromTime", Type.GetType("System.TimeSpan"))
            .Columns.Add("DateThruTime", Type.GetType("System.TimeSpan"))
            .Columns.Add("PrjMaId", Type.GetType("System.Int32"))
            .Columns.Add("PrjMaDe", Type.GetType("System.String"))
            .Columns.Add("CmoCosAccId", Type.GetType("System.Int32"))
            .Columns.Add("CmoCosAccDe", Type.GetType("System.String"))
            .Columns.Add("PrjPhId", Type.GetType("System.Int32"))
            .Columns.Add("CmoPayId", Type.GetType("System.Int32"))
            .Columns.Add("CmoCosMaId", Type.GetType("System.Int32"))
            .Columns.Add("TimePeriodId", Type.GetType("System.Int32"))
            .Columns("TimePeriodId").DefaultValue = TimePeriodId
            .Columns.Add("Notes", GetType(System.String))
        End With
        drTimeDetails = dtTimeDetails.NewRow
        If IsDBNull(defProject) Then
        ElseIf defProject = 0 Then
        Else
            ' A nonzero defProject prefills both the id and its description. The cost account is
            ' left null and must still be chosen.
            drTimeDetails("PrjMaId") = defProject
            drTimeDetails("PrjMaDe") = GetPrjDesc(defProject, False)
        End If
        ' This is the only row added here. The grid shows it, and later code edits it through
        ' drTimeDetails.
        dtTimeDetails.Rows.Add(drTimeDetails)
        grcTimeDetails.DataSource = dtTimeDetails
    End Sub

    ''' <summary>
    ''' Builds a fixed two-row status list, 1 = Current and 2 = Processed. The lookup stores the id
    ''' and shows the description.
    ''' </summary>
    Private Sub SetupDrpStatus()
        With DT_TimeStatus
            .Columns.Add("TimeStatusId", Type.GetType("System.Int32"))
            .Columns.Add("TimeStatusDesc", Type.GetType("System.String"))
        End With
        Dim drCurrent As DataRow = DT_TimeStatus.NewRow
        drCurrent("TimeStatusId") = 1
        drCurrent("TimeStatusDesc") = "Current"
        DT_TimeStatus.Rows.Add(drCurrent)
        Dim drProcessed As DataRow = DT_TimeStatus.NewRow
        drProcessed("TimeStatusId") = 2
        drProcessed("TimeStatusDesc") = "Processed"
        DT_TimeStatus.Rows.Add(drProcessed)
        rilTimeStatus.DataSource = DT_TimeStatus
        DefaultRepGridItemLookup(rilTimeStatus, False)
        With rilTimeStatus
            .ValueMember = "TimeStatusId"
            .DisplayMember = "TimeStatusDesc"
            With .View
                With .Columns("TimeStatusDesc")
                    .Caption = "Description"
                End With
            End With
        End With
    End Sub
#End Region

#Region "Grid events"
    ''' <summary>
    ''' Choosing a project records it in selPrj and unlocks the cost account column. Changing
    ''' DateFrom copies the new date into DateThru of the same row.
    ''' </summary>
    Private Sub dgvTimeDetails_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvTimeDetails.CellValueChanged
        Dim gv As DevExpress.XtraGrid.Views.Grid.GridView = sender
        Dim dr As DataRow = gv.GetFocusedDataRow
        Select Case e.Column.FieldName
            Case "PrjMaId"
                selPrj = e.Value
                colCmoCosAccId_Details.OptionsColumn.AllowEdit = True
            Case "CmoCosAccId"

            Case colDateFrom.FieldName
                Dim row As DataRow = gv.GetDataRow(e.RowHandle)
                row(colDateThru.FieldName) = e.Value

        End Select
        ' Commits the edit into the DataRow at once, so buttons that read drTimeDetails see the
        ' new value without the user having to leave the cell.
        If gv.PostEditor Then
            gv.UpdateCurrentRow()
        End If

    End Sub
    ''' <summary>
    ''' Three cases. A DateWorked before timePeriodStart only shows a warning, and the entered value
    ''' stays in the cell. A new PrjMaId refreshes the pay item list. For Hours, Total = Rate ×
    ''' Hours, so a rate of 25.50 with 8 hours gives 204.00.
    ''' </summary>
    Private Sub dgvBookedTime_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)
        Dim gv As DevExpress.XtraGrid.Views.Grid.GridView = sender
        Dim dr As DataRow = gv.GetFocusedDataRow
        Select Case e.Column.FieldName
            Case "DateWorked"
                If e.Value < timePeriodStart Then
                    DevExpress.XtraEditors.XtraMessageBox.Show("Date selected is less that the specifed pay period start date(" & timePeriodStart & ").  Please select another date within the specified pay period.", "Date Worked", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Dim bdate As Date = e.Value
                End If
            Case "PrjMaId"
                selPrj = e.Value
                PayItemDropData(e.Value, 0)
            Case "Hours"
                Dim rate As Decimal = dr("Rate")
                Dim total As Decimal = rate * e.Value
                dr("Total") = total
        End Select
    End Sub
    Private Sub dgvBookedTime_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs)
        Dim gv As DevExpress.XtraGrid.Views.Grid.GridView = sender
        Dim dr As DataRow = gv.GetFocusedDataRow
        ' Only the grid's new-item row is examined. The resource id comes from its AddCoCnId cell.
        If gv.IsNewItemRow(gv.FocusedRowHandle) Then
            Dim resource As Integer = e.Row.Cells("AddCoCnId").Value
            Dim sql As String = "SELECT * FROM hrpaylog WHERE HrPayLogStatus = 1 AND AddCoCnId=" & resource
        End If
    End Sub
#End Region

#Region "Ribbon events"


#End Region

#Region "Time Booking Type"
#End Region

#Region "Form Tool strip"
    ''' <summary>
    ''' Previews the time card report for curUser, with the standard header as its subreport.
    ''' </summary>
    Private Sub TimeBookedByEmployeeToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim rpt As New rptTimeCard
        rpt.rptAlvariaSysHdr.ReportSource = GetPrirolioHeaderReport()
        rpt.parResource.Value = curUser
        PreviewReport(rpt)
    End Sub

    Private Sub AddPayPeriodToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub btnLoadCrew_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Submits but leaves the form open whatever the outcome. bbtSubmitTime_ItemClick is the
    ''' variant that closes the form.
    ''' </summary>
    Private Sub btnSubmit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSubmit.ItemClick
        SubmitTime()
    End Sub

    Private Sub bbtNextDay_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

        Dim bdate As Date = drTimeDetails("DateWorked")
        Dim bndate As Date = bdate.AddDays(1)
        drTimeDetails("DateWorked") = bndate

    End Sub

    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Me.Close()
    End Sub

    Private Sub btnRefreshEquipment_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefreshEquipment.ItemClick
        ' Reloads the asset rate table through FillDatatable.
        FillDatatable(dtAssetRates, taAssetRates, True)
    End Sub

    Private Sub bbtSubmitTime_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtSubmitTime.ItemClick

        SubmitTime()
        ' The form closes with OK only after a successful submission. After a validation or submit
        ' failure it stays open so the user can correct the entry.
        If Not submitOk Then Exit Sub

        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub
    Private Sub btnClockIn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClockIn.ItemClick

        ClockIn()
        ' ClockIn returns early when no project is set, so this repeated check keeps the form open
        ' in that case.
        If IsDBNull(drTimeDetails("PrjMaId")) Then Exit Sub
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    ''' <summary>
    ''' The wait form is stopped on every path: a failed validation, an exception, or after the cost
    ''' recalculation.
    ''' </summary>
    Private Sub SubmitTime()
        StartWaitForm("Submitting entries", "Loading...")
        submitOk = False

        'Validate
        dgvTimeDetails.PostEditor()
        dgvTimeDetails.UpdateCurrentRow()
        dgvCrew.CloseEditor()
        dgvCrew.PostEditor()
        dgvCrew.UpdateCurrentRow()
        dgvCrew.CloseEditor()
        'First validate that a project is selected
        If IsDBNull(drTimeDetails("PrjMaId")) Then
            StopWaitForm()
            DevExpress.XtraEditors.XtraMessageBox.Show("No project is selected, please select a project and submit time again.", "Submit", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf IsDBNull(drTimeDetails("CmoCosAccId")) Then
            StopWaitForm()
            DevExpress.XtraEditors.XtraMessageBox.Show("No cost account is selected, please select a cost account and submit time again.", "Submit", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Dim iCostAcc As Integer = drTimeDetails("CmoCosAccId")
            Dim iProject As Integer = drTimeDetails("PrjMaId")
            Try
                ' Only the crew table is passed. If it throws, submitOk stays False and the cost
                ' recalculation is skipped.
                SubmitLabor(drTimeDetails, dtCrew, dtL, taL, TimeSheetId, EntryType)
                submitOk = True
            Catch ex As Exception
                DevExpress.XtraEditors.XtraMessageBox.Show($"An error occurred while submitting labor entries: {ex.Message}", "Submit Labor", MessageBoxButtons.OK, MessageBoxIcon.Error)
                StopWaitForm()
                Exit Sub
            End Try

            ' Runs only after SubmitLabor succeeds, so the project's actual cost reflects the
            ' entries just posted.
            CalcProjectActualCosts(iProject)
            StopWaitForm()
        End If
    End Sub
    ''' <summary>
    ''' Calls the stored procedure Prirolio_CalcProjectActualCost on its own connection, which the
    ''' Using block closes. The ProjectId parameter hides the form field of the same name.
    ''' </summary>
    Sub CalcProjectActualCosts(ProjectId As Integer)
        Using cn As New MySqlConnector.MySqlConnection(csPrirolio)
            cn.Open()
            Dim cmd As New MySqlConnector.MySqlCommand("CALL Prirolio_CalcProjectActualCost(@ProjectId)", cn)
            cmd.Parameters.AddWithValue("@ProjectId", ProjectId)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub btnCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancel.ItemClick
        ' The Cancel result tells the caller nothing was submitted.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
        StopWaitForm()

    End Sub
    ''' <summary>
    ''' Same editor commit and project check as SubmitTime, except a missing cost account does not
    ''' stop the clock-in. The value 100 is the labor code, the same tag value used for the crew tab
    ''' in btnSelectResource_ItemClick.
    ''' </summary>
    Private Sub ClockIn()
        'Validate
        dgvTimeDetails.PostEditor()
        dgvTimeDetails.UpdateCurrentRow()
        dgvCrew.CloseEditor()
        dgvCrew.PostEditor()
        dgvCrew.UpdateCurrentRow()
        dgvCrew.CloseEditor()
        'First validate that a project is selected
        If IsDBNull(drTimeDetails("PrjMaId")) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("No project is selected, please select a project and submit time again.", "Submit Time", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        ElseIf IsDBNull(drTimeDetails("CmoCosAccId")) Then

        Else
            Dim iCostAcc As Integer = drTimeDetails("CmoCosAccId")
        End If
        Dim iProject As Integer = drTimeDetails("PrjMaId")

        ClockInResources(drTimeDetails, dtCrew, dtL, taL, TimeSheetId, 100)


    End Sub
#End Region

    Private Sub bbtClearCrew_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtClearCrew.ItemClick
        ' Removes every crew row, including the user preloaded in "User" mode.
        dtCrew.Clear()
    End Sub

#Region "Event and actions MUST be completed, besores resource selection"

    ''' <summary>
    ''' Both dates move to the day after the current DateThru. For example, from the 3rd to the 5th
    ''' becomes from the 6th to the 6th.
    ''' </summary>
    Private Sub btnNextDate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNextDate.ItemClick
        Dim DateFrom As Date = drTimeDetails("DateThru")
        drTimeDetails("DateFrom") = DateFrom.AddDays(1)
        drTimeDetails("DateThru") = DateFrom.AddDays(1)

    End Sub

    ''' <summary>
    ''' Both dates are computed from DateFrom plus seven days. For example, from the 3rd to the 5th
    ''' becomes from the 10th to the 10th.
    ''' </summary>
    Private Sub btnNextWeek_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNextWeek.ItemClick
        Dim DateFrom As Date = drTimeDetails("DateFrom")
        Dim DateThru As Date = drTimeDetails("DateFrom")
        drTimeDetails("DateFrom") = DateFrom.AddDays(7)
        drTimeDetails("DateThru") = DateThru.AddDays(7)
    End Sub

#End Region

    ''' <summary>
    ''' The row changes only when the picker returns a nonzero cost account. A cancelled dialog or a
    ''' project without an account leaves the row as it was.
    ''' </summary>
    Private Sub btnSelectProject_Click(sender As Object, e As EventArgs) Handles btnSelectProjectCol.Click
        Dim iPrj As Integer, iCca As Integer
        Dim dr As System.Windows.Forms.DialogResult
        SelectProjectCostAccount(iPrj, iCca, dr)
        If dr = DialogResult.Cancel Then Exit Sub
        If iCca = 0 Then
        Else
            drTimeDetails("PrjMaId") = iPrj
            drTimeDetails("PrjMaDe") = GetPrjDesc(iPrj, False)
            drTimeDetails("CmoCosAccId") = iCca
            drTimeDetails("CmoCosAccDe") = GetCostAccountCodeDesc(iCca, False)
        End If

        ' Pushes the direct DataRow edits through the grid so the displayed cells match the row.
        PostGridChanges(dgvTimeDetails)

    End Sub

    Private Sub btnSelectCostAccount_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnSelectCostAccountCol.ButtonClick
        ' A cost account can only be chosen for a project, so an empty project description in the
        ' focused row stops the dialog. An iCa of 0 from the picker means no change.
        If IsDBNull(dgvTimeDetails.GetFocusedRowCellValue(colPrjMaDesc)) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Please select a project and try again.", "Select Cost Account")
        Else
            Dim iPrj As Integer = dgvTimeDetails.GetFocusedRowCellValue(colPrjMaId_Details)
            Dim iCa As Integer
            SelectCostAccount(iPrj, iCa)
            If iCa = 0 Then
            Else
                drTimeDetails("CmoCosAccId") = iCa
                drTimeDetails("CmoCosAccDe") = GetCostAccountCodeDesc(iCa, False)
            End If
        End If

        PostGridChanges(dgvTimeDetails)

    End Sub

    Private Sub btnSelectProject_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSelectProject.ItemClick
        SelectProject()

    End Sub

    ''' <summary>
    ''' Shared by Load and the ribbon button. In "Admin" mode the labor picker opens once the
    ''' project dialog is confirmed, even if no cost account came back.
    ''' </summary>
    Private Sub SelectProject()
        Dim iPrj As Integer, iCca As Integer
        Dim dr As System.Windows.Forms.DialogResult
        SelectProjectCostAccount(iPrj, iCca, dr)
        If dr = DialogResult.Cancel Then Exit Sub
        If formType = "Admin" Then
            SelectLabor()
        End If
        If iCca = 0 Then
        Else
            drTimeDetails("PrjMaId") = iPrj
            drTimeDetails("PrjMaDe") = GetPrjDesc(iPrj, False)
            drTimeDetails("CmoCosAccId") = iCca
            drTimeDetails("CmoCosAccDe") = GetCostAccountCodeDesc(iCca, False)
        End If
        StopWaitForm()


    End Sub

    Private Sub btnSelectCostAccount_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSelectCostAccount.ItemClick
        ' Posted first so that a project just entered in the grid passes the check below.
        PostGridChanges(dgvTimeDetails)
        If IsDBNull(dgvTimeDetails.GetFocusedRowCellValue(colPrjMaDesc)) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Please select a project and try again.", "Select Cost Account")
        Else
            Dim iPrj As Integer = dgvTimeDetails.GetFocusedRowCellValue(colPrjMaId_Details)
            Dim iCa As Integer
            SelectCostAccount(iPrj, iCa)
            If iCa = 0 Then
            Else
                drTimeDetails("CmoCosAccId") = iCa
                drTimeDetails("CmoCosAccDe") = GetCostAccountCodeDesc(iCa, False)
            End If
        End If
        StopWaitForm()

    End Sub
#Region "Resource selection"
    ''' <summary>
    ''' The selected tab's Tag gives the resource type: 100 crew, 200 equipment, 300 materials, 400
    ''' subcontract, 500 other.
    ''' </summary>
    Private Sub btnSelectResource_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSelectResource.ItemClick
        If IsDBNull(dgvTimeDetails.GetFocusedRowCellValue(colPrjMaDesc)) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Please select a project and try again.", "Select Cost Account")
            Exit Sub
        End If

        Dim iPrj As Integer = dgvTimeDetails.GetFocusedRowCellValue(colPrjMaId_Details)
        Dim ResLiTy As String = tabResources.SelectedPage.Tag.ToString
        Dim diaSelRes As New diaSelectResources
        With diaSelRes
            .formType = "ProjectUtilization"
            .ProjectId = iPrj
            .ResourceType = ResLiTy
        End With
        diaSelRes.ShowDialog()
        ' Each selected resource is appended to the table that matches the tab. Only Resource is
        ' set, so ResourceLibId stays null and the column defaults fill the rest. Nothing stops
        ' the same resource being added twice, and a tag outside the five codes adds no row.
        If diaSelRes.DialogResult = DialogResult.OK Then
            For Each dr As DataRow In dtSelectedResources.Rows
                Dim resource As Integer = dr(diaSelRes.colCmoResLiUi.FieldName)
                Select Case tabResources.SelectedPage.Tag
                    Case 100
                        Dim drNew As DataRow = dtCrew.NewRow
                        drNew("Resource") = resource
                        dtCrew.Rows.Add(drNew)
                    Case 200
                        Dim drNew As DataRow = dtEquip.NewRow
                        drNew("Resource") = resource
                        dtEquip.Rows.Add(drNew)
                    Case 300
                        Dim drNew As DataRow = dtMaterials.NewRow
                        drNew("Resource") = resource
                        dtMaterials.Rows.Add(drNew)
                    Case 400
                        Dim drNew As DataRow = dtSubcontract.NewRow
                        drNew("Resource") = resource
                        dtSubcontract.Rows.Add(drNew)
                    Case 500
                        Dim drNew As DataRow = dtOther.NewRow
                        drNew("Resource") = resource
                        dtOther.Rows.Add(drNew)
                End Select
            Next
        End If
    End Sub

#End Region

    Private Sub btnEnterLabor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEnterLabor.ItemClick
        SelectLabor()
    End Sub

    ''' <summary>
    ''' Adds the user focused in the list as a crew row with their contact and resource-library ids.
    ''' Each confirmed pick adds a row, with no check for duplicates.
    ''' </summary>
    Private Sub SelectLabor()
        Using frm As New frmAlvariaUserList
            frm.FormType = "Select"
            frm.pgrDialog.Visible = True 'Make buttons visible
            frm.ShowDialog()
            If frm.DialogResult = DialogResult.OK Then
                Dim drEmp As DataRow = frm.dgvUsers.GetFocusedDataRow
                Dim selIDCrew As Integer = drEmp("ContactId")
                Dim resLibId As Integer = drEmp("ResourceId")
                Dim empResName As String = drEmp("UserFullName")
                Dim drNewResource As DataRow = dtCrew.NewRow
                drNewResource("Resource") = selIDCrew
                drNewResource("ResourceLibId") = resLibId
                dtCrew.Rows.Add(drNewResource)

            End If
        End Using
    End Sub

    ''' <summary>
    ''' Also bound to the details grid's CellValueChanged, so it runs for the same edits as
    ''' dgvTimeDetails_CellValueChanged.
    ''' </summary>
    Private Sub dgvCrew_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvTimeDetails.CellValueChanged
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        If View Is Nothing Then Return

        Select Case e.Column.FieldName
            Case colDateFrom.FieldName
                Dim DateFrom As Date = e.Value
                Dim DateThru As Date = View.GetRowCellValue(e.RowHandle, colDateThru)
                ' Moves DateThru forward only when it would fall before DateFrom. With DateFrom
                ' set to the 10th, a DateThru of the 7th becomes the 10th, and a DateThru of the
                ' 12th is kept.
                If DateThru < DateFrom Then
                    View.SetRowCellValue(e.RowHandle, colDateThru, e.Value)
                End If
            Case colDateThru.FieldName

        End Select
    End Sub


End Class
