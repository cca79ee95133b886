Partial Class frmPrjUser
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents nbcProjects As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents btnPrjAddNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddToCal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgProject As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrProjects As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPrjDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjAddBidders As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrPrjAdminTools As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPrjClean As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjNewOldNumber As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRptPrjInfo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrReports As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnRptEstSummary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRptCurStatusLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjUserQatSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjRptLogs As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnPrjRptEstValDate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjRptPriceBidDate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjRptPriceStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjRptBidResults As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjRptResourceSummary As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnPrjRptResMat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLayoutSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLayoutSaveNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLayoutReset As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpdateStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents beiPrjLayout As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btnPrjLayoutGlobal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpdatePrjDirectory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraFolderBrowserDialog1 As DevExpress.XtraEditors.XtraFolderBrowserDialog
    Friend WithEvents btnPrjBidResults As DevExpress.XtraBars.BarButtonItem

    Friend WithEvents btnPrjWorkOrders As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjCostModel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDialogOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDialogCancel As DevExpress.XtraBars.BarButtonItem

    Friend WithEvents btnImportPayItems As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnOk As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgPrjDialog As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrPrjDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSetPrjDirectory As DevExpress.XtraBars.BarButtonItem
End Class
