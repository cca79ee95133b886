Partial Class frmDbDesigner
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        CType(Me.MasterFilterRibbonPageGroup9, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.MasterFilterRibbonPageGroup9, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.MasterFilterRibbonPageGroup9, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MasterFilterBarItem1)
        CType(Me.MasterFilterRibbonPageGroup9, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MultipleValuesMasterFilterBarItem1)
        CType(Me.MasterFilterRibbonPageGroup9, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "MasterFilterRibbonPageGroup9"
        CType(Me.InteractivitySettingsRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.InteractivitySettingsRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.InteractivitySettingsRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        CType(Me.InteractivitySettingsRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.IgnoreMasterFiltersBarItem1)
        CType(Me.InteractivitySettingsRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "InteractivitySettingsRibbonPageGroup11"
        CType(Me.GeoPointMapClusterizationRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.GeoPointMapClusterizationRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.GeoPointMapClusterizationRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.GeoPointMapClusterizationBarItem1)
        CType(Me.GeoPointMapClusterizationRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "GeoPointMapClusterizationRibbonPageGroup2"
        CType(Me.DashboardItemDesignRibbonPage11, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup11, Me.MapShapefileRibbonPageGroup3, Me.MapNavigationPageGroup3, Me.MapShapeLabelsAttributePageGroup3, Me.MapLegendPositionPageGroup2, Me.WeightedLegendPageGroup1})
        CType(Me.DashboardItemDesignRibbonPage11, DevExpress.XtraBars.Ribbon.RibbonPage).Name = "DashboardItemDesignRibbonPage11"
        CType(Me.DashboardItemDesignRibbonPage11, DevExpress.XtraBars.Ribbon.RibbonPage).Visible = False
        CType(Me.CommonItemDesignRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.CommonItemDesignRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.CommonItemDesignRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditItemNamesBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "CommonItemDesignRibbonPageGroup11"
        CType(Me.MapShapefileRibbonPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.MapShapefileRibbonPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.MapShapefileRibbonPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapLoadBarItem1)
        CType(Me.MapShapefileRibbonPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapImportBarItem1)
        CType(Me.MapShapefileRibbonPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapDefaultShapefileBarItem1)
        CType(Me.MapShapefileRibbonPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "MapShapefileRibbonPageGroup3"
        CType(Me.MapNavigationPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.MapNavigationPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.MapNavigationPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapLockNavigationBarItem1)
        CType(Me.MapNavigationPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapFullExtentBarItem1)
        CType(Me.MapNavigationPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "MapNavigationPageGroup3"
        CType(Me.MapShapeLabelsAttributePageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.MapShapeLabelsAttributePageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.MapShapeLabelsAttributePageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapShapeTitleAttributeBarItem1)
        CType(Me.MapShapeLabelsAttributePageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "MapShapeLabelsAttributePageGroup3"
        CType(Me.MapLegendPositionPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.MapLegendPositionPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.MapLegendPositionPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapShowLegendBarItem1)
        CType(Me.MapLegendPositionPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.GalleryMapLegendPositionItem1)
        CType(Me.MapLegendPositionPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "MapLegendPositionPageGroup2"
        CType(Me.WeightedLegendPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.WeightedLegendPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.WeightedLegendPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ChangeWeightedLegendTypeBarItem1)
        CType(Me.WeightedLegendPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.GalleryWeightedLegendPositionItem1)
        CType(Me.WeightedLegendPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "WeightedLegendPageGroup1"
        CType(Me.PieMapToolsRibbonPageCategory1, DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of DevExpress.DashboardWin.DashboardDesigner, DevExpress.DashboardWin.Commands.DashboardCommandId)).Control = Me.dbdDesigner
        CType(Me.PieMapToolsRibbonPageCategory1, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Name = "PieMapToolsRibbonPageCategory1"
        CType(Me.PieMapToolsRibbonPageCategory1, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage12, Me.DashboardItemDesignRibbonPage12})
        CType(Me.PieMapToolsRibbonPageCategory1, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Visible = False
        CType(Me.DataRibbonPage12, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup12, Me.MasterFilterRibbonPageGroup10, Me.InteractivitySettingsRibbonPageGroup12, Me.GeoPointMapClusterizationRibbonPageGroup3})
        CType(Me.DataRibbonPage12, DevExpress.XtraBars.Ribbon.RibbonPage).Name = "DataRibbonPage12"
        CType(Me.DataRibbonPage12, DevExpress.XtraBars.Ribbon.RibbonPage).Visible = False
        CType(Me.FilteringRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.FilteringRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.FilteringRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ClearFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "FilteringRibbonPageGroup12"
        CType(Me.MasterFilterRibbonPageGroup10, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.MasterFilterRibbonPageGroup10, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.MasterFilterRibbonPageGroup10, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MasterFilterBarItem1)
        CType(Me.MasterFilterRibbonPageGroup10, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MultipleValuesMasterFilterBarItem1)
        CType(Me.MasterFilterRibbonPageGroup10, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "MasterFilterRibbonPageGroup10"
        CType(Me.InteractivitySettingsRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.InteractivitySettingsRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.InteractivitySettingsRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        CType(Me.InteractivitySettingsRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.IgnoreMasterFiltersBarItem1)
        CType(Me.InteractivitySettingsRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "InteractivitySettingsRibbonPageGroup12"
        CType(Me.GeoPointMapClusterizationRibbonPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.GeoPointMapClusterizationRibbonPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.GeoPointMapClusterizationRibbonPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.GeoPointMapClusterizationBarItem1)
        CType(Me.GeoPointMapClusterizationRibbonPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "GeoPointMapClusterizationRibbonPageGroup3"
        CType(Me.DashboardItemDesignRibbonPage12, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup12, Me.MapShapefileRibbonPageGroup4, Me.MapNavigationPageGroup4, Me.MapShapeLabelsAttributePageGroup4, Me.MapLegendPositionPageGroup3, Me.WeightedLegendPageGroup2, Me.PieMapOptionsPageGroup1, Me.ColoringOptionsRibbonPageGroup5})
        CType(Me.DashboardItemDesignRibbonPage12, DevExpress.XtraBars.Ribbon.RibbonPage).Name = "DashboardItemDesignRibbonPage12"
        CType(Me.DashboardItemDesignRibbonPage12, DevExpress.XtraBars.Ribbon.RibbonPage).Visible = False
        CType(Me.CommonItemDesignRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.CommonItemDesignRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.CommonItemDesignRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditItemNamesBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "CommonItemDesignRibbonPageGroup12"
        CType(Me.MapShapefileRibbonPageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.MapShapefileRibbonPageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.MapShapefileRibbonPageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapLoadBarItem1)
        CType(Me.MapShapefileRibbonPageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapImportBarItem1)
        CType(Me.MapShapefileRibbonPageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapDefaultShapefileBarItem1)
        CType(Me.MapShapefileRibbonPageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "MapShapefileRibbonPageGroup4"
        CType(Me.MapNavigationPageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.MapNavigationPageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.MapNavigationPageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapLockNavigationBarItem1)
        CType(Me.MapNavigationPageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapFullExtentBarItem1)
        CType(Me.MapNavigationPageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "MapNavigationPageGroup4"
        CType(Me.MapShapeLabelsAttributePageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.MapShapeLabelsAttributePageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.MapShapeLabelsAttributePageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapShapeTitleAttributeBarItem1)
        CType(Me.MapShapeLabelsAttributePageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "MapShapeLabelsAttributePageGroup4"
        CType(Me.MapLegendPositionPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.MapLegendPositionPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.MapLegendPositionPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapShowLegendBarItem1)
        CType(Me.MapLegendPositionPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.GalleryMapLegendPositionItem1)
        CType(Me.MapLegendPositionPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "MapLegendPositionPageGroup3"
        CType(Me.WeightedLegendPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.WeightedLegendPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.WeightedLegendPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ChangeWeightedLegendTypeBarItem1)
        CType(Me.WeightedLegendPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.GalleryWeightedLegendPositionItem1)
        CType(Me.WeightedLegendPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "WeightedLegendPageGroup2"
        CType(Me.PieMapOptionsPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.PieMapOptionsPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.PieMapOptionsPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.PieMapIsWeightedBarItem1)
        CType(Me.PieMapOptionsPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "PieMapOptionsPageGroup1"
        CType(Me.ColoringOptionsRibbonPageGroup5, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.ColoringOptionsRibbonPageGroup5, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.ColoringOptionsRibbonPageGroup5, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.UseGlobalColorsBarItem1)
        CType(Me.ColoringOptionsRibbonPageGroup5, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.UseLocalColorsBarItem1)
        CType(Me.ColoringOptionsRibbonPageGroup5, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditActualColorsBarItem1)
        CType(Me.ColoringOptionsRibbonPageGroup5, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "ColoringOptionsRibbonPageGroup5"
        CType(Me.FilterElementToolsRibbonPageCategory1, DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of DevExpress.DashboardWin.DashboardDesigner, DevExpress.DashboardWin.Commands.DashboardCommandId)).Control = Me.dbdDesigner
        CType(Me.FilterElementToolsRibbonPageCategory1, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Name = "FilterElementToolsRibbonPageCategory1"
        CType(Me.FilterElementToolsRibbonPageCategory1, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage13, Me.DashboardItemDesignRibbonPage13})
        CType(Me.FilterElementToolsRibbonPageCategory1, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Visible = False
        CType(Me.DataRibbonPage13, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup13, Me.InteractivitySettingsRibbonPageGroup13})
        CType(Me.DataRibbonPage13, DevExpress.XtraBars.Ribbon.RibbonPage).Name = "DataRibbonPage13"
        CType(Me.DataRibbonPage13, DevExpress.XtraBars.Ribbon.RibbonPage).Visible = False
        CType(Me.FilteringRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.FilteringRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.FilteringRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ClearFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "FilteringRibbonPageGroup13"
        CType(Me.InteractivitySettingsRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.InteractivitySettingsRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.InteractivitySettingsRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        CType(Me.InteractivitySettingsRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.IgnoreMasterFiltersBarItem1)
        CType(Me.InteractivitySettingsRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "InteractivitySettingsRibbonPageGroup13"
        CType(Me.DashboardItemDesignRibbonPage13, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup13, Me.FilterElementTypeRibbonPageGroup1, Me.FilterElementItemOptionsRibbonPageGroup1, Me.TreeViewOptionsRibbonPageGroup1, Me.TreeViewLayoutRibbonPageGroup1})
        CType(Me.DashboardItemDesignRibbonPage13, DevExpress.XtraBars.Ribbon.RibbonPage).Name = "DashboardItemDesignRibbonPage13"
        CType(Me.DashboardItemDesignRibbonPage13, DevExpress.XtraBars.Ribbon.RibbonPage).Visible = False
        CType(Me.CommonItemDesignRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.CommonItemDesignRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.CommonItemDesignRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditItemNamesBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "CommonItemDesignRibbonPageGroup13"
        CType(Me.FilterElementTypeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.FilterElementTypeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.FilterElementTypeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ComboBoxStandardTypeBarItem1)
        CType(Me.FilterElementTypeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ComboBoxCheckedTypeBarItem1)
        CType(Me.FilterElementTypeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ListBoxCheckedTypeBarItem1)
        CType(Me.FilterElementTypeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ListBoxRadioTypeBarItem1)
        CType(Me.FilterElementTypeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "FilterElementTypeRibbonPageGroup1"
        CType(Me.FilterElementTypeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Visible = False
        CType(Me.FilterElementItemOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.FilterElementItemOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.FilterElementItemOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.FilterElementShowAllValueBarItem1)
        CType(Me.FilterElementItemOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.FilterElementEnableSearchBarItem1)
        CType(Me.FilterElementItemOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "FilterElementItemOptionsRibbonPageGroup1"
        CType(Me.FilterElementItemOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Visible = False
        CType(Me.TreeViewOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.TreeViewOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.TreeViewOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.FilterElementEnableSearchBarItem1)
        CType(Me.TreeViewOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "TreeViewOptionsRibbonPageGroup1"
        CType(Me.TreeViewOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Visible = False
        CType(Me.TreeViewLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.TreeViewLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.TreeViewLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.TreeViewAutoExpandBarItem1)
        CType(Me.TreeViewLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "TreeViewLayoutRibbonPageGroup1"
        CType(Me.TreeViewLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Visible = False
        CType(Me.DateFilterToolsRibbonPageCategory1, DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of DevExpress.DashboardWin.DashboardDesigner, DevExpress.DashboardWin.Commands.DashboardCommandId)).Control = Me.dbdDesigner
        CType(Me.DateFilterToolsRibbonPageCategory1, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Name = "DateFilterToolsRibbonPageCategory1"
        CType(Me.DateFilterToolsRibbonPageCategory1, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DashboardItemDesignRibbonPage14, Me.DataRibbonPage14})
        CType(Me.DateFilterToolsRibbonPageCategory1, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Visible = False
        CType(Me.DashboardItemDesignRibbonPage14, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup14, Me.DateFilterLayoutRibbonPageGroup1, Me.DateFilterInteractivityRibbonPageGroup1})
        CType(Me.DashboardItemDesignRibbonPage14, DevExpress.XtraBars.Ribbon.RibbonPage).Name = "DashboardItemDesignRibbonPage14"
        CType(Me.DashboardItemDesignRibbonPage14, DevExpress.XtraBars.Ribbon.RibbonPage).Visible = False
        CType(Me.CommonItemDesignRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.CommonItemDesignRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.CommonItemDesignRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditItemNamesBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "CommonItemDesignRibbonPageGroup14"
        CType(Me.DateFilterLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.DateFilterLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.DateFilterLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.DateFilterTypeBarItem1)
        CType(Me.DateFilterLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.DateFilterArrangementModeBarItem1)
        CType(Me.DateFilterLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.DateFilterDatePickerLocationBarItem1)
        CType(Me.DateFilterLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "DateFilterLayoutRibbonPageGroup1"
        CType(Me.DateFilterInteractivityRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.DateFilterInteractivityRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.DateFilterInteractivityRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.DateFilterEditDateTimePeriodsBarItem1)
        CType(Me.DateFilterInteractivityRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "DateFilterInteractivityRibbonPageGroup1"
        CType(Me.DataRibbonPage14, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.InteractivitySettingsRibbonPageGroup14})
        CType(Me.DataRibbonPage14, DevExpress.XtraBars.Ribbon.RibbonPage).Name = "DataRibbonPage14"
        CType(Me.DataRibbonPage14, DevExpress.XtraBars.Ribbon.RibbonPage).Visible = False
        CType(Me.InteractivitySettingsRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.InteractivitySettingsRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.InteractivitySettingsRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        CType(Me.InteractivitySettingsRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.IgnoreMasterFiltersBarItem1)
        CType(Me.InteractivitySettingsRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "InteractivitySettingsRibbonPageGroup14"
        CType(Me.BoundImageToolsRibbonPageCategory1, DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of DevExpress.DashboardWin.DashboardDesigner, DevExpress.DashboardWin.Commands.DashboardCommandId)).Control = Me.dbdDesigner
        CType(Me.BoundImageToolsRibbonPageCategory1, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Name = "BoundImageToolsRibbonPageCategory1"
        CType(Me.BoundImageToolsRibbonPageCategory1, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage15, Me.DashboardItemDesignRibbonPage15})
        CType(Me.BoundImageToolsRibbonPageCategory1, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Visible = False
        CType(Me.DataRibbonPage15, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup14, Me.InteractivitySettingsRibbonPageGroup15})
        CType(Me.DataRibbonPage15, DevExpress.XtraBars.Ribbon.RibbonPage).Name = "DataRibbonPage15"
        CType(Me.DataRibbonPage15, DevExpress.XtraBars.Ribbon.RibbonPage).Visible = False
        CType(Me.FilteringRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.FilteringRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.FilteringRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ClearFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "FilteringRibbonPageGroup14"
        CType(Me.InteractivitySettingsRibbonPageGroup15, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.InteractivitySettingsRibbonPageGroup15, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.InteractivitySettingsRibbonPageGroup15, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.IgnoreMasterFiltersBarItem1)
        CType(Me.InteractivitySettingsRibbonPageGroup15, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "InteractivitySettingsRibbonPageGroup15"
        CType(Me.DashboardItemDesignRibbonPage15, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup15, Me.ImageSizeModeRibbonPageGroup1, Me.ImageAlignmentRibbonPageGroup1})
        CType(Me.DashboardItemDesignRibbonPage15, DevExpress.XtraBars.Ribbon.RibbonPage).Name = "DashboardItemDesignRibbonPage15"
        CType(Me.DashboardItemDesignRibbonPage15, DevExpress.XtraBars.Ribbon.RibbonPage).Visible = False
        CType(Me.CommonItemDesignRibbonPageGroup15, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.CommonItemDesignRibbonPageGroup15, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.CommonItemDesignRibbonPageGroup15, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup15, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditItemNamesBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup15, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "CommonItemDesignRibbonPageGroup15"
        CType(Me.ImageSizeModeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.ImageSizeModeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.ImageSizeModeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageSizeModeClipBarItem1)
        CType(Me.ImageSizeModeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageSizeModeStretchBarItem1)
        CType(Me.ImageSizeModeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageSizeModeSqueezeBarItem1)
        CType(Me.ImageSizeModeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageSizeModeZoomBarItem1)
        CType(Me.ImageSizeModeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "ImageSizeModeRibbonPageGroup1"
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentTopLeftBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentCenterLeftBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentBottomLeftBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentTopCenterBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentCenterCenterBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentBottomCenterBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentTopRightBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentCenterRightBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentBottomRightBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "ImageAlignmentRibbonPageGroup1"
        CType(Me.TextBoxToolsRibbonPageCategory1, DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of DevExpress.DashboardWin.DashboardDesigner, DevExpress.DashboardWin.Commands.DashboardCommandId)).Control = Me.dbdDesigner
        CType(Me.TextBoxToolsRibbonPageCategory1, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Name = "TextBoxToolsRibbonPageCategory1"
        CType(Me.TextBoxToolsRibbonPageCategory1, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage16, Me.DashboardItemDesignRibbonPage16})
        CType(Me.TextBoxToolsRibbonPageCategory1, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Visible = False
        CType(Me.DataRibbonPage16, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup15, Me.InteractivitySettingsRibbonPageGroup16})
        CType(Me.DataRibbonPage16, DevExpress.XtraBars.Ribbon.RibbonPage).Name = "DataRibbonPage16"
        CType(Me.DataRibbonPage16, DevExpress.XtraBars.Ribbon.RibbonPage).Visible = False
        CType(Me.FilteringRibbonPageGroup15, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.FilteringRibbonPageGroup15, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.FilteringRibbonPageGroup15, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup15, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ClearFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup15, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup15, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "FilteringRibbonPageGroup15"
        CType(Me.InteractivitySettingsRibbonPageGroup16, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.InteractivitySettingsRibbonPageGroup16, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.InteractivitySettingsRibbonPageGroup16, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.IgnoreMasterFiltersBarItem1)
        CType(Me.InteractivitySettingsRibbonPageGroup16, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "InteractivitySettingsRibbonPageGroup16"
        CType(Me.DashboardItemDesignRibbonPage16, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup16, Me.TextBoxEditingRibbonPageGroup1})
        CType(Me.DashboardItemDesignRibbonPage16, DevExpress.XtraBars.Ribbon.RibbonPage).Name = "DashboardItemDesignRibbonPage16"
        CType(Me.DashboardItemDesignRibbonPage16, DevExpress.XtraBars.Ribbon.RibbonPage).Visible = False
        CType(Me.CommonItemDesignRibbonPageGroup16, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.CommonItemDesignRibbonPageGroup16, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.CommonItemDesignRibbonPageGroup16, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup16, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditItemNamesBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup16, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "CommonItemDesignRibbonPageGroup16"
        CType(Me.TextBoxEditingRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.TextBoxEditingRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.TextBoxEditingRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.TextBoxEditTextBarItem1)
        CType(Me.TextBoxEditingRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.TextBoxInsertFieldBarItem1)
        CType(Me.TextBoxEditingRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "TextBoxEditingRibbonPageGroup1"
        CType(Me.TreemapToolsRibbonPageCategory1, DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of DevExpress.DashboardWin.DashboardDesigner, DevExpress.DashboardWin.Commands.DashboardCommandId)).Control = Me.dbdDesigner
        CType(Me.TreemapToolsRibbonPageCategory1, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Name = "TreemapToolsRibbonPageCategory1"
        CType(Me.TreemapToolsRibbonPageCategory1, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage17, Me.DashboardItemDesignRibbonPage17})
        CType(Me.TreemapToolsRibbonPageCategory1, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Visible = False
        CType(Me.DataRibbonPage17, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup16, Me.MasterFilterRibbonPageGroup11, Me.InteractivitySettingsRibbonPageGroup17})
        CType(Me.DataRibbonPage17, DevExpress.XtraBars.Ribbon.RibbonPage).Name = "DataRibbonPage17"
        CType(Me.DataRibbonPage17, DevExpress.XtraBars.Ribbon.RibbonPage).Visible = False
        CType(Me.FilteringRibbonPageGroup16, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.FilteringRibbonPageGroup16, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.FilteringRibbonPageGroup16, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup16, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ClearFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup16, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup16, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "FilteringRibbonPageGroup16"
        CType(Me.MasterFilterRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.MasterFilterRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.MasterFilterRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MasterFilterBarItem1)
        CType(Me.MasterFilterRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MultipleValuesMasterFilterBarItem1)
        CType(Me.MasterFilterRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.DrillDownBarItem1)
        CType(Me.MasterFilterRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "MasterFilterRibbonPageGroup11"
        CType(Me.InteractivitySettingsRibbonPageGroup17, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.InteractivitySettingsRibbonPageGroup17, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.InteractivitySettingsRibbonPageGroup17, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        CType(Me.InteractivitySettingsRibbonPageGroup17, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.IgnoreMasterFiltersBarItem1)
        CType(Me.InteractivitySettingsRibbonPageGroup17, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "InteractivitySettingsRibbonPageGroup17"
        CType(Me.DashboardItemDesignRibbonPage17, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup17, Me.TreemapLayoutRibbonPageGroup1, Me.TreemapTileLabelsRibbonPageGroup1, Me.TreemapGroupLabelsRibbonPageGroup1, Me.ColoringOptionsRibbonPageGroup6})
        CType(Me.DashboardItemDesignRibbonPage17, DevExpress.XtraBars.Ribbon.RibbonPage).Name = "DashboardItemDesignRibbonPage17"
        CType(Me.DashboardItemDesignRibbonPage17, DevExpress.XtraBars.Ribbon.RibbonPage).Visible = False
        CType(Me.CommonItemDesignRibbonPageGroup17, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.CommonItemDesignRibbonPageGroup17, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.CommonItemDesignRibbonPageGroup17, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup17, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditItemNamesBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup17, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "CommonItemDesignRibbonPageGroup17"
        CType(Me.TreemapLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.TreemapLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.TreemapLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.TreemapSliceAndDiceLayoutAlgorithmBarItem1)
        CType(Me.TreemapLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.TreemapSquarifiedLayoutAlgorithmBarItem1)
        CType(Me.TreemapLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.TreemapStripedLayoutAlgorithmBarItem1)
        CType(Me.TreemapLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.TreemapLayoutDirectionBarItem1)
        CType(Me.TreemapLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "TreemapLayoutRibbonPageGroup1"
        CType(Me.TreemapTileLabelsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.TreemapTileLabelsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.TreemapTileLabelsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.TreemapTileLabelsBarItem1)
        CType(Me.TreemapTileLabelsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.TreemapTileTooltipsBarItem1)
        CType(Me.TreemapTileLabelsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "TreemapTileLabelsRibbonPageGroup1"
        CType(Me.TreemapGroupLabelsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.TreemapGroupLabelsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.TreemapGroupLabelsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.TreemapGroupLabelsBarItem1)
        CType(Me.TreemapGroupLabelsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.TreemapGroupTooltipsBarItem1)
        CType(Me.TreemapGroupLabelsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Name = "TreemapGroupLabelsRibbonPageGroup1"
        CType(Me.ColoringOptionsRibbonPageGroup6, DevExpress.XtraBars.Ribbon.RibbonPageGroup).AllowTextClipping = False
        CType(Me.ColoringOptionsRibbonPageGroup6, DevExpress.XtraBars.Ribbon.RibbonPageGroup).CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.False
        CType(Me.ColoringOptionsRibbonPageGroup6, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.UseGlobalColorsBarItem1)

    End Sub

End Class
