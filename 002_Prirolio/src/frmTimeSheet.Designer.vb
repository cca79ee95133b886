<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmTimeSheet
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTimeSheet))
        Me.dgvActual = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colResourceNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colResourceActualUid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceLibId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colProject = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSelectProject = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colCostAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSelectCostAccountCol = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colResourceTimeType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceStart = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceStartTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTimeEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.colResourceEndTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceActualStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTimeStartEntryType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTimeEndEntryType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectNoDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostAccountDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcTimeSheet = New DevExpress.XtraGrid.GridControl()
        Me.dgvTimeSheet = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colResourceSheetId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceSheetDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceSheetResponsibility = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTimeSheetAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTimeSheetLabor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTimeSheetLaborHours = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTimeSheetNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTimeSheetStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTimeSheetAppBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTimeSheetAppDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnEnterTime = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSubmit = New DevExpress.XtraBars.BarButtonItem()
        Me.btnApprove = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNewTimesheet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnScheduleResources = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReject = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRptTimeEntries = New DevExpress.XtraBars.BarButtonItem()
        Me.btnResetLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClockOutOverride = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOverrideClockIn = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTimesheetReport = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrTimeClock = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrStatus = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrScheduling = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrAdmin = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.colCmoResMaNotes_Mat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaId_Mat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmpMaId_Mat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResQty_Mat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId_Mat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAssId_Mat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResDate_Mat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResDateTime_Mat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.nbcStatus = New DevExpress.XtraNavBar.NavBarControl()
        CType(Me.dgvActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSelectProject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSelectCostAccountCol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcTimeSheet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTimeSheet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nbcStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvActual
        '
        Me.dgvActual.AutoFillColumn = Me.colResourceNote
        Me.dgvActual.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colResourceActualUid, Me.colResource, Me.colResourceLibId, Me.colResourceQty, Me.colProject, Me.colCostAccount, Me.colResourceTimeType, Me.colResourceNote, Me.colResourceStart, Me.colResourceStartTime, Me.colResourceEndTime, Me.colResourceActualStatus, Me.colTimeStartEntryType, Me.colTimeEndEntryType, Me.colResourceType, Me.colProjectNoDesc, Me.colCostAccountDesc})
        Me.dgvActual.DetailHeight = 1500
        Me.dgvActual.GridControl = Me.grcTimeSheet
        Me.dgvActual.GroupCount = 2
        Me.dgvActual.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ResourceQty", Me.colResourceQty, "{0:n2}")})
        Me.dgvActual.Name = "dgvActual"
        Me.dgvActual.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvActual.OptionsSelection.MultiSelect = True
        Me.dgvActual.OptionsView.ColumnAutoWidth = False
        Me.dgvActual.OptionsView.RowAutoHeight = True
        Me.dgvActual.OptionsView.ShowGroupedColumns = True
        Me.dgvActual.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colResource, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colResourceStart, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvActual.ViewCaption = "Resources"
        '
        'colResourceNote
        '
        Me.colResourceNote.Caption = "Note"
        Me.colResourceNote.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colResourceNote.FieldName = "ResourceNote"
        Me.colResourceNote.Name = "colResourceNote"
        Me.colResourceNote.Visible = True
        Me.colResourceNote.VisibleIndex = 7
        Me.colResourceNote.Width = 288
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colResourceActualUid
        '
        Me.colResourceActualUid.Caption = "ID"
        Me.colResourceActualUid.FieldName = "ResourceActualUid"
        Me.colResourceActualUid.Name = "colResourceActualUid"
        Me.colResourceActualUid.OptionsColumn.ReadOnly = True
        Me.colResourceActualUid.Visible = True
        Me.colResourceActualUid.VisibleIndex = 0
        '
        'colResource
        '
        Me.colResource.Caption = "Resource"
        Me.colResource.FieldName = "ResourceDescription"
        Me.colResource.Name = "colResource"
        Me.colResource.OptionsColumn.ReadOnly = True
        Me.colResource.Visible = True
        Me.colResource.VisibleIndex = 1
        Me.colResource.Width = 397
        '
        'colResourceLibId
        '
        Me.colResourceLibId.Caption = "Resource Library"
        Me.colResourceLibId.FieldName = "ResourceLibraryId"
        Me.colResourceLibId.Name = "colResourceLibId"
        Me.colResourceLibId.Width = 223
        '
        'colResourceQty
        '
        Me.colResourceQty.Caption = "Quantity"
        Me.colResourceQty.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.colResourceQty.DisplayFormat.FormatString = "n2"
        Me.colResourceQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colResourceQty.FieldName = "ResourceQty"
        Me.colResourceQty.Name = "colResourceQty"
        Me.colResourceQty.Visible = True
        Me.colResourceQty.VisibleIndex = 2
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.RepositoryItemSpinEdit1.MaskSettings.Set("mask", "n2")
        Me.RepositoryItemSpinEdit1.MaxValue = New Decimal(New Integer() {24, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'colProject
        '
        Me.colProject.Caption = "Project"
        Me.colProject.ColumnEdit = Me.btnSelectProject
        Me.colProject.FieldName = "Project"
        Me.colProject.Name = "colProject"
        Me.colProject.OptionsColumn.AllowShowHide = False
        Me.colProject.Width = 226
        '
        'btnSelectProject
        '
        Me.btnSelectProject.AutoHeight = False
        Me.btnSelectProject.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnSelectProject.Name = "btnSelectProject"
        '
        'colCostAccount
        '
        Me.colCostAccount.Caption = "Cost Account"
        Me.colCostAccount.ColumnEdit = Me.btnSelectCostAccountCol
        Me.colCostAccount.FieldName = "CostAccount"
        Me.colCostAccount.Name = "colCostAccount"
        Me.colCostAccount.OptionsColumn.AllowShowHide = False
        Me.colCostAccount.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowForFocusedCell
        Me.colCostAccount.Width = 197
        '
        'btnSelectCostAccountCol
        '
        Me.btnSelectCostAccountCol.AutoHeight = False
        Me.btnSelectCostAccountCol.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnSelectCostAccountCol.Name = "btnSelectCostAccountCol"
        '
        'colResourceTimeType
        '
        Me.colResourceTimeType.Caption = "Time Type"
        Me.colResourceTimeType.FieldName = "ResourceTimeType"
        Me.colResourceTimeType.Name = "colResourceTimeType"
        Me.colResourceTimeType.Visible = True
        Me.colResourceTimeType.VisibleIndex = 4
        Me.colResourceTimeType.Width = 145
        '
        'colResourceStart
        '
        Me.colResourceStart.Caption = "Date"
        Me.colResourceStart.DisplayFormat.FormatString = "d"
        Me.colResourceStart.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colResourceStart.FieldName = "ResourceDate"
        Me.colResourceStart.Name = "colResourceStart"
        Me.colResourceStart.Visible = True
        Me.colResourceStart.VisibleIndex = 3
        Me.colResourceStart.Width = 108
        '
        'colResourceStartTime
        '
        Me.colResourceStartTime.Caption = "Time Start"
        Me.colResourceStartTime.ColumnEdit = Me.RepositoryItemTimeEdit1
        Me.colResourceStartTime.DisplayFormat.FormatString = "t"
        Me.colResourceStartTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colResourceStartTime.FieldName = "ResourceStartTime"
        Me.colResourceStartTime.Name = "colResourceStartTime"
        Me.colResourceStartTime.OptionsColumn.AllowEdit = False
        Me.colResourceStartTime.Width = 133
        '
        'RepositoryItemTimeEdit1
        '
        Me.RepositoryItemTimeEdit1.AutoHeight = False
        Me.RepositoryItemTimeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit1.EditFormat.FormatString = "t"
        Me.RepositoryItemTimeEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemTimeEdit1.MaskSettings.Set("mask", "t")
        Me.RepositoryItemTimeEdit1.Name = "RepositoryItemTimeEdit1"
        Me.RepositoryItemTimeEdit1.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        '
        'colResourceEndTime
        '
        Me.colResourceEndTime.Caption = "Time End"
        Me.colResourceEndTime.ColumnEdit = Me.RepositoryItemTimeEdit1
        Me.colResourceEndTime.DisplayFormat.FormatString = "t"
        Me.colResourceEndTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colResourceEndTime.FieldName = "ResourceEndTime"
        Me.colResourceEndTime.MinWidth = 129
        Me.colResourceEndTime.Name = "colResourceEndTime"
        Me.colResourceEndTime.OptionsColumn.AllowEdit = False
        Me.colResourceEndTime.Width = 133
        '
        'colResourceActualStatus
        '
        Me.colResourceActualStatus.Caption = "Entry Status"
        Me.colResourceActualStatus.FieldName = "ResourceActualStatus"
        Me.colResourceActualStatus.MinWidth = 100
        Me.colResourceActualStatus.Name = "colResourceActualStatus"
        Me.colResourceActualStatus.OptionsColumn.AllowEdit = False
        Me.colResourceActualStatus.Width = 127
        '
        'colTimeStartEntryType
        '
        Me.colTimeStartEntryType.Caption = "Start Entry Type"
        Me.colTimeStartEntryType.FieldName = "TimeStartEntryType"
        Me.colTimeStartEntryType.Name = "colTimeStartEntryType"
        Me.colTimeStartEntryType.OptionsColumn.AllowEdit = False
        Me.colTimeStartEntryType.Width = 136
        '
        'colTimeEndEntryType
        '
        Me.colTimeEndEntryType.Caption = "End Entry Type"
        Me.colTimeEndEntryType.FieldName = "TimeEndEntryType"
        Me.colTimeEndEntryType.Name = "colTimeEndEntryType"
        Me.colTimeEndEntryType.OptionsColumn.AllowEdit = False
        Me.colTimeEndEntryType.Width = 118
        '
        'colResourceType
        '
        Me.colResourceType.Caption = "Resource Type"
        Me.colResourceType.FieldName = "ResourceType"
        Me.colResourceType.Name = "colResourceType"
        Me.colResourceType.Width = 127
        '
        'colProjectNoDesc
        '
        Me.colProjectNoDesc.Caption = "Project"
        Me.colProjectNoDesc.ColumnEdit = Me.btnSelectProject
        Me.colProjectNoDesc.FieldName = "ProjectNoDesc"
        Me.colProjectNoDesc.Name = "colProjectNoDesc"
        Me.colProjectNoDesc.Visible = True
        Me.colProjectNoDesc.VisibleIndex = 5
        Me.colProjectNoDesc.Width = 183
        '
        'colCostAccountDesc
        '
        Me.colCostAccountDesc.Caption = "Cost Account"
        Me.colCostAccountDesc.ColumnEdit = Me.btnSelectCostAccountCol
        Me.colCostAccountDesc.FieldName = "CostAccountDesc"
        Me.colCostAccountDesc.Name = "colCostAccountDesc"
        Me.colCostAccountDesc.Visible = True
        Me.colCostAccountDesc.VisibleIndex = 6
        Me.colCostAccountDesc.Width = 227
        '
        'grcTimeSheet
        '
        Me.grcTimeSheet.DataMember = "Query"
        Me.grcTimeSheet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcTimeSheet.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        GridLevelNode1.LevelTemplate = Me.dgvActual
        GridLevelNode1.RelationName = "Timesheet_Actual"
        Me.grcTimeSheet.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grcTimeSheet.Location = New System.Drawing.Point(241, 168)
        Me.grcTimeSheet.MainView = Me.dgvTimeSheet
        Me.grcTimeSheet.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcTimeSheet.MenuManager = Me.RibbonControl
        Me.grcTimeSheet.Name = "grcTimeSheet"
        Me.grcTimeSheet.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTimeEdit1, Me.RepositoryItemMemoEdit1, Me.btnSelectCostAccountCol, Me.btnSelectProject, Me.RepositoryItemSpinEdit1})
        Me.grcTimeSheet.Size = New System.Drawing.Size(1171, 467)
        Me.grcTimeSheet.TabIndex = 2
        Me.grcTimeSheet.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvTimeSheet, Me.dgvActual})
        '
        'dgvTimeSheet
        '
        Me.dgvTimeSheet.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colResourceSheetId, Me.colResourceSheetDate, Me.colResourceSheetResponsibility, Me.colTimeSheetAmount, Me.colTimeSheetLabor, Me.colTimeSheetLaborHours, Me.colTimeSheetNotes, Me.colTimeSheetStatus, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa, Me.colTimeSheetAppBy, Me.colTimeSheetAppDate})
        Me.dgvTimeSheet.DetailHeight = 1500
        Me.dgvTimeSheet.GridControl = Me.grcTimeSheet
        Me.dgvTimeSheet.Name = "dgvTimeSheet"
        Me.dgvTimeSheet.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvTimeSheet.OptionsView.ColumnAutoWidth = False
        Me.dgvTimeSheet.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvTimeSheet.OptionsView.RowAutoHeight = True
        Me.dgvTimeSheet.OptionsView.ShowGroupPanel = False
        Me.dgvTimeSheet.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colResourceSheetDate, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colResourceSheetId
        '
        Me.colResourceSheetId.Caption = "Id"
        Me.colResourceSheetId.FieldName = "TimeSheetId"
        Me.colResourceSheetId.Name = "colResourceSheetId"
        Me.colResourceSheetId.OptionsColumn.ReadOnly = True
        Me.colResourceSheetId.Visible = True
        Me.colResourceSheetId.VisibleIndex = 0
        Me.colResourceSheetId.Width = 125
        '
        'colResourceSheetDate
        '
        Me.colResourceSheetDate.Caption = "Date"
        Me.colResourceSheetDate.DisplayFormat.FormatString = "D"
        Me.colResourceSheetDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colResourceSheetDate.FieldName = "TimeSheetDate"
        Me.colResourceSheetDate.Name = "colResourceSheetDate"
        Me.colResourceSheetDate.OptionsColumn.ReadOnly = True
        Me.colResourceSheetDate.Visible = True
        Me.colResourceSheetDate.VisibleIndex = 1
        Me.colResourceSheetDate.Width = 198
        '
        'colResourceSheetResponsibility
        '
        Me.colResourceSheetResponsibility.Caption = "Responsibility"
        Me.colResourceSheetResponsibility.FieldName = "TimeSheetResp"
        Me.colResourceSheetResponsibility.Name = "colResourceSheetResponsibility"
        Me.colResourceSheetResponsibility.Visible = True
        Me.colResourceSheetResponsibility.VisibleIndex = 3
        Me.colResourceSheetResponsibility.Width = 197
        '
        'colTimeSheetAmount
        '
        Me.colTimeSheetAmount.Caption = "Total"
        Me.colTimeSheetAmount.DisplayFormat.FormatString = "c2"
        Me.colTimeSheetAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTimeSheetAmount.FieldName = "TimeSheetAmount"
        Me.colTimeSheetAmount.Name = "colTimeSheetAmount"
        Me.colTimeSheetAmount.OptionsColumn.AllowShowHide = False
        Me.colTimeSheetAmount.OptionsColumn.ReadOnly = True
        Me.colTimeSheetAmount.OptionsColumn.ShowInCustomizationForm = False
        Me.colTimeSheetAmount.Tag = "1"
        Me.colTimeSheetAmount.Width = 143
        '
        'colTimeSheetLabor
        '
        Me.colTimeSheetLabor.Caption = "Labor"
        Me.colTimeSheetLabor.DisplayFormat.FormatString = "c2"
        Me.colTimeSheetLabor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTimeSheetLabor.FieldName = "TimeSheetLabor"
        Me.colTimeSheetLabor.Name = "colTimeSheetLabor"
        Me.colTimeSheetLabor.OptionsColumn.AllowShowHide = False
        Me.colTimeSheetLabor.OptionsColumn.ReadOnly = True
        Me.colTimeSheetLabor.OptionsColumn.ShowInCustomizationForm = False
        Me.colTimeSheetLabor.Tag = "1"
        Me.colTimeSheetLabor.Width = 146
        '
        'colTimeSheetLaborHours
        '
        Me.colTimeSheetLaborHours.Caption = "Labor Hours"
        Me.colTimeSheetLaborHours.FieldName = "TimeSheetLaborHours"
        Me.colTimeSheetLaborHours.Name = "colTimeSheetLaborHours"
        Me.colTimeSheetLaborHours.OptionsColumn.AllowShowHide = False
        Me.colTimeSheetLaborHours.Width = 171
        '
        'colTimeSheetNotes
        '
        Me.colTimeSheetNotes.Caption = "Notes"
        Me.colTimeSheetNotes.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colTimeSheetNotes.FieldName = "TimeSheetNotes"
        Me.colTimeSheetNotes.Name = "colTimeSheetNotes"
        Me.colTimeSheetNotes.Visible = True
        Me.colTimeSheetNotes.VisibleIndex = 6
        Me.colTimeSheetNotes.Width = 286
        '
        'colTimeSheetStatus
        '
        Me.colTimeSheetStatus.Caption = "Status"
        Me.colTimeSheetStatus.FieldName = "TimeSheetStatus"
        Me.colTimeSheetStatus.Name = "colTimeSheetStatus"
        Me.colTimeSheetStatus.OptionsColumn.ReadOnly = True
        Me.colTimeSheetStatus.Visible = True
        Me.colTimeSheetStatus.VisibleIndex = 2
        Me.colTimeSheetStatus.Width = 145
        '
        'colAlvariaCrBy
        '
        Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
        Me.colAlvariaCrBy.OptionsColumn.ReadOnly = True
        '
        'colAlvariaCrByDa
        '
        Me.colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        Me.colAlvariaCrByDa.OptionsColumn.ReadOnly = True
        '
        'colAlvariaMoBy
        '
        Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
        Me.colAlvariaMoBy.OptionsColumn.ReadOnly = True
        '
        'colAlvariaMoByDa
        '
        Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        Me.colAlvariaMoByDa.OptionsColumn.ReadOnly = True
        '
        'colTimeSheetAppBy
        '
        Me.colTimeSheetAppBy.Caption = "Approved By"
        Me.colTimeSheetAppBy.FieldName = "TimeSheetAppBy"
        Me.colTimeSheetAppBy.Name = "colTimeSheetAppBy"
        Me.colTimeSheetAppBy.OptionsColumn.ReadOnly = True
        Me.colTimeSheetAppBy.Visible = True
        Me.colTimeSheetAppBy.VisibleIndex = 4
        Me.colTimeSheetAppBy.Width = 171
        '
        'colTimeSheetAppDate
        '
        Me.colTimeSheetAppDate.Caption = "Approved"
        Me.colTimeSheetAppDate.DisplayFormat.FormatString = "g"
        Me.colTimeSheetAppDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colTimeSheetAppDate.FieldName = "TimeSheetAppDate"
        Me.colTimeSheetAppDate.Name = "colTimeSheetAppDate"
        Me.colTimeSheetAppDate.OptionsColumn.ReadOnly = True
        Me.colTimeSheetAppDate.Visible = True
        Me.colTimeSheetAppDate.VisibleIndex = 5
        Me.colTimeSheetAppDate.Width = 150
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnEnterTime, Me.btnSubmit, Me.btnApprove, Me.btnNewTimesheet, Me.btnDelete, Me.btnScheduleResources, Me.btnRefresh, Me.btnReject, Me.btnRptTimeEntries, Me.btnResetLayout, Me.btnClockOutOverride, Me.btnOverrideClockIn, Me.btnTimesheetReport})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonControl.MaxItemId = 16
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2})
        Me.RibbonControl.Size = New System.Drawing.Size(1412, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnEnterTime
        '
        Me.btnEnterTime.Caption = "Enter Time"
        Me.btnEnterTime.Id = 1
        Me.btnEnterTime.ImageOptions.SvgImage = CType(resources.GetObject("btnEnterTime.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEnterTime.Name = "btnEnterTime"
        '
        'btnSubmit
        '
        Me.btnSubmit.Caption = "Submit Timesheet"
        Me.btnSubmit.Id = 2
        Me.btnSubmit.ImageOptions.SvgImage = CType(resources.GetObject("btnSubmit.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSubmit.Name = "btnSubmit"
        '
        'btnApprove
        '
        Me.btnApprove.Caption = "Approve Timesheet"
        Me.btnApprove.Id = 3
        Me.btnApprove.ImageOptions.SvgImage = CType(resources.GetObject("btnApprove.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnApprove.Name = "btnApprove"
        '
        'btnNewTimesheet
        '
        Me.btnNewTimesheet.Caption = "New Timesheet"
        Me.btnNewTimesheet.Id = 4
        Me.btnNewTimesheet.ImageOptions.SvgImage = CType(resources.GetObject("btnNewTimesheet.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnNewTimesheet.Name = "btnNewTimesheet"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 5
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'btnScheduleResources
        '
        Me.btnScheduleResources.Caption = "Schedule Resources"
        Me.btnScheduleResources.Id = 6
        Me.btnScheduleResources.ImageOptions.SvgImage = CType(resources.GetObject("btnScheduleResources.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnScheduleResources.Name = "btnScheduleResources"
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.Id = 7
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Name = "btnRefresh"
        '
        'btnReject
        '
        Me.btnReject.Caption = "Reject Timesheet"
        Me.btnReject.Id = 8
        Me.btnReject.ImageOptions.SvgImage = CType(resources.GetObject("btnReject.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnReject.Name = "btnReject"
        '
        'btnRptTimeEntries
        '
        Me.btnRptTimeEntries.Caption = "My Timesheet"
        Me.btnRptTimeEntries.Id = 9
        Me.btnRptTimeEntries.ImageOptions.SvgImage = CType(resources.GetObject("btnRptTimeEntries.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRptTimeEntries.Name = "btnRptTimeEntries"
        '
        'btnResetLayout
        '
        Me.btnResetLayout.Caption = "Reset Layout"
        Me.btnResetLayout.Id = 10
        Me.btnResetLayout.ImageOptions.SvgImage = CType(resources.GetObject("btnResetLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnResetLayout.Name = "btnResetLayout"
        '
        'btnClockOutOverride
        '
        Me.btnClockOutOverride.Caption = "Override Time Clock"
        Me.btnClockOutOverride.Id = 13
        Me.btnClockOutOverride.ImageOptions.SvgImage = CType(resources.GetObject("btnClockOutOverride.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnClockOutOverride.Name = "btnClockOutOverride"
        '
        'btnOverrideClockIn
        '
        Me.btnOverrideClockIn.Caption = "Override Clock In"
        Me.btnOverrideClockIn.Id = 14
        Me.btnOverrideClockIn.ImageOptions.SvgImage = CType(resources.GetObject("btnOverrideClockIn.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOverrideClockIn.Name = "btnOverrideClockIn"
        '
        'btnTimesheetReport
        '
        Me.btnTimesheetReport.Caption = "Timesheet Report"
        Me.btnTimesheetReport.Id = 15
        Me.btnTimesheetReport.ImageOptions.SvgImage = CType(resources.GetObject("btnTimesheetReport.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnTimesheetReport.Name = "btnTimesheetReport"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.pgrTimeClock, Me.pgrStatus, Me.pgrScheduling, Me.pgrAdmin})
        Me.RibbonPage1.MergeOrder = 0
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Home"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnNewTimesheet)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnEnterTime)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnDelete)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRefresh)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRptTimeEntries)
        Me.RibbonPageGroup1.MergeOrder = 0
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Time Entry"
        '
        'pgrTimeClock
        '
        Me.pgrTimeClock.ItemLinks.Add(Me.btnOverrideClockIn)
        Me.pgrTimeClock.ItemLinks.Add(Me.btnClockOutOverride)
        Me.pgrTimeClock.MergeOrder = 0
        Me.pgrTimeClock.Name = "pgrTimeClock"
        Me.pgrTimeClock.Text = "Time Clock"
        Me.pgrTimeClock.Visible = False
        '
        'pgrStatus
        '
        Me.pgrStatus.ItemLinks.Add(Me.btnSubmit, True)
        Me.pgrStatus.MergeOrder = 0
        Me.pgrStatus.Name = "pgrStatus"
        Me.pgrStatus.Text = "Status Updates"
        Me.pgrStatus.Visible = False
        '
        'pgrScheduling
        '
        Me.pgrScheduling.ItemLinks.Add(Me.btnScheduleResources)
        Me.pgrScheduling.MergeOrder = 0
        Me.pgrScheduling.Name = "pgrScheduling"
        Me.pgrScheduling.Text = "Scheduling"
        Me.pgrScheduling.Visible = False
        '
        'pgrAdmin
        '
        Me.pgrAdmin.ItemLinks.Add(Me.btnApprove)
        Me.pgrAdmin.ItemLinks.Add(Me.btnReject)
        Me.pgrAdmin.ItemLinks.Add(Me.btnTimesheetReport)
        Me.pgrAdmin.MergeOrder = 0
        Me.pgrAdmin.Name = "pgrAdmin"
        Me.pgrAdmin.Text = "Timesheet Admin"
        Me.pgrAdmin.Visible = False
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Layouts"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnResetLayout)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Time Sheets"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 635)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1412, 22)
        '
        'colCmoResMaNotes_Mat
        '
        Me.colCmoResMaNotes_Mat.Name = "colCmoResMaNotes_Mat"
        '
        'colCmoResMaId_Mat
        '
        Me.colCmoResMaId_Mat.Name = "colCmoResMaId_Mat"
        '
        'colEmpMaId_Mat
        '
        Me.colEmpMaId_Mat.Name = "colEmpMaId_Mat"
        '
        'colCmoResQty_Mat
        '
        Me.colCmoResQty_Mat.Name = "colCmoResQty_Mat"
        '
        'colPrjMaId_Mat
        '
        Me.colPrjMaId_Mat.Name = "colPrjMaId_Mat"
        '
        'colCmoCosAssId_Mat
        '
        Me.colCmoCosAssId_Mat.Name = "colCmoCosAssId_Mat"
        '
        'colCmoResDate_Mat
        '
        Me.colCmoResDate_Mat.Name = "colCmoResDate_Mat"
        '
        'colCmoResDateTime_Mat
        '
        Me.colCmoResDateTime_Mat.Name = "colCmoResDateTime_Mat"
        '
        'nbcStatus
        '
        Me.nbcStatus.Dock = System.Windows.Forms.DockStyle.Left
        Me.nbcStatus.Location = New System.Drawing.Point(0, 168)
        Me.nbcStatus.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.nbcStatus.Name = "nbcStatus"
        Me.nbcStatus.OptionsNavPane.ExpandedWidth = 241
        Me.nbcStatus.OptionsNavPane.ShowExpandButton = False
        Me.nbcStatus.OptionsNavPane.ShowOverflowButton = False
        Me.nbcStatus.OptionsNavPane.ShowOverflowPanel = False
        Me.nbcStatus.OptionsNavPane.ShowSplitter = False
        Me.nbcStatus.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.nbcStatus.Size = New System.Drawing.Size(241, 467)
        Me.nbcStatus.StoreDefaultPaintStyleName = True
        Me.nbcStatus.TabIndex = 8
        Me.nbcStatus.Text = "NavBarControl1"
        '
        'frmTimeSheet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1412, 657)
        Me.Controls.Add(Me.grcTimeSheet)
        Me.Controls.Add(Me.nbcStatus)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmTimeSheet.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "frmTimeSheet"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Timesheets"
        CType(Me.dgvActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSelectProject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSelectCostAccountCol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcTimeSheet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTimeSheet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nbcStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcTimeSheet As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvTimeSheet As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colResourceSheetId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceSheetDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceSheetResponsibility As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTimeSheetLaborHours As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTimeSheetAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTimeSheetNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTimeSheetStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvActual As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colResourceActualUid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResource As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProject As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceNote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceStart As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTimeSheetLabor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnEnterTime As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSubmit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrStatus As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents nbcStatus As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents btnApprove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colTimeSheetAppBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTimeSheetAppDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnNewTimesheet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colCmoResMaId_Mat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmpMaId_Mat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResQty_Mat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId_Mat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosAssId_Mat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResMaNotes_Mat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResDate_Mat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnScheduleResources As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrScheduling As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemTimeEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents colCmoResDateTime_Mat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colResourceTimeType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnReject As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRptTimeEntries As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colResourceEndTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceActualStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnResetLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClockOutOverride As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOverrideClockIn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrTimeClock As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colTimeStartEntryType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTimeEndEntryType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceStartTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSelectProject As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents btnSelectCostAccountCol As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents colProjectNoDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostAccountDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceLibId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnTimesheetReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrAdmin As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
End Class
