Partial Class frmMaster
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents btnUm As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnJetBidPayItems As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDashboards As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReports As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExceptions As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTesting As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgPrirolioAdmin As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrImport As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents pgrDevelopment As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgAppearance As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents SkinRibbonGalleryBarItem1 As DevExpress.XtraBars.SkinRibbonGalleryBarItem
    Friend WithEvents SkinPaletteRibbonGalleryBarItem1 As DevExpress.XtraBars.SkinPaletteRibbonGalleryBarItem
    Friend WithEvents btnPrjContactCategories As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjSubmittalStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRfiStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTaskStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTaskTypes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRFI As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRfqRes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTasks As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTimeSheetAdmin As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRfqCostItems As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjRoles As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBlustakeStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnForms As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEmployees As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrEmployees As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAssets As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAssetTree As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnWorkOrderStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDocuments As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrReports As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSqlUpdates As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClientSettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrClients As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnWeeklyScheduling As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCostItemTrades As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnScopes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnScopeGroups As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrPrjMgmtDefaults As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SkinPaletteDropDownButtonItem1 As DevExpress.XtraBars.SkinPaletteDropDownButtonItem
End Class
