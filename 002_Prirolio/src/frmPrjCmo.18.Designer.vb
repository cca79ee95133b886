Partial Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region " REGION INTERNAL - COMPONENTS "

    Friend WithEvents colQteMaUp_CmoCos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaTot_CmoCos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteAward_CmoCos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteNo_CmoCos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoCnId_CmoPay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaUp_CmoPay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaTot_CmoPay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteAward_CmoPay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colQteNo_CmoPay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrjBillingApprove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents sqlPrjDocs As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents sqlPrjBluMa As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents sqlPrjTasks As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents sqlPrjWorkOrders As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents pgrPrjResources As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colCmoCostPlugLabUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugLabTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugEqpUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugEqpTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugMatUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugMatTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugSubUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugSubTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugOthUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugOthTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostQuoteMatUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostQuoteMatTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostQuoteSubUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostQuoteSubTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostPlugLabUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostPlugLabTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostPlugEqpUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostPlugEqpTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostPlugMatUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostPlugMatTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostPlugSubUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostPlugSubTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostPlugOthUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostPlugOthTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostQuoteMatUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostQuoteMatTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostQuoteSubUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostQuoteSubTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayNo_QtePay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayLibId_Qte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colRfqMaCnId_CmoRes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnJbaShowBidResults As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnJBAPlugAvg As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOpenBluestakes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrProjectTools As DevExpress.XtraBars.Ribbon.RibbonPageGroup

#End Region

#Region " REGION INTERNAL - COMPONENTS PHASES "

    Friend WithEvents grcPrjPhases As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPrjPhases As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPrjPhId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPhDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPhSort As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPhNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaIdPrjPhase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPhSubId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPhBillingDetail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByPrjPhase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDaPrjPhase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByPrjPhase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDaPrjPhase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPhGoogleLoc As DevExpress.XtraGrid.Columns.GridColumn

#End Region

End Class
