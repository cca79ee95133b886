Partial Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnPayAddOHItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPayItmHistory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCopyFromHistory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLayoutSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCmoAddCostItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLayoutLoad As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgrSetup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgrCpyPaste As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgCostItemAdd As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgRes As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents pgrLayouts As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgViews As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgEdit As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgReports As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCosCopy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCosPaste As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCosMove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCosCodeSummary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCosSuppress As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCosUnSupress As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAssignCostCodes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPayImportPS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAssignPhases As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPayAccountCodes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPaySendToLibrary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPayExportExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPayLock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrReports As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPayItemBalance As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPaySyncLibrary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRptPayCost As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjRptAccountCodes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnResAddResource As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRptResUtilization As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRptResQteHistory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnResSwap As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnResSyncLibrary As DevExpress.XtraBars.BarButtonItem
End Class
