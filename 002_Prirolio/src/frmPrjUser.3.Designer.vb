Partial Class frmPrjUser
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents btnRefreshLayoutPrj As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProposals As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSetMyDefault As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents radGroupLayoutType As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemRadioGroup2 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents pgrLayouts As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrPrjLayouts As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents pgrLayout As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgLayouts As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnCostAccounts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPayItemResources As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgPrjAdmin As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgJetBidAdmin As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrProjectJetBidAdmin As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPrjImporData As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGetPrjFromFolders As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpdateDirectory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SidePanel1 As DevExpress.XtraEditors.SidePanel
    Friend WithEvents pnlPrjGrid As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnSetDefaulValue As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFillDown As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFindandReplace As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpdateState As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnResetLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddPlanRoomLink As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpdateEstimator As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjManager As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bsiProjectTools As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnMap As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAutoFilterRow As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOpenProject As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProjectFolder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMapLink As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPlanRoom As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnScheduleResources As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents grcProjects As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvProjects As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPrjMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjStPhId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjTyId As DevExpress.XtraGrid.Columns.GridColumn
End Class
