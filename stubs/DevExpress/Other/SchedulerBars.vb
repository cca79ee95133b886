' Stand-in for DevExpress (DevExpress.XtraScheduler.UI): the scheduler's ribbon items, pages and bar controller.
' Plain ribbon items: each keeps what the designer code sets and raises ItemClick like any bar item.
Namespace DevExpress.XtraScheduler.UI
    Public Class CalendarToolsRibbonPageCategory : Inherits DevExpress.XtraBars.Ribbon.RibbonPageCategory : Public Property Control As Object : End Class
    ''' <summary>
    ''' These items carry no command, so a click only raises ItemClick. In DevExpress, a
    ''' SchedulerBarController links these items to a SchedulerControl, where they run the matching
    ''' scheduler command and keep their enabled and checked state in step with it.
    ''' </summary>
    Public Class ChangeAppointmentLabelItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeAppointmentStatusItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeSnapToCellsUIItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class DeleteOccurrenceItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class DeleteSeriesItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class EditOccurrenceUICommandItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class EditSeriesUICommandItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class GotoTodayItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class GroupByDateItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class GroupByNoneItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class GroupByResourceItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class NavigateViewBackwardItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class NavigateViewForwardItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class NewAppointmentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class NewRecurringAppointmentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SplitAppointmentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SwitchCellsAutoHeightItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SwitchCompressWeekendItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SwitchShowWorkTimeOnlyItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SwitchTimeScalesCaptionItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SwitchTimeScalesItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SwitchToAgendaViewItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SwitchToDayViewItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SwitchToFullWeekViewItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SwitchToGanttViewItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SwitchToMonthViewItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SwitchToTimelineViewItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SwitchToWeekViewItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SwitchToWorkWeekViewItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SwitchToYearViewItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleRecurrenceItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ViewZoomInItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ViewZoomOutItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeAppointmentReminderItem : Inherits DevExpress.XtraBars.BarEditItem : End Class
    Public Class ChangeScaleWidthItem : Inherits DevExpress.XtraBars.BarEditItem : Public Property UseCommandCaption As Boolean : End Class
    Public Class DeleteAppointmentsItem : Inherits DevExpress.XtraBars.BarSubItem : End Class
    Public Class EditAppointmentQueryItem : Inherits DevExpress.XtraBars.BarSubItem : End Class
    Public Class AppointmentRibbonPage : Inherits DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class HomeRibbonPage : Inherits DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class ViewRibbonPage : Inherits DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class ActionsRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ActiveViewRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class AppointmentRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ArrangeRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class GroupByRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class LayoutRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class NavigatorRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class OptionsRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TimeScaleRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
End Namespace
