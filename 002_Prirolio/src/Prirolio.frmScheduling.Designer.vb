<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmScheduling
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
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmScheduling))
        Dim TimeRuler1 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler2 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler4 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnSchedule = New DevExpress.XtraBars.BarButtonItem()
        Me.btnShowAllFuture = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGroupByProject = New DevExpress.XtraBars.BarButtonItem()
        Me.SwitchToDayViewItem1 = New DevExpress.XtraScheduler.UI.SwitchToDayViewItem()
        Me.SwitchToWorkWeekViewItem1 = New DevExpress.XtraScheduler.UI.SwitchToWorkWeekViewItem()
        Me.SwitchToWeekViewItem1 = New DevExpress.XtraScheduler.UI.SwitchToWeekViewItem()
        Me.SwitchToFullWeekViewItem1 = New DevExpress.XtraScheduler.UI.SwitchToFullWeekViewItem()
        Me.SwitchToMonthViewItem1 = New DevExpress.XtraScheduler.UI.SwitchToMonthViewItem()
        Me.SwitchToTimelineViewItem1 = New DevExpress.XtraScheduler.UI.SwitchToTimelineViewItem()
        Me.SwitchToGanttViewItem1 = New DevExpress.XtraScheduler.UI.SwitchToGanttViewItem()
        Me.SwitchToAgendaViewItem1 = New DevExpress.XtraScheduler.UI.SwitchToAgendaViewItem()
        Me.SwitchToYearViewItem1 = New DevExpress.XtraScheduler.UI.SwitchToYearViewItem()
        Me.SwitchTimeScalesItem1 = New DevExpress.XtraScheduler.UI.SwitchTimeScalesItem()
        Me.ChangeScaleWidthItem1 = New DevExpress.XtraScheduler.UI.ChangeScaleWidthItem()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.SwitchTimeScalesCaptionItem1 = New DevExpress.XtraScheduler.UI.SwitchTimeScalesCaptionItem()
        Me.SwitchCompressWeekendItem1 = New DevExpress.XtraScheduler.UI.SwitchCompressWeekendItem()
        Me.SwitchShowWorkTimeOnlyItem1 = New DevExpress.XtraScheduler.UI.SwitchShowWorkTimeOnlyItem()
        Me.SwitchCellsAutoHeightItem1 = New DevExpress.XtraScheduler.UI.SwitchCellsAutoHeightItem()
        Me.ChangeSnapToCellsUIItem1 = New DevExpress.XtraScheduler.UI.ChangeSnapToCellsUIItem()
        Me.EditAppointmentQueryItem1 = New DevExpress.XtraScheduler.UI.EditAppointmentQueryItem()
        Me.EditOccurrenceUICommandItem1 = New DevExpress.XtraScheduler.UI.EditOccurrenceUICommandItem()
        Me.EditSeriesUICommandItem1 = New DevExpress.XtraScheduler.UI.EditSeriesUICommandItem()
        Me.DeleteAppointmentsItem1 = New DevExpress.XtraScheduler.UI.DeleteAppointmentsItem()
        Me.DeleteOccurrenceItem1 = New DevExpress.XtraScheduler.UI.DeleteOccurrenceItem()
        Me.DeleteSeriesItem1 = New DevExpress.XtraScheduler.UI.DeleteSeriesItem()
        Me.SplitAppointmentItem1 = New DevExpress.XtraScheduler.UI.SplitAppointmentItem()
        Me.ChangeAppointmentStatusItem1 = New DevExpress.XtraScheduler.UI.ChangeAppointmentStatusItem()
        Me.ChangeAppointmentLabelItem1 = New DevExpress.XtraScheduler.UI.ChangeAppointmentLabelItem()
        Me.ToggleRecurrenceItem1 = New DevExpress.XtraScheduler.UI.ToggleRecurrenceItem()
        Me.ChangeAppointmentReminderItem1 = New DevExpress.XtraScheduler.UI.ChangeAppointmentReminderItem()
        Me.RepositoryItemDuration1 = New DevExpress.XtraScheduler.UI.RepositoryItemDuration()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.NewAppointmentItem1 = New DevExpress.XtraScheduler.UI.NewAppointmentItem()
        Me.NewRecurringAppointmentItem1 = New DevExpress.XtraScheduler.UI.NewRecurringAppointmentItem()
        Me.NavigateViewBackwardItem1 = New DevExpress.XtraScheduler.UI.NavigateViewBackwardItem()
        Me.NavigateViewForwardItem1 = New DevExpress.XtraScheduler.UI.NavigateViewForwardItem()
        Me.GotoTodayItem1 = New DevExpress.XtraScheduler.UI.GotoTodayItem()
        Me.ViewZoomInItem1 = New DevExpress.XtraScheduler.UI.ViewZoomInItem()
        Me.ViewZoomOutItem1 = New DevExpress.XtraScheduler.UI.ViewZoomOutItem()
        Me.GroupByNoneItem1 = New DevExpress.XtraScheduler.UI.GroupByNoneItem()
        Me.GroupByDateItem1 = New DevExpress.XtraScheduler.UI.GroupByDateItem()
        Me.GroupByResourceItem1 = New DevExpress.XtraScheduler.UI.GroupByResourceItem()
        Me.btnChangeCostAccount = New DevExpress.XtraBars.BarButtonItem()
        Me.CalendarToolsRibbonPageCategory1 = New DevExpress.XtraScheduler.UI.CalendarToolsRibbonPageCategory()
        Me.schResourceSchedule = New DevExpress.XtraScheduler.SchedulerControl()
        Me.sdsResourceSchedule = New DevExpress.XtraScheduler.SchedulerDataStorage(Me.components)
        Me.AppointmentRibbonPage1 = New DevExpress.XtraScheduler.UI.AppointmentRibbonPage()
        Me.ActionsRibbonPageGroup1 = New DevExpress.XtraScheduler.UI.ActionsRibbonPageGroup()
        Me.OptionsRibbonPageGroup1 = New DevExpress.XtraScheduler.UI.OptionsRibbonPageGroup()
        Me.rpgScheduling = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrScheduling = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrGrouping = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ViewRibbonPage1 = New DevExpress.XtraScheduler.UI.ViewRibbonPage()
        Me.ActiveViewRibbonPageGroup1 = New DevExpress.XtraScheduler.UI.ActiveViewRibbonPageGroup()
        Me.TimeScaleRibbonPageGroup1 = New DevExpress.XtraScheduler.UI.TimeScaleRibbonPageGroup()
        Me.LayoutRibbonPageGroup1 = New DevExpress.XtraScheduler.UI.LayoutRibbonPageGroup()
        Me.HomeRibbonPage1 = New DevExpress.XtraScheduler.UI.HomeRibbonPage()
        Me.AppointmentRibbonPageGroup1 = New DevExpress.XtraScheduler.UI.AppointmentRibbonPageGroup()
        Me.NavigatorRibbonPageGroup1 = New DevExpress.XtraScheduler.UI.NavigatorRibbonPageGroup()
        Me.ArrangeRibbonPageGroup1 = New DevExpress.XtraScheduler.UI.ArrangeRibbonPageGroup()
        Me.GroupByRibbonPageGroup1 = New DevExpress.XtraScheduler.UI.GroupByRibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.nbcScheduling = New DevExpress.XtraNavBar.NavBarControl()
        Me.nbgWeeks = New DevExpress.XtraNavBar.NavBarGroup()
        Me.grcResource = New DevExpress.XtraGrid.GridControl()
        Me.dgvResource = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colResourceScheduleUid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProject = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rilSchedCostAccounts = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colResourceNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceStartTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTimeEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.colResourceEnd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceEndTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tnpScheduling = New DevExpress.XtraBars.Navigation.TabPane()
        Me.tnpScheduleGrid = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tnpScheduler = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tnpResourceUtilzation = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcResourceUtilization = New DevExpress.XtraGrid.GridControl()
        Me.dgvResourceUtilization = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colResourceId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceType_Utilization = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTrade = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalHours = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlLeft = New DevExpress.XtraEditors.PanelControl()
        Me.pnlDates = New DevExpress.XtraEditors.PanelControl()
        Me.dteThru = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dteFrom = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SchedulerBarController1 = New DevExpress.XtraScheduler.UI.SchedulerBarController(Me.components)
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDuration1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.schResourceSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sdsResourceSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nbcScheduling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcResource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvResource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rilSchedCostAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tnpScheduling, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tnpScheduling.SuspendLayout()
        Me.tnpScheduleGrid.SuspendLayout()
        Me.tnpScheduler.SuspendLayout()
        Me.tnpResourceUtilzation.SuspendLayout()
        CType(Me.grcResourceUtilization, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvResourceUtilization, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLeft.SuspendLayout()
        CType(Me.pnlDates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDates.SuspendLayout()
        CType(Me.dteThru.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteThru.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerBarController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnSchedule, Me.btnShowAllFuture, Me.btnGroupByProject, Me.SwitchToDayViewItem1, Me.SwitchToWorkWeekViewItem1, Me.SwitchToWeekViewItem1, Me.SwitchToFullWeekViewItem1, Me.SwitchToMonthViewItem1, Me.SwitchToTimelineViewItem1, Me.SwitchToGanttViewItem1, Me.SwitchToAgendaViewItem1, Me.SwitchToYearViewItem1, Me.SwitchTimeScalesItem1, Me.ChangeScaleWidthItem1, Me.SwitchTimeScalesCaptionItem1, Me.SwitchCompressWeekendItem1, Me.SwitchShowWorkTimeOnlyItem1, Me.SwitchCellsAutoHeightItem1, Me.ChangeSnapToCellsUIItem1, Me.EditAppointmentQueryItem1, Me.EditOccurrenceUICommandItem1, Me.EditSeriesUICommandItem1, Me.DeleteAppointmentsItem1, Me.DeleteOccurrenceItem1, Me.DeleteSeriesItem1, Me.SplitAppointmentItem1, Me.ChangeAppointmentStatusItem1, Me.ChangeAppointmentLabelItem1, Me.ToggleRecurrenceItem1, Me.ChangeAppointmentReminderItem1, Me.btnRefresh, Me.btnDelete, Me.NewAppointmentItem1, Me.NewRecurringAppointmentItem1, Me.NavigateViewBackwardItem1, Me.NavigateViewForwardItem1, Me.GotoTodayItem1, Me.ViewZoomInItem1, Me.ViewZoomOutItem1, Me.GroupByNoneItem1, Me.GroupByDateItem1, Me.GroupByResourceItem1, Me.btnChangeCostAccount})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 45
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageCategories.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageCategory() {Me.CalendarToolsRibbonPageCategory1})
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgScheduling, Me.ViewRibbonPage1, Me.HomeRibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSpinEdit1, Me.RepositoryItemDuration1})
        Me.RibbonControl.Size = New System.Drawing.Size(1035, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnSchedule
        '
        Me.btnSchedule.Caption = "Schedule Labor"
        Me.btnSchedule.Id = 1
        Me.btnSchedule.Name = "btnSchedule"
        '
        'btnShowAllFuture
        '
        Me.btnShowAllFuture.Caption = "Show All Future Schedules"
        Me.btnShowAllFuture.Id = 2
        Me.btnShowAllFuture.ImageOptions.SvgImage = CType(resources.GetObject("btnShowAllFuture.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnShowAllFuture.Name = "btnShowAllFuture"
        '
        'btnGroupByProject
        '
        Me.btnGroupByProject.Caption = "Group by Project"
        Me.btnGroupByProject.Id = 3
        Me.btnGroupByProject.ImageOptions.SvgImage = CType(resources.GetObject("btnGroupByProject.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnGroupByProject.Name = "btnGroupByProject"
        '
        'SwitchToDayViewItem1
        '
        Me.SwitchToDayViewItem1.Id = 5
        Me.SwitchToDayViewItem1.Name = "SwitchToDayViewItem1"
        '
        'SwitchToWorkWeekViewItem1
        '
        Me.SwitchToWorkWeekViewItem1.Id = 6
        Me.SwitchToWorkWeekViewItem1.Name = "SwitchToWorkWeekViewItem1"
        '
        'SwitchToWeekViewItem1
        '
        Me.SwitchToWeekViewItem1.Id = 7
        Me.SwitchToWeekViewItem1.Name = "SwitchToWeekViewItem1"
        '
        'SwitchToFullWeekViewItem1
        '
        Me.SwitchToFullWeekViewItem1.Id = 8
        Me.SwitchToFullWeekViewItem1.Name = "SwitchToFullWeekViewItem1"
        '
        'SwitchToMonthViewItem1
        '
        Me.SwitchToMonthViewItem1.Id = 9
        Me.SwitchToMonthViewItem1.Name = "SwitchToMonthViewItem1"
        '
        'SwitchToTimelineViewItem1
        '
        Me.SwitchToTimelineViewItem1.Id = 10
        Me.SwitchToTimelineViewItem1.Name = "SwitchToTimelineViewItem1"
        '
        'SwitchToGanttViewItem1
        '
        Me.SwitchToGanttViewItem1.Id = 11
        Me.SwitchToGanttViewItem1.Name = "SwitchToGanttViewItem1"
        '
        'SwitchToAgendaViewItem1
        '
        Me.SwitchToAgendaViewItem1.Id = 12
        Me.SwitchToAgendaViewItem1.Name = "SwitchToAgendaViewItem1"
        '
        'SwitchToYearViewItem1
        '
        Me.SwitchToYearViewItem1.Id = 13
        Me.SwitchToYearViewItem1.Name = "SwitchToYearViewItem1"
        '
        'SwitchTimeScalesItem1
        '
        Me.SwitchTimeScalesItem1.Id = 14
        Me.SwitchTimeScalesItem1.Name = "SwitchTimeScalesItem1"
        '
        'ChangeScaleWidthItem1
        '
        Me.ChangeScaleWidthItem1.Edit = Me.RepositoryItemSpinEdit1
        Me.ChangeScaleWidthItem1.Id = 15
        Me.ChangeScaleWidthItem1.Name = "ChangeScaleWidthItem1"
        Me.ChangeScaleWidthItem1.UseCommandCaption = True
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.RepositoryItemSpinEdit1.MaxValue = New Decimal(New Integer() {200, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'SwitchTimeScalesCaptionItem1
        '
        Me.SwitchTimeScalesCaptionItem1.Id = 16
        Me.SwitchTimeScalesCaptionItem1.Name = "SwitchTimeScalesCaptionItem1"
        '
        'SwitchCompressWeekendItem1
        '
        Me.SwitchCompressWeekendItem1.Id = 17
        Me.SwitchCompressWeekendItem1.Name = "SwitchCompressWeekendItem1"
        '
        'SwitchShowWorkTimeOnlyItem1
        '
        Me.SwitchShowWorkTimeOnlyItem1.Id = 18
        Me.SwitchShowWorkTimeOnlyItem1.Name = "SwitchShowWorkTimeOnlyItem1"
        '
        'SwitchCellsAutoHeightItem1
        '
        Me.SwitchCellsAutoHeightItem1.Id = 19
        Me.SwitchCellsAutoHeightItem1.Name = "SwitchCellsAutoHeightItem1"
        '
        'ChangeSnapToCellsUIItem1
        '
        Me.ChangeSnapToCellsUIItem1.Id = 20
        Me.ChangeSnapToCellsUIItem1.Name = "ChangeSnapToCellsUIItem1"
        '
        'EditAppointmentQueryItem1
        '
        Me.EditAppointmentQueryItem1.Id = 21
        Me.EditAppointmentQueryItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.EditOccurrenceUICommandItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.EditSeriesUICommandItem1)})
        Me.EditAppointmentQueryItem1.Name = "EditAppointmentQueryItem1"
        Me.EditAppointmentQueryItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'EditOccurrenceUICommandItem1
        '
        Me.EditOccurrenceUICommandItem1.Id = 22
        Me.EditOccurrenceUICommandItem1.Name = "EditOccurrenceUICommandItem1"
        '
        'EditSeriesUICommandItem1
        '
        Me.EditSeriesUICommandItem1.Id = 23
        Me.EditSeriesUICommandItem1.Name = "EditSeriesUICommandItem1"
        '
        'DeleteAppointmentsItem1
        '
        Me.DeleteAppointmentsItem1.Id = 24
        Me.DeleteAppointmentsItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteOccurrenceItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteSeriesItem1)})
        Me.DeleteAppointmentsItem1.Name = "DeleteAppointmentsItem1"
        Me.DeleteAppointmentsItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'DeleteOccurrenceItem1
        '
        Me.DeleteOccurrenceItem1.Id = 25
        Me.DeleteOccurrenceItem1.Name = "DeleteOccurrenceItem1"
        '
        'DeleteSeriesItem1
        '
        Me.DeleteSeriesItem1.Id = 26
        Me.DeleteSeriesItem1.Name = "DeleteSeriesItem1"
        '
        'SplitAppointmentItem1
        '
        Me.SplitAppointmentItem1.Id = 27
        Me.SplitAppointmentItem1.Name = "SplitAppointmentItem1"
        '
        'ChangeAppointmentStatusItem1
        '
        Me.ChangeAppointmentStatusItem1.Id = 28
        Me.ChangeAppointmentStatusItem1.Name = "ChangeAppointmentStatusItem1"
        '
        'ChangeAppointmentLabelItem1
        '
        Me.ChangeAppointmentLabelItem1.Id = 29
        Me.ChangeAppointmentLabelItem1.Name = "ChangeAppointmentLabelItem1"
        '
        'ToggleRecurrenceItem1
        '
        Me.ToggleRecurrenceItem1.Id = 30
        Me.ToggleRecurrenceItem1.Name = "ToggleRecurrenceItem1"
        '
        'ChangeAppointmentReminderItem1
        '
        Me.ChangeAppointmentReminderItem1.Edit = Me.RepositoryItemDuration1
        Me.ChangeAppointmentReminderItem1.Id = 31
        Me.ChangeAppointmentReminderItem1.Name = "ChangeAppointmentReminderItem1"
        '
        'RepositoryItemDuration1
        '
        Me.RepositoryItemDuration1.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemDuration1.AutoHeight = False
        Me.RepositoryItemDuration1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDuration1.Name = "RepositoryItemDuration1"
        Me.RepositoryItemDuration1.ShowEmptyItem = True
        Me.RepositoryItemDuration1.ValidateOnEnterKey = True
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.Id = 32
        Me.btnRefresh.Name = "btnRefresh"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 33
        Me.btnDelete.Name = "btnDelete"
        '
        'NewAppointmentItem1
        '
        Me.NewAppointmentItem1.Id = 34
        Me.NewAppointmentItem1.Name = "NewAppointmentItem1"
        '
        'NewRecurringAppointmentItem1
        '
        Me.NewRecurringAppointmentItem1.Id = 35
        Me.NewRecurringAppointmentItem1.Name = "NewRecurringAppointmentItem1"
        '
        'NavigateViewBackwardItem1
        '
        Me.NavigateViewBackwardItem1.Id = 36
        Me.NavigateViewBackwardItem1.Name = "NavigateViewBackwardItem1"
        '
        'NavigateViewForwardItem1
        '
        Me.NavigateViewForwardItem1.Id = 37
        Me.NavigateViewForwardItem1.Name = "NavigateViewForwardItem1"
        '
        'GotoTodayItem1
        '
        Me.GotoTodayItem1.Id = 38
        Me.GotoTodayItem1.Name = "GotoTodayItem1"
        '
        'ViewZoomInItem1
        '
        Me.ViewZoomInItem1.Id = 39
        Me.ViewZoomInItem1.Name = "ViewZoomInItem1"
        '
        'ViewZoomOutItem1
        '
        Me.ViewZoomOutItem1.Id = 40
        Me.ViewZoomOutItem1.Name = "ViewZoomOutItem1"
        '
        'GroupByNoneItem1
        '
        Me.GroupByNoneItem1.Id = 41
        Me.GroupByNoneItem1.Name = "GroupByNoneItem1"
        '
        'GroupByDateItem1
        '
        Me.GroupByDateItem1.Id = 42
        Me.GroupByDateItem1.Name = "GroupByDateItem1"
        '
        'GroupByResourceItem1
        '
        Me.GroupByResourceItem1.Id = 43
        Me.GroupByResourceItem1.Name = "GroupByResourceItem1"
        '
        'btnChangeCostAccount
        '
        Me.btnChangeCostAccount.Caption = "Change Cost Account"
        Me.btnChangeCostAccount.Id = 44
        Me.btnChangeCostAccount.Name = "btnChangeCostAccount"
        '
        'CalendarToolsRibbonPageCategory1
        '
        Me.CalendarToolsRibbonPageCategory1.Control = Me.schResourceSchedule
        Me.CalendarToolsRibbonPageCategory1.Name = "CalendarToolsRibbonPageCategory1"
        Me.CalendarToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.AppointmentRibbonPage1})
        Me.CalendarToolsRibbonPageCategory1.Visible = False
        '
        'schResourceSchedule
        '
        Me.schResourceSchedule.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Timeline
        Me.schResourceSchedule.DataStorage = Me.sdsResourceSchedule
        Me.schResourceSchedule.Dock = System.Windows.Forms.DockStyle.Fill
        Me.schResourceSchedule.GroupType = DevExpress.XtraScheduler.SchedulerGroupType.[Date]
        Me.schResourceSchedule.Location = New System.Drawing.Point(0, 0)
        Me.schResourceSchedule.MenuManager = Me.RibbonControl
        Me.schResourceSchedule.Name = "schResourceSchedule"
        Me.schResourceSchedule.Size = New System.Drawing.Size(835, 396)
        Me.schResourceSchedule.Start = New Date(2024, 4, 15, 0, 0, 0, 0)
        Me.schResourceSchedule.TabIndex = 0
        Me.schResourceSchedule.Text = "Calendar"
        Me.schResourceSchedule.Views.DayView.TimeRulers.Add(TimeRuler1)
        Me.schResourceSchedule.Views.FullWeekView.Enabled = True
        Me.schResourceSchedule.Views.FullWeekView.TimeRulers.Add(TimeRuler2)
        Me.schResourceSchedule.Views.WorkWeekView.ShowWorkTimeOnly = True
        Me.schResourceSchedule.Views.WorkWeekView.TimeRulers.Add(TimeRuler4)
        Me.schResourceSchedule.Views.YearView.Enabled = False
        Me.schResourceSchedule.Views.YearView.UseOptimizedScrolling = False
        '
        'sdsResourceSchedule
        '
        Me.sdsResourceSchedule.AppointmentDependencies.AutoReload = False
        Me.sdsResourceSchedule.Appointments.Labels.CreateNewLabel(CType(0, Object), "None", "&None", System.Drawing.SystemColors.Window)
        Me.sdsResourceSchedule.Appointments.Labels.CreateNewLabel(CType(1, Object), "Important", "&Important", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(190, Byte), Integer)))
        Me.sdsResourceSchedule.Appointments.Labels.CreateNewLabel(CType(2, Object), "Business", "&Business", System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(255, Byte), Integer)))
        Me.sdsResourceSchedule.Appointments.Labels.CreateNewLabel(CType(3, Object), "Personal", "&Personal", System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(156, Byte), Integer)))
        Me.sdsResourceSchedule.Appointments.Labels.CreateNewLabel(CType(4, Object), "Vacation", "&Vacation", System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(199, Byte), Integer)))
        Me.sdsResourceSchedule.Appointments.Labels.CreateNewLabel(CType(5, Object), "Must Attend", "Must &Attend", System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(147, Byte), Integer)))
        Me.sdsResourceSchedule.Appointments.Labels.CreateNewLabel(CType(6, Object), "Travel Required", "&Travel Required", System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(255, Byte), Integer)))
        Me.sdsResourceSchedule.Appointments.Labels.CreateNewLabel(CType(7, Object), "Needs Preparation", "&Needs Preparation", System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(152, Byte), Integer)))
        Me.sdsResourceSchedule.Appointments.Labels.CreateNewLabel(CType(8, Object), "Birthday", "&Birthday", System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(233, Byte), Integer)))
        Me.sdsResourceSchedule.Appointments.Labels.CreateNewLabel(CType(9, Object), "Anniversary", "&Anniversary", System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(223, Byte), Integer)))
        Me.sdsResourceSchedule.Appointments.Labels.CreateNewLabel(CType(10, Object), "Phone Call", "Phone &Call", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(165, Byte), Integer)))
        '
        'AppointmentRibbonPage1
        '
        Me.AppointmentRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ActionsRibbonPageGroup1, Me.OptionsRibbonPageGroup1})
        Me.AppointmentRibbonPage1.Name = "AppointmentRibbonPage1"
        Me.AppointmentRibbonPage1.Visible = False
        '
        'ActionsRibbonPageGroup1
        '
        Me.ActionsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.ActionsRibbonPageGroup1.ItemLinks.Add(Me.EditAppointmentQueryItem1)
        Me.ActionsRibbonPageGroup1.ItemLinks.Add(Me.DeleteAppointmentsItem1)
        Me.ActionsRibbonPageGroup1.ItemLinks.Add(Me.SplitAppointmentItem1)
        Me.ActionsRibbonPageGroup1.Name = "ActionsRibbonPageGroup1"
        '
        'OptionsRibbonPageGroup1
        '
        Me.OptionsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.OptionsRibbonPageGroup1.ItemLinks.Add(Me.ChangeAppointmentStatusItem1)
        Me.OptionsRibbonPageGroup1.ItemLinks.Add(Me.ChangeAppointmentLabelItem1)
        Me.OptionsRibbonPageGroup1.ItemLinks.Add(Me.ToggleRecurrenceItem1)
        Me.OptionsRibbonPageGroup1.ItemLinks.Add(Me.ChangeAppointmentReminderItem1)
        Me.OptionsRibbonPageGroup1.Name = "OptionsRibbonPageGroup1"
        '
        'rpgScheduling
        '
        Me.rpgScheduling.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrScheduling, Me.pgrGrouping})
        Me.rpgScheduling.MergeOrder = 0
        Me.rpgScheduling.Name = "rpgScheduling"
        Me.rpgScheduling.Text = "Home"
        '
        'pgrScheduling
        '
        Me.pgrScheduling.ItemLinks.Add(Me.btnSchedule)
        Me.pgrScheduling.ItemLinks.Add(Me.btnShowAllFuture)
        Me.pgrScheduling.ItemLinks.Add(Me.btnDelete)
        Me.pgrScheduling.ItemLinks.Add(Me.btnRefresh)
        Me.pgrScheduling.ItemLinks.Add(Me.btnChangeCostAccount)
        Me.pgrScheduling.MergeOrder = 0
        Me.pgrScheduling.Name = "pgrScheduling"
        Me.pgrScheduling.Text = "Scheduling"
        '
        'pgrGrouping
        '
        Me.pgrGrouping.ItemLinks.Add(Me.btnGroupByProject)
        Me.pgrGrouping.MergeOrder = 0
        Me.pgrGrouping.Name = "pgrGrouping"
        Me.pgrGrouping.Text = "Grouping"
        '
        'ViewRibbonPage1
        '
        Me.ViewRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ActiveViewRibbonPageGroup1, Me.TimeScaleRibbonPageGroup1, Me.LayoutRibbonPageGroup1})
        Me.ViewRibbonPage1.Name = "ViewRibbonPage1"
        '
        'ActiveViewRibbonPageGroup1
        '
        Me.ActiveViewRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.ActiveViewRibbonPageGroup1.ItemLinks.Add(Me.SwitchToDayViewItem1)
        Me.ActiveViewRibbonPageGroup1.ItemLinks.Add(Me.SwitchToWorkWeekViewItem1)
        Me.ActiveViewRibbonPageGroup1.ItemLinks.Add(Me.SwitchToWeekViewItem1)
        Me.ActiveViewRibbonPageGroup1.ItemLinks.Add(Me.SwitchToFullWeekViewItem1)
        Me.ActiveViewRibbonPageGroup1.ItemLinks.Add(Me.SwitchToMonthViewItem1)
        Me.ActiveViewRibbonPageGroup1.ItemLinks.Add(Me.SwitchToTimelineViewItem1)
        Me.ActiveViewRibbonPageGroup1.ItemLinks.Add(Me.SwitchToGanttViewItem1)
        Me.ActiveViewRibbonPageGroup1.ItemLinks.Add(Me.SwitchToAgendaViewItem1)
        Me.ActiveViewRibbonPageGroup1.ItemLinks.Add(Me.SwitchToYearViewItem1)
        Me.ActiveViewRibbonPageGroup1.Name = "ActiveViewRibbonPageGroup1"
        '
        'TimeScaleRibbonPageGroup1
        '
        Me.TimeScaleRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.TimeScaleRibbonPageGroup1.ItemLinks.Add(Me.SwitchTimeScalesItem1)
        Me.TimeScaleRibbonPageGroup1.ItemLinks.Add(Me.ChangeScaleWidthItem1)
        Me.TimeScaleRibbonPageGroup1.ItemLinks.Add(Me.SwitchTimeScalesCaptionItem1)
        Me.TimeScaleRibbonPageGroup1.Name = "TimeScaleRibbonPageGroup1"
        '
        'LayoutRibbonPageGroup1
        '
        Me.LayoutRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.LayoutRibbonPageGroup1.ItemLinks.Add(Me.SwitchCompressWeekendItem1)
        Me.LayoutRibbonPageGroup1.ItemLinks.Add(Me.SwitchShowWorkTimeOnlyItem1)
        Me.LayoutRibbonPageGroup1.ItemLinks.Add(Me.SwitchCellsAutoHeightItem1)
        Me.LayoutRibbonPageGroup1.ItemLinks.Add(Me.ChangeSnapToCellsUIItem1)
        Me.LayoutRibbonPageGroup1.Name = "LayoutRibbonPageGroup1"
        '
        'HomeRibbonPage1
        '
        Me.HomeRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.AppointmentRibbonPageGroup1, Me.NavigatorRibbonPageGroup1, Me.ArrangeRibbonPageGroup1, Me.GroupByRibbonPageGroup1})
        Me.HomeRibbonPage1.Name = "HomeRibbonPage1"
        Me.HomeRibbonPage1.Text = "Calendar"
        '
        'AppointmentRibbonPageGroup1
        '
        Me.AppointmentRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.AppointmentRibbonPageGroup1.ItemLinks.Add(Me.NewAppointmentItem1)
        Me.AppointmentRibbonPageGroup1.ItemLinks.Add(Me.NewRecurringAppointmentItem1)
        Me.AppointmentRibbonPageGroup1.Name = "AppointmentRibbonPageGroup1"
        '
        'NavigatorRibbonPageGroup1
        '
        Me.NavigatorRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavigatorRibbonPageGroup1.ItemLinks.Add(Me.NavigateViewBackwardItem1)
        Me.NavigatorRibbonPageGroup1.ItemLinks.Add(Me.NavigateViewForwardItem1)
        Me.NavigatorRibbonPageGroup1.ItemLinks.Add(Me.GotoTodayItem1)
        Me.NavigatorRibbonPageGroup1.ItemLinks.Add(Me.ViewZoomInItem1)
        Me.NavigatorRibbonPageGroup1.ItemLinks.Add(Me.ViewZoomOutItem1)
        Me.NavigatorRibbonPageGroup1.Name = "NavigatorRibbonPageGroup1"
        '
        'ArrangeRibbonPageGroup1
        '
        Me.ArrangeRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.ArrangeRibbonPageGroup1.ItemLinks.Add(Me.SwitchToDayViewItem1)
        Me.ArrangeRibbonPageGroup1.ItemLinks.Add(Me.SwitchToWorkWeekViewItem1)
        Me.ArrangeRibbonPageGroup1.ItemLinks.Add(Me.SwitchToWeekViewItem1)
        Me.ArrangeRibbonPageGroup1.ItemLinks.Add(Me.SwitchToFullWeekViewItem1)
        Me.ArrangeRibbonPageGroup1.ItemLinks.Add(Me.SwitchToMonthViewItem1)
        Me.ArrangeRibbonPageGroup1.ItemLinks.Add(Me.SwitchToTimelineViewItem1)
        Me.ArrangeRibbonPageGroup1.ItemLinks.Add(Me.SwitchToGanttViewItem1)
        Me.ArrangeRibbonPageGroup1.ItemLinks.Add(Me.SwitchToAgendaViewItem1)
        Me.ArrangeRibbonPageGroup1.ItemLinks.Add(Me.SwitchToYearViewItem1)
        Me.ArrangeRibbonPageGroup1.Name = "ArrangeRibbonPageGroup1"
        '
        'GroupByRibbonPageGroup1
        '
        Me.GroupByRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.GroupByRibbonPageGroup1.ItemLinks.Add(Me.GroupByNoneItem1)
        Me.GroupByRibbonPageGroup1.ItemLinks.Add(Me.GroupByDateItem1)
        Me.GroupByRibbonPageGroup1.ItemLinks.Add(Me.GroupByResourceItem1)
        Me.GroupByRibbonPageGroup1.Name = "GroupByRibbonPageGroup1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 663)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1035, 22)
        '
        'nbcScheduling
        '
        Me.nbcScheduling.ActiveGroup = Me.nbgWeeks
        Me.nbcScheduling.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nbcScheduling.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.nbgWeeks})
        Me.nbcScheduling.Location = New System.Drawing.Point(2, 118)
        Me.nbcScheduling.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.nbcScheduling.Name = "nbcScheduling"
        Me.nbcScheduling.OptionsNavPane.ExpandedWidth = 196
        Me.nbcScheduling.OptionsNavPane.ShowExpandButton = False
        Me.nbcScheduling.OptionsNavPane.ShowOverflowButton = False
        Me.nbcScheduling.OptionsNavPane.ShowOverflowPanel = False
        Me.nbcScheduling.OptionsNavPane.ShowSplitter = False
        Me.nbcScheduling.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.nbcScheduling.Size = New System.Drawing.Size(196, 375)
        Me.nbcScheduling.StoreDefaultPaintStyleName = True
        Me.nbcScheduling.TabIndex = 5
        Me.nbcScheduling.Text = "NavBarControl1"
        '
        'nbgWeeks
        '
        Me.nbgWeeks.Caption = "Weeks"
        Me.nbgWeeks.Expanded = True
        Me.nbgWeeks.Name = "nbgWeeks"
        '
        'grcResource
        '
        Me.grcResource.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcResource.Location = New System.Drawing.Point(0, 0)
        Me.grcResource.MainView = Me.dgvResource
        Me.grcResource.MenuManager = Me.RibbonControl
        Me.grcResource.Name = "grcResource"
        Me.grcResource.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTimeEdit1, Me.rilSchedCostAccounts})
        Me.grcResource.Size = New System.Drawing.Size(835, 455)
        Me.grcResource.TabIndex = 8
        Me.grcResource.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvResource})
        '
        'dgvResource
        '
        Me.dgvResource.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colResourceScheduleUid, Me.colResource, Me.colResourceQty, Me.colProject, Me.colCostAccount, Me.colResourceNote, Me.colResourceDate, Me.colResourceStartTime, Me.colResourceEnd, Me.colResourceEndTime, Me.colResourceUm, Me.colResourceType})
        Me.dgvResource.DetailHeight = 1500
        Me.dgvResource.GridControl = Me.grcResource
        Me.dgvResource.GroupCount = 2
        Me.dgvResource.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ResourceQty", Me.colResourceQty, "")})
        Me.dgvResource.Name = "dgvResource"
        Me.dgvResource.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvResource.OptionsSelection.MultiSelect = True
        Me.dgvResource.OptionsView.ColumnAutoWidth = False
        Me.dgvResource.OptionsView.ShowGroupedColumns = True
        Me.dgvResource.OptionsView.ShowGroupPanel = False
        Me.dgvResource.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colResourceType, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colResource, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colResourceDate, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvResource.ViewCaption = "Sched Labor"
        '
        'colResourceScheduleUid
        '
        Me.colResourceScheduleUid.Caption = "ID"
        Me.colResourceScheduleUid.FieldName = "ResourceScheduleUid"
        Me.colResourceScheduleUid.Name = "colResourceScheduleUid"
        Me.colResourceScheduleUid.OptionsColumn.AllowEdit = False
        Me.colResourceScheduleUid.OptionsColumn.ReadOnly = True
        '
        'colResource
        '
        Me.colResource.Caption = "Resource"
        Me.colResource.FieldName = "Resource"
        Me.colResource.Name = "colResource"
        Me.colResource.OptionsColumn.ReadOnly = True
        Me.colResource.Visible = True
        Me.colResource.VisibleIndex = 0
        Me.colResource.Width = 261
        '
        'colResourceQty
        '
        Me.colResourceQty.Caption = "Quantity"
        Me.colResourceQty.FieldName = "ResourceQty"
        Me.colResourceQty.Name = "colResourceQty"
        Me.colResourceQty.Visible = True
        Me.colResourceQty.VisibleIndex = 2
        Me.colResourceQty.Width = 89
        '
        'colProject
        '
        Me.colProject.Caption = "Project"
        Me.colProject.FieldName = "Project"
        Me.colProject.Name = "colProject"
        Me.colProject.OptionsColumn.ReadOnly = True
        Me.colProject.Visible = True
        Me.colProject.VisibleIndex = 7
        Me.colProject.Width = 247
        '
        'colCostAccount
        '
        Me.colCostAccount.Caption = "Cost Account"
        Me.colCostAccount.ColumnEdit = Me.rilSchedCostAccounts
        Me.colCostAccount.FieldName = "CostAccount"
        Me.colCostAccount.Name = "colCostAccount"
        Me.colCostAccount.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowForFocusedRow
        Me.colCostAccount.Visible = True
        Me.colCostAccount.VisibleIndex = 8
        Me.colCostAccount.Width = 279
        '
        'rilSchedCostAccounts
        '
        Me.rilSchedCostAccounts.AutoHeight = False
        Me.rilSchedCostAccounts.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.rilSchedCostAccounts.Name = "rilSchedCostAccounts"
        Me.rilSchedCostAccounts.PopupView = Me.RepositoryItemGridLookUpEdit1View
        '
        'RepositoryItemGridLookUpEdit1View
        '
        Me.RepositoryItemGridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        Me.RepositoryItemGridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colResourceNote
        '
        Me.colResourceNote.Caption = "ResourceNote"
        Me.colResourceNote.FieldName = "ResourceNote"
        Me.colResourceNote.Name = "colResourceNote"
        Me.colResourceNote.Visible = True
        Me.colResourceNote.VisibleIndex = 9
        Me.colResourceNote.Width = 507
        '
        'colResourceDate
        '
        Me.colResourceDate.Caption = "Resource Date"
        Me.colResourceDate.FieldName = "ResourceDate"
        Me.colResourceDate.Name = "colResourceDate"
        Me.colResourceDate.Visible = True
        Me.colResourceDate.VisibleIndex = 4
        Me.colResourceDate.Width = 150
        '
        'colResourceStartTime
        '
        Me.colResourceStartTime.Caption = "Resource Start Time"
        Me.colResourceStartTime.ColumnEdit = Me.RepositoryItemTimeEdit1
        Me.colResourceStartTime.FieldName = "ResourceStartTime"
        Me.colResourceStartTime.Name = "colResourceStartTime"
        Me.colResourceStartTime.Visible = True
        Me.colResourceStartTime.VisibleIndex = 5
        Me.colResourceStartTime.Width = 150
        '
        'RepositoryItemTimeEdit1
        '
        Me.RepositoryItemTimeEdit1.AutoHeight = False
        Me.RepositoryItemTimeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit1.DisplayFormat.FormatString = "t"
        Me.RepositoryItemTimeEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemTimeEdit1.EditFormat.FormatString = "t"
        Me.RepositoryItemTimeEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemTimeEdit1.MaskSettings.Set("mask", "t")
        Me.RepositoryItemTimeEdit1.Name = "RepositoryItemTimeEdit1"
        Me.RepositoryItemTimeEdit1.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        '
        'colResourceEnd
        '
        Me.colResourceEnd.Name = "colResourceEnd"
        '
        'colResourceEndTime
        '
        Me.colResourceEndTime.Caption = "Resource End Time"
        Me.colResourceEndTime.ColumnEdit = Me.RepositoryItemTimeEdit1
        Me.colResourceEndTime.FieldName = "ResourceEndTime"
        Me.colResourceEndTime.Name = "colResourceEndTime"
        Me.colResourceEndTime.Visible = True
        Me.colResourceEndTime.VisibleIndex = 6
        Me.colResourceEndTime.Width = 149
        '
        'colResourceUm
        '
        Me.colResourceUm.Caption = "UM"
        Me.colResourceUm.FieldName = "ResourceUm"
        Me.colResourceUm.Name = "colResourceUm"
        Me.colResourceUm.OptionsColumn.ReadOnly = True
        Me.colResourceUm.Visible = True
        Me.colResourceUm.VisibleIndex = 3
        '
        'colResourceType
        '
        Me.colResourceType.Caption = "Resource Type"
        Me.colResourceType.FieldName = "ResourceType"
        Me.colResourceType.Name = "colResourceType"
        Me.colResourceType.Visible = True
        Me.colResourceType.VisibleIndex = 1
        Me.colResourceType.Width = 138
        '
        'tnpScheduling
        '
        Me.tnpScheduling.Controls.Add(Me.tnpScheduleGrid)
        Me.tnpScheduling.Controls.Add(Me.tnpScheduler)
        Me.tnpScheduling.Controls.Add(Me.tnpResourceUtilzation)
        Me.tnpScheduling.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tnpScheduling.Location = New System.Drawing.Point(200, 168)
        Me.tnpScheduling.Name = "tnpScheduling"
        Me.tnpScheduling.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.tnpScheduleGrid, Me.tnpScheduler, Me.tnpResourceUtilzation})
        Me.tnpScheduling.RegularSize = New System.Drawing.Size(835, 495)
        Me.tnpScheduling.SelectedPage = Me.tnpScheduleGrid
        Me.tnpScheduling.Size = New System.Drawing.Size(835, 495)
        Me.tnpScheduling.TabIndex = 11
        Me.tnpScheduling.Text = "tabScheduling"
        '
        'tnpScheduleGrid
        '
        Me.tnpScheduleGrid.Caption = "Schedule Grid"
        Me.tnpScheduleGrid.Controls.Add(Me.grcResource)
        Me.tnpScheduleGrid.Name = "tnpScheduleGrid"
        Me.tnpScheduleGrid.Size = New System.Drawing.Size(835, 455)
        '
        'tnpScheduler
        '
        Me.tnpScheduler.Caption = "Calendar"
        Me.tnpScheduler.Controls.Add(Me.schResourceSchedule)
        Me.tnpScheduler.Name = "tnpScheduler"
        Me.tnpScheduler.Size = New System.Drawing.Size(835, 396)
        '
        'tnpResourceUtilzation
        '
        Me.tnpResourceUtilzation.Caption = "Resource Utilization"
        Me.tnpResourceUtilzation.Controls.Add(Me.grcResourceUtilization)
        Me.tnpResourceUtilzation.Name = "tnpResourceUtilzation"
        Me.tnpResourceUtilzation.Size = New System.Drawing.Size(835, 396)
        '
        'grcResourceUtilization
        '
        Me.grcResourceUtilization.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcResourceUtilization.Location = New System.Drawing.Point(0, 0)
        Me.grcResourceUtilization.MainView = Me.dgvResourceUtilization
        Me.grcResourceUtilization.MenuManager = Me.RibbonControl
        Me.grcResourceUtilization.Name = "grcResourceUtilization"
        Me.grcResourceUtilization.Size = New System.Drawing.Size(835, 396)
        Me.grcResourceUtilization.TabIndex = 0
        Me.grcResourceUtilization.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvResourceUtilization})
        '
        'dgvResourceUtilization
        '
        Me.dgvResourceUtilization.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colResourceId, Me.colResourceDesc, Me.colResourceType_Utilization, Me.colTrade, Me.colTotalHours})
        Me.dgvResourceUtilization.GridControl = Me.grcResourceUtilization
        Me.dgvResourceUtilization.Name = "dgvResourceUtilization"
        Me.dgvResourceUtilization.OptionsView.ColumnAutoWidth = False
        '
        'colResourceId
        '
        Me.colResourceId.Caption = "Resource Id"
        Me.colResourceId.FieldName = "CmoResLiUi"
        Me.colResourceId.Name = "colResourceId"
        '
        'colResourceDesc
        '
        Me.colResourceDesc.Caption = "Description"
        Me.colResourceDesc.FieldName = "CmoResLiDe"
        Me.colResourceDesc.Name = "colResourceDesc"
        Me.colResourceDesc.Visible = True
        Me.colResourceDesc.VisibleIndex = 0
        Me.colResourceDesc.Width = 139
        '
        'colResourceType_Utilization
        '
        Me.colResourceType_Utilization.Caption = "Resource Type"
        Me.colResourceType_Utilization.FieldName = "CmoResLiTy"
        Me.colResourceType_Utilization.Name = "colResourceType_Utilization"
        Me.colResourceType_Utilization.Visible = True
        Me.colResourceType_Utilization.VisibleIndex = 2
        Me.colResourceType_Utilization.Width = 154
        '
        'colTrade
        '
        Me.colTrade.Caption = "Trade"
        Me.colTrade.FieldName = "Trade"
        Me.colTrade.Name = "colTrade"
        Me.colTrade.Visible = True
        Me.colTrade.VisibleIndex = 3
        Me.colTrade.Width = 162
        '
        'colTotalHours
        '
        Me.colTotalHours.Caption = "Quantity"
        Me.colTotalHours.FieldName = "Quantity"
        Me.colTotalHours.Name = "colTotalHours"
        Me.colTotalHours.Visible = True
        Me.colTotalHours.VisibleIndex = 1
        Me.colTotalHours.Width = 150
        '
        'pnlLeft
        '
        Me.pnlLeft.Controls.Add(Me.nbcScheduling)
        Me.pnlLeft.Controls.Add(Me.pnlDates)
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Location = New System.Drawing.Point(0, 168)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(200, 495)
        Me.pnlLeft.TabIndex = 12
        '
        'pnlDates
        '
        Me.pnlDates.Controls.Add(Me.dteThru)
        Me.pnlDates.Controls.Add(Me.LabelControl2)
        Me.pnlDates.Controls.Add(Me.dteFrom)
        Me.pnlDates.Controls.Add(Me.LabelControl1)
        Me.pnlDates.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlDates.Location = New System.Drawing.Point(2, 2)
        Me.pnlDates.Name = "pnlDates"
        Me.pnlDates.Size = New System.Drawing.Size(196, 116)
        Me.pnlDates.TabIndex = 0
        '
        'dteThru
        '
        Me.dteThru.Dock = System.Windows.Forms.DockStyle.Top
        Me.dteThru.EditValue = Nothing
        Me.dteThru.Location = New System.Drawing.Point(2, 56)
        Me.dteThru.MenuManager = Me.RibbonControl
        Me.dteThru.Name = "dteThru"
        Me.dteThru.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteThru.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteThru.Size = New System.Drawing.Size(192, 22)
        Me.dteThru.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Location = New System.Drawing.Point(2, 40)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(57, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Date Thru"
        '
        'dteFrom
        '
        Me.dteFrom.Dock = System.Windows.Forms.DockStyle.Top
        Me.dteFrom.EditValue = Nothing
        Me.dteFrom.Location = New System.Drawing.Point(2, 18)
        Me.dteFrom.MenuManager = Me.RibbonControl
        Me.dteFrom.Name = "dteFrom"
        Me.dteFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFrom.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFrom.Size = New System.Drawing.Size(192, 22)
        Me.dteFrom.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Date From"
        '
        'SchedulerBarController1
        '
        Me.SchedulerBarController1.BarItems.Add(Me.SwitchToDayViewItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.SwitchToWorkWeekViewItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.SwitchToWeekViewItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.SwitchToFullWeekViewItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.SwitchToMonthViewItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.SwitchToTimelineViewItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.SwitchToGanttViewItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.SwitchToAgendaViewItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.SwitchToYearViewItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.SwitchTimeScalesItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.ChangeScaleWidthItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.SwitchTimeScalesCaptionItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.SwitchCompressWeekendItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.SwitchShowWorkTimeOnlyItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.SwitchCellsAutoHeightItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.ChangeSnapToCellsUIItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.EditOccurrenceUICommandItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.EditSeriesUICommandItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.EditAppointmentQueryItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.DeleteOccurrenceItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.DeleteSeriesItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.DeleteAppointmentsItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.SplitAppointmentItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.ChangeAppointmentStatusItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.ChangeAppointmentLabelItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.ToggleRecurrenceItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.ChangeAppointmentReminderItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.NewAppointmentItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.NewRecurringAppointmentItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.NavigateViewBackwardItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.NavigateViewForwardItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.GotoTodayItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.ViewZoomInItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.ViewZoomOutItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.GroupByNoneItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.GroupByDateItem1)
        Me.SchedulerBarController1.BarItems.Add(Me.GroupByResourceItem1)
        Me.SchedulerBarController1.Control = Me.schResourceSchedule
        '
        'frmScheduling
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1035, 685)
        Me.Controls.Add(Me.tnpScheduling)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Name = "frmScheduling"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Schedule Grid"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDuration1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.schResourceSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sdsResourceSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nbcScheduling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcResource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvResource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rilSchedCostAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tnpScheduling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tnpScheduling.ResumeLayout(False)
        Me.tnpScheduleGrid.ResumeLayout(False)
        Me.tnpScheduler.ResumeLayout(False)
        Me.tnpResourceUtilzation.ResumeLayout(False)
        CType(Me.grcResourceUtilization, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvResourceUtilization, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLeft.ResumeLayout(False)
        CType(Me.pnlDates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDates.ResumeLayout(False)
        Me.pnlDates.PerformLayout()
        CType(Me.dteThru.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteThru.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerBarController1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgScheduling As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrScheduling As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents nbcScheduling As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents nbgWeeks As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents grcResource As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvResource As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colResourceScheduleUid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResource As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProject As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceNote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceStart As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceStartTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSchedule As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemTimeEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents btnShowAllFuture As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGroupByProject As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrGrouping As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colResourceEnd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceEndTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tnpScheduling As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents tnpScheduleGrid As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tnpScheduler As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents schResourceSchedule As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents sdsResourceSchedule As DevExpress.XtraScheduler.SchedulerDataStorage
    Friend WithEvents pnlLeft As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlDates As DevExpress.XtraEditors.PanelControl
    Friend WithEvents dteThru As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteFrom As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SwitchToDayViewItem1 As DevExpress.XtraScheduler.UI.SwitchToDayViewItem
    Friend WithEvents SwitchToWorkWeekViewItem1 As DevExpress.XtraScheduler.UI.SwitchToWorkWeekViewItem
    Friend WithEvents SwitchToWeekViewItem1 As DevExpress.XtraScheduler.UI.SwitchToWeekViewItem
    Friend WithEvents SwitchToFullWeekViewItem1 As DevExpress.XtraScheduler.UI.SwitchToFullWeekViewItem
    Friend WithEvents SwitchToMonthViewItem1 As DevExpress.XtraScheduler.UI.SwitchToMonthViewItem
    Friend WithEvents SwitchToTimelineViewItem1 As DevExpress.XtraScheduler.UI.SwitchToTimelineViewItem
    Friend WithEvents SwitchToGanttViewItem1 As DevExpress.XtraScheduler.UI.SwitchToGanttViewItem
    Friend WithEvents SwitchToAgendaViewItem1 As DevExpress.XtraScheduler.UI.SwitchToAgendaViewItem
    Friend WithEvents SwitchToYearViewItem1 As DevExpress.XtraScheduler.UI.SwitchToYearViewItem
    Friend WithEvents SwitchTimeScalesItem1 As DevExpress.XtraScheduler.UI.SwitchTimeScalesItem
    Friend WithEvents ChangeScaleWidthItem1 As DevExpress.XtraScheduler.UI.ChangeScaleWidthItem
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents SwitchTimeScalesCaptionItem1 As DevExpress.XtraScheduler.UI.SwitchTimeScalesCaptionItem
    Friend WithEvents SwitchCompressWeekendItem1 As DevExpress.XtraScheduler.UI.SwitchCompressWeekendItem
    Friend WithEvents SwitchShowWorkTimeOnlyItem1 As DevExpress.XtraScheduler.UI.SwitchShowWorkTimeOnlyItem
    Friend WithEvents SwitchCellsAutoHeightItem1 As DevExpress.XtraScheduler.UI.SwitchCellsAutoHeightItem
    Friend WithEvents ChangeSnapToCellsUIItem1 As DevExpress.XtraScheduler.UI.ChangeSnapToCellsUIItem
    Friend WithEvents EditAppointmentQueryItem1 As DevExpress.XtraScheduler.UI.EditAppointmentQueryItem
    Friend WithEvents EditOccurrenceUICommandItem1 As DevExpress.XtraScheduler.UI.EditOccurrenceUICommandItem
    Friend WithEvents EditSeriesUICommandItem1 As DevExpress.XtraScheduler.UI.EditSeriesUICommandItem
    Friend WithEvents DeleteAppointmentsItem1 As DevExpress.XtraScheduler.UI.DeleteAppointmentsItem
    Friend WithEvents DeleteOccurrenceItem1 As DevExpress.XtraScheduler.UI.DeleteOccurrenceItem
    Friend WithEvents DeleteSeriesItem1 As DevExpress.XtraScheduler.UI.DeleteSeriesItem
    Friend WithEvents SplitAppointmentItem1 As DevExpress.XtraScheduler.UI.SplitAppointmentItem
    Friend WithEvents ChangeAppointmentStatusItem1 As DevExpress.XtraScheduler.UI.ChangeAppointmentStatusItem
    Friend WithEvents ChangeAppointmentLabelItem1 As DevExpress.XtraScheduler.UI.ChangeAppointmentLabelItem
    Friend WithEvents ToggleRecurrenceItem1 As DevExpress.XtraScheduler.UI.ToggleRecurrenceItem
    Friend WithEvents ChangeAppointmentReminderItem1 As DevExpress.XtraScheduler.UI.ChangeAppointmentReminderItem
    Friend WithEvents RepositoryItemDuration1 As DevExpress.XtraScheduler.UI.RepositoryItemDuration
    Friend WithEvents CalendarToolsRibbonPageCategory1 As DevExpress.XtraScheduler.UI.CalendarToolsRibbonPageCategory
    Friend WithEvents AppointmentRibbonPage1 As DevExpress.XtraScheduler.UI.AppointmentRibbonPage
    Friend WithEvents ActionsRibbonPageGroup1 As DevExpress.XtraScheduler.UI.ActionsRibbonPageGroup
    Friend WithEvents OptionsRibbonPageGroup1 As DevExpress.XtraScheduler.UI.OptionsRibbonPageGroup
    Friend WithEvents ViewRibbonPage1 As DevExpress.XtraScheduler.UI.ViewRibbonPage
    Friend WithEvents ActiveViewRibbonPageGroup1 As DevExpress.XtraScheduler.UI.ActiveViewRibbonPageGroup
    Friend WithEvents TimeScaleRibbonPageGroup1 As DevExpress.XtraScheduler.UI.TimeScaleRibbonPageGroup
    Friend WithEvents LayoutRibbonPageGroup1 As DevExpress.XtraScheduler.UI.LayoutRibbonPageGroup
    Friend WithEvents SchedulerBarController1 As DevExpress.XtraScheduler.UI.SchedulerBarController
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tnpResourceUtilzation As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents grcResourceUtilization As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvResourceUtilization As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colResourceId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceType_Utilization As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTrade As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalHours As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NewAppointmentItem1 As DevExpress.XtraScheduler.UI.NewAppointmentItem
    Friend WithEvents NewRecurringAppointmentItem1 As DevExpress.XtraScheduler.UI.NewRecurringAppointmentItem
    Friend WithEvents NavigateViewBackwardItem1 As DevExpress.XtraScheduler.UI.NavigateViewBackwardItem
    Friend WithEvents NavigateViewForwardItem1 As DevExpress.XtraScheduler.UI.NavigateViewForwardItem
    Friend WithEvents GotoTodayItem1 As DevExpress.XtraScheduler.UI.GotoTodayItem
    Friend WithEvents ViewZoomInItem1 As DevExpress.XtraScheduler.UI.ViewZoomInItem
    Friend WithEvents ViewZoomOutItem1 As DevExpress.XtraScheduler.UI.ViewZoomOutItem
    Friend WithEvents GroupByNoneItem1 As DevExpress.XtraScheduler.UI.GroupByNoneItem
    Friend WithEvents GroupByDateItem1 As DevExpress.XtraScheduler.UI.GroupByDateItem
    Friend WithEvents GroupByResourceItem1 As DevExpress.XtraScheduler.UI.GroupByResourceItem
    Friend WithEvents HomeRibbonPage1 As DevExpress.XtraScheduler.UI.HomeRibbonPage
    Friend WithEvents AppointmentRibbonPageGroup1 As DevExpress.XtraScheduler.UI.AppointmentRibbonPageGroup
    Friend WithEvents NavigatorRibbonPageGroup1 As DevExpress.XtraScheduler.UI.NavigatorRibbonPageGroup
    Friend WithEvents ArrangeRibbonPageGroup1 As DevExpress.XtraScheduler.UI.ArrangeRibbonPageGroup
    Friend WithEvents GroupByRibbonPageGroup1 As DevExpress.XtraScheduler.UI.GroupByRibbonPageGroup
    Friend WithEvents rilSchedCostAccounts As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnChangeCostAccount As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colResourceDate As DevExpress.XtraGrid.Columns.GridColumn
End Class
