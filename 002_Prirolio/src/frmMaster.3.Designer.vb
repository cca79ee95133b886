Partial Class frmMaster
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents SkinDropDownButtonItem1 As DevExpress.XtraBars.SkinDropDownButtonItem
    Friend WithEvents SkinPaletteDropDownButtonItem2 As DevExpress.XtraBars.SkinPaletteDropDownButtonItem
    Friend WithEvents SkinRibbonGalleryBarItem2 As DevExpress.XtraBars.SkinRibbonGalleryBarItem
    Friend WithEvents SkinPaletteRibbonGalleryBarItem2 As DevExpress.XtraBars.SkinPaletteRibbonGalleryBarItem
    Friend WithEvents SkinDropDownButtonItem2 As DevExpress.XtraBars.SkinDropDownButtonItem
    Friend WithEvents SkinPaletteDropDownButtonItem3 As DevExpress.XtraBars.SkinPaletteDropDownButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnDataConnections As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrIxverentions As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SkinPaletteRibbonGalleryBarItem3 As DevExpress.XtraBars.SkinPaletteRibbonGalleryBarItem
    Friend WithEvents btnTestConnection As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPayItemHistory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrPayItems As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents pgrOther As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCostAccLib As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPriroLioScopeGroups As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPriroLioScopeLibrary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPriroLioPayCostTrades As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrPriroLioGlobal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnColumnChooser As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrLayoutEditing As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnShowGroupPanel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnHideGroupPanel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClearSorting As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBestFit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnShowFindPanel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnHideFindPanel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRefreshSystemData As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSageAssemblies As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrSage As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnShowAutoFilterRow As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPriroLioManuals As DevExpress.XtraBars.BarButtonItem
End Class
