Partial Class frmDbDesigner
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Creates the ribbon pages, groups, categories and bar controllers that the later parts set up,
    ''' and puts the pages and categories on the ribbon.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.BoundImageToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.BubbleMapToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.CardsToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.ChartLayoutPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ChartLegendPositionPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ChartStylePageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ChartToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.ChoroplethMapToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.ClipboardRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ColoringOptionsRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ColoringOptionsRibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ColoringOptionsRibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ColoringOptionsRibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ColoringOptionsRibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ColoringOptionsRibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup10 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup11 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup12 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup13 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup14 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup15 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup16 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup17 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup18 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup19 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup2 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup20 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup3 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup4 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup5 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup6 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup7 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup8 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup9 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.CommonRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ContentArrangementRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ContentArrangementRibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ContentArrangementRibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DashboardBarController1 = New DevExpress.DashboardWin.Bars.DashboardBarController()
        Me.DashboardDesignRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DashboardItemDesignRibbonPage10 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage11 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage12 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage13 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage14 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage15 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage16 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage17 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage18 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage19 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage2 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage20 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage21 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage3 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage4 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage5 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage6 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage7 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage8 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DashboardItemDesignRibbonPage9 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DataRibbonPage10 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DataRibbonPage11 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DataRibbonPage12 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DataRibbonPage13 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DataRibbonPage14 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DataRibbonPage15 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DataRibbonPage16 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DataRibbonPage17 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DataRibbonPage18 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DataRibbonPage19 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DataRibbonPage3 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DataRibbonPage4 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DataRibbonPage5 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DataRibbonPage6 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DataRibbonPage7 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DataRibbonPage8 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DataRibbonPage9 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DataSourceFilteringRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DataSourceRibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.DataSourceRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DateFilterInteractivityRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DateFilterLayoutRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DateFilterToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.EditingRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ExtractSourceRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.FederationDataSourceQueryRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.FileRibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.FileRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.FilterElementItemOptionsRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.FilterElementToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.FilterElementTypeRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.FilteringRibbonPageGroup10 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.FilteringRibbonPageGroup11 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.FilteringRibbonPageGroup12 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.FilteringRibbonPageGroup13 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.FilteringRibbonPageGroup14 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.FilteringRibbonPageGroup15 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.FilteringRibbonPageGroup16 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.FilteringRibbonPageGroup2 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.FilteringRibbonPageGroup3 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.FilteringRibbonPageGroup4 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.FilteringRibbonPageGroup5 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.FilteringRibbonPageGroup6 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.FilteringRibbonPageGroup7 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.FilteringRibbonPageGroup8 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.FilteringRibbonPageGroup9 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.FloatingPictureToolsArrangePageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.FloatingPictureToolsFormatPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.FloatingPictureToolsShapeStylesPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.FontRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GaugeStyleRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GaugesLabelsRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GaugesToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.GeoPointMapClusterizationRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GeoPointMapClusterizationRibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GeoPointMapClusterizationRibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GeoPointMapToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.GridColumnWidthModeRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridFilterRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridLayoutRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridStyleRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GroupOperationRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GroupToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.HistoryRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.HomeRibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.HomeRibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.IllustrationsRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ImageAlignmentRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ImageAlignmentRibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ImageOpenRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ImageSizeModeRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ImageSizeModeRibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ImageToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.InsertRibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.InsertRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup10 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup11 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup12 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup13 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup14 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup15 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup16 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup17 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup2 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup3 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup4 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup5 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup6 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup7 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup8 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup9 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.ItemOperationRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.LinksRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MapLegendPositionPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MapLegendPositionPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MapLegendPositionPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MapNavigationPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MapNavigationPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MapNavigationPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MapNavigationPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MapShapeLabelsAttributePageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MapShapeLabelsAttributePageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MapShapeLabelsAttributePageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MapShapeLabelsAttributePageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MapShapefileRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MapShapefileRibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MapShapefileRibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MapShapefileRibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MasterFilterRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MasterFilterRibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MasterFilterRibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MasterFilterRibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MasterFilterRibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MasterFilterRibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MasterFilterRibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MasterFilterRibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MasterFilterRibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MasterFilterRibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MasterFilterRibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MasterFilterRibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MasterFilterRibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.MongoDBDataSourceQueryRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.PageBackgroundRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.PageLayoutRibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ParagraphRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.PieLabelsRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.PieMapOptionsPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.PieMapToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.PieStyleRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.PiesToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.QuickAccessHistoryRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RangeFilterInteractivityRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RangeFilterSeriesTypeRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RangeFilterToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ScatterChartLayoutPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ScatterChartLegendPositionPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ScatterChartPointLabelPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ScatterChartToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.SkinPaletteGalleryRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SkinsRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SqlDataSourceQueryRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.StylesRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SymbolsRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TabContainerOperationRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TabContainerReorderTabsRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TabContainerToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.TabPageLayoutRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TabPageOperationRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TabPageToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.TableAlignmentRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TableCellSizeRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TableDesignRibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.TableDrawBordersRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TableLayoutRibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.TableMergeRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TableRowsAndColumnsRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TableStyleOptionsRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TableStylesRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TableTableRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TablesRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TargetDimensionsRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TargetDimensionsRibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TextBoxEditingRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TextBoxEditorBarController1 = New DevExpress.DashboardWin.Bars.DashboardBarController()
        Me.TextBoxEditorRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.TextBoxToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.TreeViewLayoutRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TreeViewOptionsRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TreemapGroupLabelsRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TreemapLayoutRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TreemapTileLabelsRibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TreemapToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory()
        Me.ViewRibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.WeightedLegendPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.WeightedLegendPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.PivotToolsRibbonPageCategory1.Text = "Pivot Tools"
        Me.DataRibbonPage1.Text = "Data"
        Me.FilteringRibbonPageGroup1.Text = "Filtering"
        Me.InteractivitySettingsRibbonPageGroup1.Text = "Interactivity Settings"
        Me.DashboardItemDesignRibbonPage1.Text = "Dashboard Item Design"
        Me.CommonItemDesignRibbonPageGroup1.Text = "Common Item Design"
        Me.PivotInitialStateRibbonPageGroup1.Text = "Pivot Initial State"
        Me.PivotLayoutRibbonPageGroup1.Text = "Pivot Layout"
        Me.GridToolsRibbonPageCategory1.Text = "Grid Tools"
        Me.DataRibbonPage2.Text = "Data"
        Me.BoundImageToolsRibbonPageCategory1.Text = "Bound Image Tools"
        Me.BubbleMapToolsRibbonPageCategory1.Text = "Bubble Map Tools"
        Me.CardsToolsRibbonPageCategory1.Text = "Cards Tools"
        Me.ChartLayoutPageGroup1.Text = "Chart Layout"
        Me.ChartLegendPositionPageGroup1.Text = "Chart Legend Position"
        Me.ChartStylePageGroup1.Text = "Chart Style"
        Me.ChartToolsRibbonPageCategory1.Text = "Chart Tools"
        Me.ChoroplethMapToolsRibbonPageCategory1.Text = "Choropleth Map Tools"
        Me.ClipboardRibbonPageGroup1.Text = "Clipboard"
        Me.ColoringOptionsRibbonPageGroup1.Text = "Coloring Options"
        Me.ColoringOptionsRibbonPageGroup2.Text = "Coloring Options"
        Me.ColoringOptionsRibbonPageGroup3.Text = "Coloring Options"
        Me.ColoringOptionsRibbonPageGroup4.Text = "Coloring Options"
        Me.ColoringOptionsRibbonPageGroup5.Text = "Coloring Options"
        Me.ColoringOptionsRibbonPageGroup6.Text = "Coloring Options"
        Me.CommonItemDesignRibbonPageGroup10.Text = "Common Item Design"
        Me.CommonItemDesignRibbonPageGroup11.Text = "Common Item Design"
        Me.CommonItemDesignRibbonPageGroup12.Text = "Common Item Design"
        Me.CommonItemDesignRibbonPageGroup13.Text = "Common Item Design"
        Me.CommonItemDesignRibbonPageGroup14.Text = "Common Item Design"
        Me.CommonItemDesignRibbonPageGroup15.Text = "Common Item Design"
        Me.CommonItemDesignRibbonPageGroup16.Text = "Common Item Design"
        Me.CommonItemDesignRibbonPageGroup17.Text = "Common Item Design"
        Me.CommonItemDesignRibbonPageGroup18.Text = "Common Item Design"
        Me.CommonItemDesignRibbonPageGroup19.Text = "Common Item Design"
        Me.CommonItemDesignRibbonPageGroup2.Text = "Common Item Design"
        Me.CommonItemDesignRibbonPageGroup20.Text = "Common Item Design"
        Me.CommonItemDesignRibbonPageGroup3.Text = "Common Item Design"
        Me.CommonItemDesignRibbonPageGroup4.Text = "Common Item Design"
        Me.CommonItemDesignRibbonPageGroup5.Text = "Common Item Design"
        Me.CommonItemDesignRibbonPageGroup6.Text = "Common Item Design"
        Me.CommonItemDesignRibbonPageGroup7.Text = "Common Item Design"
        Me.CommonItemDesignRibbonPageGroup8.Text = "Common Item Design"
        Me.CommonItemDesignRibbonPageGroup9.Text = "Common Item Design"
        Me.CommonRibbonPageGroup1.Text = "Common"
        Me.ContentArrangementRibbonPageGroup1.Text = "Content Arrangement"
        Me.ContentArrangementRibbonPageGroup2.Text = "Content Arrangement"
        Me.ContentArrangementRibbonPageGroup3.Text = "Content Arrangement"
        Me.DashboardDesignRibbonPageGroup1.Text = "Dashboard Design"
        Me.DashboardItemDesignRibbonPage10.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage11.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage12.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage13.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage14.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage15.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage16.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage17.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage18.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage19.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage2.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage20.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage21.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage3.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage4.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage5.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage6.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage7.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage8.Text = "Dashboard Item Design"
        Me.DashboardItemDesignRibbonPage9.Text = "Dashboard Item Design"
        Me.DataRibbonPage10.Text = "Data"
        Me.DataRibbonPage11.Text = "Data"
        Me.DataRibbonPage12.Text = "Data"
        Me.DataRibbonPage13.Text = "Data"
        Me.DataRibbonPage14.Text = "Data"
        Me.DataRibbonPage15.Text = "Data"
        Me.DataRibbonPage16.Text = "Data"
        Me.DataRibbonPage17.Text = "Data"
        Me.DataRibbonPage18.Text = "Data"
        Me.DataRibbonPage19.Text = "Data"
        Me.DataRibbonPage3.Text = "Data"
        Me.DataRibbonPage4.Text = "Data"
        Me.DataRibbonPage5.Text = "Data"
        Me.DataRibbonPage6.Text = "Data"
        Me.DataRibbonPage7.Text = "Data"
        Me.DataRibbonPage8.Text = "Data"
        Me.DataRibbonPage9.Text = "Data"
        Me.DataSourceFilteringRibbonPageGroup1.Text = "Data Source Filtering"
        Me.DataSourceRibbonPage1.Text = "Data Source"
        Me.DataSourceRibbonPageGroup1.Text = "Data Source"
        Me.DateFilterInteractivityRibbonPageGroup1.Text = "Date Filter Interactivity"
        Me.DateFilterLayoutRibbonPageGroup1.Text = "Date Filter Layout"
        Me.DateFilterToolsRibbonPageCategory1.Text = "Date Filter Tools"
        Me.EditingRibbonPageGroup1.Text = "Editing"
        Me.ExtractSourceRibbonPageGroup1.Text = "Extract Source"
        Me.FederationDataSourceQueryRibbonPageGroup1.Text = "Federation Data Source Query"
        Me.FileRibbonPage1.Text = "File"
        Me.FileRibbonPageGroup1.Text = "File"
        Me.FilterElementItemOptionsRibbonPageGroup1.Text = "Filter Element Item Options"
        Me.FilterElementToolsRibbonPageCategory1.Text = "Filter Element Tools"
        Me.FilterElementTypeRibbonPageGroup1.Text = "Filter Element Type"
        Me.FilteringRibbonPageGroup10.Text = "Filtering"
        Me.FilteringRibbonPageGroup11.Text = "Filtering"
        Me.FilteringRibbonPageGroup12.Text = "Filtering"
        Me.FilteringRibbonPageGroup13.Text = "Filtering"
        Me.FilteringRibbonPageGroup14.Text = "Filtering"
        Me.FilteringRibbonPageGroup15.Text = "Filtering"
        Me.FilteringRibbonPageGroup16.Text = "Filtering"
        Me.FilteringRibbonPageGroup2.Text = "Filtering"
        Me.FilteringRibbonPageGroup3.Text = "Filtering"
        Me.FilteringRibbonPageGroup4.Text = "Filtering"
        Me.FilteringRibbonPageGroup5.Text = "Filtering"
        Me.FilteringRibbonPageGroup6.Text = "Filtering"
        Me.FilteringRibbonPageGroup7.Text = "Filtering"
        Me.FilteringRibbonPageGroup8.Text = "Filtering"
        Me.FilteringRibbonPageGroup9.Text = "Filtering"
        Me.FloatingPictureToolsArrangePageGroup1.Text = "Floating Picture Tools Arrange"
        Me.FloatingPictureToolsFormatPage1.Text = "Floating Picture Tools Format"
        Me.FloatingPictureToolsShapeStylesPageGroup1.Text = "Floating Picture Tools Shape Styles"
        Me.FontRibbonPageGroup1.Text = "Font"
        Me.GaugeStyleRibbonPageGroup1.Text = "Gauge Style"
        Me.GaugesLabelsRibbonPageGroup1.Text = "Gauges Labels"
        Me.GaugesToolsRibbonPageCategory1.Text = "Gauges Tools"
        Me.GeoPointMapClusterizationRibbonPageGroup1.Text = "Geo Point Map Clusterization"
        Me.GeoPointMapClusterizationRibbonPageGroup2.Text = "Geo Point Map Clusterization"
        Me.GeoPointMapClusterizationRibbonPageGroup3.Text = "Geo Point Map Clusterization"
        Me.GeoPointMapToolsRibbonPageCategory1.Text = "Geo Point Map Tools"
        Me.GridColumnWidthModeRibbonPageGroup1.Text = "Grid Column Width Mode"
        Me.GridFilterRibbonPageGroup1.Text = "Grid Filter"
        Me.GridLayoutRibbonPageGroup1.Text = "Grid Layout"
        Me.GridStyleRibbonPageGroup1.Text = "Grid Style"
        Me.GroupOperationRibbonPageGroup1.Text = "Group Operation"
        Me.GroupToolsRibbonPageCategory1.Text = "Group Tools"
        Me.HistoryRibbonPageGroup1.Text = "History"
        Me.HomeRibbonPage1.Text = "Home"
        Me.HomeRibbonPage2.Text = "Home"
        Me.IllustrationsRibbonPageGroup1.Text = "Illustrations"
        Me.ImageAlignmentRibbonPageGroup1.Text = "Image Alignment"
        Me.ImageAlignmentRibbonPageGroup2.Text = "Image Alignment"
        Me.ImageOpenRibbonPageGroup1.Text = "Image Open"
        Me.ImageSizeModeRibbonPageGroup1.Text = "Image Size Mode"
        Me.ImageSizeModeRibbonPageGroup2.Text = "Image Size Mode"
        Me.ImageToolsRibbonPageCategory1.Text = "Image Tools"
        Me.InsertRibbonPage1.Text = "Insert"
        Me.InsertRibbonPageGroup1.Text = "Insert"
        Me.InteractivitySettingsRibbonPageGroup10.Text = "Interactivity Settings"
        Me.InteractivitySettingsRibbonPageGroup11.Text = "Interactivity Settings"
        Me.InteractivitySettingsRibbonPageGroup12.Text = "Interactivity Settings"
        Me.InteractivitySettingsRibbonPageGroup13.Text = "Interactivity Settings"
        Me.InteractivitySettingsRibbonPageGroup14.Text = "Interactivity Settings"
        Me.InteractivitySettingsRibbonPageGroup15.Text = "Interactivity Settings"
        Me.InteractivitySettingsRibbonPageGroup16.Text = "Interactivity Settings"
        Me.InteractivitySettingsRibbonPageGroup17.Text = "Interactivity Settings"
        Me.InteractivitySettingsRibbonPageGroup2.Text = "Interactivity Settings"
        Me.InteractivitySettingsRibbonPageGroup3.Text = "Interactivity Settings"
        Me.InteractivitySettingsRibbonPageGroup4.Text = "Interactivity Settings"
        Me.InteractivitySettingsRibbonPageGroup5.Text = "Interactivity Settings"
        Me.InteractivitySettingsRibbonPageGroup6.Text = "Interactivity Settings"
        Me.InteractivitySettingsRibbonPageGroup7.Text = "Interactivity Settings"
        Me.InteractivitySettingsRibbonPageGroup8.Text = "Interactivity Settings"
        Me.InteractivitySettingsRibbonPageGroup9.Text = "Interactivity Settings"
        Me.ItemOperationRibbonPageGroup1.Text = "Item Operation"
        Me.LinksRibbonPageGroup1.Text = "Links"
        Me.MapLegendPositionPageGroup1.Text = "Map Legend Position"
        Me.MapLegendPositionPageGroup2.Text = "Map Legend Position"
        Me.MapLegendPositionPageGroup3.Text = "Map Legend Position"
        Me.MapNavigationPageGroup1.Text = "Map Navigation"
        Me.MapNavigationPageGroup2.Text = "Map Navigation"
        Me.MapNavigationPageGroup3.Text = "Map Navigation"
        Me.MapNavigationPageGroup4.Text = "Map Navigation"
        Me.MapShapeLabelsAttributePageGroup1.Text = "Map Shape Labels Attribute"
        Me.MapShapeLabelsAttributePageGroup2.Text = "Map Shape Labels Attribute"
        Me.MapShapeLabelsAttributePageGroup3.Text = "Map Shape Labels Attribute"
        Me.MapShapeLabelsAttributePageGroup4.Text = "Map Shape Labels Attribute"
        Me.MapShapefileRibbonPageGroup1.Text = "Map Shapefile"
        Me.MapShapefileRibbonPageGroup2.Text = "Map Shapefile"
        Me.MapShapefileRibbonPageGroup3.Text = "Map Shapefile"
        Me.MapShapefileRibbonPageGroup4.Text = "Map Shapefile"
        Me.MasterFilterRibbonPageGroup1.Text = "Master Filter"
        Me.MasterFilterRibbonPageGroup10.Text = "Master Filter"
        Me.MasterFilterRibbonPageGroup11.Text = "Master Filter"
        Me.MasterFilterRibbonPageGroup12.Text = "Master Filter"
        Me.MasterFilterRibbonPageGroup13.Text = "Master Filter"
        Me.MasterFilterRibbonPageGroup2.Text = "Master Filter"
        Me.MasterFilterRibbonPageGroup3.Text = "Master Filter"
        Me.MasterFilterRibbonPageGroup4.Text = "Master Filter"
        Me.MasterFilterRibbonPageGroup5.Text = "Master Filter"
        Me.MasterFilterRibbonPageGroup6.Text = "Master Filter"
        Me.MasterFilterRibbonPageGroup7.Text = "Master Filter"
        Me.MasterFilterRibbonPageGroup8.Text = "Master Filter"
        Me.MasterFilterRibbonPageGroup9.Text = "Master Filter"
        Me.MongoDBDataSourceQueryRibbonPageGroup1.Text = "Mongo DB Data Source Query"
        Me.PageBackgroundRibbonPageGroup1.Text = "Page Background"
        Me.PageLayoutRibbonPage1.Text = "Page Layout"
        Me.ParagraphRibbonPageGroup1.Text = "Paragraph"
        Me.PieLabelsRibbonPageGroup1.Text = "Pie Labels"
        Me.PieMapOptionsPageGroup1.Text = "Pie Map Options"
        Me.PieMapToolsRibbonPageCategory1.Text = "Pie Map Tools"
        Me.PieStyleRibbonPageGroup1.Text = "Pie Style"
        Me.PiesToolsRibbonPageCategory1.Text = "Pies Tools"
        Me.QuickAccessHistoryRibbonPageGroup1.Text = "Quick Access History"
        Me.RangeFilterInteractivityRibbonPageGroup1.Text = "Range Filter Interactivity"
        Me.RangeFilterSeriesTypeRibbonPageGroup1.Text = "Range Filter Series Type"
        Me.RangeFilterToolsRibbonPageCategory1.Text = "Range Filter Tools"
        Me.ScatterChartLayoutPageGroup1.Text = "Scatter Chart Layout"
        Me.ScatterChartLegendPositionPageGroup1.Text = "Scatter Chart Legend Position"
        Me.ScatterChartPointLabelPageGroup1.Text = "Scatter Chart Point Label"
        Me.ScatterChartToolsRibbonPageCategory1.Text = "Scatter Chart Tools"
        Me.SkinPaletteGalleryRibbonPageGroup1.Text = "Skin Palette Gallery"
        Me.SkinsRibbonPageGroup1.Text = "Skins"
        Me.SqlDataSourceQueryRibbonPageGroup1.Text = "Sql Data Source Query"
        Me.StylesRibbonPageGroup1.Text = "Styles"
        Me.SymbolsRibbonPageGroup1.Text = "Symbols"
        Me.TabContainerOperationRibbonPageGroup1.Text = "Tab Container Operation"
        Me.TabContainerReorderTabsRibbonPageGroup1.Text = "Tab Container Reorder Tabs"
        Me.TabContainerToolsRibbonPageCategory1.Text = "Tab Container Tools"
        Me.TabPageLayoutRibbonPageGroup1.Text = "Tab Page Layout"
        Me.TabPageOperationRibbonPageGroup1.Text = "Tab Page Operation"
        Me.TabPageToolsRibbonPageCategory1.Text = "Tab Page Tools"
        Me.TableAlignmentRibbonPageGroup1.Text = "Table Alignment"
        Me.TableCellSizeRibbonPageGroup1.Text = "Table Cell Size"
        Me.TableDesignRibbonPage1.Text = "Table Design"
        Me.TableDrawBordersRibbonPageGroup1.Text = "Table Draw Borders"
        Me.TableLayoutRibbonPage1.Text = "Table Layout"
        Me.TableMergeRibbonPageGroup1.Text = "Table Merge"
        Me.TableRowsAndColumnsRibbonPageGroup1.Text = "Table Rows And Columns"
        Me.TableStyleOptionsRibbonPageGroup1.Text = "Table Style Options"
        Me.TableStylesRibbonPageGroup1.Text = "Table Styles"
        Me.TableTableRibbonPageGroup1.Text = "Table Table"
        Me.TablesRibbonPageGroup1.Text = "Tables"
        Me.TargetDimensionsRibbonPageGroup1.Text = "Target Dimensions"
        Me.TargetDimensionsRibbonPageGroup2.Text = "Target Dimensions"
        Me.TextBoxEditingRibbonPageGroup1.Text = "Text Box Editing"
        Me.TextBoxEditorRibbonPageCategory1.Text = "Text Box Editor"
        Me.TextBoxToolsRibbonPageCategory1.Text = "Text Box Tools"
        Me.TreeViewLayoutRibbonPageGroup1.Text = "Tree View Layout"
        Me.TreeViewOptionsRibbonPageGroup1.Text = "Tree View Options"
        Me.TreemapGroupLabelsRibbonPageGroup1.Text = "Treemap Group Labels"
        Me.TreemapLayoutRibbonPageGroup1.Text = "Treemap Layout"
        Me.TreemapTileLabelsRibbonPageGroup1.Text = "Treemap Tile Labels"
        Me.TreemapToolsRibbonPageCategory1.Text = "Treemap Tools"
        Me.ViewRibbonPage1.Text = "View"
        Me.WeightedLegendPageGroup1.Text = "Weighted Legend"
        Me.WeightedLegendPageGroup2.Text = "Weighted Legend"
        Me.BoundImageToolsRibbonPageCategory1.Control = Me.dbdDesigner
        Me.DateFilterToolsRibbonPageCategory1.Control = Me.dbdDesigner
        Me.FilterElementToolsRibbonPageCategory1.Control = Me.dbdDesigner
        Me.PieMapToolsRibbonPageCategory1.Control = Me.dbdDesigner
        Me.TreemapToolsRibbonPageCategory1.Control = Me.dbdDesigner
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.ChangeFontNameItem1, Me.ChangeFontSizeItem1, Me.FontSizeIncreaseItem1, Me.FontSizeDecreaseItem1, Me.ToggleFontBoldItem1, Me.ToggleFontItalicItem1, Me.ToggleFontUnderlineItem1, Me.ToggleFontDoubleUnderlineItem1, Me.ToggleFontStrikeoutItem1, Me.ToggleFontDoubleStrikeoutItem1, Me.ToggleFontSuperscriptItem1, Me.ToggleFontSubscriptItem1, Me.ChangeFontColorItem1, Me.ChangeFontHighlightColorItem1, Me.ToggleBulletedListItem1, Me.ToggleNumberingListItem1, Me.ToggleMultiLevelListItem1, Me.RtlToggleBulletedListItem1, Me.RtlToggleNumberingListItem1, Me.RtlToggleMultiLevelListItem1, Me.DecreaseIndentItem1, Me.IncreaseIndentItem1, Me.RtlDecreaseIndentItem1, Me.RtlIncreaseIndentItem1, Me.ToggleParagraphLeftToRightItem1, Me.ToggleParagraphRightToLeftItem1, Me.ToggleShowWhitespaceItem1, Me.ToggleParagraphAlignmentLeftItem1, Me.ToggleParagraphAlignmentCenterItem1, Me.ToggleParagraphAlignmentRightItem1, Me.ToggleParagraphAlignmentJustifyItem1, Me.ToggleParagraphAlignmentArabicJustifyGroupItem1, Me.ToggleParagraphAlignmentDistributeItem1, Me.ToggleParagraphAlignmentThaiDistributeItem1, Me.ChangeParagraphLineSpacingItem1, Me.ChangeParagraphBackColorItem1, Me.NewDataSourceBarItem1, Me.EditSqlConnectionBarItem1, Me.EditMongoDBConnectionBarItem1, Me.EditXpoConnectionBarItem1, Me.EditOlapConnectionBarItem1, Me.EditObjectDataSourceBarItem1, Me.EditExcelDataSourceBarItem1, Me.EditEFDataSourceBarItem1, Me.EditExtractOptionsBarItem1, Me.RenameDataSourceBarItem1, Me.DeleteDataSourceBarItem1, Me.ServerModeBarItem1, Me.UpateDataExtractBarItem1, Me.AddCalculatedFieldBarItem1, Me.EditJsonDataSourceBarItem1, Me.AddQueryBarItem1, Me.EditQueryBarItem1, Me.RenameQueryBarItem1, Me.EditQueryFilterBarItem1, Me.DeleteQueryBarItem1, Me.EditExtractSourceConnectionBarItem1, Me.EditExtractSourceBarItem1, Me.EditExtractSourceQueryBarItem1, Me.AddFederationQueryBarItem1, Me.EditFederationQueryBarItem1, Me.RenameFederationQueryBarItem1, Me.DeleteFederationQueryBarItem1, Me.ManageMongoDBQueriesBarItem1, Me.RenameMongoDBQueryBarItem1, Me.DeleteMongoDBQueryBarItem1, Me.EditDataSourceFilterBarItem1, Me.ClearDataSourceFilterBarItem1, Me.DashboardSkinsBarItem1, Me.DashboardSkinDropDownButtonItem1, Me.DashboardSkinPaletteRibbonGalleryBarItem1, Me.DateFilterEditDateTimePeriodsBarItem1, Me.EditFilterBarItem1, Me.ClearFilterBarItem1, Me.EditVisibleDataFilterBarItem1, Me.IgnoreMasterFiltersBarItem1, Me.ShowItemCaptionBarItem1, Me.EditItemNamesBarItem1, Me.PivotInitialStateBarItem1, Me.PivotShowTotalsBarItem1, Me.PivotShowGrandTotalsBarItem1, Me.PivotLayoutTypeBarItem1, Me.PivotRowTotalsPositionBarItem1, Me.PivotColumnTotalsPositionBarItem1, Me.PivotValuesPositionBarItem1, Me.PivotResetLayoutOptionsBarItem1, Me.MasterFilterBarItem1, Me.MultipleValuesMasterFilterBarItem1, Me.DrillDownBarItem1, Me.CrossDataSourceFilteringBarItem1, Me.GridHorizontalLinesBarItem1, Me.GridVerticalLinesBarItem1, Me.GridBandedRowsBarItem1, Me.GridMergeCellsBarItem1, Me.GridColumnHeadersBarItem1, Me.GridWordWrapBarItem1, Me.GridFilterRowBarItem1, Me.GridUpdateTotalsBarItem1, Me.GridAutoFitToContentsColumnWidthModeBarItem1, Me.GridAutoFitToGridColumnWidthModeBarItem1, Me.ManualGridColumnWidthModeBarItem1, Me.ChartTargetDimensionsArgumentsBarItem1, Me.ChartTargetDimensionsSeriesBarItem1, Me.ChartTargetDimensionsPointsBarItem1, Me.ChartRotateBarItem1, Me.ChartXAxisSettingsBarItem1, Me.ChartYAxisSettingsBarItem1, Me.ChartShowLegendBarItem1, Me.GalleryChartLegendPositionItem1, Me.GalleryChartSeriesTypeItem1, Me.UseGlobalColorsBarItem1, Me.UseLocalColorsBarItem1, Me.EditActualColorsBarItem1, Me.ScatterChartRotateBarItem1, Me.ScatterChartXAxisSettingsBarItem1, Me.ScatterChartYAxisSettingsBarItem1, Me.ScatterChartPointLabelOptionsBarItem1, Me.ScatterChartShowLegendBarItem1, Me.GalleryScatterChartLegendPositionItem1, Me.PieTargetDimensionsArgumentsBarItem1, Me.PieTargetDimensionsSeriesBarItem1, Me.PieTargetDimensionsPointsBarItem1, Me.ContentAutoArrangeBarItem1, Me.ContentArrangeInColumnsBarItem1, Me.ContentArrangeInRowsBarItem1, Me.ContentArrangementCountBarItem1, Me.PieLabelsDataLabelsBarItem1, Me.PieLabelPositionBarItem1, Me.PieTooltipsBarItem1, Me.PieShowCaptionsBarItem1, Me.PieStylePieBarItem1, Me.PieStyleDonutBarItem1, Me.GaugeStyleFullCircularBarItem1, Me.GaugeStyleHalfCircularBarItem1, Me.GaugeStyleLeftQuarterCircularBarItem1, Me.GaugeStyleRightQuarterCircularBarItem1, Me.GaugeStyleThreeForthCircularBarItem1, Me.GaugeStyleLinearHorizontalBarItem1, Me.GaugeStyleLinearVerticalBarItem1, Me.GaugeShowCaptionsBarItem1, Me.GalleryRangeFilterSeriesTypeItem1, Me.RangeFilterEditDateTimePeriodsBarItem1, Me.MapLoadBarItem1, Me.MapImportBarItem1, Me.MapDefaultShapefileBarItem1, Me.MapLockNavigationBarItem1, Me.MapFullExtentBarItem1, Me.ChoroplethMapShapeLabelsAttributeBarItem1, Me.MapShowLegendBarItem1, Me.GalleryMapLegendPositionItem1, Me.GeoPointMapClusterizationBarItem1, Me.MapShapeTitleAttributeBarItem1, Me.ChangeWeightedLegendTypeBarItem1, Me.GalleryWeightedLegendPositionItem1, Me.PieMapIsWeightedBarItem1, Me.ComboBoxStandardTypeBarItem1, Me.ComboBoxCheckedTypeBarItem1, Me.ListBoxCheckedTypeBarItem1, Me.ListBoxRadioTypeBarItem1, Me.FilterElementShowAllValueBarItem1, Me.FilterElementEnableSearchBarItem1, Me.TreeViewAutoExpandBarItem1, Me.DateFilterTypeBarItem1, Me.DateFilterArrangementModeBarItem1, Me.DateFilterDatePickerLocationBarItem1, Me.ImageSizeModeClipBarItem1, Me.ImageSizeModeStretchBarItem1, Me.ImageSizeModeSqueezeBarItem1, Me.ImageSizeModeZoomBarItem1, Me.ImageAlignmentTopLeftBarItem1, Me.ImageAlignmentCenterLeftBarItem1, Me.ImageAlignmentBottomLeftBarItem1, Me.ImageAlignmentTopCenterBarItem1, Me.ImageAlignmentCenterCenterBarItem1, Me.ImageAlignmentBottomCenterBarItem1, Me.ImageAlignmentTopRightBarItem1, Me.ImageAlignmentCenterRightBarItem1, Me.ImageAlignmentBottomRightBarItem1, Me.TextBoxEditTextBarItem1, Me.TextBoxInsertFieldBarItem1, Me.TreemapSliceAndDiceLayoutAlgorithmBarItem1, Me.TreemapSquarifiedLayoutAlgorithmBarItem1, Me.TreemapStripedLayoutAlgorithmBarItem1, Me.TreemapLayoutDirectionBarItem1, Me.TreemapTileLabelsBarItem1, Me.TreemapTileTooltipsBarItem1, Me.TreemapGroupLabelsBarItem1, Me.TreemapGroupTooltipsBarItem1, Me.ImageLoadBarItem1, Me.ImageImportBarItem1, Me.GroupMasterFilterBarItem1, Me.GroupIgnoreMasterFilterBarItem1, Me.ShowGroupCaptionBarItem1, Me.EditGroupNamesBarItem1, Me.TabPageMasterFilterBarItem1, Me.TabPageIgnoreMasterFilterBarItem1, Me.ShowTabPageCaptionBarItem1, Me.EditTabPageNamesBarItem1, Me.DisplayItemAsTabPageBarItem1, Me.ReorderTabsBarItem1, Me.UndoItem1, Me.RedoItem1, Me.FileOpenItem1, Me.PasteItem1, Me.CutItem1, Me.CopyItem1, Me.PasteSpecialItem1, Me.BarButtonGroup1, Me.BarButtonGroup2, Me.BarButtonGroup3, Me.ChangeTextCaseItem1, Me.ClearFormattingItem1, Me.BarButtonGroup4, Me.BarButtonGroup5, Me.BarButtonGroup6, Me.BarButtonGroup7, Me.GalleryChangeStyleItem1, Me.FindItem1, Me.ReplaceItem1, Me.InsertTableItem1, Me.InsertFloatingPictureItem1, Me.InsertBookmarkItem1, Me.InsertHyperlinkItem1, Me.InsertSymbolItem1, Me.ChangePageColorItem1, Me.WatermarkItem1, Me.DeleteWatermarkItem1, Me.ToggleFirstRowItem1, Me.ToggleLastRowItem1, Me.ToggleBandedRowsItem1, Me.ToggleFirstColumnItem1, Me.ToggleLastColumnItem1, Me.ToggleBandedColumnsItem1, Me.GalleryChangeTableStyleItem1, Me.ChangeTableBorderLineStyleItem1, Me.ChangeTableBorderLineWeightItem1, Me.ChangeTableBorderColorItem1, Me.ChangeTableBordersItem1, Me.ChangeTableCellsShadingItem1, Me.SelectTableElementsItem1, Me.ToggleShowTableGridLinesItem1, Me.ShowTablePropertiesFormItem1, Me.DeleteTableElementsItem1, Me.InsertTableRowAboveItem1, Me.InsertTableRowBelowItem1, Me.InsertTableColumnToLeftItem1, Me.InsertTableColumnToRightItem1, Me.MergeTableCellsItem1, Me.ShowSplitTableCellsForm1, Me.SplitTableItem1, Me.ToggleTableAutoFitItem1, Me.ToggleTableCellsTopLeftAlignmentItem1, Me.ToggleTableCellsMiddleLeftAlignmentItem1, Me.ToggleTableCellsBottomLeftAlignmentItem1, Me.ToggleTableCellsTopCenterAlignmentItem1, Me.ToggleTableCellsMiddleCenterAlignmentItem1, Me.ToggleTableCellsBottomCenterAlignmentItem1, Me.ToggleTableCellsTopRightAlignmentItem1, Me.ToggleTableCellsMiddleRightAlignmentItem1, Me.ToggleTableCellsBottomRightAlignmentItem1, Me.ShowTableOptionsFormItem1, Me.ChangeFloatingObjectFillColorItem1, Me.ChangeFloatingObjectOutlineColorItem1, Me.ChangeFloatingObjectOutlineWeightItem1, Me.ChangeFloatingObjectTextWrapTypeItem1, Me.ChangeFloatingObjectAlignmentItem1, Me.FloatingObjectBringForwardSubItem1, Me.FloatingObjectSendBackwardSubItem1, Me.FileNewBarItem1, Me.FileOpenBarItem1, Me.FileSaveBarItem1, Me.FileSaveAsBarItem1, Me.btnUploadToDb, Me.QuickAccessUndoBarItem1, Me.QuickAccessRedoBarItem1, Me.UndoBarItem1, Me.RedoBarItem1, Me.InsertPivotBarItem1, Me.InsertGridBarItem1, Me.InsertChartBarItem1, Me.InsertScatterChartBarItem1, Me.InsertPiesBarItem1, Me.InsertGaugesBarItem1, Me.InsertCardsBarItem1, Me.InsertTreemapBarItem1, Me.InsertChoroplethMapBarItem1, Me.InsertGeoPointMapBarSubItem1, Me.InsertRangeFilterBarItem1, Me.InsertFilterElementSubItem1, Me.InsertImagesBarSubItem1, Me.InsertTextBoxBarItem1, Me.InsertGroupBarItem1, Me.InsertTabContainerBarItem1, Me.DuplicateItemBarItem1, Me.DeleteItemBarItem1, Me.ConvertDashboardItemTypeBarItem1, Me.RemoveDataItemsBarItem1, Me.TransposeItemBarItem1, Me.EditRulesBarItem1, Me.DeleteGroupBarItem1, Me.DeleteTabContainerBarItem1, Me.DeleteTabPageBarItem1, Me.DashboardTitleBarItem1, Me.SetCurrencyCultureBarItem1, Me.DashboardColorSchemeBarItem1, Me.DashboardParametersBarItem1, Me.LayoutOptionsBarItem1, Me.DashboardAutomaticUpdatesBarItem1, Me.UpdateDataBarItem1})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageCategories.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageCategory() {Me.PivotToolsRibbonPageCategory1, Me.GridToolsRibbonPageCategory1, Me.BoundImageToolsRibbonPageCategory1, Me.BubbleMapToolsRibbonPageCategory1, Me.CardsToolsRibbonPageCategory1, Me.ChartToolsRibbonPageCategory1, Me.ChoroplethMapToolsRibbonPageCategory1, Me.DateFilterToolsRibbonPageCategory1, Me.FilterElementToolsRibbonPageCategory1, Me.GaugesToolsRibbonPageCategory1, Me.GeoPointMapToolsRibbonPageCategory1, Me.GroupToolsRibbonPageCategory1, Me.ImageToolsRibbonPageCategory1, Me.PieMapToolsRibbonPageCategory1, Me.PiesToolsRibbonPageCategory1, Me.RangeFilterToolsRibbonPageCategory1, Me.ScatterChartToolsRibbonPageCategory1, Me.TabContainerToolsRibbonPageCategory1, Me.TabPageToolsRibbonPageCategory1, Me.TextBoxEditorRibbonPageCategory1, Me.TextBoxToolsRibbonPageCategory1, Me.TreemapToolsRibbonPageCategory1})
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.HomeRibbonPage1, Me.DataSourceRibbonPage1, Me.ViewRibbonPage1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.DashboardBackstageViewControl1.Name = "DashboardBackstageViewControl1"
        Me.dbdDesigner.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dbdDesigner.Name = "dbdDesigner"
    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents DashboardBackstageViewControl1 As DevExpress.DashboardWin.Bars.DashboardBackstageViewControl
    Friend WithEvents DashboardBarAndDockingController1 As DevExpress.DashboardWin.Native.DashboardBarAndDockingController
    Friend WithEvents BackstageViewClientControl1 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents RecentDashboardsControl1 As DevExpress.DashboardWin.Bars.RecentDashboardsControl
    Friend WithEvents dbdDesigner As DevExpress.DashboardWin.DashboardDesigner
    Friend WithEvents DashboardPopupMenu1 As DevExpress.DashboardWin.DashboardPopupMenu
    Friend WithEvents ShowItemCaptionBarItem1 As DevExpress.DashboardWin.Bars.ShowItemCaptionBarItem
    Friend WithEvents DuplicateItemBarItem1 As DevExpress.DashboardWin.Bars.DuplicateItemBarItem
    Friend WithEvents DeleteItemBarItem1 As DevExpress.DashboardWin.Bars.DeleteItemBarItem
    Friend WithEvents ConvertDashboardItemTypeBarItem1 As DevExpress.DashboardWin.Bars.ConvertDashboardItemTypeBarItem
    Friend WithEvents ConvertToPivotBarItem1 As DevExpress.DashboardWin.Bars.ConvertToPivotBarItem
    Friend WithEvents ConvertToGridBarItem1 As DevExpress.DashboardWin.Bars.ConvertToGridBarItem
    Friend WithEvents ConvertToChartBarItem1 As DevExpress.DashboardWin.Bars.ConvertToChartBarItem
    Friend WithEvents ConvertToScatterChartBarItem1 As DevExpress.DashboardWin.Bars.ConvertToScatterChartBarItem
    Friend WithEvents ConvertToPieBarItem1 As DevExpress.DashboardWin.Bars.ConvertToPieBarItem
    Friend WithEvents ConvertToGaugeBarItem1 As DevExpress.DashboardWin.Bars.ConvertToGaugeBarItem
    Friend WithEvents ConvertToCardBarItem1 As DevExpress.DashboardWin.Bars.ConvertToCardBarItem
    Friend WithEvents ConvertToTreemapBarItem1 As DevExpress.DashboardWin.Bars.ConvertToTreemapBarItem
    Friend WithEvents ConvertToChoroplethMapBarItem1 As DevExpress.DashboardWin.Bars.ConvertToChoroplethMapBarItem
    Friend WithEvents ConvertGeoPointMapBaseBarItem1 As DevExpress.DashboardWin.Bars.ConvertGeoPointMapBaseBarItem
    Friend WithEvents ConvertToGeoPointMapBarItem1 As DevExpress.DashboardWin.Bars.ConvertToGeoPointMapBarItem
    Friend WithEvents ConvertToBubbleMapBarItem1 As DevExpress.DashboardWin.Bars.ConvertToBubbleMapBarItem
    Friend WithEvents ConvertToPieMapBarItem1 As DevExpress.DashboardWin.Bars.ConvertToPieMapBarItem
    Friend WithEvents ConvertToRangeFilterBarItem1 As DevExpress.DashboardWin.Bars.ConvertToRangeFilterBarItem
    Friend WithEvents ConvertToFilterElementsBaseBarItem1 As DevExpress.DashboardWin.Bars.ConvertToFilterElementsBaseBarItem
    Friend WithEvents ConvertToComboBoxBarItem1 As DevExpress.DashboardWin.Bars.ConvertToComboBoxBarItem
    Friend WithEvents ConvertToListBoxBarItem1 As DevExpress.DashboardWin.Bars.ConvertToListBoxBarItem
    Friend WithEvents ConvertToTreeViewBarItem1 As DevExpress.DashboardWin.Bars.ConvertToTreeViewBarItem
    Friend WithEvents ConvertToDateFilterBarItem1 As DevExpress.DashboardWin.Bars.ConvertToDateFilterBarItem
    Friend WithEvents ConvertToBoundImageBarItem1 As DevExpress.DashboardWin.Bars.ConvertToBoundImageBarItem
    Friend WithEvents ConvertToTextBoxBarItem1 As DevExpress.DashboardWin.Bars.ConvertToTextBoxBarItem
    Friend WithEvents RemoveDataItemsBarItem1 As DevExpress.DashboardWin.Bars.RemoveDataItemsBarItem
    Friend WithEvents TransposeItemBarItem1 As DevExpress.DashboardWin.Bars.TransposeItemBarItem
    Friend WithEvents EditRulesBarItem1 As DevExpress.DashboardWin.Bars.EditRulesBarItem
    Friend WithEvents EditItemNamesBarItem1 As DevExpress.DashboardWin.Bars.EditItemNamesBarItem
    Friend WithEvents DeleteGroupBarItem1 As DevExpress.DashboardWin.Bars.DeleteGroupBarItem
    Friend WithEvents DeleteTabContainerBarItem1 As DevExpress.DashboardWin.Bars.DeleteTabContainerBarItem
    Friend WithEvents DeleteTabPageBarItem1 As DevExpress.DashboardWin.Bars.DeleteTabPageBarItem
    Friend WithEvents EditFilterBarItem1 As DevExpress.DashboardWin.Bars.EditFilterBarItem
    Friend WithEvents ClearFilterBarItem1 As DevExpress.DashboardWin.Bars.ClearFilterBarItem
    Friend WithEvents EditVisibleDataFilterBarItem1 As DevExpress.DashboardWin.Bars.EditVisibleDataFilterBarItem
    Friend WithEvents UpdateDataBarItem1 As DevExpress.DashboardWin.Bars.UpdateDataBarItem
    Friend WithEvents MapLoadBarItem1 As DevExpress.DashboardWin.Bars.MapLoadBarItem
    Friend WithEvents MapImportBarItem1 As DevExpress.DashboardWin.Bars.MapImportBarItem
    Friend WithEvents MapDefaultShapefileBarItem1 As DevExpress.DashboardWin.Bars.MapDefaultShapefileBarItem
    Friend WithEvents MapWorldCountriesBarItem1 As DevExpress.DashboardWin.Bars.MapWorldCountriesBarItem
    Friend WithEvents MapEuropeBarItem1 As DevExpress.DashboardWin.Bars.MapEuropeBarItem
    Friend WithEvents MapAsiaBarItem1 As DevExpress.DashboardWin.Bars.MapAsiaBarItem
    Friend WithEvents MapNorthAmericaBarItem1 As DevExpress.DashboardWin.Bars.MapNorthAmericaBarItem
    Friend WithEvents MapSouthAmericaBarItem1 As DevExpress.DashboardWin.Bars.MapSouthAmericaBarItem
    Friend WithEvents MapAfricaBarItem1 As DevExpress.DashboardWin.Bars.MapAfricaBarItem
    Friend WithEvents MapUSABarItem1 As DevExpress.DashboardWin.Bars.MapUSABarItem
    Friend WithEvents MapCanadaBarItem1 As DevExpress.DashboardWin.Bars.MapCanadaBarItem
    Friend WithEvents MapFullExtentBarItem1 As DevExpress.DashboardWin.Bars.MapFullExtentBarItem
    Friend WithEvents ImageLoadBarItem1 As DevExpress.DashboardWin.Bars.ImageLoadBarItem
    Friend WithEvents ImageImportBarItem1 As DevExpress.DashboardWin.Bars.ImageImportBarItem
    Friend WithEvents TextBoxEditTextBarItem1 As DevExpress.DashboardWin.Bars.TextBoxEditTextBarItem
    Friend WithEvents TextBoxInsertFieldBarItem1 As DevExpress.DashboardWin.Bars.TextBoxInsertFieldBarItem
    Friend WithEvents RangeFilterEditDateTimePeriodsBarItem1 As DevExpress.DashboardWin.Bars.RangeFilterEditDateTimePeriodsBarItem
    Friend WithEvents DateFilterEditDateTimePeriodsBarItem1 As DevExpress.DashboardWin.Bars.DateFilterEditDateTimePeriodsBarItem
    Friend WithEvents PivotResetLayoutOptionsBarItem1 As DevExpress.DashboardWin.Bars.PivotResetLayoutOptionsBarItem
    Friend WithEvents DashboardBackstageRecentTab1 As DevExpress.DashboardWin.Bars.DashboardBackstageRecentTab
    Friend WithEvents DashboardBackstageNewButton1 As DevExpress.DashboardWin.Bars.DashboardBackstageNewButton
    Friend WithEvents DashboardBackstageOpenButton1 As DevExpress.DashboardWin.Bars.DashboardBackstageOpenButton
    Friend WithEvents DashboardBackstageSaveButton1 As DevExpress.DashboardWin.Bars.DashboardBackstageSaveButton
    Friend WithEvents DashboardBackstageSaveAsButton1 As DevExpress.DashboardWin.Bars.DashboardBackstageSaveAsButton
    Friend WithEvents FileNewBarItem1 As DevExpress.DashboardWin.Bars.FileNewBarItem
    Friend WithEvents FileOpenBarItem1 As DevExpress.DashboardWin.Bars.FileOpenBarItem
    Friend WithEvents FileSaveBarItem1 As DevExpress.DashboardWin.Bars.FileSaveBarItem
    Friend WithEvents FileSaveAsBarItem1 As DevExpress.DashboardWin.Bars.FileSaveAsBarItem
    Friend WithEvents QuickAccessUndoBarItem1 As DevExpress.DashboardWin.Bars.QuickAccessUndoBarItem
    Friend WithEvents QuickAccessRedoBarItem1 As DevExpress.DashboardWin.Bars.QuickAccessRedoBarItem
    Friend WithEvents UndoBarItem1 As DevExpress.DashboardWin.Bars.UndoBarItem
    Friend WithEvents RedoBarItem1 As DevExpress.DashboardWin.Bars.RedoBarItem
    Friend WithEvents InsertPivotBarItem1 As DevExpress.DashboardWin.Bars.InsertPivotBarItem
    Friend WithEvents InsertGridBarItem1 As DevExpress.DashboardWin.Bars.InsertGridBarItem
    Friend WithEvents InsertChartBarItem1 As DevExpress.DashboardWin.Bars.InsertChartBarItem
    Friend WithEvents InsertScatterChartBarItem1 As DevExpress.DashboardWin.Bars.InsertScatterChartBarItem
    Friend WithEvents InsertPiesBarItem1 As DevExpress.DashboardWin.Bars.InsertPiesBarItem
    Friend WithEvents InsertGaugesBarItem1 As DevExpress.DashboardWin.Bars.InsertGaugesBarItem
    Friend WithEvents InsertCardsBarItem1 As DevExpress.DashboardWin.Bars.InsertCardsBarItem
    Friend WithEvents InsertTreemapBarItem1 As DevExpress.DashboardWin.Bars.InsertTreemapBarItem
    Friend WithEvents InsertChoroplethMapBarItem1 As DevExpress.DashboardWin.Bars.InsertChoroplethMapBarItem
    Friend WithEvents InsertGeoPointMapBarSubItem1 As DevExpress.DashboardWin.Bars.InsertGeoPointMapBarSubItem
    Friend WithEvents InsertGeoPointMapBarItem1 As DevExpress.DashboardWin.Bars.InsertGeoPointMapBarItem
    Friend WithEvents InsertBubbleMapBarItem1 As DevExpress.DashboardWin.Bars.InsertBubbleMapBarItem
    Friend WithEvents InsertPieMapBarItem1 As DevExpress.DashboardWin.Bars.InsertPieMapBarItem
    Friend WithEvents InsertRangeFilterBarItem1 As DevExpress.DashboardWin.Bars.InsertRangeFilterBarItem
    Friend WithEvents InsertFilterElementSubItem1 As DevExpress.DashboardWin.Bars.InsertFilterElementSubItem
    Friend WithEvents InsertComboBoxBarItem1 As DevExpress.DashboardWin.Bars.InsertComboBoxBarItem
    Friend WithEvents InsertListBoxBarItem1 As DevExpress.DashboardWin.Bars.InsertListBoxBarItem
    Friend WithEvents InsertTreeViewBarItem1 As DevExpress.DashboardWin.Bars.InsertTreeViewBarItem
    Friend WithEvents InsertDateFilterBarItem1 As DevExpress.DashboardWin.Bars.InsertDateFilterBarItem
    Friend WithEvents InsertImagesBarSubItem1 As DevExpress.DashboardWin.Bars.InsertImagesBarSubItem
    Friend WithEvents InsertImageBarItem1 As DevExpress.DashboardWin.Bars.InsertImageBarItem
    Friend WithEvents InsertBoundImageBarItem1 As DevExpress.DashboardWin.Bars.InsertBoundImageBarItem
    Friend WithEvents InsertTextBoxBarItem1 As DevExpress.DashboardWin.Bars.InsertTextBoxBarItem
    Friend WithEvents InsertGroupBarItem1 As DevExpress.DashboardWin.Bars.InsertGroupBarItem
    Friend WithEvents InsertTabContainerBarItem1 As DevExpress.DashboardWin.Bars.InsertTabContainerBarItem
    Friend WithEvents DashboardTitleBarItem1 As DevExpress.DashboardWin.Bars.DashboardTitleBarItem
    Friend WithEvents SetCurrencyCultureBarItem1 As DevExpress.DashboardWin.Bars.SetCurrencyCultureBarItem
    Friend WithEvents DashboardColorSchemeBarItem1 As DevExpress.DashboardWin.Bars.DashboardColorSchemeBarItem
    Friend WithEvents DashboardParametersBarItem1 As DevExpress.DashboardWin.Bars.DashboardParametersBarItem
    Friend WithEvents LayoutOptionsBarItem1 As DevExpress.DashboardWin.Bars.LayoutOptionsBarItem
    Friend WithEvents DashboardAutomaticUpdatesBarItem1 As DevExpress.DashboardWin.Bars.DashboardAutomaticUpdatesBarItem
    Friend WithEvents NewDataSourceBarItem1 As DevExpress.DashboardWin.Bars.NewDataSourceBarItem
    Friend WithEvents EditSqlConnectionBarItem1 As DevExpress.DashboardWin.Bars.EditSqlConnectionBarItem
    Friend WithEvents EditMongoDBConnectionBarItem1 As DevExpress.DashboardWin.Bars.EditMongoDBConnectionBarItem
    Friend WithEvents EditXpoConnectionBarItem1 As DevExpress.DashboardWin.Bars.EditXpoConnectionBarItem
    Friend WithEvents EditOlapConnectionBarItem1 As DevExpress.DashboardWin.Bars.EditOlapConnectionBarItem
    Friend WithEvents EditObjectDataSourceBarItem1 As DevExpress.DashboardWin.Bars.EditObjectDataSourceBarItem
    Friend WithEvents EditExcelDataSourceBarItem1 As DevExpress.DashboardWin.Bars.EditExcelDataSourceBarItem
    Friend WithEvents EditEFDataSourceBarItem1 As DevExpress.DashboardWin.Bars.EditEFDataSourceBarItem
    Friend WithEvents EditExtractOptionsBarItem1 As DevExpress.DashboardWin.Bars.EditExtractOptionsBarItem
    Friend WithEvents RenameDataSourceBarItem1 As DevExpress.DashboardWin.Bars.RenameDataSourceBarItem
    Friend WithEvents DeleteDataSourceBarItem1 As DevExpress.DashboardWin.Bars.DeleteDataSourceBarItem
    Friend WithEvents ServerModeBarItem1 As DevExpress.DashboardWin.Bars.ServerModeBarItem
    Friend WithEvents UpateDataExtractBarItem1 As DevExpress.DashboardWin.Bars.UpateDataExtractBarItem
    Friend WithEvents AddCalculatedFieldBarItem1 As DevExpress.DashboardWin.Bars.AddCalculatedFieldBarItem
    Friend WithEvents EditJsonDataSourceBarItem1 As DevExpress.DashboardWin.Bars.EditJsonDataSourceBarItem
    Friend WithEvents AddQueryBarItem1 As DevExpress.DashboardWin.Bars.AddQueryBarItem
    Friend WithEvents EditQueryBarItem1 As DevExpress.DashboardWin.Bars.EditQueryBarItem
    Friend WithEvents RenameQueryBarItem1 As DevExpress.DashboardWin.Bars.RenameQueryBarItem
    Friend WithEvents EditQueryFilterBarItem1 As DevExpress.DashboardWin.Bars.EditQueryFilterBarItem
    Friend WithEvents DeleteQueryBarItem1 As DevExpress.DashboardWin.Bars.DeleteQueryBarItem
    Friend WithEvents EditExtractSourceConnectionBarItem1 As DevExpress.DashboardWin.Bars.EditExtractSourceConnectionBarItem
    Friend WithEvents EditExtractSourceBarItem1 As DevExpress.DashboardWin.Bars.EditExtractSourceBarItem
    Friend WithEvents EditExtractSourceQueryBarItem1 As DevExpress.DashboardWin.Bars.EditExtractSourceQueryBarItem
    Friend WithEvents AddFederationQueryBarItem1 As DevExpress.DashboardWin.Bars.AddFederationQueryBarItem
    Friend WithEvents EditFederationQueryBarItem1 As DevExpress.DashboardWin.Bars.EditFederationQueryBarItem
    Friend WithEvents RenameFederationQueryBarItem1 As DevExpress.DashboardWin.Bars.RenameFederationQueryBarItem
    Friend WithEvents DeleteFederationQueryBarItem1 As DevExpress.DashboardWin.Bars.DeleteFederationQueryBarItem
    Friend WithEvents ManageMongoDBQueriesBarItem1 As DevExpress.DashboardWin.Bars.ManageMongoDBQueriesBarItem
    Friend WithEvents RenameMongoDBQueryBarItem1 As DevExpress.DashboardWin.Bars.RenameMongoDBQueryBarItem
    Friend WithEvents DeleteMongoDBQueryBarItem1 As DevExpress.DashboardWin.Bars.DeleteMongoDBQueryBarItem
    Friend WithEvents EditDataSourceFilterBarItem1 As DevExpress.DashboardWin.Bars.EditDataSourceFilterBarItem
    Friend WithEvents ClearDataSourceFilterBarItem1 As DevExpress.DashboardWin.Bars.ClearDataSourceFilterBarItem
    Friend WithEvents DashboardSkinsBarItem1 As DevExpress.DashboardWin.Bars.DashboardSkinsBarItem
    Friend WithEvents DashboardSkinDropDownButtonItem1 As DevExpress.DashboardWin.Bars.DashboardSkinDropDownButtonItem
    Friend WithEvents DashboardSkinPaletteRibbonGalleryBarItem1 As DevExpress.DashboardWin.Bars.DashboardSkinPaletteRibbonGalleryBarItem
    Friend WithEvents IgnoreMasterFiltersBarItem1 As DevExpress.DashboardWin.Bars.IgnoreMasterFiltersBarItem
    Friend WithEvents PivotInitialStateBarItem1 As DevExpress.DashboardWin.Bars.PivotInitialStateBarItem
    Friend WithEvents PivotAutoExpandColumnBarItem1 As DevExpress.DashboardWin.Bars.PivotAutoExpandColumnBarItem
    Friend WithEvents PivotAutoExpandRowBarItem1 As DevExpress.DashboardWin.Bars.PivotAutoExpandRowBarItem
    Friend WithEvents PivotShowTotalsBarItem1 As DevExpress.DashboardWin.Bars.PivotShowTotalsBarItem
    Friend WithEvents PivotShowColumnTotalsBarItem1 As DevExpress.DashboardWin.Bars.PivotShowColumnTotalsBarItem
    Friend WithEvents PivotShowRowTotalsBarItem1 As DevExpress.DashboardWin.Bars.PivotShowRowTotalsBarItem
    Friend WithEvents PivotShowGrandTotalsBarItem1 As DevExpress.DashboardWin.Bars.PivotShowGrandTotalsBarItem
    Friend WithEvents PivotShowColumnGrandTotalsBarItem1 As DevExpress.DashboardWin.Bars.PivotShowColumnGrandTotalsBarItem
    Friend WithEvents PivotShowRowGrandTotalsBarItem1 As DevExpress.DashboardWin.Bars.PivotShowRowGrandTotalsBarItem
    Friend WithEvents PivotLayoutTypeBarItem1 As DevExpress.DashboardWin.Bars.PivotLayoutTypeBarItem
    Friend WithEvents PivotLayoutTypeCompactBarItem1 As DevExpress.DashboardWin.Bars.PivotLayoutTypeCompactBarItem
    Friend WithEvents PivotLayoutTypeTabularBarItem1 As DevExpress.DashboardWin.Bars.PivotLayoutTypeTabularBarItem
    Friend WithEvents PivotRowTotalsPositionBarItem1 As DevExpress.DashboardWin.Bars.PivotRowTotalsPositionBarItem
    Friend WithEvents PivotRowTotalsPositionTopBarItem1 As DevExpress.DashboardWin.Bars.PivotRowTotalsPositionTopBarItem
    Friend WithEvents PivotRowTotalsPositionBottomBarItem1 As DevExpress.DashboardWin.Bars.PivotRowTotalsPositionBottomBarItem
    Friend WithEvents PivotColumnTotalsPositionBarItem1 As DevExpress.DashboardWin.Bars.PivotColumnTotalsPositionBarItem
    Friend WithEvents PivotColumnTotalsPositionNearBarItem1 As DevExpress.DashboardWin.Bars.PivotColumnTotalsPositionNearBarItem
    Friend WithEvents PivotColumnTotalsPositionFarBarItem1 As DevExpress.DashboardWin.Bars.PivotColumnTotalsPositionFarBarItem
    Friend WithEvents PivotValuesPositionBarItem1 As DevExpress.DashboardWin.Bars.PivotValuesPositionBarItem
    Friend WithEvents PivotValuesPositionColumnsBarItem1 As DevExpress.DashboardWin.Bars.PivotValuesPositionColumnsBarItem
    Friend WithEvents PivotValuesPositionRowsBarItem1 As DevExpress.DashboardWin.Bars.PivotValuesPositionRowsBarItem
    Friend WithEvents MasterFilterBarItem1 As DevExpress.DashboardWin.Bars.MasterFilterBarItem
    Friend WithEvents MultipleValuesMasterFilterBarItem1 As DevExpress.DashboardWin.Bars.MultipleValuesMasterFilterBarItem
    Friend WithEvents DrillDownBarItem1 As DevExpress.DashboardWin.Bars.DrillDownBarItem
    Friend WithEvents CrossDataSourceFilteringBarItem1 As DevExpress.DashboardWin.Bars.CrossDataSourceFilteringBarItem
    Friend WithEvents GridHorizontalLinesBarItem1 As DevExpress.DashboardWin.Bars.GridHorizontalLinesBarItem
    Friend WithEvents GridVerticalLinesBarItem1 As DevExpress.DashboardWin.Bars.GridVerticalLinesBarItem
    Friend WithEvents GridBandedRowsBarItem1 As DevExpress.DashboardWin.Bars.GridBandedRowsBarItem
    Friend WithEvents GridMergeCellsBarItem1 As DevExpress.DashboardWin.Bars.GridMergeCellsBarItem
    Friend WithEvents GridColumnHeadersBarItem1 As DevExpress.DashboardWin.Bars.GridColumnHeadersBarItem
    Friend WithEvents GridWordWrapBarItem1 As DevExpress.DashboardWin.Bars.GridWordWrapBarItem
    Friend WithEvents GridFilterRowBarItem1 As DevExpress.DashboardWin.Bars.GridFilterRowBarItem
    Friend WithEvents GridUpdateTotalsBarItem1 As DevExpress.DashboardWin.Bars.GridUpdateTotalsBarItem
    Friend WithEvents GridAutoFitToContentsColumnWidthModeBarItem1 As DevExpress.DashboardWin.Bars.GridAutoFitToContentsColumnWidthModeBarItem
    Friend WithEvents GridAutoFitToGridColumnWidthModeBarItem1 As DevExpress.DashboardWin.Bars.GridAutoFitToGridColumnWidthModeBarItem
    Friend WithEvents ManualGridColumnWidthModeBarItem1 As DevExpress.DashboardWin.Bars.ManualGridColumnWidthModeBarItem
    Friend WithEvents ChartTargetDimensionsArgumentsBarItem1 As DevExpress.DashboardWin.Bars.ChartTargetDimensionsArgumentsBarItem
    Friend WithEvents ChartTargetDimensionsSeriesBarItem1 As DevExpress.DashboardWin.Bars.ChartTargetDimensionsSeriesBarItem
    Friend WithEvents ChartTargetDimensionsPointsBarItem1 As DevExpress.DashboardWin.Bars.ChartTargetDimensionsPointsBarItem
    Friend WithEvents ChartRotateBarItem1 As DevExpress.DashboardWin.Bars.ChartRotateBarItem
    Friend WithEvents ChartXAxisSettingsBarItem1 As DevExpress.DashboardWin.Bars.ChartXAxisSettingsBarItem
    Friend WithEvents ChartYAxisSettingsBarItem1 As DevExpress.DashboardWin.Bars.ChartYAxisSettingsBarItem
    Friend WithEvents ChartShowLegendBarItem1 As DevExpress.DashboardWin.Bars.ChartShowLegendBarItem
    Friend WithEvents GalleryChartLegendPositionItem1 As DevExpress.DashboardWin.Bars.GalleryChartLegendPositionItem
    Friend WithEvents GalleryChartSeriesTypeItem1 As DevExpress.DashboardWin.Bars.GalleryChartSeriesTypeItem
    Friend WithEvents UseGlobalColorsBarItem1 As DevExpress.DashboardWin.Bars.UseGlobalColorsBarItem
    Friend WithEvents UseLocalColorsBarItem1 As DevExpress.DashboardWin.Bars.UseLocalColorsBarItem
    Friend WithEvents EditActualColorsBarItem1 As DevExpress.DashboardWin.Bars.EditActualColorsBarItem
    Friend WithEvents ScatterChartRotateBarItem1 As DevExpress.DashboardWin.Bars.ScatterChartRotateBarItem
    Friend WithEvents ScatterChartXAxisSettingsBarItem1 As DevExpress.DashboardWin.Bars.ScatterChartXAxisSettingsBarItem
    Friend WithEvents ScatterChartYAxisSettingsBarItem1 As DevExpress.DashboardWin.Bars.ScatterChartYAxisSettingsBarItem
    Friend WithEvents ScatterChartPointLabelOptionsBarItem1 As DevExpress.DashboardWin.Bars.ScatterChartPointLabelOptionsBarItem
    Friend WithEvents ScatterChartShowLegendBarItem1 As DevExpress.DashboardWin.Bars.ScatterChartShowLegendBarItem
    Friend WithEvents GalleryScatterChartLegendPositionItem1 As DevExpress.DashboardWin.Bars.GalleryScatterChartLegendPositionItem
    Friend WithEvents PieTargetDimensionsArgumentsBarItem1 As DevExpress.DashboardWin.Bars.PieTargetDimensionsArgumentsBarItem
    Friend WithEvents PieTargetDimensionsSeriesBarItem1 As DevExpress.DashboardWin.Bars.PieTargetDimensionsSeriesBarItem
    Friend WithEvents PieTargetDimensionsPointsBarItem1 As DevExpress.DashboardWin.Bars.PieTargetDimensionsPointsBarItem
    Friend WithEvents ContentAutoArrangeBarItem1 As DevExpress.DashboardWin.Bars.ContentAutoArrangeBarItem
    Friend WithEvents ContentArrangeInColumnsBarItem1 As DevExpress.DashboardWin.Bars.ContentArrangeInColumnsBarItem
    Friend WithEvents ContentArrangeInRowsBarItem1 As DevExpress.DashboardWin.Bars.ContentArrangeInRowsBarItem
    Friend WithEvents ContentArrangementCountBarItem1 As DevExpress.DashboardWin.Bars.ContentArrangementCountBarItem
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents PieLabelsDataLabelsBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsDataLabelsBarItem
    Friend WithEvents PieLabelsDataLabelsNoneBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsDataLabelsNoneBarItem
    Friend WithEvents PieLabelsDataLabelArgumentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsDataLabelArgumentBarItem
    Friend WithEvents PieLabelsDataLabelsValueBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsDataLabelsValueBarItem
    Friend WithEvents PieLabelsDataLabelsArgumentAndValueBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsDataLabelsArgumentAndValueBarItem
    Friend WithEvents PieLabelsDataLabelsPercentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsDataLabelsPercentBarItem
    Friend WithEvents PieLabelsDataLabelsValueAndPercentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsDataLabelsValueAndPercentBarItem
    Friend WithEvents PieLabelsDataLabelsArgumentAndPercentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsDataLabelsArgumentAndPercentBarItem
    Friend WithEvents PieLabelsDataLabelsArgumentValueAndPercentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsDataLabelsArgumentValueAndPercentBarItem
    Friend WithEvents PieLabelPositionBarItem1 As DevExpress.DashboardWin.Bars.PieLabelPositionBarItem
    Friend WithEvents PieLabelPositionOutsideBarItem1 As DevExpress.DashboardWin.Bars.PieLabelPositionOutsideBarItem
    Friend WithEvents PieLabelPositionInsideBarItem1 As DevExpress.DashboardWin.Bars.PieLabelPositionInsideBarItem
    Friend WithEvents PieTooltipsBarItem1 As DevExpress.DashboardWin.Bars.PieTooltipsBarItem
    Friend WithEvents PieLabelsTooltipsNoneBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsTooltipsNoneBarItem
    Friend WithEvents PieLabelsTooltipsArgumentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsTooltipsArgumentBarItem
    Friend WithEvents PieLabelsTooltipsValueBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsTooltipsValueBarItem
    Friend WithEvents PieLabelsTooltipsArgumentAndValueBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsTooltipsArgumentAndValueBarItem
    Friend WithEvents PieLabelsTooltipsPercentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsTooltipsPercentBarItem
    Friend WithEvents PieLabelsTooltipsValueAndPercentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsTooltipsValueAndPercentBarItem
    Friend WithEvents PieLabelsTooltipsArgumentAndPercentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsTooltipsArgumentAndPercentBarItem
    Friend WithEvents PieLabelsTooltipsArgumentValueAndPercentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsTooltipsArgumentValueAndPercentBarItem
    Friend WithEvents PieStylePieBarItem1 As DevExpress.DashboardWin.Bars.PieStylePieBarItem
    Friend WithEvents PieStyleDonutBarItem1 As DevExpress.DashboardWin.Bars.PieStyleDonutBarItem
    Friend WithEvents PieShowCaptionsBarItem1 As DevExpress.DashboardWin.Bars.PieShowCaptionsBarItem
    Friend WithEvents GaugeStyleFullCircularBarItem1 As DevExpress.DashboardWin.Bars.GaugeStyleFullCircularBarItem
    Friend WithEvents GaugeStyleHalfCircularBarItem1 As DevExpress.DashboardWin.Bars.GaugeStyleHalfCircularBarItem
    Friend WithEvents GaugeStyleLeftQuarterCircularBarItem1 As DevExpress.DashboardWin.Bars.GaugeStyleLeftQuarterCircularBarItem
    Friend WithEvents GaugeStyleRightQuarterCircularBarItem1 As DevExpress.DashboardWin.Bars.GaugeStyleRightQuarterCircularBarItem
    Friend WithEvents GaugeStyleThreeForthCircularBarItem1 As DevExpress.DashboardWin.Bars.GaugeStyleThreeForthCircularBarItem
    Friend WithEvents GaugeStyleLinearHorizontalBarItem1 As DevExpress.DashboardWin.Bars.GaugeStyleLinearHorizontalBarItem
    Friend WithEvents GaugeStyleLinearVerticalBarItem1 As DevExpress.DashboardWin.Bars.GaugeStyleLinearVerticalBarItem
    Friend WithEvents GaugeShowCaptionsBarItem1 As DevExpress.DashboardWin.Bars.GaugeShowCaptionsBarItem
    Friend WithEvents GalleryRangeFilterSeriesTypeItem1 As DevExpress.DashboardWin.Bars.GalleryRangeFilterSeriesTypeItem
    Friend WithEvents MapLockNavigationBarItem1 As DevExpress.DashboardWin.Bars.MapLockNavigationBarItem
    Friend WithEvents ChoroplethMapShapeLabelsAttributeBarItem1 As DevExpress.DashboardWin.Bars.ChoroplethMapShapeLabelsAttributeBarItem
    Friend WithEvents MapShowLegendBarItem1 As DevExpress.DashboardWin.Bars.MapShowLegendBarItem
    Friend WithEvents GalleryMapLegendPositionItem1 As DevExpress.DashboardWin.Bars.GalleryMapLegendPositionItem
    Friend WithEvents GeoPointMapClusterizationBarItem1 As DevExpress.DashboardWin.Bars.GeoPointMapClusterizationBarItem
    Friend WithEvents MapShapeTitleAttributeBarItem1 As DevExpress.DashboardWin.Bars.MapShapeTitleAttributeBarItem
    Friend WithEvents ChangeWeightedLegendTypeBarItem1 As DevExpress.DashboardWin.Bars.ChangeWeightedLegendTypeBarItem
    Friend WithEvents WeightedLegendNoneBarItem1 As DevExpress.DashboardWin.Bars.WeightedLegendNoneBarItem
    Friend WithEvents WeightedLegendLinearBarItem1 As DevExpress.DashboardWin.Bars.WeightedLegendLinearBarItem
    Friend WithEvents WeightedLegendNestedBarItem1 As DevExpress.DashboardWin.Bars.WeightedLegendNestedBarItem
    Friend WithEvents GalleryWeightedLegendPositionItem1 As DevExpress.DashboardWin.Bars.GalleryWeightedLegendPositionItem
    Friend WithEvents PieMapIsWeightedBarItem1 As DevExpress.DashboardWin.Bars.PieMapIsWeightedBarItem
    Friend WithEvents ComboBoxStandardTypeBarItem1 As DevExpress.DashboardWin.Bars.ComboBoxStandardTypeBarItem
    Friend WithEvents ComboBoxCheckedTypeBarItem1 As DevExpress.DashboardWin.Bars.ComboBoxCheckedTypeBarItem
    Friend WithEvents ListBoxCheckedTypeBarItem1 As DevExpress.DashboardWin.Bars.ListBoxCheckedTypeBarItem
    Friend WithEvents ListBoxRadioTypeBarItem1 As DevExpress.DashboardWin.Bars.ListBoxRadioTypeBarItem
    Friend WithEvents FilterElementShowAllValueBarItem1 As DevExpress.DashboardWin.Bars.FilterElementShowAllValueBarItem
    Friend WithEvents FilterElementEnableSearchBarItem1 As DevExpress.DashboardWin.Bars.FilterElementEnableSearchBarItem
    Friend WithEvents TreeViewAutoExpandBarItem1 As DevExpress.DashboardWin.Bars.TreeViewAutoExpandBarItem
    Friend WithEvents DateFilterTypeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterTypeBarItem
    Friend WithEvents DateFilterExactTypeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterExactTypeBarItem
    Friend WithEvents DateFilterFromTypeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterFromTypeBarItem
    Friend WithEvents DateFilterToTypeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterToTypeBarItem
    Friend WithEvents DateFilterRangeTypeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterRangeTypeBarItem
    Friend WithEvents DateFilterArrangementModeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterArrangementModeBarItem
    Friend WithEvents DateFilterAutoHeightArrangementModeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterAutoHeightArrangementModeBarItem
    Friend WithEvents DateFilterHorizontalArrangementModeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterHorizontalArrangementModeBarItem
    Friend WithEvents DateFilterVerticalArrangementModeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterVerticalArrangementModeBarItem
    Friend WithEvents DateFilterDatePickerLocationBarItem1 As DevExpress.DashboardWin.Bars.DateFilterDatePickerLocationBarItem
    Friend WithEvents DateFilterFarDatePickerLocationBarItem1 As DevExpress.DashboardWin.Bars.DateFilterFarDatePickerLocationBarItem
    Friend WithEvents DateFilterNearDatePickerLocationBarItem1 As DevExpress.DashboardWin.Bars.DateFilterNearDatePickerLocationBarItem
    Friend WithEvents DateFilterHiddenDatePickerLocationBarItem1 As DevExpress.DashboardWin.Bars.DateFilterHiddenDatePickerLocationBarItem
    Friend WithEvents ImageSizeModeClipBarItem1 As DevExpress.DashboardWin.Bars.ImageSizeModeClipBarItem
    Friend WithEvents ImageSizeModeStretchBarItem1 As DevExpress.DashboardWin.Bars.ImageSizeModeStretchBarItem
    Friend WithEvents ImageSizeModeSqueezeBarItem1 As DevExpress.DashboardWin.Bars.ImageSizeModeSqueezeBarItem
    Friend WithEvents ImageSizeModeZoomBarItem1 As DevExpress.DashboardWin.Bars.ImageSizeModeZoomBarItem
    Friend WithEvents ImageAlignmentTopLeftBarItem1 As DevExpress.DashboardWin.Bars.ImageAlignmentTopLeftBarItem
    Friend WithEvents ImageAlignmentCenterLeftBarItem1 As DevExpress.DashboardWin.Bars.ImageAlignmentCenterLeftBarItem
    Friend WithEvents ImageAlignmentBottomLeftBarItem1 As DevExpress.DashboardWin.Bars.ImageAlignmentBottomLeftBarItem
    Friend WithEvents ImageAlignmentTopCenterBarItem1 As DevExpress.DashboardWin.Bars.ImageAlignmentTopCenterBarItem
    Friend WithEvents ImageAlignmentCenterCenterBarItem1 As DevExpress.DashboardWin.Bars.ImageAlignmentCenterCenterBarItem
    Friend WithEvents ImageAlignmentBottomCenterBarItem1 As DevExpress.DashboardWin.Bars.ImageAlignmentBottomCenterBarItem
    Friend WithEvents ImageAlignmentTopRightBarItem1 As DevExpress.DashboardWin.Bars.ImageAlignmentTopRightBarItem
    Friend WithEvents ImageAlignmentCenterRightBarItem1 As DevExpress.DashboardWin.Bars.ImageAlignmentCenterRightBarItem
    Friend WithEvents ImageAlignmentBottomRightBarItem1 As DevExpress.DashboardWin.Bars.ImageAlignmentBottomRightBarItem
    Friend WithEvents TreemapSliceAndDiceLayoutAlgorithmBarItem1 As DevExpress.DashboardWin.Bars.TreemapSliceAndDiceLayoutAlgorithmBarItem
    Friend WithEvents TreemapSquarifiedLayoutAlgorithmBarItem1 As DevExpress.DashboardWin.Bars.TreemapSquarifiedLayoutAlgorithmBarItem
    Friend WithEvents TreemapStripedLayoutAlgorithmBarItem1 As DevExpress.DashboardWin.Bars.TreemapStripedLayoutAlgorithmBarItem
    Friend WithEvents TreemapLayoutDirectionBarItem1 As DevExpress.DashboardWin.Bars.TreemapLayoutDirectionBarItem
    Friend WithEvents TreemapBottomLeftToTopRightLayoutDirectionBarItem1 As DevExpress.DashboardWin.Bars.TreemapBottomLeftToTopRightLayoutDirectionBarItem
    Friend WithEvents TreemapBottomRightToTopLeftLayoutDirectionBarItem1 As DevExpress.DashboardWin.Bars.TreemapBottomRightToTopLeftLayoutDirectionBarItem
    Friend WithEvents TreemapTopLeftToBottomRightLayoutDirectionBarItem1 As DevExpress.DashboardWin.Bars.TreemapTopLeftToBottomRightLayoutDirectionBarItem
    Friend WithEvents TreemapTopRightToBottomLeftLayoutDirectionBarItem1 As DevExpress.DashboardWin.Bars.TreemapTopRightToBottomLeftLayoutDirectionBarItem
    Friend WithEvents TreemapTileLabelsBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileLabelsBarItem
    Friend WithEvents TreemapTileLabelsNoneBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileLabelsNoneBarItem
    Friend WithEvents TreemapTileLabelsArgumentBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileLabelsArgumentBarItem
    Friend WithEvents TreemapTileLabelsValueBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileLabelsValueBarItem
    Friend WithEvents TreemapTileLabelsArgumentAndValueBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileLabelsArgumentAndValueBarItem
    Friend WithEvents TreemapTileTooltipsBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileTooltipsBarItem
    Friend WithEvents TreemapTileTooltipsNoneBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileTooltipsNoneBarItem
    Friend WithEvents TreemapTileTooltipsArgumentBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileTooltipsArgumentBarItem
    Friend WithEvents TreemapTileTooltipsValueBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileTooltipsValueBarItem
    Friend WithEvents TreemapTileTooltipsArgumentAndValueBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileTooltipsArgumentAndValueBarItem
    Friend WithEvents TreemapGroupLabelsBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupLabelsBarItem
    Friend WithEvents TreemapGroupLabelsNoneBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupLabelsNoneBarItem
    Friend WithEvents TreemapGroupLabelsArgumentBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupLabelsArgumentBarItem
    Friend WithEvents TreemapGroupLabelsValueBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupLabelsValueBarItem
    Friend WithEvents TreemapGroupLabelsArgumentAndValueBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupLabelsArgumentAndValueBarItem
    Friend WithEvents TreemapGroupTooltipsBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupTooltipsBarItem
    Friend WithEvents TreemapGroupTooltipsNoneBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupTooltipsNoneBarItem
    Friend WithEvents TreemapGroupTooltipsArgumentBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupTooltipsArgumentBarItem
    Friend WithEvents TreemapGroupTooltipsValueBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupTooltipsValueBarItem
    Friend WithEvents TreemapGroupTooltipsArgumentAndValueBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupTooltipsArgumentAndValueBarItem
    Friend WithEvents GroupMasterFilterBarItem1 As DevExpress.DashboardWin.Bars.GroupMasterFilterBarItem
    Friend WithEvents GroupIgnoreMasterFilterBarItem1 As DevExpress.DashboardWin.Bars.GroupIgnoreMasterFilterBarItem
    Friend WithEvents ShowGroupCaptionBarItem1 As DevExpress.DashboardWin.Bars.ShowGroupCaptionBarItem
    Friend WithEvents EditGroupNamesBarItem1 As DevExpress.DashboardWin.Bars.EditGroupNamesBarItem
    Friend WithEvents TabPageMasterFilterBarItem1 As DevExpress.DashboardWin.Bars.TabPageMasterFilterBarItem
    Friend WithEvents TabPageIgnoreMasterFilterBarItem1 As DevExpress.DashboardWin.Bars.TabPageIgnoreMasterFilterBarItem
    Friend WithEvents ShowTabPageCaptionBarItem1 As DevExpress.DashboardWin.Bars.ShowTabPageCaptionBarItem
    Friend WithEvents EditTabPageNamesBarItem1 As DevExpress.DashboardWin.Bars.EditTabPageNamesBarItem
    Friend WithEvents DisplayItemAsTabPageBarItem1 As DevExpress.DashboardWin.Bars.DisplayItemAsTabPageBarItem
    Friend WithEvents ReorderTabsBarItem1 As DevExpress.DashboardWin.Bars.ReorderTabsBarItem
    Friend WithEvents UndoItem1 As DevExpress.XtraRichEdit.UI.UndoItem
    Friend WithEvents RedoItem1 As DevExpress.XtraRichEdit.UI.RedoItem
    Friend WithEvents FileOpenItem1 As DevExpress.XtraRichEdit.UI.FileOpenItem
    Friend WithEvents PasteItem1 As DevExpress.XtraRichEdit.UI.PasteItem
    Friend WithEvents CutItem1 As DevExpress.XtraRichEdit.UI.CutItem
    Friend WithEvents CopyItem1 As DevExpress.XtraRichEdit.UI.CopyItem
    Friend WithEvents PasteSpecialItem1 As DevExpress.XtraRichEdit.UI.PasteSpecialItem
    Friend WithEvents BarButtonGroup1 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents ChangeFontNameItem1 As DevExpress.XtraRichEdit.UI.ChangeFontNameItem
    Friend WithEvents RepositoryItemFontEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemFontEdit
    Friend WithEvents ChangeFontSizeItem1 As DevExpress.XtraRichEdit.UI.ChangeFontSizeItem
    Friend WithEvents RepositoryItemRichEditFontSizeEdit1 As DevExpress.XtraRichEdit.Design.RepositoryItemRichEditFontSizeEdit
    Friend WithEvents FontSizeIncreaseItem1 As DevExpress.XtraRichEdit.UI.FontSizeIncreaseItem
    Friend WithEvents FontSizeDecreaseItem1 As DevExpress.XtraRichEdit.UI.FontSizeDecreaseItem
    Friend WithEvents BarButtonGroup2 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents ToggleFontBoldItem1 As DevExpress.XtraRichEdit.UI.ToggleFontBoldItem
    Friend WithEvents ToggleFontItalicItem1 As DevExpress.XtraRichEdit.UI.ToggleFontItalicItem
    Friend WithEvents ToggleFontUnderlineItem1 As DevExpress.XtraRichEdit.UI.ToggleFontUnderlineItem
    Friend WithEvents ToggleFontDoubleUnderlineItem1 As DevExpress.XtraRichEdit.UI.ToggleFontDoubleUnderlineItem
    Friend WithEvents ToggleFontStrikeoutItem1 As DevExpress.XtraRichEdit.UI.ToggleFontStrikeoutItem
    Friend WithEvents ToggleFontDoubleStrikeoutItem1 As DevExpress.XtraRichEdit.UI.ToggleFontDoubleStrikeoutItem
    Friend WithEvents ToggleFontSuperscriptItem1 As DevExpress.XtraRichEdit.UI.ToggleFontSuperscriptItem
    Friend WithEvents ToggleFontSubscriptItem1 As DevExpress.XtraRichEdit.UI.ToggleFontSubscriptItem
    Friend WithEvents BarButtonGroup3 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents ChangeFontColorItem1 As DevExpress.XtraRichEdit.UI.ChangeFontColorItem
    Friend WithEvents ChangeFontHighlightColorItem1 As DevExpress.XtraRichEdit.UI.ChangeFontHighlightColorItem
    Friend WithEvents ChangeTextCaseItem1 As DevExpress.XtraRichEdit.UI.ChangeTextCaseItem
    Friend WithEvents MakeTextUpperCaseItem1 As DevExpress.XtraRichEdit.UI.MakeTextUpperCaseItem
    Friend WithEvents MakeTextLowerCaseItem1 As DevExpress.XtraRichEdit.UI.MakeTextLowerCaseItem
    Friend WithEvents CapitalizeEachWordCaseItem1 As DevExpress.XtraRichEdit.UI.CapitalizeEachWordCaseItem
    Friend WithEvents ToggleTextCaseItem1 As DevExpress.XtraRichEdit.UI.ToggleTextCaseItem
    Friend WithEvents ClearFormattingItem1 As DevExpress.XtraRichEdit.UI.ClearFormattingItem
    Friend WithEvents BarButtonGroup4 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents ToggleBulletedListItem1 As DevExpress.XtraRichEdit.UI.ToggleBulletedListItem
    Friend WithEvents ToggleNumberingListItem1 As DevExpress.XtraRichEdit.UI.ToggleNumberingListItem
    Friend WithEvents ToggleMultiLevelListItem1 As DevExpress.XtraRichEdit.UI.ToggleMultiLevelListItem
    Friend WithEvents RtlToggleBulletedListItem1 As DevExpress.XtraRichEdit.UI.RtlToggleBulletedListItem
    Friend WithEvents RtlToggleNumberingListItem1 As DevExpress.XtraRichEdit.UI.RtlToggleNumberingListItem
    Friend WithEvents RtlToggleMultiLevelListItem1 As DevExpress.XtraRichEdit.UI.RtlToggleMultiLevelListItem
    Friend WithEvents BarButtonGroup5 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents DecreaseIndentItem1 As DevExpress.XtraRichEdit.UI.DecreaseIndentItem
    Friend WithEvents IncreaseIndentItem1 As DevExpress.XtraRichEdit.UI.IncreaseIndentItem
    Friend WithEvents RtlDecreaseIndentItem1 As DevExpress.XtraRichEdit.UI.RtlDecreaseIndentItem
    Friend WithEvents RtlIncreaseIndentItem1 As DevExpress.XtraRichEdit.UI.RtlIncreaseIndentItem
    Friend WithEvents ToggleParagraphLeftToRightItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphLeftToRightItem
    Friend WithEvents ToggleParagraphRightToLeftItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphRightToLeftItem
    Friend WithEvents ToggleShowWhitespaceItem1 As DevExpress.XtraRichEdit.UI.ToggleShowWhitespaceItem
    Friend WithEvents BarButtonGroup6 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents ToggleParagraphAlignmentLeftItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentLeftItem
    Friend WithEvents ToggleParagraphAlignmentCenterItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentCenterItem
    Friend WithEvents ToggleParagraphAlignmentRightItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentRightItem
    Friend WithEvents ToggleParagraphAlignmentJustifyItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyItem
    Friend WithEvents ToggleParagraphAlignmentArabicJustifyGroupItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentArabicJustifyGroupItem
    Friend WithEvents ToggleParagraphAlignmentArabicJustifyItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentArabicJustifyItem
    Friend WithEvents ToggleParagraphAlignmentJustifyLowItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyLowItem
    Friend WithEvents ToggleParagraphAlignmentJustifyMediumItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyMediumItem
    Friend WithEvents ToggleParagraphAlignmentJustifyHighItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyHighItem
    Friend WithEvents ToggleParagraphAlignmentDistributeItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentDistributeItem
    Friend WithEvents ToggleParagraphAlignmentThaiDistributeItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentThaiDistributeItem
    Friend WithEvents BarButtonGroup7 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents ChangeParagraphLineSpacingItem1 As DevExpress.XtraRichEdit.UI.ChangeParagraphLineSpacingItem
    Friend WithEvents SetSingleParagraphSpacingItem1 As DevExpress.XtraRichEdit.UI.SetSingleParagraphSpacingItem
    Friend WithEvents SetSesquialteralParagraphSpacingItem1 As DevExpress.XtraRichEdit.UI.SetSesquialteralParagraphSpacingItem
    Friend WithEvents SetDoubleParagraphSpacingItem1 As DevExpress.XtraRichEdit.UI.SetDoubleParagraphSpacingItem
    Friend WithEvents ShowLineSpacingFormItem1 As DevExpress.XtraRichEdit.UI.ShowLineSpacingFormItem
    Friend WithEvents AddSpacingBeforeParagraphItem1 As DevExpress.XtraRichEdit.UI.AddSpacingBeforeParagraphItem
    Friend WithEvents RemoveSpacingBeforeParagraphItem1 As DevExpress.XtraRichEdit.UI.RemoveSpacingBeforeParagraphItem
    Friend WithEvents AddSpacingAfterParagraphItem1 As DevExpress.XtraRichEdit.UI.AddSpacingAfterParagraphItem
    Friend WithEvents RemoveSpacingAfterParagraphItem1 As DevExpress.XtraRichEdit.UI.RemoveSpacingAfterParagraphItem
    Friend WithEvents ChangeParagraphBackColorItem1 As DevExpress.XtraRichEdit.UI.ChangeParagraphBackColorItem
    Friend WithEvents GalleryChangeStyleItem1 As DevExpress.XtraRichEdit.UI.GalleryChangeStyleItem
    Friend WithEvents FindItem1 As DevExpress.XtraRichEdit.UI.FindItem
    Friend WithEvents ReplaceItem1 As DevExpress.XtraRichEdit.UI.ReplaceItem
    Friend WithEvents InsertTableItem1 As DevExpress.XtraRichEdit.UI.InsertTableItem
    Friend WithEvents InsertFloatingPictureItem1 As DevExpress.XtraRichEdit.UI.InsertFloatingPictureItem
    Friend WithEvents InsertBookmarkItem1 As DevExpress.XtraRichEdit.UI.InsertBookmarkItem
    Friend WithEvents InsertHyperlinkItem1 As DevExpress.XtraRichEdit.UI.InsertHyperlinkItem
    Friend WithEvents InsertSymbolItem1 As DevExpress.XtraRichEdit.UI.InsertSymbolItem
    Friend WithEvents ChangePageColorItem1 As DevExpress.XtraRichEdit.UI.ChangePageColorItem
    Friend WithEvents WatermarkItem1 As DevExpress.XtraRichEdit.UI.WatermarkItem
    Friend WithEvents DeleteWatermarkItem1 As DevExpress.XtraRichEdit.UI.DeleteWatermarkItem
    Friend WithEvents ToggleFirstRowItem1 As DevExpress.XtraRichEdit.UI.ToggleFirstRowItem
    Friend WithEvents ToggleLastRowItem1 As DevExpress.XtraRichEdit.UI.ToggleLastRowItem
    Friend WithEvents ToggleBandedRowsItem1 As DevExpress.XtraRichEdit.UI.ToggleBandedRowsItem
    Friend WithEvents ToggleFirstColumnItem1 As DevExpress.XtraRichEdit.UI.ToggleFirstColumnItem
    Friend WithEvents ToggleLastColumnItem1 As DevExpress.XtraRichEdit.UI.ToggleLastColumnItem
    Friend WithEvents ToggleBandedColumnsItem1 As DevExpress.XtraRichEdit.UI.ToggleBandedColumnsItem
    Friend WithEvents GalleryChangeTableStyleItem1 As DevExpress.XtraRichEdit.UI.GalleryChangeTableStyleItem
    Friend WithEvents ChangeTableBorderLineStyleItem1 As DevExpress.XtraRichEdit.UI.ChangeTableBorderLineStyleItem
    Friend WithEvents RepositoryItemBorderLineStyle1 As DevExpress.XtraRichEdit.Forms.Design.RepositoryItemBorderLineStyle
    Friend WithEvents ChangeTableBorderLineWeightItem1 As DevExpress.XtraRichEdit.UI.ChangeTableBorderLineWeightItem
    Friend WithEvents RepositoryItemBorderLineWeight1 As DevExpress.XtraRichEdit.Forms.Design.RepositoryItemBorderLineWeight
    Friend WithEvents ChangeTableBorderColorItem1 As DevExpress.XtraRichEdit.UI.ChangeTableBorderColorItem
    Friend WithEvents ChangeTableBordersItem1 As DevExpress.XtraRichEdit.UI.ChangeTableBordersItem
    Friend WithEvents ToggleTableCellsBottomBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomBorderItem
    Friend WithEvents ToggleTableCellsTopBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopBorderItem
    Friend WithEvents ToggleTableCellsLeftBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsLeftBorderItem
    Friend WithEvents ToggleTableCellsRightBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsRightBorderItem
    Friend WithEvents ResetTableCellsAllBordersItem1 As DevExpress.XtraRichEdit.UI.ResetTableCellsAllBordersItem
    Friend WithEvents ToggleTableCellsAllBordersItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsAllBordersItem
    Friend WithEvents ToggleTableCellsOutsideBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsOutsideBorderItem
    Friend WithEvents ToggleTableCellsInsideBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideBorderItem
    Friend WithEvents ToggleTableCellsInsideHorizontalBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideHorizontalBorderItem
    Friend WithEvents ToggleTableCellsInsideVerticalBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideVerticalBorderItem
    Friend WithEvents ToggleShowTableGridLinesItem1 As DevExpress.XtraRichEdit.UI.ToggleShowTableGridLinesItem
    Friend WithEvents ChangeTableCellsShadingItem1 As DevExpress.XtraRichEdit.UI.ChangeTableCellsShadingItem
    Friend WithEvents SelectTableElementsItem1 As DevExpress.XtraRichEdit.UI.SelectTableElementsItem
    Friend WithEvents SelectTableCellItem1 As DevExpress.XtraRichEdit.UI.SelectTableCellItem
    Friend WithEvents SelectTableColumnItem1 As DevExpress.XtraRichEdit.UI.SelectTableColumnItem
    Friend WithEvents SelectTableRowItem1 As DevExpress.XtraRichEdit.UI.SelectTableRowItem
    Friend WithEvents SelectTableItem1 As DevExpress.XtraRichEdit.UI.SelectTableItem
    Friend WithEvents ShowTablePropertiesFormItem1 As DevExpress.XtraRichEdit.UI.ShowTablePropertiesFormItem
    Friend WithEvents DeleteTableElementsItem1 As DevExpress.XtraRichEdit.UI.DeleteTableElementsItem
    Friend WithEvents ShowDeleteTableCellsFormItem1 As DevExpress.XtraRichEdit.UI.ShowDeleteTableCellsFormItem
    Friend WithEvents DeleteTableColumnsItem1 As DevExpress.XtraRichEdit.UI.DeleteTableColumnsItem
    Friend WithEvents DeleteTableRowsItem1 As DevExpress.XtraRichEdit.UI.DeleteTableRowsItem
    Friend WithEvents DeleteTableItem1 As DevExpress.XtraRichEdit.UI.DeleteTableItem
    Friend WithEvents InsertTableRowAboveItem1 As DevExpress.XtraRichEdit.UI.InsertTableRowAboveItem
    Friend WithEvents InsertTableRowBelowItem1 As DevExpress.XtraRichEdit.UI.InsertTableRowBelowItem
    Friend WithEvents InsertTableColumnToLeftItem1 As DevExpress.XtraRichEdit.UI.InsertTableColumnToLeftItem
    Friend WithEvents InsertTableColumnToRightItem1 As DevExpress.XtraRichEdit.UI.InsertTableColumnToRightItem
    Friend WithEvents MergeTableCellsItem1 As DevExpress.XtraRichEdit.UI.MergeTableCellsItem
    Friend WithEvents ShowSplitTableCellsForm1 As DevExpress.XtraRichEdit.UI.ShowSplitTableCellsForm
    Friend WithEvents SplitTableItem1 As DevExpress.XtraRichEdit.UI.SplitTableItem
    Friend WithEvents ToggleTableAutoFitItem1 As DevExpress.XtraRichEdit.UI.ToggleTableAutoFitItem
    Friend WithEvents ToggleTableAutoFitContentsItem1 As DevExpress.XtraRichEdit.UI.ToggleTableAutoFitContentsItem
    Friend WithEvents ToggleTableAutoFitWindowItem1 As DevExpress.XtraRichEdit.UI.ToggleTableAutoFitWindowItem
    Friend WithEvents ToggleTableFixedColumnWidthItem1 As DevExpress.XtraRichEdit.UI.ToggleTableFixedColumnWidthItem
    Friend WithEvents ToggleTableCellsTopLeftAlignmentItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopLeftAlignmentItem
    Friend WithEvents ToggleTableCellsMiddleLeftAlignmentItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleLeftAlignmentItem
    Friend WithEvents ToggleTableCellsBottomLeftAlignmentItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomLeftAlignmentItem
    Friend WithEvents ToggleTableCellsTopCenterAlignmentItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopCenterAlignmentItem
    Friend WithEvents ToggleTableCellsMiddleCenterAlignmentItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleCenterAlignmentItem
    Friend WithEvents ToggleTableCellsBottomCenterAlignmentItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomCenterAlignmentItem
    Friend WithEvents ToggleTableCellsTopRightAlignmentItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopRightAlignmentItem
    Friend WithEvents ToggleTableCellsMiddleRightAlignmentItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleRightAlignmentItem
    Friend WithEvents ToggleTableCellsBottomRightAlignmentItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomRightAlignmentItem
    Friend WithEvents ShowTableOptionsFormItem1 As DevExpress.XtraRichEdit.UI.ShowTableOptionsFormItem
    Friend WithEvents ChangeFloatingObjectFillColorItem1 As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectFillColorItem
    Friend WithEvents ChangeFloatingObjectOutlineColorItem1 As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectOutlineColorItem
    Friend WithEvents ChangeFloatingObjectOutlineWeightItem1 As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectOutlineWeightItem
    Friend WithEvents RepositoryItemFloatingObjectOutlineWeight1 As DevExpress.XtraRichEdit.Forms.Design.RepositoryItemFloatingObjectOutlineWeight
    Friend WithEvents ChangeFloatingObjectTextWrapTypeItem1 As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectTextWrapTypeItem
    Friend WithEvents SetFloatingObjectInlineTextWrapTypeItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectInlineTextWrapTypeItem
    Friend WithEvents SetFloatingObjectSquareTextWrapTypeItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectSquareTextWrapTypeItem
    Friend WithEvents SetFloatingObjectTightTextWrapTypeItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectTightTextWrapTypeItem
    Friend WithEvents SetFloatingObjectThroughTextWrapTypeItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectThroughTextWrapTypeItem
    Friend WithEvents SetFloatingObjectTopAndBottomTextWrapTypeItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectTopAndBottomTextWrapTypeItem
    Friend WithEvents SetFloatingObjectBehindTextWrapTypeItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectBehindTextWrapTypeItem
    Friend WithEvents SetFloatingObjectInFrontOfTextWrapTypeItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectInFrontOfTextWrapTypeItem
    Friend WithEvents ChangeFloatingObjectAlignmentItem1 As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectAlignmentItem
    Friend WithEvents SetFloatingObjectTopLeftAlignmentItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectTopLeftAlignmentItem
    Friend WithEvents SetFloatingObjectTopCenterAlignmentItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectTopCenterAlignmentItem
    Friend WithEvents SetFloatingObjectTopRightAlignmentItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectTopRightAlignmentItem
    Friend WithEvents SetFloatingObjectMiddleLeftAlignmentItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectMiddleLeftAlignmentItem
    Friend WithEvents SetFloatingObjectMiddleCenterAlignmentItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectMiddleCenterAlignmentItem
    Friend WithEvents SetFloatingObjectMiddleRightAlignmentItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectMiddleRightAlignmentItem
    Friend WithEvents SetFloatingObjectBottomLeftAlignmentItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectBottomLeftAlignmentItem
    Friend WithEvents SetFloatingObjectBottomCenterAlignmentItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectBottomCenterAlignmentItem
    Friend WithEvents SetFloatingObjectBottomRightAlignmentItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectBottomRightAlignmentItem
    Friend WithEvents FloatingObjectBringForwardSubItem1 As DevExpress.XtraRichEdit.UI.FloatingObjectBringForwardSubItem
    Friend WithEvents FloatingObjectBringForwardItem1 As DevExpress.XtraRichEdit.UI.FloatingObjectBringForwardItem
    Friend WithEvents FloatingObjectBringToFrontItem1 As DevExpress.XtraRichEdit.UI.FloatingObjectBringToFrontItem
    Friend WithEvents FloatingObjectBringInFrontOfTextItem1 As DevExpress.XtraRichEdit.UI.FloatingObjectBringInFrontOfTextItem
    Friend WithEvents FloatingObjectSendBackwardSubItem1 As DevExpress.XtraRichEdit.UI.FloatingObjectSendBackwardSubItem
    Friend WithEvents FloatingObjectSendBackwardItem1 As DevExpress.XtraRichEdit.UI.FloatingObjectSendBackwardItem
    Friend WithEvents FloatingObjectSendToBackItem1 As DevExpress.XtraRichEdit.UI.FloatingObjectSendToBackItem
    Friend WithEvents FloatingObjectSendBehindTextItem1 As DevExpress.XtraRichEdit.UI.FloatingObjectSendBehindTextItem
    Friend WithEvents btnUploadToDb As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PivotToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.PivotToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage1 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents FilteringRibbonPageGroup1 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup1 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents DashboardItemDesignRibbonPage1 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents CommonItemDesignRibbonPageGroup1 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents PivotInitialStateRibbonPageGroup1 As DevExpress.DashboardWin.Bars.PivotInitialStateRibbonPageGroup
    Friend WithEvents PivotLayoutRibbonPageGroup1 As DevExpress.DashboardWin.Bars.PivotLayoutRibbonPageGroup
    Friend WithEvents GridToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.GridToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage2 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents BoundImageToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents BubbleMapToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents CardsToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents ChartLayoutPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ChartLegendPositionPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ChartStylePageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ChartToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents ChoroplethMapToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents ClipboardRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ColoringOptionsRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ColoringOptionsRibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ColoringOptionsRibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ColoringOptionsRibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ColoringOptionsRibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ColoringOptionsRibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup10 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup11 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup12 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup13 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup14 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup15 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup16 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup17 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup18 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup19 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup2 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup20 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup3 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup4 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup5 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup6 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup7 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup8 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup9 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents CommonRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ContentArrangementRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ContentArrangementRibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ContentArrangementRibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DashboardBarController1 As DevExpress.DashboardWin.Bars.DashboardBarController
    Friend WithEvents DashboardDesignRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DashboardItemDesignRibbonPage10 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage11 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage12 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage13 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage14 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage15 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage16 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage17 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage18 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage19 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage2 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage20 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage21 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage3 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage4 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage5 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage6 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage7 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage8 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage9 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DataRibbonPage10 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DataRibbonPage11 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DataRibbonPage12 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DataRibbonPage13 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DataRibbonPage14 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DataRibbonPage15 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DataRibbonPage16 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DataRibbonPage17 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DataRibbonPage18 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DataRibbonPage19 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DataRibbonPage3 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DataRibbonPage4 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DataRibbonPage5 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DataRibbonPage6 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DataRibbonPage7 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DataRibbonPage8 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DataRibbonPage9 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DataSourceFilteringRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DataSourceRibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents DataSourceRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DateFilterInteractivityRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DateFilterLayoutRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DateFilterToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents EditingRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ExtractSourceRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents FederationDataSourceQueryRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents FileRibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents FileRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents FilterElementItemOptionsRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents FilterElementToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents FilterElementTypeRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents FilteringRibbonPageGroup10 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents FilteringRibbonPageGroup11 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents FilteringRibbonPageGroup12 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents FilteringRibbonPageGroup13 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents FilteringRibbonPageGroup14 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents FilteringRibbonPageGroup15 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents FilteringRibbonPageGroup16 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents FilteringRibbonPageGroup2 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents FilteringRibbonPageGroup3 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents FilteringRibbonPageGroup4 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents FilteringRibbonPageGroup5 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents FilteringRibbonPageGroup6 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents FilteringRibbonPageGroup7 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents FilteringRibbonPageGroup8 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents FilteringRibbonPageGroup9 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents FloatingPictureToolsArrangePageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents FloatingPictureToolsFormatPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents FloatingPictureToolsShapeStylesPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents FontRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GaugeStyleRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GaugesLabelsRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GaugesToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents GeoPointMapClusterizationRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GeoPointMapClusterizationRibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GeoPointMapClusterizationRibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GeoPointMapToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents GridColumnWidthModeRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridFilterRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridLayoutRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridStyleRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GroupOperationRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GroupToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents HistoryRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents HomeRibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents HomeRibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents IllustrationsRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ImageAlignmentRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ImageAlignmentRibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ImageOpenRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ImageSizeModeRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ImageSizeModeRibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ImageToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents InsertRibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents InsertRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup10 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup11 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup12 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup13 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup14 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup15 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup16 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup17 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup2 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup3 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup4 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup5 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup6 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup7 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup8 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup9 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents ItemOperationRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents LinksRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MapLegendPositionPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MapLegendPositionPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MapLegendPositionPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MapNavigationPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MapNavigationPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MapNavigationPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MapNavigationPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MapShapeLabelsAttributePageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MapShapeLabelsAttributePageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MapShapeLabelsAttributePageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MapShapeLabelsAttributePageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MapShapefileRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MapShapefileRibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MapShapefileRibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MapShapefileRibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MongoDBDataSourceQueryRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents PageBackgroundRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents PageLayoutRibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ParagraphRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents PieLabelsRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents PieMapOptionsPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents PieMapToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents PieStyleRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents PiesToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents QuickAccessHistoryRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RangeFilterInteractivityRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RangeFilterSeriesTypeRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RangeFilterToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ScatterChartLayoutPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ScatterChartLegendPositionPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ScatterChartPointLabelPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ScatterChartToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents SkinPaletteGalleryRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SkinsRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SqlDataSourceQueryRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents StylesRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SymbolsRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TabContainerOperationRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TabContainerReorderTabsRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TabContainerToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents TabPageLayoutRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TabPageOperationRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TabPageToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents TableAlignmentRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TableCellSizeRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TableDesignRibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents TableDrawBordersRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TableLayoutRibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents TableMergeRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TableRowsAndColumnsRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TableStyleOptionsRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TableStylesRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TableTableRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TablesRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TargetDimensionsRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TargetDimensionsRibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TextBoxEditingRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TextBoxEditorBarController1 As DevExpress.DashboardWin.Bars.DashboardBarController
    Friend WithEvents TextBoxEditorRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents TextBoxToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents TreeViewLayoutRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TreeViewOptionsRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TreemapGroupLabelsRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TreemapLayoutRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TreemapTileLabelsRibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TreemapToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DashboardRibbonPageCategory
    Friend WithEvents ViewRibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents WeightedLegendPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents WeightedLegendPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
