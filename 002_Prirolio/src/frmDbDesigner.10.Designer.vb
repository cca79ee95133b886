Imports DevExpress.XtraDashboard.Designer
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraDashboard
Imports DevExpress.DashboardCommon
Imports DevExpress.Utils
Imports DevExpress.XtraDashboard.Model
Imports DevExpress.DashboardCommon.ViewModel
Imports DevExpress.XtraDashboard.Commands
Imports DevExpress.DataAccess
Imports DevExpress.DataAccess.EntityFramework
Imports DevExpress.DataAccess.Sql
Imports DevExpress.DataProcessing
Imports DevExpress.DashboardWin
Imports DevExpress.Persistent.Base
Imports DevExpress.XtraReports.UI
Imports DevExpress.Sparkline.Core
Imports DevExpress.XtraScheduler.Services.Implementation
Imports System.Windows.Forms.VisualStyles.VisualStyleElement


Partial Class frmDbDesigner
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Me.DataSourceRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.DataSourceRibbonPageGroup1, Me.SqlDataSourceQueryRibbonPageGroup1, Me.ExtractSourceRibbonPageGroup1, Me.FederationDataSourceQueryRibbonPageGroup1, Me.MongoDBDataSourceQueryRibbonPageGroup1, Me.DataSourceFilteringRibbonPageGroup1})
        Me.DataSourceRibbonPage1.Name = "DataSourceRibbonPage1"
        '
        'DataSourceRibbonPageGroup1
        '
        Me.DataSourceRibbonPageGroup1.AllowTextClipping = False
        Me.DataSourceRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.NewDataSourceBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.EditSqlConnectionBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.EditMongoDBConnectionBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.EditXpoConnectionBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.EditOlapConnectionBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.EditObjectDataSourceBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.EditExcelDataSourceBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.EditEFDataSourceBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.EditExtractOptionsBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.RenameDataSourceBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.DeleteDataSourceBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.ServerModeBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.UpateDataExtractBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.AddCalculatedFieldBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.EditJsonDataSourceBarItem1)
        Me.DataSourceRibbonPageGroup1.Name = "DataSourceRibbonPageGroup1"
        '
        'SqlDataSourceQueryRibbonPageGroup1
        '
        Me.SqlDataSourceQueryRibbonPageGroup1.AllowTextClipping = False
        Me.SqlDataSourceQueryRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.SqlDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.AddQueryBarItem1)
        Me.SqlDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.EditQueryBarItem1)
        Me.SqlDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.RenameQueryBarItem1)
        Me.SqlDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.EditQueryFilterBarItem1)
        Me.SqlDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.DeleteQueryBarItem1)
        Me.SqlDataSourceQueryRibbonPageGroup1.Name = "SqlDataSourceQueryRibbonPageGroup1"
        Me.SqlDataSourceQueryRibbonPageGroup1.Visible = False
        '
        'ExtractSourceRibbonPageGroup1
        '
        Me.ExtractSourceRibbonPageGroup1.AllowTextClipping = False
        Me.ExtractSourceRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ExtractSourceRibbonPageGroup1.ItemLinks.Add(Me.EditExtractSourceConnectionBarItem1)
        Me.ExtractSourceRibbonPageGroup1.ItemLinks.Add(Me.EditExtractSourceBarItem1)
        Me.ExtractSourceRibbonPageGroup1.ItemLinks.Add(Me.EditExtractSourceQueryBarItem1)
        Me.ExtractSourceRibbonPageGroup1.Name = "ExtractSourceRibbonPageGroup1"
        Me.ExtractSourceRibbonPageGroup1.Visible = False
        '
        'FederationDataSourceQueryRibbonPageGroup1
        '
        Me.FederationDataSourceQueryRibbonPageGroup1.AllowTextClipping = False
        Me.FederationDataSourceQueryRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.FederationDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.AddFederationQueryBarItem1)
        Me.FederationDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.EditFederationQueryBarItem1)
        Me.FederationDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.RenameFederationQueryBarItem1)
        Me.FederationDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.DeleteFederationQueryBarItem1)
        Me.FederationDataSourceQueryRibbonPageGroup1.Name = "FederationDataSourceQueryRibbonPageGroup1"
        Me.FederationDataSourceQueryRibbonPageGroup1.Visible = False
        '
        'MongoDBDataSourceQueryRibbonPageGroup1
        '
        Me.MongoDBDataSourceQueryRibbonPageGroup1.AllowTextClipping = False
        Me.MongoDBDataSourceQueryRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.MongoDBDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.ManageMongoDBQueriesBarItem1)
        Me.MongoDBDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.RenameMongoDBQueryBarItem1)
        Me.MongoDBDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.DeleteMongoDBQueryBarItem1)
        Me.MongoDBDataSourceQueryRibbonPageGroup1.Name = "MongoDBDataSourceQueryRibbonPageGroup1"
        Me.MongoDBDataSourceQueryRibbonPageGroup1.Visible = False
        '
        'DataSourceFilteringRibbonPageGroup1
        '
        Me.DataSourceFilteringRibbonPageGroup1.AllowTextClipping = False
        Me.DataSourceFilteringRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.DataSourceFilteringRibbonPageGroup1.ItemLinks.Add(Me.EditDataSourceFilterBarItem1)
        Me.DataSourceFilteringRibbonPageGroup1.ItemLinks.Add(Me.ClearDataSourceFilterBarItem1)
        Me.DataSourceFilteringRibbonPageGroup1.Name = "DataSourceFilteringRibbonPageGroup1"
        Me.DataSourceFilteringRibbonPageGroup1.Visible = False
        '
        'ViewRibbonPage1
        '
        Me.ViewRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.SkinsRibbonPageGroup1, Me.SkinPaletteGalleryRibbonPageGroup1})
        Me.ViewRibbonPage1.Name = "ViewRibbonPage1"
        '
        'SkinsRibbonPageGroup1
        '
        Me.SkinsRibbonPageGroup1.AllowTextClipping = False
        Me.SkinsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.SkinsRibbonPageGroup1.ItemLinks.Add(Me.DashboardSkinsBarItem1)
        Me.SkinsRibbonPageGroup1.ItemLinks.Add(Me.DashboardSkinDropDownButtonItem1)
        Me.SkinsRibbonPageGroup1.Name = "SkinsRibbonPageGroup1"
        '
        'SkinPaletteGalleryRibbonPageGroup1
        '
        Me.SkinPaletteGalleryRibbonPageGroup1.AllowTextClipping = False
        Me.SkinPaletteGalleryRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.SkinPaletteGalleryRibbonPageGroup1.ItemLinks.Add(Me.DashboardSkinPaletteRibbonGalleryBarItem1)
        Me.SkinPaletteGalleryRibbonPageGroup1.Name = "SkinPaletteGalleryRibbonPageGroup1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 753)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1498, 22)
        '
        'DashboardBarController1
        '
        Me.DashboardBarController1.BarItems.Add(Me.FileNewBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.FileOpenBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.FileSaveBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.FileSaveAsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.QuickAccessUndoBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.QuickAccessRedoBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.UndoBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.RedoBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertPivotBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertGridBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertChartBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertScatterChartBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertPiesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertGaugesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertCardsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertTreemapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertChoroplethMapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertGeoPointMapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertBubbleMapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertPieMapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertGeoPointMapBarSubItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertRangeFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertComboBoxBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertListBoxBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertTreeViewBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertDateFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertFilterElementSubItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertImageBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertBoundImageBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertImagesBarSubItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertTextBoxBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertGroupBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.InsertTabContainerBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DuplicateItemBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DeleteItemBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToPivotBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToGridBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToChartBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToScatterChartBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToPieBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToGaugeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToCardBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToTreemapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToChoroplethMapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToGeoPointMapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToBubbleMapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToPieMapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertGeoPointMapBaseBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToRangeFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToComboBoxBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToListBoxBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToTreeViewBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToDateFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToFilterElementsBaseBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToBoundImageBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToTextBoxBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertDashboardItemTypeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.RemoveDataItemsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.TransposeItemBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditRulesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DeleteGroupBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DeleteTabContainerBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DeleteTabPageBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DashboardTitleBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.SetCurrencyCultureBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DashboardColorSchemeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DashboardParametersBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.LayoutOptionsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DashboardAutomaticUpdatesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.UpdateDataBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.NewDataSourceBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditSqlConnectionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditMongoDBConnectionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditXpoConnectionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditOlapConnectionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditObjectDataSourceBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditExcelDataSourceBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditEFDataSourceBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditExtractOptionsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.RenameDataSourceBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DeleteDataSourceBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ServerModeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.UpateDataExtractBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.AddCalculatedFieldBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditJsonDataSourceBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.AddQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.RenameQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditQueryFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DeleteQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditExtractSourceConnectionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditExtractSourceBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditExtractSourceQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.AddFederationQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditFederationQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.RenameFederationQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DeleteFederationQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ManageMongoDBQueriesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.RenameMongoDBQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DeleteMongoDBQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditDataSourceFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ClearDataSourceFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DashboardSkinsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DashboardSkinDropDownButtonItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DashboardSkinPaletteRibbonGalleryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ClearFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditVisibleDataFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.IgnoreMasterFiltersBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ShowItemCaptionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditItemNamesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotAutoExpandColumnBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotAutoExpandRowBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotInitialStateBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotShowColumnTotalsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotShowRowTotalsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotShowTotalsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotShowColumnGrandTotalsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotShowRowGrandTotalsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotShowGrandTotalsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotLayoutTypeCompactBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotLayoutTypeTabularBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotLayoutTypeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotRowTotalsPositionTopBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotRowTotalsPositionBottomBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotRowTotalsPositionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotColumnTotalsPositionNearBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotColumnTotalsPositionFarBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotColumnTotalsPositionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotValuesPositionColumnsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotValuesPositionRowsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotValuesPositionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotResetLayoutOptionsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MasterFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MultipleValuesMasterFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DrillDownBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.CrossDataSourceFilteringBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GridHorizontalLinesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GridVerticalLinesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GridBandedRowsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GridMergeCellsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GridColumnHeadersBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GridWordWrapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GridFilterRowBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GridUpdateTotalsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GridAutoFitToContentsColumnWidthModeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GridAutoFitToGridColumnWidthModeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ManualGridColumnWidthModeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ChartTargetDimensionsArgumentsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ChartTargetDimensionsSeriesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ChartTargetDimensionsPointsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ChartRotateBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ChartXAxisSettingsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ChartYAxisSettingsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ChartShowLegendBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GalleryChartLegendPositionItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GalleryChartSeriesTypeItem1)
        Me.DashboardBarController1.BarItems.Add(Me.UseGlobalColorsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.UseLocalColorsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditActualColorsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ScatterChartRotateBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ScatterChartXAxisSettingsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ScatterChartYAxisSettingsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ScatterChartPointLabelOptionsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ScatterChartShowLegendBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GalleryScatterChartLegendPositionItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieTargetDimensionsArgumentsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieTargetDimensionsSeriesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieTargetDimensionsPointsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ContentAutoArrangeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ContentArrangeInColumnsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ContentArrangeInRowsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ContentArrangementCountBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsDataLabelsNoneBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsDataLabelArgumentBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsDataLabelsValueBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsDataLabelsArgumentAndValueBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsDataLabelsPercentBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsDataLabelsValueAndPercentBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsDataLabelsArgumentAndPercentBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsDataLabelsArgumentValueAndPercentBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsDataLabelsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelPositionOutsideBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelPositionInsideBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelPositionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsTooltipsNoneBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsTooltipsArgumentBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsTooltipsValueBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsTooltipsArgumentAndValueBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsTooltipsPercentBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsTooltipsValueAndPercentBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsTooltipsArgumentAndPercentBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsTooltipsArgumentValueAndPercentBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieTooltipsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieStylePieBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieStyleDonutBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieShowCaptionsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GaugeStyleFullCircularBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GaugeStyleHalfCircularBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GaugeStyleLeftQuarterCircularBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GaugeStyleRightQuarterCircularBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GaugeStyleThreeForthCircularBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GaugeStyleLinearHorizontalBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GaugeStyleLinearVerticalBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GaugeShowCaptionsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GalleryRangeFilterSeriesTypeItem1)
        Me.DashboardBarController1.BarItems.Add(Me.RangeFilterEditDateTimePeriodsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MapLoadBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MapImportBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MapWorldCountriesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MapEuropeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MapAsiaBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MapNorthAmericaBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MapSouthAmericaBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MapAfricaBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MapUSABarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MapCanadaBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MapDefaultShapefileBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MapLockNavigationBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MapFullExtentBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ChoroplethMapShapeLabelsAttributeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MapShowLegendBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GalleryMapLegendPositionItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GeoPointMapClusterizationBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MapShapeTitleAttributeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.WeightedLegendNoneBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.WeightedLegendLinearBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.WeightedLegendNestedBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ChangeWeightedLegendTypeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GalleryWeightedLegendPositionItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieMapIsWeightedBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ComboBoxStandardTypeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ComboBoxCheckedTypeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ListBoxCheckedTypeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ListBoxRadioTypeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.FilterElementShowAllValueBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.FilterElementEnableSearchBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.TreeViewAutoExpandBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DateFilterExactTypeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DateFilterFromTypeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DateFilterToTypeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DateFilterRangeTypeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DateFilterTypeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DateFilterAutoHeightArrangementModeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DateFilterHorizontalArrangementModeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DateFilterVerticalArrangementModeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DateFilterArrangementModeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DateFilterFarDatePickerLocationBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DateFilterNearDatePickerLocationBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DateFilterHiddenDatePickerLocationBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DateFilterDatePickerLocationBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DateFilterEditDateTimePeriodsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ImageSizeModeClipBarItem1)


    End Sub

End Class
