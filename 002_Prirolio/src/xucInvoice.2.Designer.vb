Partial Class xucInvoice
    Inherits DevExpress.XtraEditors.XtraUserControl

    Friend WithEvents grcInvoice As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvInvoice As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAriMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaNu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaPayPeriod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaDateThru As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaSubBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaSubTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaRetPer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaRetTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgInvoice As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrInvoice As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents grcBilling As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvBilling As DevExpress.XtraGrid.Views.Grid.GridView

    Friend WithEvents colAriItemQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriItemTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriItemType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId_Prj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayClId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCl As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayQt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayPerComplete As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPaySuId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemOrigination As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayPrevQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayQtyRem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayPrevBilled As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayTotBilled As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayTotRem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayRetTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPaySchTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPaySchRem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnBillSelected As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnApproveInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpdateBillingCalcs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colCmoPayQtyBilled As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPreviewInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRptAIA As DevExpress.XtraBars.BarButtonItem

    Friend WithEvents colAriItemTotStoredMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayTotBilledStoredMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaTotStoredMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaPrjRem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaInvTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaPrjContract As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaRetTotStoredMat As DevExpress.XtraGrid.Columns.GridColumn
End Class
