Partial Class frmDbDesigner
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim ReduceOperation4 As DevExpress.XtraBars.Ribbon.ReduceOperation = New DevExpress.XtraBars.Ribbon.ReduceOperation()
        CType(Me.ColoringOptionsRibbonPageGroup6, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.UseLocalColorsBarItem1)
        CType(Me.ColoringOptionsRibbonPageGroup6, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditActualColorsBarItem1)
        Me.ColoringOptionsRibbonPageGroup6.Name = "ColoringOptionsRibbonPageGroup6"
        Me.ImageToolsRibbonPageCategory1.Control = Me.dbdDesigner
        Me.ImageToolsRibbonPageCategory1.Name = "ImageToolsRibbonPageCategory1"
        Me.ImageToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DashboardItemDesignRibbonPage18})
        Me.ImageToolsRibbonPageCategory1.Visible = False
        Me.DashboardItemDesignRibbonPage18.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup18, Me.ImageOpenRibbonPageGroup1, Me.ImageSizeModeRibbonPageGroup2, Me.ImageAlignmentRibbonPageGroup2})
        Me.DashboardItemDesignRibbonPage18.Name = "DashboardItemDesignRibbonPage18"
        Me.DashboardItemDesignRibbonPage18.Visible = False
        Me.CommonItemDesignRibbonPageGroup18.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup18.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.CommonItemDesignRibbonPageGroup18, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup18, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup18.Name = "CommonItemDesignRibbonPageGroup18"
        Me.ImageOpenRibbonPageGroup1.AllowTextClipping = False
        Me.ImageOpenRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.ImageOpenRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageLoadBarItem1)
        CType(Me.ImageOpenRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageImportBarItem1)
        Me.ImageOpenRibbonPageGroup1.Name = "ImageOpenRibbonPageGroup1"
        Me.ImageSizeModeRibbonPageGroup2.AllowTextClipping = False
        Me.ImageSizeModeRibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.ImageSizeModeRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageSizeModeClipBarItem1)
        CType(Me.ImageSizeModeRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageSizeModeStretchBarItem1)
        CType(Me.ImageSizeModeRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageSizeModeSqueezeBarItem1)
        CType(Me.ImageSizeModeRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageSizeModeZoomBarItem1)
        Me.ImageSizeModeRibbonPageGroup2.Name = "ImageSizeModeRibbonPageGroup2"
        Me.ImageAlignmentRibbonPageGroup2.AllowTextClipping = False
        Me.ImageAlignmentRibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.ImageAlignmentRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentTopLeftBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentCenterLeftBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentBottomLeftBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentTopCenterBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentCenterCenterBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentBottomCenterBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentTopRightBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentCenterRightBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentBottomRightBarItem1)
        Me.ImageAlignmentRibbonPageGroup2.Name = "ImageAlignmentRibbonPageGroup2"
        Me.GroupToolsRibbonPageCategory1.Control = Me.dbdDesigner
        Me.GroupToolsRibbonPageCategory1.Name = "GroupToolsRibbonPageCategory1"
        Me.GroupToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage18, Me.DashboardItemDesignRibbonPage19})
        Me.GroupToolsRibbonPageCategory1.Visible = False
        Me.DataRibbonPage18.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.MasterFilterRibbonPageGroup12})
        Me.DataRibbonPage18.Name = "DataRibbonPage18"
        Me.DataRibbonPage18.Visible = False
        Me.MasterFilterRibbonPageGroup12.AllowTextClipping = False
        Me.MasterFilterRibbonPageGroup12.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.MasterFilterRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.GroupMasterFilterBarItem1)
        CType(Me.MasterFilterRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.GroupIgnoreMasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup12.Name = "MasterFilterRibbonPageGroup12"
        Me.DashboardItemDesignRibbonPage19.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup19})
        Me.DashboardItemDesignRibbonPage19.Name = "DashboardItemDesignRibbonPage19"
        Me.DashboardItemDesignRibbonPage19.Visible = False
        Me.CommonItemDesignRibbonPageGroup19.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup19.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.CommonItemDesignRibbonPageGroup19, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowGroupCaptionBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup19, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditGroupNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup19.Name = "CommonItemDesignRibbonPageGroup19"
        Me.TabPageToolsRibbonPageCategory1.Control = Me.dbdDesigner
        Me.TabPageToolsRibbonPageCategory1.Name = "TabPageToolsRibbonPageCategory1"
        Me.TabPageToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage19, Me.DashboardItemDesignRibbonPage20})
        Me.TabPageToolsRibbonPageCategory1.Visible = False
        Me.DataRibbonPage19.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.MasterFilterRibbonPageGroup13})
        Me.DataRibbonPage19.Name = "DataRibbonPage19"
        Me.DataRibbonPage19.Visible = False
        Me.MasterFilterRibbonPageGroup13.AllowTextClipping = False
        Me.MasterFilterRibbonPageGroup13.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.MasterFilterRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.TabPageMasterFilterBarItem1)
        CType(Me.MasterFilterRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.TabPageIgnoreMasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup13.Name = "MasterFilterRibbonPageGroup13"
        Me.DashboardItemDesignRibbonPage20.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup20, Me.TabPageLayoutRibbonPageGroup1})
        Me.DashboardItemDesignRibbonPage20.Name = "DashboardItemDesignRibbonPage20"
        Me.DashboardItemDesignRibbonPage20.Visible = False
        Me.CommonItemDesignRibbonPageGroup20.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup20.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.CommonItemDesignRibbonPageGroup20, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowTabPageCaptionBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup20, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditTabPageNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup20.Name = "CommonItemDesignRibbonPageGroup20"
        Me.TabPageLayoutRibbonPageGroup1.AllowTextClipping = False
        Me.TabPageLayoutRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.TabPageLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.DisplayItemAsTabPageBarItem1)
        Me.TabPageLayoutRibbonPageGroup1.Name = "TabPageLayoutRibbonPageGroup1"
        Me.TabContainerToolsRibbonPageCategory1.Control = Me.dbdDesigner
        Me.TabContainerToolsRibbonPageCategory1.Name = "TabContainerToolsRibbonPageCategory1"
        Me.TabContainerToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DashboardItemDesignRibbonPage21})
        Me.TabContainerToolsRibbonPageCategory1.Visible = False
        Me.DashboardItemDesignRibbonPage21.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.TabContainerReorderTabsRibbonPageGroup1})
        Me.DashboardItemDesignRibbonPage21.Name = "DashboardItemDesignRibbonPage21"
        Me.DashboardItemDesignRibbonPage21.Visible = False
        Me.TabContainerReorderTabsRibbonPageGroup1.AllowTextClipping = False
        Me.TabContainerReorderTabsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.TabContainerReorderTabsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ReorderTabsBarItem1)
        Me.TabContainerReorderTabsRibbonPageGroup1.Name = "TabContainerReorderTabsRibbonPageGroup1"
        Me.TextBoxEditorRibbonPageCategory1.Name = "TextBoxEditorRibbonPageCategory1"
        Me.TextBoxEditorRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.FileRibbonPage1, Me.HomeRibbonPage2, Me.InsertRibbonPage1, Me.PageLayoutRibbonPage1, Me.TableDesignRibbonPage1, Me.TableLayoutRibbonPage1, Me.FloatingPictureToolsFormatPage1})
        Me.FileRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonRibbonPageGroup1})
        Me.FileRibbonPage1.Name = "FileRibbonPage1"
        Me.FileRibbonPage1.Visible = False
        Me.CommonRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.CommonRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.UndoItem1)
        CType(Me.CommonRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.RedoItem1)
        CType(Me.CommonRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.FileOpenItem1)
        Me.CommonRibbonPageGroup1.Name = "CommonRibbonPageGroup1"
        Me.HomeRibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ClipboardRibbonPageGroup1, Me.FontRibbonPageGroup1, Me.ParagraphRibbonPageGroup1, Me.StylesRibbonPageGroup1, Me.EditingRibbonPageGroup1})
        Me.HomeRibbonPage2.Name = "HomeRibbonPage2"
        ReduceOperation4.Behavior = DevExpress.XtraBars.Ribbon.ReduceOperationBehavior.UntilAvailable
        ReduceOperation4.GroupName = Nothing
        ReduceOperation4.ItemLinkIndex = 0
        ReduceOperation4.ItemLinksCount = 0
        ReduceOperation4.Operation = DevExpress.XtraBars.Ribbon.ReduceOperationType.LargeButtons
        Me.HomeRibbonPage2.ReduceOperations.Add(ReduceOperation4)
        Me.HomeRibbonPage2.Visible = False
        Me.ClipboardRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.ClipboardRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.PasteItem1)
        CType(Me.ClipboardRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.CutItem1)
        CType(Me.ClipboardRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.CopyItem1)
        CType(Me.ClipboardRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.PasteSpecialItem1)
        Me.ClipboardRibbonPageGroup1.Name = "ClipboardRibbonPageGroup1"
        Me.FontRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.FontRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.BarButtonGroup1)
        CType(Me.FontRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.BarButtonGroup2)
        CType(Me.FontRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.BarButtonGroup3)
        CType(Me.FontRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ChangeTextCaseItem1)
        CType(Me.FontRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ClearFormattingItem1)
        Me.FontRibbonPageGroup1.Name = "FontRibbonPageGroup1"
        Me.ParagraphRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.ParagraphRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.BarButtonGroup4)
        CType(Me.ParagraphRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.BarButtonGroup5)
        CType(Me.ParagraphRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.BarButtonGroup6)
        CType(Me.ParagraphRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.BarButtonGroup7)
        Me.ParagraphRibbonPageGroup1.Name = "ParagraphRibbonPageGroup1"
        Me.StylesRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.StylesRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.GalleryChangeStyleItem1)
        Me.StylesRibbonPageGroup1.Name = "StylesRibbonPageGroup1"
        Me.EditingRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.EditingRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.FindItem1)
        CType(Me.EditingRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ReplaceItem1)
        Me.EditingRibbonPageGroup1.Name = "EditingRibbonPageGroup1"
        Me.InsertRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.TablesRibbonPageGroup1, Me.IllustrationsRibbonPageGroup1, Me.LinksRibbonPageGroup1, Me.SymbolsRibbonPageGroup1})
        Me.InsertRibbonPage1.Name = "InsertRibbonPage1"
        Me.InsertRibbonPage1.Visible = False
        Me.TablesRibbonPageGroup1.AllowTextClipping = False
        Me.TablesRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.TablesRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertTableItem1)
        Me.TablesRibbonPageGroup1.Name = "TablesRibbonPageGroup1"
        Me.IllustrationsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.IllustrationsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertFloatingPictureItem1)
        Me.IllustrationsRibbonPageGroup1.Name = "IllustrationsRibbonPageGroup1"
        Me.LinksRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.LinksRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertBookmarkItem1)
        CType(Me.LinksRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertHyperlinkItem1)
        Me.LinksRibbonPageGroup1.Name = "LinksRibbonPageGroup1"
        Me.SymbolsRibbonPageGroup1.AllowTextClipping = False
        Me.SymbolsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.SymbolsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertSymbolItem1)
        Me.SymbolsRibbonPageGroup1.Name = "SymbolsRibbonPageGroup1"
        Me.PageLayoutRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PageBackgroundRibbonPageGroup1})
        Me.PageLayoutRibbonPage1.Name = "PageLayoutRibbonPage1"
        Me.PageLayoutRibbonPage1.Visible = False
        Me.PageBackgroundRibbonPageGroup1.AllowTextClipping = False
        Me.PageBackgroundRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.PageBackgroundRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ChangePageColorItem1)
        CType(Me.PageBackgroundRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.WatermarkItem1)
        CType(Me.PageBackgroundRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.DeleteWatermarkItem1)
        Me.PageBackgroundRibbonPageGroup1.Name = "PageBackgroundRibbonPageGroup1"
        Me.TableDesignRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.TableStyleOptionsRibbonPageGroup1, Me.TableStylesRibbonPageGroup1, Me.TableDrawBordersRibbonPageGroup1})
        Me.TableDesignRibbonPage1.Name = "TableDesignRibbonPage1"
        Me.TableDesignRibbonPage1.Visible = False
        Me.TableStyleOptionsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.TableStyleOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ToggleFirstRowItem1)
        CType(Me.TableStyleOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ToggleLastRowItem1)
        CType(Me.TableStyleOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ToggleBandedRowsItem1)
        CType(Me.TableStyleOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ToggleFirstColumnItem1)
        CType(Me.TableStyleOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ToggleLastColumnItem1)
        CType(Me.TableStyleOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ToggleBandedColumnsItem1)
        Me.TableStyleOptionsRibbonPageGroup1.Name = "TableStyleOptionsRibbonPageGroup1"
        Me.TableStylesRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.TableStylesRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.GalleryChangeTableStyleItem1)
        Me.TableStylesRibbonPageGroup1.Name = "TableStylesRibbonPageGroup1"
        Me.TableDrawBordersRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.TableDrawBordersRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ChangeTableBorderLineStyleItem1)
        CType(Me.TableDrawBordersRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ChangeTableBorderLineWeightItem1)
        CType(Me.TableDrawBordersRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ChangeTableBorderColorItem1)
        CType(Me.TableDrawBordersRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ChangeTableBordersItem1)
        CType(Me.TableDrawBordersRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ChangeTableCellsShadingItem1)
        Me.TableDrawBordersRibbonPageGroup1.Name = "TableDrawBordersRibbonPageGroup1"
        Me.TableLayoutRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.TableTableRibbonPageGroup1, Me.TableRowsAndColumnsRibbonPageGroup1, Me.TableMergeRibbonPageGroup1, Me.TableCellSizeRibbonPageGroup1, Me.TableAlignmentRibbonPageGroup1})
        Me.TableLayoutRibbonPage1.Name = "TableLayoutRibbonPage1"
        Me.TableLayoutRibbonPage1.Visible = False
        Me.TableTableRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.TableTableRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.SelectTableElementsItem1)
        CType(Me.TableTableRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ToggleShowTableGridLinesItem1)
        CType(Me.TableTableRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowTablePropertiesFormItem1)
        Me.TableTableRibbonPageGroup1.Name = "TableTableRibbonPageGroup1"
        Me.TableRowsAndColumnsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.TableRowsAndColumnsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.DeleteTableElementsItem1)
        CType(Me.TableRowsAndColumnsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertTableRowAboveItem1)
        CType(Me.TableRowsAndColumnsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertTableRowBelowItem1)
        CType(Me.TableRowsAndColumnsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertTableColumnToLeftItem1)
        CType(Me.TableRowsAndColumnsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertTableColumnToRightItem1)
        Me.TableRowsAndColumnsRibbonPageGroup1.Name = "TableRowsAndColumnsRibbonPageGroup1"
        Me.TableMergeRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.TableMergeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MergeTableCellsItem1)
        CType(Me.TableMergeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowSplitTableCellsForm1)
        CType(Me.TableMergeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.SplitTableItem1)
        Me.TableMergeRibbonPageGroup1.Name = "TableMergeRibbonPageGroup1"
        Me.TableCellSizeRibbonPageGroup1.AllowTextClipping = False
        Me.TableCellSizeRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.TableCellSizeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ToggleTableAutoFitItem1)
        Me.TableCellSizeRibbonPageGroup1.Name = "TableCellSizeRibbonPageGroup1"
        Me.TableAlignmentRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.TableAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ToggleTableCellsTopLeftAlignmentItem1)
        CType(Me.TableAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ToggleTableCellsMiddleLeftAlignmentItem1)
        CType(Me.TableAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ToggleTableCellsBottomLeftAlignmentItem1)
        CType(Me.TableAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ToggleTableCellsTopCenterAlignmentItem1)
        CType(Me.TableAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ToggleTableCellsMiddleCenterAlignmentItem1)
        CType(Me.TableAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ToggleTableCellsBottomCenterAlignmentItem1)
        CType(Me.TableAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ToggleTableCellsTopRightAlignmentItem1)
        CType(Me.TableAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ToggleTableCellsMiddleRightAlignmentItem1)
        CType(Me.TableAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ToggleTableCellsBottomRightAlignmentItem1)
        CType(Me.TableAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowTableOptionsFormItem1)
        Me.TableAlignmentRibbonPageGroup1.Name = "TableAlignmentRibbonPageGroup1"
        Me.FloatingPictureToolsFormatPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FloatingPictureToolsShapeStylesPageGroup1, Me.FloatingPictureToolsArrangePageGroup1})
        Me.FloatingPictureToolsFormatPage1.Name = "FloatingPictureToolsFormatPage1"
        Me.FloatingPictureToolsFormatPage1.Visible = False
        Me.FloatingPictureToolsShapeStylesPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.FloatingPictureToolsShapeStylesPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ChangeFloatingObjectFillColorItem1)
        CType(Me.FloatingPictureToolsShapeStylesPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ChangeFloatingObjectOutlineColorItem1)
        CType(Me.FloatingPictureToolsShapeStylesPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ChangeFloatingObjectOutlineWeightItem1)
        Me.FloatingPictureToolsShapeStylesPageGroup1.Name = "FloatingPictureToolsShapeStylesPageGroup1"
        Me.FloatingPictureToolsArrangePageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.FloatingPictureToolsArrangePageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ChangeFloatingObjectTextWrapTypeItem1)
        CType(Me.FloatingPictureToolsArrangePageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ChangeFloatingObjectAlignmentItem1)
        CType(Me.FloatingPictureToolsArrangePageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.FloatingObjectBringForwardSubItem1)
        CType(Me.FloatingPictureToolsArrangePageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.FloatingObjectSendBackwardSubItem1)
        Me.FloatingPictureToolsArrangePageGroup1.Name = "FloatingPictureToolsArrangePageGroup1"
        Me.HomeRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FileRibbonPageGroup1, Me.QuickAccessHistoryRibbonPageGroup1, Me.HistoryRibbonPageGroup1, Me.InsertRibbonPageGroup1, Me.ItemOperationRibbonPageGroup1, Me.GroupOperationRibbonPageGroup1, Me.TabContainerOperationRibbonPageGroup1, Me.TabPageOperationRibbonPageGroup1, Me.DashboardDesignRibbonPageGroup1})
        Me.HomeRibbonPage1.MergeOrder = 0
        Me.HomeRibbonPage1.Name = "HomeRibbonPage1"
        Me.FileRibbonPageGroup1.AllowTextClipping = False
        Me.FileRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.FileRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.FileNewBarItem1)
        CType(Me.FileRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.FileOpenBarItem1)
        CType(Me.FileRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.FileSaveBarItem1)
        CType(Me.FileRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.FileSaveAsBarItem1)
        CType(Me.FileRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.btnUploadToDb)
        Me.FileRibbonPageGroup1.MergeOrder = 0
        Me.FileRibbonPageGroup1.Name = "FileRibbonPageGroup1"
        Me.QuickAccessHistoryRibbonPageGroup1.AllowTextClipping = False
        Me.QuickAccessHistoryRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.QuickAccessHistoryRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.QuickAccessUndoBarItem1)
        CType(Me.QuickAccessHistoryRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.QuickAccessRedoBarItem1)
        Me.QuickAccessHistoryRibbonPageGroup1.MergeOrder = 0
        Me.QuickAccessHistoryRibbonPageGroup1.Name = "QuickAccessHistoryRibbonPageGroup1"
        Me.QuickAccessHistoryRibbonPageGroup1.Visible = False
        Me.HistoryRibbonPageGroup1.AllowTextClipping = False
        Me.HistoryRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.HistoryRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.UndoBarItem1)
        CType(Me.HistoryRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.RedoBarItem1)
        Me.HistoryRibbonPageGroup1.MergeOrder = 0
        Me.HistoryRibbonPageGroup1.Name = "HistoryRibbonPageGroup1"
        Me.InsertRibbonPageGroup1.AllowTextClipping = False
        Me.InsertRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.InsertRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertPivotBarItem1)
        CType(Me.InsertRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertGridBarItem1)
        CType(Me.InsertRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertChartBarItem1)
        CType(Me.InsertRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertScatterChartBarItem1)
        CType(Me.InsertRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertPiesBarItem1)
        CType(Me.InsertRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertGaugesBarItem1)
        CType(Me.InsertRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertCardsBarItem1)
        CType(Me.InsertRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertTreemapBarItem1)
        CType(Me.InsertRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertChoroplethMapBarItem1)
        CType(Me.InsertRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertGeoPointMapBarSubItem1)
        CType(Me.InsertRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertRangeFilterBarItem1)
        CType(Me.InsertRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertFilterElementSubItem1)
        CType(Me.InsertRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertImagesBarSubItem1)
        CType(Me.InsertRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertTextBoxBarItem1)
        CType(Me.InsertRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertGroupBarItem1)
        CType(Me.InsertRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.InsertTabContainerBarItem1)
        Me.InsertRibbonPageGroup1.MergeOrder = 0
        Me.InsertRibbonPageGroup1.Name = "InsertRibbonPageGroup1"
        Me.ItemOperationRibbonPageGroup1.AllowTextClipping = False
        Me.ItemOperationRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.ItemOperationRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.DuplicateItemBarItem1)
        CType(Me.ItemOperationRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.DeleteItemBarItem1)
        CType(Me.ItemOperationRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ConvertDashboardItemTypeBarItem1)
        CType(Me.ItemOperationRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.RemoveDataItemsBarItem1)
        CType(Me.ItemOperationRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.TransposeItemBarItem1)
        CType(Me.ItemOperationRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditRulesBarItem1)
        Me.ItemOperationRibbonPageGroup1.MergeOrder = 0
        Me.ItemOperationRibbonPageGroup1.Name = "ItemOperationRibbonPageGroup1"
        Me.ItemOperationRibbonPageGroup1.Visible = False
        Me.GroupOperationRibbonPageGroup1.AllowTextClipping = False
        Me.GroupOperationRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.GroupOperationRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.DeleteGroupBarItem1)
        Me.GroupOperationRibbonPageGroup1.MergeOrder = 0
        Me.GroupOperationRibbonPageGroup1.Name = "GroupOperationRibbonPageGroup1"
        Me.GroupOperationRibbonPageGroup1.Visible = False
        Me.TabContainerOperationRibbonPageGroup1.AllowTextClipping = False
        Me.TabContainerOperationRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.TabContainerOperationRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.DeleteTabContainerBarItem1)
        Me.TabContainerOperationRibbonPageGroup1.MergeOrder = 0
        Me.TabContainerOperationRibbonPageGroup1.Name = "TabContainerOperationRibbonPageGroup1"
        Me.TabContainerOperationRibbonPageGroup1.Visible = False
        Me.TabPageOperationRibbonPageGroup1.AllowTextClipping = False
        Me.TabPageOperationRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.TabPageOperationRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.DeleteTabPageBarItem1)
        Me.TabPageOperationRibbonPageGroup1.MergeOrder = 0
        Me.TabPageOperationRibbonPageGroup1.Name = "TabPageOperationRibbonPageGroup1"
        Me.TabPageOperationRibbonPageGroup1.Visible = False
        Me.DashboardDesignRibbonPageGroup1.AllowTextClipping = False
        Me.DashboardDesignRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.DashboardDesignRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.DashboardTitleBarItem1)
        CType(Me.DashboardDesignRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.SetCurrencyCultureBarItem1)
        CType(Me.DashboardDesignRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.DashboardColorSchemeBarItem1)
        CType(Me.DashboardDesignRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.DashboardParametersBarItem1)
        CType(Me.DashboardDesignRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.LayoutOptionsBarItem1)
        CType(Me.DashboardDesignRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.DashboardAutomaticUpdatesBarItem1)
        CType(Me.DashboardDesignRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.UpdateDataBarItem1)
        Me.DashboardDesignRibbonPageGroup1.MergeOrder = 0
        Me.DashboardDesignRibbonPageGroup1.Name = "DashboardDesignRibbonPageGroup1"
    End Sub

End Class
