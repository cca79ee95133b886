Partial Class frmDbDesigner
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDbDesigner))
        ShowDeleteTableCellsFormItem1.Name = "ShowDeleteTableCellsFormItem1"
        DeleteTableColumnsItem1.Enabled = False
        DeleteTableColumnsItem1.Id = 418
        DeleteTableColumnsItem1.Name = "DeleteTableColumnsItem1"
        DeleteTableRowsItem1.Enabled = False
        DeleteTableRowsItem1.Id = 419
        DeleteTableRowsItem1.Name = "DeleteTableRowsItem1"
        DeleteTableItem1.Enabled = False
        DeleteTableItem1.Id = 420
        DeleteTableItem1.Name = "DeleteTableItem1"
        InsertTableRowAboveItem1.Enabled = False
        InsertTableRowAboveItem1.Id = 421
        InsertTableRowAboveItem1.Name = "InsertTableRowAboveItem1"
        InsertTableRowBelowItem1.Enabled = False
        InsertTableRowBelowItem1.Id = 422
        InsertTableRowBelowItem1.Name = "InsertTableRowBelowItem1"
        InsertTableColumnToLeftItem1.Enabled = False
        InsertTableColumnToLeftItem1.Id = 423
        InsertTableColumnToLeftItem1.Name = "InsertTableColumnToLeftItem1"
        InsertTableColumnToRightItem1.Enabled = False
        InsertTableColumnToRightItem1.Id = 424
        InsertTableColumnToRightItem1.Name = "InsertTableColumnToRightItem1"
        MergeTableCellsItem1.Enabled = False
        MergeTableCellsItem1.Id = 425
        MergeTableCellsItem1.Name = "MergeTableCellsItem1"
        ShowSplitTableCellsForm1.Enabled = False
        ShowSplitTableCellsForm1.Id = 426
        ShowSplitTableCellsForm1.Name = "ShowSplitTableCellsForm1"
        SplitTableItem1.Enabled = False
        SplitTableItem1.Id = 427
        SplitTableItem1.Name = "SplitTableItem1"
        ToggleTableAutoFitItem1.Enabled = False
        ToggleTableAutoFitItem1.Id = 428
        ToggleTableAutoFitItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(ToggleTableAutoFitContentsItem1), New DevExpress.XtraBars.LinkPersistInfo(ToggleTableAutoFitWindowItem1), New DevExpress.XtraBars.LinkPersistInfo(ToggleTableFixedColumnWidthItem1)})
        ToggleTableAutoFitItem1.Name = "ToggleTableAutoFitItem1"
        ToggleTableAutoFitContentsItem1.Enabled = False
        ToggleTableAutoFitContentsItem1.Id = 429
        ToggleTableAutoFitContentsItem1.Name = "ToggleTableAutoFitContentsItem1"
        ToggleTableAutoFitWindowItem1.Enabled = False
        ToggleTableAutoFitWindowItem1.Id = 430
        ToggleTableAutoFitWindowItem1.Name = "ToggleTableAutoFitWindowItem1"
        ToggleTableFixedColumnWidthItem1.Enabled = False
        ToggleTableFixedColumnWidthItem1.Id = 431
        ToggleTableFixedColumnWidthItem1.Name = "ToggleTableFixedColumnWidthItem1"
        ToggleTableCellsTopLeftAlignmentItem1.Enabled = False
        ToggleTableCellsTopLeftAlignmentItem1.Id = 432
        ToggleTableCellsTopLeftAlignmentItem1.Name = "ToggleTableCellsTopLeftAlignmentItem1"
        ToggleTableCellsMiddleLeftAlignmentItem1.Enabled = False
        ToggleTableCellsMiddleLeftAlignmentItem1.Id = 433
        ToggleTableCellsMiddleLeftAlignmentItem1.Name = "ToggleTableCellsMiddleLeftAlignmentItem1"
        ToggleTableCellsBottomLeftAlignmentItem1.Enabled = False
        ToggleTableCellsBottomLeftAlignmentItem1.Id = 434
        ToggleTableCellsBottomLeftAlignmentItem1.Name = "ToggleTableCellsBottomLeftAlignmentItem1"
        ToggleTableCellsTopCenterAlignmentItem1.Enabled = False
        ToggleTableCellsTopCenterAlignmentItem1.Id = 435
        ToggleTableCellsTopCenterAlignmentItem1.Name = "ToggleTableCellsTopCenterAlignmentItem1"
        ToggleTableCellsMiddleCenterAlignmentItem1.Enabled = False
        ToggleTableCellsMiddleCenterAlignmentItem1.Id = 436
        ToggleTableCellsMiddleCenterAlignmentItem1.Name = "ToggleTableCellsMiddleCenterAlignmentItem1"
        ToggleTableCellsBottomCenterAlignmentItem1.Enabled = False
        ToggleTableCellsBottomCenterAlignmentItem1.Id = 437
        ToggleTableCellsBottomCenterAlignmentItem1.Name = "ToggleTableCellsBottomCenterAlignmentItem1"
        ToggleTableCellsTopRightAlignmentItem1.Enabled = False
        ToggleTableCellsTopRightAlignmentItem1.Id = 438
        ToggleTableCellsTopRightAlignmentItem1.Name = "ToggleTableCellsTopRightAlignmentItem1"
        ToggleTableCellsMiddleRightAlignmentItem1.Enabled = False
        ToggleTableCellsMiddleRightAlignmentItem1.Id = 439
        ToggleTableCellsMiddleRightAlignmentItem1.Name = "ToggleTableCellsMiddleRightAlignmentItem1"
        ToggleTableCellsBottomRightAlignmentItem1.Enabled = False
        ToggleTableCellsBottomRightAlignmentItem1.Id = 440
        ToggleTableCellsBottomRightAlignmentItem1.Name = "ToggleTableCellsBottomRightAlignmentItem1"
        ShowTableOptionsFormItem1.Enabled = False
        ShowTableOptionsFormItem1.Id = 441
        ShowTableOptionsFormItem1.Name = "ShowTableOptionsFormItem1"
        ChangeFloatingObjectFillColorItem1.Enabled = False
        ChangeFloatingObjectFillColorItem1.Id = 442
        ChangeFloatingObjectFillColorItem1.Name = "ChangeFloatingObjectFillColorItem1"
        ChangeFloatingObjectOutlineColorItem1.Enabled = False
        ChangeFloatingObjectOutlineColorItem1.Id = 443
        ChangeFloatingObjectOutlineColorItem1.Name = "ChangeFloatingObjectOutlineColorItem1"
        ChangeFloatingObjectOutlineWeightItem1.Edit = RepositoryItemFloatingObjectOutlineWeight1
        ChangeFloatingObjectOutlineWeightItem1.Enabled = False
        ChangeFloatingObjectOutlineWeightItem1.Id = 444
        ChangeFloatingObjectOutlineWeightItem1.Name = "ChangeFloatingObjectOutlineWeightItem1"
        RepositoryItemFloatingObjectOutlineWeight1.AutoHeight = False
        RepositoryItemFloatingObjectOutlineWeight1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemFloatingObjectOutlineWeight1.Name = "RepositoryItemFloatingObjectOutlineWeight1"
        ChangeFloatingObjectTextWrapTypeItem1.Enabled = False
        ChangeFloatingObjectTextWrapTypeItem1.Id = 445
        ChangeFloatingObjectTextWrapTypeItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(SetFloatingObjectInlineTextWrapTypeItem1), New DevExpress.XtraBars.LinkPersistInfo(SetFloatingObjectSquareTextWrapTypeItem1), New DevExpress.XtraBars.LinkPersistInfo(SetFloatingObjectTightTextWrapTypeItem1), New DevExpress.XtraBars.LinkPersistInfo(SetFloatingObjectThroughTextWrapTypeItem1), New DevExpress.XtraBars.LinkPersistInfo(SetFloatingObjectTopAndBottomTextWrapTypeItem1), New DevExpress.XtraBars.LinkPersistInfo(SetFloatingObjectBehindTextWrapTypeItem1), New DevExpress.XtraBars.LinkPersistInfo(SetFloatingObjectInFrontOfTextWrapTypeItem1)})
        ChangeFloatingObjectTextWrapTypeItem1.Name = "ChangeFloatingObjectTextWrapTypeItem1"
        SetFloatingObjectInlineTextWrapTypeItem1.Enabled = False
        SetFloatingObjectInlineTextWrapTypeItem1.Id = 446
        SetFloatingObjectInlineTextWrapTypeItem1.Name = "SetFloatingObjectInlineTextWrapTypeItem1"
        SetFloatingObjectSquareTextWrapTypeItem1.Enabled = False
        SetFloatingObjectSquareTextWrapTypeItem1.Id = 447
        SetFloatingObjectSquareTextWrapTypeItem1.Name = "SetFloatingObjectSquareTextWrapTypeItem1"
        SetFloatingObjectTightTextWrapTypeItem1.Enabled = False
        SetFloatingObjectTightTextWrapTypeItem1.Id = 448
        SetFloatingObjectTightTextWrapTypeItem1.Name = "SetFloatingObjectTightTextWrapTypeItem1"
        SetFloatingObjectThroughTextWrapTypeItem1.Enabled = False
        SetFloatingObjectThroughTextWrapTypeItem1.Id = 449
        SetFloatingObjectThroughTextWrapTypeItem1.Name = "SetFloatingObjectThroughTextWrapTypeItem1"
        SetFloatingObjectTopAndBottomTextWrapTypeItem1.Enabled = False
        SetFloatingObjectTopAndBottomTextWrapTypeItem1.Id = 450
        SetFloatingObjectTopAndBottomTextWrapTypeItem1.Name = "SetFloatingObjectTopAndBottomTextWrapTypeItem1"
        SetFloatingObjectBehindTextWrapTypeItem1.Enabled = False
        SetFloatingObjectBehindTextWrapTypeItem1.Id = 451
        SetFloatingObjectBehindTextWrapTypeItem1.Name = "SetFloatingObjectBehindTextWrapTypeItem1"
        SetFloatingObjectInFrontOfTextWrapTypeItem1.Enabled = False
        SetFloatingObjectInFrontOfTextWrapTypeItem1.Id = 452
        SetFloatingObjectInFrontOfTextWrapTypeItem1.Name = "SetFloatingObjectInFrontOfTextWrapTypeItem1"
        ChangeFloatingObjectAlignmentItem1.Enabled = False
        ChangeFloatingObjectAlignmentItem1.Id = 453
        ChangeFloatingObjectAlignmentItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(SetFloatingObjectTopLeftAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(SetFloatingObjectTopCenterAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(SetFloatingObjectTopRightAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(SetFloatingObjectMiddleLeftAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(SetFloatingObjectMiddleCenterAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(SetFloatingObjectMiddleRightAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(SetFloatingObjectBottomLeftAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(SetFloatingObjectBottomCenterAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(SetFloatingObjectBottomRightAlignmentItem1)})
        ChangeFloatingObjectAlignmentItem1.Name = "ChangeFloatingObjectAlignmentItem1"
        SetFloatingObjectTopLeftAlignmentItem1.Enabled = False
        SetFloatingObjectTopLeftAlignmentItem1.Id = 454
        SetFloatingObjectTopLeftAlignmentItem1.Name = "SetFloatingObjectTopLeftAlignmentItem1"
        SetFloatingObjectTopCenterAlignmentItem1.Enabled = False
        SetFloatingObjectTopCenterAlignmentItem1.Id = 455
        SetFloatingObjectTopCenterAlignmentItem1.Name = "SetFloatingObjectTopCenterAlignmentItem1"
        SetFloatingObjectTopRightAlignmentItem1.Enabled = False
        SetFloatingObjectTopRightAlignmentItem1.Id = 456
        SetFloatingObjectTopRightAlignmentItem1.Name = "SetFloatingObjectTopRightAlignmentItem1"
        SetFloatingObjectMiddleLeftAlignmentItem1.Enabled = False
        SetFloatingObjectMiddleLeftAlignmentItem1.Id = 457
        SetFloatingObjectMiddleLeftAlignmentItem1.Name = "SetFloatingObjectMiddleLeftAlignmentItem1"
        SetFloatingObjectMiddleCenterAlignmentItem1.Enabled = False
        SetFloatingObjectMiddleCenterAlignmentItem1.Id = 458
        SetFloatingObjectMiddleCenterAlignmentItem1.Name = "SetFloatingObjectMiddleCenterAlignmentItem1"
        SetFloatingObjectMiddleRightAlignmentItem1.Enabled = False
        SetFloatingObjectMiddleRightAlignmentItem1.Id = 459
        SetFloatingObjectMiddleRightAlignmentItem1.Name = "SetFloatingObjectMiddleRightAlignmentItem1"
        SetFloatingObjectBottomLeftAlignmentItem1.Enabled = False
        SetFloatingObjectBottomLeftAlignmentItem1.Id = 460
        SetFloatingObjectBottomLeftAlignmentItem1.Name = "SetFloatingObjectBottomLeftAlignmentItem1"
        SetFloatingObjectBottomCenterAlignmentItem1.Enabled = False
        SetFloatingObjectBottomCenterAlignmentItem1.Id = 461
        SetFloatingObjectBottomCenterAlignmentItem1.Name = "SetFloatingObjectBottomCenterAlignmentItem1"
        SetFloatingObjectBottomRightAlignmentItem1.Enabled = False
        SetFloatingObjectBottomRightAlignmentItem1.Id = 462
        SetFloatingObjectBottomRightAlignmentItem1.Name = "SetFloatingObjectBottomRightAlignmentItem1"
        FloatingObjectBringForwardSubItem1.Enabled = False
        FloatingObjectBringForwardSubItem1.Id = 463
        FloatingObjectBringForwardSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(FloatingObjectBringForwardItem1), New DevExpress.XtraBars.LinkPersistInfo(FloatingObjectBringToFrontItem1), New DevExpress.XtraBars.LinkPersistInfo(FloatingObjectBringInFrontOfTextItem1)})
        FloatingObjectBringForwardSubItem1.Name = "FloatingObjectBringForwardSubItem1"
        FloatingObjectBringForwardItem1.Enabled = False
        FloatingObjectBringForwardItem1.Id = 464
        FloatingObjectBringForwardItem1.Name = "FloatingObjectBringForwardItem1"
        FloatingObjectBringToFrontItem1.Enabled = False
        FloatingObjectBringToFrontItem1.Id = 465
        FloatingObjectBringToFrontItem1.Name = "FloatingObjectBringToFrontItem1"
        FloatingObjectBringInFrontOfTextItem1.Enabled = False
        FloatingObjectBringInFrontOfTextItem1.Id = 466
        FloatingObjectBringInFrontOfTextItem1.Name = "FloatingObjectBringInFrontOfTextItem1"
        FloatingObjectSendBackwardSubItem1.Enabled = False
        FloatingObjectSendBackwardSubItem1.Id = 467
        FloatingObjectSendBackwardSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(FloatingObjectSendBackwardItem1), New DevExpress.XtraBars.LinkPersistInfo(FloatingObjectSendToBackItem1), New DevExpress.XtraBars.LinkPersistInfo(FloatingObjectSendBehindTextItem1)})
        FloatingObjectSendBackwardSubItem1.Name = "FloatingObjectSendBackwardSubItem1"
        FloatingObjectSendBackwardItem1.Enabled = False
        FloatingObjectSendBackwardItem1.Id = 468
        FloatingObjectSendBackwardItem1.Name = "FloatingObjectSendBackwardItem1"
        FloatingObjectSendToBackItem1.Enabled = False
        FloatingObjectSendToBackItem1.Id = 469
        FloatingObjectSendToBackItem1.Name = "FloatingObjectSendToBackItem1"
        FloatingObjectSendBehindTextItem1.Enabled = False
        FloatingObjectSendBehindTextItem1.Id = 470
        FloatingObjectSendBehindTextItem1.Name = "FloatingObjectSendBehindTextItem1"
        btnUploadToDb.Caption = "Upload to Db"
        btnUploadToDb.Id = 471
        btnUploadToDb.ImageOptions.SvgImage = CType(resources.GetObject("btnUploadToDb.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnUploadToDb.Name = "btnUploadToDb"
        PivotToolsRibbonPageCategory1.Control = dbdDesigner
        PivotToolsRibbonPageCategory1.Name = "PivotToolsRibbonPageCategory1"
        PivotToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {DataRibbonPage1, DashboardItemDesignRibbonPage1})
        PivotToolsRibbonPageCategory1.Visible = False
        DataRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {FilteringRibbonPageGroup1, InteractivitySettingsRibbonPageGroup1})
        DataRibbonPage1.Name = "DataRibbonPage1"
        DataRibbonPage1.Visible = False
        FilteringRibbonPageGroup1.AllowTextClipping = False
        FilteringRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        FilteringRibbonPageGroup1.ItemLinks.Add(EditFilterBarItem1)
        FilteringRibbonPageGroup1.ItemLinks.Add(ClearFilterBarItem1)
        FilteringRibbonPageGroup1.ItemLinks.Add(EditVisibleDataFilterBarItem1)
        FilteringRibbonPageGroup1.Name = "FilteringRibbonPageGroup1"
        InteractivitySettingsRibbonPageGroup1.AllowTextClipping = False
        InteractivitySettingsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        InteractivitySettingsRibbonPageGroup1.ItemLinks.Add(IgnoreMasterFiltersBarItem1)
        InteractivitySettingsRibbonPageGroup1.Name = "InteractivitySettingsRibbonPageGroup1"
        DashboardItemDesignRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {CommonItemDesignRibbonPageGroup1, PivotInitialStateRibbonPageGroup1, PivotLayoutRibbonPageGroup1})
        DashboardItemDesignRibbonPage1.Name = "DashboardItemDesignRibbonPage1"
        DashboardItemDesignRibbonPage1.Visible = False
        CommonItemDesignRibbonPageGroup1.AllowTextClipping = False
        CommonItemDesignRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CommonItemDesignRibbonPageGroup1.ItemLinks.Add(ShowItemCaptionBarItem1)
        CommonItemDesignRibbonPageGroup1.ItemLinks.Add(EditItemNamesBarItem1)
        CommonItemDesignRibbonPageGroup1.Name = "CommonItemDesignRibbonPageGroup1"
        PivotInitialStateRibbonPageGroup1.AllowTextClipping = False
        PivotInitialStateRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        PivotInitialStateRibbonPageGroup1.ItemLinks.Add(PivotInitialStateBarItem1)
        PivotInitialStateRibbonPageGroup1.Name = "PivotInitialStateRibbonPageGroup1"
        PivotLayoutRibbonPageGroup1.AllowTextClipping = False
        PivotLayoutRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        PivotLayoutRibbonPageGroup1.ItemLinks.Add(PivotShowTotalsBarItem1)
        PivotLayoutRibbonPageGroup1.ItemLinks.Add(PivotShowGrandTotalsBarItem1)
        PivotLayoutRibbonPageGroup1.ItemLinks.Add(PivotLayoutTypeBarItem1)
        PivotLayoutRibbonPageGroup1.ItemLinks.Add(PivotRowTotalsPositionBarItem1)
        PivotLayoutRibbonPageGroup1.ItemLinks.Add(PivotColumnTotalsPositionBarItem1)
        PivotLayoutRibbonPageGroup1.ItemLinks.Add(PivotValuesPositionBarItem1)
        PivotLayoutRibbonPageGroup1.ItemLinks.Add(PivotResetLayoutOptionsBarItem1)
        PivotLayoutRibbonPageGroup1.Name = "PivotLayoutRibbonPageGroup1"
        GridToolsRibbonPageCategory1.Control = dbdDesigner
        GridToolsRibbonPageCategory1.Name = "GridToolsRibbonPageCategory1"
        GridToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {DataRibbonPage2, DashboardItemDesignRibbonPage2})
        GridToolsRibbonPageCategory1.Visible = False
        DataRibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {FilteringRibbonPageGroup2, MasterFilterRibbonPageGroup1, InteractivitySettingsRibbonPageGroup2})
        DataRibbonPage2.Name = "DataRibbonPage2"
        DataRibbonPage2.Visible = False
        FilteringRibbonPageGroup2.AllowTextClipping = False
        FilteringRibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        FilteringRibbonPageGroup2.ItemLinks.Add(EditFilterBarItem1)
        FilteringRibbonPageGroup2.ItemLinks.Add(ClearFilterBarItem1)
        FilteringRibbonPageGroup2.ItemLinks.Add(EditVisibleDataFilterBarItem1)
        FilteringRibbonPageGroup2.Name = "FilteringRibbonPageGroup2"
        MasterFilterRibbonPageGroup1.AllowTextClipping = False
        MasterFilterRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        MasterFilterRibbonPageGroup1.ItemLinks.Add(MasterFilterBarItem1)
        MasterFilterRibbonPageGroup1.ItemLinks.Add(MultipleValuesMasterFilterBarItem1)
        MasterFilterRibbonPageGroup1.ItemLinks.Add(DrillDownBarItem1)
        MasterFilterRibbonPageGroup1.Name = "MasterFilterRibbonPageGroup1"
        InteractivitySettingsRibbonPageGroup2.AllowTextClipping = False
        InteractivitySettingsRibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        InteractivitySettingsRibbonPageGroup2.ItemLinks.Add(CrossDataSourceFilteringBarItem1)
        InteractivitySettingsRibbonPageGroup2.ItemLinks.Add(IgnoreMasterFiltersBarItem1)
        InteractivitySettingsRibbonPageGroup2.Name = "InteractivitySettingsRibbonPageGroup2"
        DashboardItemDesignRibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {CommonItemDesignRibbonPageGroup2, GridStyleRibbonPageGroup1, GridLayoutRibbonPageGroup1, GridFilterRibbonPageGroup1, GridColumnWidthModeRibbonPageGroup1})
        DashboardItemDesignRibbonPage2.Name = "DashboardItemDesignRibbonPage2"
        DashboardItemDesignRibbonPage2.Visible = False
        CommonItemDesignRibbonPageGroup2.AllowTextClipping = False
        CommonItemDesignRibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CommonItemDesignRibbonPageGroup2.ItemLinks.Add(ShowItemCaptionBarItem1)
        CommonItemDesignRibbonPageGroup2.ItemLinks.Add(EditItemNamesBarItem1)
        CommonItemDesignRibbonPageGroup2.Name = "CommonItemDesignRibbonPageGroup2"
        GridStyleRibbonPageGroup1.AllowTextClipping = False
        GridStyleRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        GridStyleRibbonPageGroup1.ItemLinks.Add(GridHorizontalLinesBarItem1)
        GridStyleRibbonPageGroup1.ItemLinks.Add(GridVerticalLinesBarItem1)
        GridStyleRibbonPageGroup1.ItemLinks.Add(GridBandedRowsBarItem1)
        GridStyleRibbonPageGroup1.Name = "GridStyleRibbonPageGroup1"
        GridLayoutRibbonPageGroup1.AllowTextClipping = False
        GridLayoutRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        GridLayoutRibbonPageGroup1.ItemLinks.Add(GridMergeCellsBarItem1)
        GridLayoutRibbonPageGroup1.ItemLinks.Add(GridColumnHeadersBarItem1)
        GridLayoutRibbonPageGroup1.ItemLinks.Add(GridWordWrapBarItem1)
        GridLayoutRibbonPageGroup1.Name = "GridLayoutRibbonPageGroup1"
        GridFilterRibbonPageGroup1.AllowTextClipping = False
        GridFilterRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        GridFilterRibbonPageGroup1.ItemLinks.Add(GridFilterRowBarItem1)
        GridFilterRibbonPageGroup1.ItemLinks.Add(GridUpdateTotalsBarItem1)
        GridFilterRibbonPageGroup1.Name = "GridFilterRibbonPageGroup1"
        GridColumnWidthModeRibbonPageGroup1.AllowTextClipping = False
        GridColumnWidthModeRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        GridColumnWidthModeRibbonPageGroup1.ItemLinks.Add(GridAutoFitToContentsColumnWidthModeBarItem1)
        GridColumnWidthModeRibbonPageGroup1.ItemLinks.Add(GridAutoFitToGridColumnWidthModeBarItem1)
        GridColumnWidthModeRibbonPageGroup1.ItemLinks.Add(ManualGridColumnWidthModeBarItem1)
        GridColumnWidthModeRibbonPageGroup1.Name = "GridColumnWidthModeRibbonPageGroup1"
        ChartToolsRibbonPageCategory1.Control = dbdDesigner
        ChartToolsRibbonPageCategory1.Name = "ChartToolsRibbonPageCategory1"
        ChartToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {DataRibbonPage3, DashboardItemDesignRibbonPage3})
        ChartToolsRibbonPageCategory1.Visible = False
        DataRibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {FilteringRibbonPageGroup3, MasterFilterRibbonPageGroup2, InteractivitySettingsRibbonPageGroup3, TargetDimensionsRibbonPageGroup1})
        DataRibbonPage3.Name = "DataRibbonPage3"
        DataRibbonPage3.Visible = False
        FilteringRibbonPageGroup3.AllowTextClipping = False
        FilteringRibbonPageGroup3.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        FilteringRibbonPageGroup3.ItemLinks.Add(EditFilterBarItem1)
        FilteringRibbonPageGroup3.ItemLinks.Add(ClearFilterBarItem1)
        FilteringRibbonPageGroup3.ItemLinks.Add(EditVisibleDataFilterBarItem1)
        FilteringRibbonPageGroup3.Name = "FilteringRibbonPageGroup3"
        MasterFilterRibbonPageGroup2.AllowTextClipping = False
        MasterFilterRibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        MasterFilterRibbonPageGroup2.ItemLinks.Add(MasterFilterBarItem1)
        MasterFilterRibbonPageGroup2.ItemLinks.Add(MultipleValuesMasterFilterBarItem1)
        MasterFilterRibbonPageGroup2.ItemLinks.Add(DrillDownBarItem1)
        MasterFilterRibbonPageGroup2.Name = "MasterFilterRibbonPageGroup2"
        InteractivitySettingsRibbonPageGroup3.AllowTextClipping = False
        InteractivitySettingsRibbonPageGroup3.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        InteractivitySettingsRibbonPageGroup3.ItemLinks.Add(CrossDataSourceFilteringBarItem1)
        InteractivitySettingsRibbonPageGroup3.ItemLinks.Add(IgnoreMasterFiltersBarItem1)
        InteractivitySettingsRibbonPageGroup3.Name = "InteractivitySettingsRibbonPageGroup3"
        TargetDimensionsRibbonPageGroup1.AllowTextClipping = False
        TargetDimensionsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        TargetDimensionsRibbonPageGroup1.ItemLinks.Add(ChartTargetDimensionsArgumentsBarItem1)
        TargetDimensionsRibbonPageGroup1.ItemLinks.Add(ChartTargetDimensionsSeriesBarItem1)
        TargetDimensionsRibbonPageGroup1.ItemLinks.Add(ChartTargetDimensionsPointsBarItem1)
        TargetDimensionsRibbonPageGroup1.Name = "TargetDimensionsRibbonPageGroup1"
        DashboardItemDesignRibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {CommonItemDesignRibbonPageGroup3, ChartLayoutPageGroup1, ChartLegendPositionPageGroup1, ChartStylePageGroup1, ColoringOptionsRibbonPageGroup1})
        DashboardItemDesignRibbonPage3.Name = "DashboardItemDesignRibbonPage3"
        DashboardItemDesignRibbonPage3.Visible = False
        CommonItemDesignRibbonPageGroup3.AllowTextClipping = False
        CommonItemDesignRibbonPageGroup3.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CommonItemDesignRibbonPageGroup3.ItemLinks.Add(ShowItemCaptionBarItem1)
        CommonItemDesignRibbonPageGroup3.ItemLinks.Add(EditItemNamesBarItem1)
        CommonItemDesignRibbonPageGroup3.Name = "CommonItemDesignRibbonPageGroup3"
        ChartLayoutPageGroup1.AllowTextClipping = False
        ChartLayoutPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        ChartLayoutPageGroup1.ItemLinks.Add(ChartRotateBarItem1)
        ChartLayoutPageGroup1.ItemLinks.Add(ChartXAxisSettingsBarItem1)
        ChartLayoutPageGroup1.ItemLinks.Add(ChartYAxisSettingsBarItem1)
        ChartLayoutPageGroup1.Name = "ChartLayoutPageGroup1"
        ChartLegendPositionPageGroup1.AllowTextClipping = False
        ChartLegendPositionPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        ChartLegendPositionPageGroup1.ItemLinks.Add(ChartShowLegendBarItem1)
        ChartLegendPositionPageGroup1.ItemLinks.Add(GalleryChartLegendPositionItem1)
        ChartLegendPositionPageGroup1.Name = "ChartLegendPositionPageGroup1"
        ChartStylePageGroup1.AllowTextClipping = False
        ChartStylePageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        ChartStylePageGroup1.ItemLinks.Add(GalleryChartSeriesTypeItem1)
        ChartStylePageGroup1.Name = "ChartStylePageGroup1"
        ColoringOptionsRibbonPageGroup1.AllowTextClipping = False
        ColoringOptionsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        ColoringOptionsRibbonPageGroup1.ItemLinks.Add(UseGlobalColorsBarItem1)
        ColoringOptionsRibbonPageGroup1.ItemLinks.Add(UseLocalColorsBarItem1)
        ColoringOptionsRibbonPageGroup1.ItemLinks.Add(EditActualColorsBarItem1)
        ColoringOptionsRibbonPageGroup1.Name = "ColoringOptionsRibbonPageGroup1"
        ScatterChartToolsRibbonPageCategory1.Control = dbdDesigner
        ScatterChartToolsRibbonPageCategory1.Name = "ScatterChartToolsRibbonPageCategory1"
        ScatterChartToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {DataRibbonPage4, DashboardItemDesignRibbonPage4})
        ScatterChartToolsRibbonPageCategory1.Visible = False
        DataRibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {FilteringRibbonPageGroup4, MasterFilterRibbonPageGroup3, InteractivitySettingsRibbonPageGroup4})
        DataRibbonPage4.Name = "DataRibbonPage4"
        DataRibbonPage4.Visible = False
        FilteringRibbonPageGroup4.AllowTextClipping = False
        FilteringRibbonPageGroup4.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        FilteringRibbonPageGroup4.ItemLinks.Add(EditFilterBarItem1)
        FilteringRibbonPageGroup4.ItemLinks.Add(ClearFilterBarItem1)
        FilteringRibbonPageGroup4.ItemLinks.Add(EditVisibleDataFilterBarItem1)
        FilteringRibbonPageGroup4.Name = "FilteringRibbonPageGroup4"
        MasterFilterRibbonPageGroup3.AllowTextClipping = False
        MasterFilterRibbonPageGroup3.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        MasterFilterRibbonPageGroup3.ItemLinks.Add(MasterFilterBarItem1)
        MasterFilterRibbonPageGroup3.ItemLinks.Add(MultipleValuesMasterFilterBarItem1)
        MasterFilterRibbonPageGroup3.ItemLinks.Add(DrillDownBarItem1)
        MasterFilterRibbonPageGroup3.Name = "MasterFilterRibbonPageGroup3"
        InteractivitySettingsRibbonPageGroup4.AllowTextClipping = False
        InteractivitySettingsRibbonPageGroup4.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        InteractivitySettingsRibbonPageGroup4.ItemLinks.Add(CrossDataSourceFilteringBarItem1)
        InteractivitySettingsRibbonPageGroup4.ItemLinks.Add(IgnoreMasterFiltersBarItem1)
        InteractivitySettingsRibbonPageGroup4.Name = "InteractivitySettingsRibbonPageGroup4"
        DashboardItemDesignRibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {CommonItemDesignRibbonPageGroup4, ScatterChartLayoutPageGroup1, ScatterChartPointLabelPageGroup1, ScatterChartLegendPositionPageGroup1, ColoringOptionsRibbonPageGroup2})
        DashboardItemDesignRibbonPage4.Name = "DashboardItemDesignRibbonPage4"
        DashboardItemDesignRibbonPage4.Visible = False
        CommonItemDesignRibbonPageGroup4.AllowTextClipping = False
        CommonItemDesignRibbonPageGroup4.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CommonItemDesignRibbonPageGroup4.ItemLinks.Add(ShowItemCaptionBarItem1)
        CommonItemDesignRibbonPageGroup4.ItemLinks.Add(EditItemNamesBarItem1)
        CommonItemDesignRibbonPageGroup4.Name = "CommonItemDesignRibbonPageGroup4"
        ScatterChartLayoutPageGroup1.AllowTextClipping = False
        ScatterChartLayoutPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        ScatterChartLayoutPageGroup1.ItemLinks.Add(ScatterChartRotateBarItem1)
        ScatterChartLayoutPageGroup1.ItemLinks.Add(ScatterChartXAxisSettingsBarItem1)
        ScatterChartLayoutPageGroup1.ItemLinks.Add(ScatterChartYAxisSettingsBarItem1)
        ScatterChartLayoutPageGroup1.Name = "ScatterChartLayoutPageGroup1"
        ScatterChartPointLabelPageGroup1.AllowTextClipping = False
        ScatterChartPointLabelPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        ScatterChartPointLabelPageGroup1.ItemLinks.Add(ScatterChartPointLabelOptionsBarItem1)
    End Sub
End Class
