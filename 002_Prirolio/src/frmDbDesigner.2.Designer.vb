Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Partial Public Class frmDbDesigner
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    '''<summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDbDesigner))
        Me.DashboardPopupMenu1.ItemLinks.Add(Me.RangeFilterEditDateTimePeriodsBarItem1, True)
        Me.DashboardPopupMenu1.ItemLinks.Add(Me.DateFilterEditDateTimePeriodsBarItem1)
        Me.DashboardPopupMenu1.ItemLinks.Add(Me.PivotResetLayoutOptionsBarItem1, True)
        Me.DashboardPopupMenu1.Name = "DashboardPopupMenu1"
        Me.DashboardPopupMenu1.Ribbon = Me.RibbonControl
        '
        'ShowItemCaptionBarItem1
        '
        Me.ShowItemCaptionBarItem1.Id = 110
        Me.ShowItemCaptionBarItem1.Name = "ShowItemCaptionBarItem1"
        '
        'DuplicateItemBarItem1
        '
        Me.DuplicateItemBarItem1.Id = 34
        Me.DuplicateItemBarItem1.Name = "DuplicateItemBarItem1"
        '
        'DeleteItemBarItem1
        '
        Me.DeleteItemBarItem1.Id = 35
        Me.DeleteItemBarItem1.Name = "DeleteItemBarItem1"
        '
        'ConvertDashboardItemTypeBarItem1
        '
        Me.ConvertDashboardItemTypeBarItem1.Id = 36
        Me.ConvertDashboardItemTypeBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToPivotBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToGridBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToChartBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToScatterChartBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToPieBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToGaugeBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToCardBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToTreemapBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToChoroplethMapBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertGeoPointMapBaseBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToRangeFilterBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToFilterElementsBaseBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToBoundImageBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToTextBoxBarItem1)})
        Me.ConvertDashboardItemTypeBarItem1.Name = "ConvertDashboardItemTypeBarItem1"
        '
        'ConvertToPivotBarItem1
        '
        Me.ConvertToPivotBarItem1.Id = 37
        Me.ConvertToPivotBarItem1.Name = "ConvertToPivotBarItem1"
        '
        'ConvertToGridBarItem1
        '
        Me.ConvertToGridBarItem1.Id = 38
        Me.ConvertToGridBarItem1.Name = "ConvertToGridBarItem1"
        '
        'ConvertToChartBarItem1
        '
        Me.ConvertToChartBarItem1.Id = 39
        Me.ConvertToChartBarItem1.Name = "ConvertToChartBarItem1"
        '
        'ConvertToScatterChartBarItem1
        '
        Me.ConvertToScatterChartBarItem1.Id = 40
        Me.ConvertToScatterChartBarItem1.Name = "ConvertToScatterChartBarItem1"
        '
        'ConvertToPieBarItem1
        '
        Me.ConvertToPieBarItem1.Id = 41
        Me.ConvertToPieBarItem1.Name = "ConvertToPieBarItem1"
        '
        'ConvertToGaugeBarItem1
        '
        Me.ConvertToGaugeBarItem1.Id = 42
        Me.ConvertToGaugeBarItem1.Name = "ConvertToGaugeBarItem1"
        '
        'ConvertToCardBarItem1
        '
        Me.ConvertToCardBarItem1.Id = 43
        Me.ConvertToCardBarItem1.Name = "ConvertToCardBarItem1"
        '
        'ConvertToTreemapBarItem1
        '
        Me.ConvertToTreemapBarItem1.Id = 44
        Me.ConvertToTreemapBarItem1.Name = "ConvertToTreemapBarItem1"
        '
        'ConvertToChoroplethMapBarItem1
        '
        Me.ConvertToChoroplethMapBarItem1.Id = 45
        Me.ConvertToChoroplethMapBarItem1.Name = "ConvertToChoroplethMapBarItem1"
        '
        'ConvertGeoPointMapBaseBarItem1
        '
        Me.ConvertGeoPointMapBaseBarItem1.Id = 49
        Me.ConvertGeoPointMapBaseBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToGeoPointMapBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToBubbleMapBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToPieMapBarItem1)})
        Me.ConvertGeoPointMapBaseBarItem1.Name = "ConvertGeoPointMapBaseBarItem1"
        '
        'ConvertToGeoPointMapBarItem1
        '
        Me.ConvertToGeoPointMapBarItem1.Id = 46
        Me.ConvertToGeoPointMapBarItem1.Name = "ConvertToGeoPointMapBarItem1"
        '
        'ConvertToBubbleMapBarItem1
        '
        Me.ConvertToBubbleMapBarItem1.Id = 47
        Me.ConvertToBubbleMapBarItem1.Name = "ConvertToBubbleMapBarItem1"
        '
        'ConvertToPieMapBarItem1
        '
        Me.ConvertToPieMapBarItem1.Id = 48
        Me.ConvertToPieMapBarItem1.Name = "ConvertToPieMapBarItem1"
        '
        'ConvertToRangeFilterBarItem1
        '
        Me.ConvertToRangeFilterBarItem1.Id = 50
        Me.ConvertToRangeFilterBarItem1.Name = "ConvertToRangeFilterBarItem1"
        '
        'ConvertToFilterElementsBaseBarItem1
        '
        Me.ConvertToFilterElementsBaseBarItem1.Id = 55
        Me.ConvertToFilterElementsBaseBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToComboBoxBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToListBoxBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToTreeViewBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToDateFilterBarItem1)})
        Me.ConvertToFilterElementsBaseBarItem1.Name = "ConvertToFilterElementsBaseBarItem1"
        '
        'ConvertToComboBoxBarItem1
        '
        Me.ConvertToComboBoxBarItem1.Id = 51
        Me.ConvertToComboBoxBarItem1.Name = "ConvertToComboBoxBarItem1"
        '
        'ConvertToListBoxBarItem1
        '
        Me.ConvertToListBoxBarItem1.Id = 52
        Me.ConvertToListBoxBarItem1.Name = "ConvertToListBoxBarItem1"
        '
        'ConvertToTreeViewBarItem1
        '
        Me.ConvertToTreeViewBarItem1.Id = 53
        Me.ConvertToTreeViewBarItem1.Name = "ConvertToTreeViewBarItem1"
        '
        'ConvertToDateFilterBarItem1
        '
        Me.ConvertToDateFilterBarItem1.Id = 54
        Me.ConvertToDateFilterBarItem1.Name = "ConvertToDateFilterBarItem1"
        '
        'ConvertToBoundImageBarItem1
        '
        Me.ConvertToBoundImageBarItem1.Id = 56
        Me.ConvertToBoundImageBarItem1.Name = "ConvertToBoundImageBarItem1"
        '
        'ConvertToTextBoxBarItem1
        '
        Me.ConvertToTextBoxBarItem1.Id = 57
        Me.ConvertToTextBoxBarItem1.Name = "ConvertToTextBoxBarItem1"
        '
        'RemoveDataItemsBarItem1
        '
        Me.RemoveDataItemsBarItem1.Id = 58
        Me.RemoveDataItemsBarItem1.Name = "RemoveDataItemsBarItem1"
        '
        'TransposeItemBarItem1
        '
        Me.TransposeItemBarItem1.Id = 59
        Me.TransposeItemBarItem1.Name = "TransposeItemBarItem1"
        '
        'EditRulesBarItem1
        '
        Me.EditRulesBarItem1.Id = 60
        Me.EditRulesBarItem1.Name = "EditRulesBarItem1"
        '
        'EditItemNamesBarItem1
        '
        Me.EditItemNamesBarItem1.Id = 111
        Me.EditItemNamesBarItem1.Name = "EditItemNamesBarItem1"
        '
        'DeleteGroupBarItem1
        '
        Me.DeleteGroupBarItem1.Id = 61
        Me.DeleteGroupBarItem1.Name = "DeleteGroupBarItem1"
        '
        'DeleteTabContainerBarItem1
        '
        Me.DeleteTabContainerBarItem1.Id = 62
        Me.DeleteTabContainerBarItem1.Name = "DeleteTabContainerBarItem1"
        '
        'DeleteTabPageBarItem1
        '
        Me.DeleteTabPageBarItem1.Id = 63
        Me.DeleteTabPageBarItem1.Name = "DeleteTabPageBarItem1"
        '
        'EditFilterBarItem1
        '
        Me.EditFilterBarItem1.Id = 106
        Me.EditFilterBarItem1.Name = "EditFilterBarItem1"
        '
        'ClearFilterBarItem1
        '
        Me.ClearFilterBarItem1.Id = 107
        Me.ClearFilterBarItem1.Name = "ClearFilterBarItem1"
        '
        'EditVisibleDataFilterBarItem1
        '
        Me.EditVisibleDataFilterBarItem1.Id = 108
        Me.EditVisibleDataFilterBarItem1.Name = "EditVisibleDataFilterBarItem1"
        '
        'UpdateDataBarItem1
        '
        Me.UpdateDataBarItem1.Id = 70
        Me.UpdateDataBarItem1.Name = "UpdateDataBarItem1"
        '
        'MapLoadBarItem1
        '
        Me.MapLoadBarItem1.Id = 208
        Me.MapLoadBarItem1.Name = "MapLoadBarItem1"
        '
        'MapImportBarItem1
        '
        Me.MapImportBarItem1.Id = 209
        Me.MapImportBarItem1.Name = "MapImportBarItem1"
        '
        'MapDefaultShapefileBarItem1
        '
        Me.MapDefaultShapefileBarItem1.Id = 210
        Me.MapDefaultShapefileBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.MapWorldCountriesBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.MapEuropeBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.MapAsiaBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.MapNorthAmericaBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.MapSouthAmericaBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.MapAfricaBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.MapUSABarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.MapCanadaBarItem1)})
        Me.MapDefaultShapefileBarItem1.Name = "MapDefaultShapefileBarItem1"
        Me.MapDefaultShapefileBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.Caption
        '
        'MapWorldCountriesBarItem1
        '
        Me.MapWorldCountriesBarItem1.Id = 211
        Me.MapWorldCountriesBarItem1.Name = "MapWorldCountriesBarItem1"
        '
        'MapEuropeBarItem1
        '
        Me.MapEuropeBarItem1.Id = 212
        Me.MapEuropeBarItem1.Name = "MapEuropeBarItem1"
        '
        'MapAsiaBarItem1
        '
        Me.MapAsiaBarItem1.Id = 213
        Me.MapAsiaBarItem1.Name = "MapAsiaBarItem1"
        '
        'MapNorthAmericaBarItem1
        '
        Me.MapNorthAmericaBarItem1.Id = 214
        Me.MapNorthAmericaBarItem1.Name = "MapNorthAmericaBarItem1"
        '
        'MapSouthAmericaBarItem1
        '
        Me.MapSouthAmericaBarItem1.Id = 215
        Me.MapSouthAmericaBarItem1.Name = "MapSouthAmericaBarItem1"
        '
        'MapAfricaBarItem1
        '
        Me.MapAfricaBarItem1.Id = 216
        Me.MapAfricaBarItem1.Name = "MapAfricaBarItem1"
        '
        'MapUSABarItem1
        '
        Me.MapUSABarItem1.Id = 217
        Me.MapUSABarItem1.Name = "MapUSABarItem1"
        '
        'MapCanadaBarItem1
        '
        Me.MapCanadaBarItem1.Id = 218
        Me.MapCanadaBarItem1.Name = "MapCanadaBarItem1"
        '
        'MapFullExtentBarItem1
        '
        Me.MapFullExtentBarItem1.Id = 220
        Me.MapFullExtentBarItem1.Name = "MapFullExtentBarItem1"
        '
        'ImageLoadBarItem1
        '
        Me.ImageLoadBarItem1.Id = 296
        Me.ImageLoadBarItem1.Name = "ImageLoadBarItem1"
        '
        'ImageImportBarItem1
        '
        Me.ImageImportBarItem1.Id = 297
        Me.ImageImportBarItem1.Name = "ImageImportBarItem1"
        '
        'TextBoxEditTextBarItem1
        '
        Me.TextBoxEditTextBarItem1.Id = 266
        Me.TextBoxEditTextBarItem1.Name = "TextBoxEditTextBarItem1"
        '
        'TextBoxInsertFieldBarItem1
        '
        Me.TextBoxInsertFieldBarItem1.Id = 267
        Me.TextBoxInsertFieldBarItem1.Name = "TextBoxInsertFieldBarItem1"
        '
        'RangeFilterEditDateTimePeriodsBarItem1
        '
        Me.RangeFilterEditDateTimePeriodsBarItem1.Id = 207
        Me.RangeFilterEditDateTimePeriodsBarItem1.Name = "RangeFilterEditDateTimePeriodsBarItem1"
        '
        'DateFilterEditDateTimePeriodsBarItem1
        '
        Me.DateFilterEditDateTimePeriodsBarItem1.Id = 252
        Me.DateFilterEditDateTimePeriodsBarItem1.Name = "DateFilterEditDateTimePeriodsBarItem1"
        '
        'PivotResetLayoutOptionsBarItem1
        '
        Me.PivotResetLayoutOptionsBarItem1.Id = 133
        Me.PivotResetLayoutOptionsBarItem1.Name = "PivotResetLayoutOptionsBarItem1"
        '
        'DashboardBackstageRecentTab1
        '
        Me.DashboardBackstageRecentTab1.Caption = "Recent"
        Me.DashboardBackstageRecentTab1.ContentControl = Me.BackstageViewClientControl1
        Me.DashboardBackstageRecentTab1.Name = "DashboardBackstageRecentTab1"
        Me.DashboardBackstageRecentTab1.RecentDashboardsControl = Me.RecentDashboardsControl1
        Me.DashboardBackstageRecentTab1.Selected = True
        '
        'DashboardBackstageNewButton1
        '
        Me.DashboardBackstageNewButton1.Caption = "New"
        Me.DashboardBackstageNewButton1.ImageOptions.ItemNormal.SvgImage = CType(resources.GetObject("DashboardBackstageNewButton1.ImageOptions.ItemNormal.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.DashboardBackstageNewButton1.ImageOptions.ItemNormal.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.DashboardBackstageNewButton1.Name = "DashboardBackstageNewButton1"
        Me.DashboardBackstageNewButton1.ServiceProvider = Me.dbdDesigner
        '
        'DashboardBackstageOpenButton1
        '
        Me.DashboardBackstageOpenButton1.Caption = "Open"
        Me.DashboardBackstageOpenButton1.ImageOptions.ItemNormal.SvgImage = CType(resources.GetObject("DashboardBackstageOpenButton1.ImageOptions.ItemNormal.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.DashboardBackstageOpenButton1.ImageOptions.ItemNormal.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.DashboardBackstageOpenButton1.Name = "DashboardBackstageOpenButton1"
        Me.DashboardBackstageOpenButton1.ServiceProvider = Me.dbdDesigner
        '
        'DashboardBackstageSaveButton1
        '
        Me.DashboardBackstageSaveButton1.Caption = "Save"
        Me.DashboardBackstageSaveButton1.ImageOptions.ItemNormal.SvgImage = CType(resources.GetObject("DashboardBackstageSaveButton1.ImageOptions.ItemNormal.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.DashboardBackstageSaveButton1.ImageOptions.ItemNormal.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.DashboardBackstageSaveButton1.Name = "DashboardBackstageSaveButton1"
        Me.DashboardBackstageSaveButton1.ServiceProvider = Me.dbdDesigner
        '
        'DashboardBackstageSaveAsButton1
        '
        Me.DashboardBackstageSaveAsButton1.Caption = "Save As"
        Me.DashboardBackstageSaveAsButton1.ImageOptions.ItemNormal.SvgImage = CType(resources.GetObject("DashboardBackstageSaveAsButton1.ImageOptions.ItemNormal.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.DashboardBackstageSaveAsButton1.ImageOptions.ItemNormal.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.DashboardBackstageSaveAsButton1.Name = "DashboardBackstageSaveAsButton1"
        Me.DashboardBackstageSaveAsButton1.ServiceProvider = Me.dbdDesigner
        '
        'FileNewBarItem1
        '
        Me.FileNewBarItem1.Id = 1
        Me.FileNewBarItem1.Name = "FileNewBarItem1"
        '
        'FileOpenBarItem1
        '
        Me.FileOpenBarItem1.Id = 2
        Me.FileOpenBarItem1.Name = "FileOpenBarItem1"
        '
        'FileSaveBarItem1
        '
        Me.FileSaveBarItem1.Id = 3
        Me.FileSaveBarItem1.Name = "FileSaveBarItem1"
        '
        'FileSaveAsBarItem1
        '
        Me.FileSaveAsBarItem1.Id = 4
        Me.FileSaveAsBarItem1.Name = "FileSaveAsBarItem1"
        '
        'QuickAccessUndoBarItem1
        '
        Me.QuickAccessUndoBarItem1.Id = 5
        Me.QuickAccessUndoBarItem1.Name = "QuickAccessUndoBarItem1"
        '
        'QuickAccessRedoBarItem1
        '
        Me.QuickAccessRedoBarItem1.Id = 6
        Me.QuickAccessRedoBarItem1.Name = "QuickAccessRedoBarItem1"
        '
        'UndoBarItem1
        '
        Me.UndoBarItem1.Id = 7
        Me.UndoBarItem1.Name = "UndoBarItem1"
        '
        'RedoBarItem1
        '
        Me.RedoBarItem1.Id = 8
        Me.RedoBarItem1.Name = "RedoBarItem1"
        '
        'InsertPivotBarItem1
        '
        Me.InsertPivotBarItem1.Id = 9
        Me.InsertPivotBarItem1.Name = "InsertPivotBarItem1"
        '
        'InsertGridBarItem1
        '
        Me.InsertGridBarItem1.Id = 10
        Me.InsertGridBarItem1.Name = "InsertGridBarItem1"
        '
        'InsertChartBarItem1
        '
        Me.InsertChartBarItem1.Id = 11
        Me.InsertChartBarItem1.Name = "InsertChartBarItem1"
        '
        'InsertScatterChartBarItem1
        '
        Me.InsertScatterChartBarItem1.Id = 12
        Me.InsertScatterChartBarItem1.Name = "InsertScatterChartBarItem1"
        '
        'InsertPiesBarItem1
        '
        Me.InsertPiesBarItem1.Id = 13
        Me.InsertPiesBarItem1.Name = "InsertPiesBarItem1"
        '
        'InsertGaugesBarItem1
        '
        Me.InsertGaugesBarItem1.Id = 14
        Me.InsertGaugesBarItem1.Name = "InsertGaugesBarItem1"
        '
        'InsertCardsBarItem1
        '
        Me.InsertCardsBarItem1.Id = 15
        Me.InsertCardsBarItem1.Name = "InsertCardsBarItem1"
        '
        'InsertTreemapBarItem1
        '
        Me.InsertTreemapBarItem1.Id = 16
        Me.InsertTreemapBarItem1.Name = "InsertTreemapBarItem1"
        '
        'InsertChoroplethMapBarItem1
        '
        Me.InsertChoroplethMapBarItem1.Id = 17
        Me.InsertChoroplethMapBarItem1.Name = "InsertChoroplethMapBarItem1"
        '
        'InsertGeoPointMapBarSubItem1
        '
        Me.InsertGeoPointMapBarSubItem1.Id = 18
        Me.InsertGeoPointMapBarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.InsertGeoPointMapBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertBubbleMapBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertPieMapBarItem1)})
        Me.InsertGeoPointMapBarSubItem1.Name = "InsertGeoPointMapBarSubItem1"
        Me.InsertGeoPointMapBarSubItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.Caption
        '
        'InsertGeoPointMapBarItem1
        '
        Me.InsertGeoPointMapBarItem1.Id = 19
        Me.InsertGeoPointMapBarItem1.Name = "InsertGeoPointMapBarItem1"
        '
        'InsertBubbleMapBarItem1
        '
        Me.InsertBubbleMapBarItem1.Id = 20
        Me.InsertBubbleMapBarItem1.Name = "InsertBubbleMapBarItem1"
        '
        'InsertPieMapBarItem1
        '
        Me.InsertPieMapBarItem1.Id = 21
        Me.InsertPieMapBarItem1.Name = "InsertPieMapBarItem1"
        '
        'InsertRangeFilterBarItem1
        '
        Me.InsertRangeFilterBarItem1.Id = 22
        Me.InsertRangeFilterBarItem1.Name = "InsertRangeFilterBarItem1"
        '
        'InsertFilterElementSubItem1
        '
        Me.InsertFilterElementSubItem1.Id = 23
        Me.InsertFilterElementSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.InsertComboBoxBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertListBoxBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertTreeViewBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertDateFilterBarItem1)})
        Me.InsertFilterElementSubItem1.Name = "InsertFilterElementSubItem1"
        Me.InsertFilterElementSubItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.Caption
        '
        'InsertComboBoxBarItem1
        '
        Me.InsertComboBoxBarItem1.Id = 24
        Me.InsertComboBoxBarItem1.Name = "InsertComboBoxBarItem1"
        '
        'InsertListBoxBarItem1
        '
        Me.InsertListBoxBarItem1.Id = 25
        Me.InsertListBoxBarItem1.Name = "InsertListBoxBarItem1"
        '
        'InsertTreeViewBarItem1
        '
        Me.InsertTreeViewBarItem1.Id = 26
        Me.InsertTreeViewBarItem1.Name = "InsertTreeViewBarItem1"
        '
        'InsertDateFilterBarItem1
        '
        Me.InsertDateFilterBarItem1.Id = 27
        Me.InsertDateFilterBarItem1.Name = "InsertDateFilterBarItem1"
        '
        'InsertImagesBarSubItem1
        '
        Me.InsertImagesBarSubItem1.Id = 28
        Me.InsertImagesBarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.InsertImageBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertBoundImageBarItem1)})
        Me.InsertImagesBarSubItem1.Name = "InsertImagesBarSubItem1"
        Me.InsertImagesBarSubItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.Caption
        '
        'InsertImageBarItem1
        '
        Me.InsertImageBarItem1.Id = 29
        Me.InsertImageBarItem1.Name = "InsertImageBarItem1"
        '
        'InsertBoundImageBarItem1
        '
        Me.InsertBoundImageBarItem1.Id = 30
        Me.InsertBoundImageBarItem1.Name = "InsertBoundImageBarItem1"
        '
        'InsertTextBoxBarItem1
        '
        Me.InsertTextBoxBarItem1.Id = 31
        Me.InsertTextBoxBarItem1.Name = "InsertTextBoxBarItem1"
        '
        'InsertGroupBarItem1
        '
        Me.InsertGroupBarItem1.Id = 32
        Me.InsertGroupBarItem1.Name = "InsertGroupBarItem1"
        '
        'InsertTabContainerBarItem1
        '
        Me.InsertTabContainerBarItem1.Id = 33
        Me.InsertTabContainerBarItem1.Name = "InsertTabContainerBarItem1"
        '
        'DashboardTitleBarItem1
        '
        Me.DashboardTitleBarItem1.Id = 64
        Me.DashboardTitleBarItem1.Name = "DashboardTitleBarItem1"
        '
        'SetCurrencyCultureBarItem1
        '
        Me.SetCurrencyCultureBarItem1.Id = 65
        Me.SetCurrencyCultureBarItem1.Name = "SetCurrencyCultureBarItem1"
        '
        'DashboardColorSchemeBarItem1
        '
        Me.DashboardColorSchemeBarItem1.Id = 66
        Me.DashboardColorSchemeBarItem1.Name = "DashboardColorSchemeBarItem1"
        '
        'DashboardParametersBarItem1
        '
        Me.DashboardParametersBarItem1.Id = 67
        Me.DashboardParametersBarItem1.Name = "DashboardParametersBarItem1"
        '
        'LayoutOptionsBarItem1
        '
        Me.LayoutOptionsBarItem1.Id = 68
        Me.LayoutOptionsBarItem1.Name = "LayoutOptionsBarItem1"
        '
        'DashboardAutomaticUpdatesBarItem1
        '
        Me.DashboardAutomaticUpdatesBarItem1.Id = 69
        Me.DashboardAutomaticUpdatesBarItem1.Name = "DashboardAutomaticUpdatesBarItem1"
        '
        'NewDataSourceBarItem1
        '
        Me.NewDataSourceBarItem1.Id = 71
        Me.NewDataSourceBarItem1.Name = "NewDataSourceBarItem1"
        '
        'EditSqlConnectionBarItem1
        '
        Me.EditSqlConnectionBarItem1.Id = 72
        Me.EditSqlConnectionBarItem1.Name = "EditSqlConnectionBarItem1"
        '
        'EditMongoDBConnectionBarItem1
        '
        Me.EditMongoDBConnectionBarItem1.Id = 73
        Me.EditMongoDBConnectionBarItem1.Name = "EditMongoDBConnectionBarItem1"
        '
        'EditXpoConnectionBarItem1
        '
        Me.EditXpoConnectionBarItem1.Id = 74
        Me.EditXpoConnectionBarItem1.Name = "EditXpoConnectionBarItem1"
        '
        'EditOlapConnectionBarItem1
        '
        Me.EditOlapConnectionBarItem1.Id = 75
        Me.EditOlapConnectionBarItem1.Name = "EditOlapConnectionBarItem1"
        '
        'EditObjectDataSourceBarItem1
        '
        Me.EditObjectDataSourceBarItem1.Id = 76
        Me.EditObjectDataSourceBarItem1.Name = "EditObjectDataSourceBarItem1"
        '
        'EditExcelDataSourceBarItem1
        '
        Me.EditExcelDataSourceBarItem1.Id = 77
        Me.EditExcelDataSourceBarItem1.Name = "EditExcelDataSourceBarItem1"
        '
        'EditEFDataSourceBarItem1
        '
        Me.EditEFDataSourceBarItem1.Id = 78
        Me.EditEFDataSourceBarItem1.Name = "EditEFDataSourceBarItem1"
        '
        'EditExtractOptionsBarItem1
        '
        Me.EditExtractOptionsBarItem1.Id = 79
        Me.EditExtractOptionsBarItem1.Name = "EditExtractOptionsBarItem1"
        '
        'RenameDataSourceBarItem1
        '
        Me.RenameDataSourceBarItem1.Id = 80
        Me.RenameDataSourceBarItem1.Name = "RenameDataSourceBarItem1"
        '
        'DeleteDataSourceBarItem1
        '
        Me.DeleteDataSourceBarItem1.Id = 81
        Me.DeleteDataSourceBarItem1.Name = "DeleteDataSourceBarItem1"
        '
        'ServerModeBarItem1
        '
        Me.ServerModeBarItem1.Id = 82
        Me.ServerModeBarItem1.Name = "ServerModeBarItem1"
        '
        'UpateDataExtractBarItem1
        '
        Me.UpateDataExtractBarItem1.Id = 83
        Me.UpateDataExtractBarItem1.Name = "UpateDataExtractBarItem1"
        '
        'AddCalculatedFieldBarItem1
        '
        Me.AddCalculatedFieldBarItem1.Id = 84
        Me.AddCalculatedFieldBarItem1.Name = "AddCalculatedFieldBarItem1"
        '
        'EditJsonDataSourceBarItem1
        '
        Me.EditJsonDataSourceBarItem1.Id = 85
        Me.EditJsonDataSourceBarItem1.Name = "EditJsonDataSourceBarItem1"
        '
        'AddQueryBarItem1
        '
        Me.AddQueryBarItem1.Id = 86
        Me.AddQueryBarItem1.Name = "AddQueryBarItem1"
        '
        'EditQueryBarItem1
        '
        Me.EditQueryBarItem1.Id = 87
        Me.EditQueryBarItem1.Name = "EditQueryBarItem1"
        '
        'RenameQueryBarItem1
        '
        Me.RenameQueryBarItem1.Id = 88
        Me.RenameQueryBarItem1.Name = "RenameQueryBarItem1"
        '
        'EditQueryFilterBarItem1
        '
        Me.EditQueryFilterBarItem1.Id = 89
        Me.EditQueryFilterBarItem1.Name = "EditQueryFilterBarItem1"
        '
        'DeleteQueryBarItem1
        '
        Me.DeleteQueryBarItem1.Id = 90
        Me.DeleteQueryBarItem1.Name = "DeleteQueryBarItem1"
        '
        'EditExtractSourceConnectionBarItem1
        '
        Me.EditExtractSourceConnectionBarItem1.Id = 91
        Me.EditExtractSourceConnectionBarItem1.Name = "EditExtractSourceConnectionBarItem1"
        '
        'EditExtractSourceBarItem1
        '
        Me.EditExtractSourceBarItem1.Id = 92
        Me.EditExtractSourceBarItem1.Name = "EditExtractSourceBarItem1"
        '
        'EditExtractSourceQueryBarItem1
        '
        Me.EditExtractSourceQueryBarItem1.Id = 93
        Me.EditExtractSourceQueryBarItem1.Name = "EditExtractSourceQueryBarItem1"
        '
        'AddFederationQueryBarItem1
        '
        Me.AddFederationQueryBarItem1.Id = 94
        Me.AddFederationQueryBarItem1.Name = "AddFederationQueryBarItem1"
        '
        'EditFederationQueryBarItem1
        '
        Me.EditFederationQueryBarItem1.Id = 95
        Me.EditFederationQueryBarItem1.Name = "EditFederationQueryBarItem1"
        '
        'RenameFederationQueryBarItem1
        '
        Me.RenameFederationQueryBarItem1.Id = 96
        Me.RenameFederationQueryBarItem1.Name = "RenameFederationQueryBarItem1"
        '
        'DeleteFederationQueryBarItem1
        '
        Me.DeleteFederationQueryBarItem1.Id = 97
        Me.DeleteFederationQueryBarItem1.Name = "DeleteFederationQueryBarItem1"
        '
        'ManageMongoDBQueriesBarItem1
        '
        Me.ManageMongoDBQueriesBarItem1.Id = 98
        Me.ManageMongoDBQueriesBarItem1.Name = "ManageMongoDBQueriesBarItem1"
        '
        'RenameMongoDBQueryBarItem1
        '
        Me.RenameMongoDBQueryBarItem1.Id = 99
        Me.RenameMongoDBQueryBarItem1.Name = "RenameMongoDBQueryBarItem1"
        '
        'DeleteMongoDBQueryBarItem1
        '
        Me.DeleteMongoDBQueryBarItem1.Id = 100
        Me.DeleteMongoDBQueryBarItem1.Name = "DeleteMongoDBQueryBarItem1"
        '
        'EditDataSourceFilterBarItem1
        '
        Me.EditDataSourceFilterBarItem1.Id = 101
        Me.EditDataSourceFilterBarItem1.Name = "EditDataSourceFilterBarItem1"
        '
        'ClearDataSourceFilterBarItem1
        '
        Me.ClearDataSourceFilterBarItem1.Id = 102
        Me.ClearDataSourceFilterBarItem1.Name = "ClearDataSourceFilterBarItem1"
        '
        'DashboardSkinsBarItem1
        '
        Me.DashboardSkinsBarItem1.Gallery.AllowHoverImages = True
        Me.DashboardSkinsBarItem1.Gallery.ColumnCount = 4
        Me.DashboardSkinsBarItem1.Gallery.FixedHoverImageSize = False
    End Sub

End Class
