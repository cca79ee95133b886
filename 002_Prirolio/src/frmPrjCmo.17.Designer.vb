Partial Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents colQteNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteAward_Qte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvRfqTdeSel As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgvRfqMaAtt As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnQuoteSync As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgQuotes As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrQuotes As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnQteAward As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents coltdeid_rfqcn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaAttDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaAttFile As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaAttNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRfqAddVendors As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrRfq As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnRfqTdeSel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRfqAttachments As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRfqSendAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRfqQteSend As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRfqQtePreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRfqQteEmailVendor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRfqQteResUtilization As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrRfqResources As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnRfqQteHistory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents colRfqEntityId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqCnId_CmoCos As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents dgvQteMaPay As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoResLiCode_Pay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiDe_Pay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaQty_Pay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiUm_Pay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaUp_Pay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaTot_Pay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaAward As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteNo_Pay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvCmoQteMaCos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgvCmoQteMaPay As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAddCoCnId_CmoCos As DevExpress.XtraGrid.Columns.GridColumn
End Class
