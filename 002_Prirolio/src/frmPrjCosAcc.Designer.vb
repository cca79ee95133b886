Partial Class frmPrjCosAcc
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode3 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode6 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode8 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesLabel1 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim DoughnutSeriesView1 As DevExpress.XtraCharts.DoughnutSeriesView = New DevExpress.XtraCharts.DoughnutSeriesView()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrjCosAcc))
        Me.dgvResources = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRfqMaCnId_CmoRes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaId_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaCosLib = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorMaId_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayId_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPaySt_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayFactor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResManHr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResQtyBilled = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaId_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteAward = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaCl = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaTy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaDefDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpOwnCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpFuelType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpFuelCons = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpRepCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpMaintCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpWearCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccId_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcAccountCodes = New DevExpress.XtraGrid.GridControl()
        Me.dgvResourcesAct = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colVendor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceActualUid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChangeOrder = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_Act = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_Act = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_Act = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_Act = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceEnd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgvPayItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmoPayCostPlugLabUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostPlugLabTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostPlugEqpUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostPlugEqpTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostPlugMatUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostPlugMatTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostPlugSubUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostPlugSubTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostPlugOthUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostPlugOthTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostQuoteMatUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostQuoteMatTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostQuoteSubUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostQuoteSubTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayClId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayLibId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayLibJBA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCl = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayQt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayTakTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPaySchStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPaySchEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayActStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayActEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayPerComplete = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayDetailUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayDetailTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostQuoteUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostQuote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostSource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostPlugUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostPlug = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostEqpHr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoRetPer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoRetTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayRvwStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPaySt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPaySu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPaySuId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tlcTradeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaySub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqCnId_CmoPay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCopyId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayUnitBal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostMargin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayQtyBilled = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayQtyRem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayPrevBilled = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayTotBilled = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayTotRem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayTotBilledStoredMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayRetTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayUpLock = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccId_Desc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaId_CmoPay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayExcTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgvCostItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmoCostPlugLabUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugLabTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugEqpUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugEqpTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugMatUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugMatTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugSubUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugSubTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugOthUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugOthTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostQuoteMatUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostQuoteMatTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostQuoteSubUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostQuoteSubTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLibId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ1Um = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ2Um = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ3Um = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQtyHr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQtyDay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQtyMH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMHQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosDay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaHr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosPlugUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosPlug = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQuoteUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQuote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosSource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResLab = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLabCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosEqpCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResOth = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaCal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaId_CmoCos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorMaId_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayId_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPaySt_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjPhaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccId_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqCnId_CmoCos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaSeq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosDiameter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosWidth = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosThickness = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag01 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag02 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag03 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag04 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag05 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag06 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag07 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag08 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag09 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgvQtyAct = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.dgvAccountCodes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmoCosAccCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colCmoCosAccDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccEqpActCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccEqpEstCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccLabActCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccLabActMhQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccLabActQtyMh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccLabEstCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccLabEstMhQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccLabEstQtyMh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccLabEstUnitCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccLabHrAct = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccLabHrEst = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccLibId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccMatActCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccMatEstCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccOthActCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccOthEstCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccSubActCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccSubEstCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccTotActCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccTotEstCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccTotEstUnitCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccQtySource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTdeId_CmoCosAcc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTradeIdCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.pnlAnalytics = New DevExpress.XtraEditors.PanelControl()
        Me.chtPrjEstVsAct = New DevExpress.XtraCharts.ChartControl()
        Me.chtResourceAssignment = New DevExpress.XtraCharts.ChartControl()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnPrintGrid = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOkRibbon = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancelRibbon = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCalcAccounts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPayItemDesc = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAssign = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUnassigned = New DevExpress.XtraBars.BarButtonItem()
        Me.btnShowCharts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOK = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSaveAndClose = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgPrjAccountCodes = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrAccountCodes = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrPayItems = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        CType(Me.dgvResources, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcAccountCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvResourcesAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPayItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCostItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvQtyAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAccountCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBody.SuspendLayout()
        CType(Me.pnlAnalytics, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAnalytics.SuspendLayout()
        CType(Me.chtPrjEstVsAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chtResourceAssignment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DoughnutSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvResources
        '
        Me.dgvResources.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.dgvResources.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvResources.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dgvResources.Appearance.Row.Options.UseFont = True
        Me.dgvResources.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRfqMaCnId_CmoRes, Me.colCmoResMaId, Me.colCmoResLiId, Me.colCmoCosMaId_Res, Me.colCmoResMaCosLib, Me.colPrjMaId_Res, Me.colCorMaId_Res, Me.colCmoPayId_Res, Me.colCmoPaySt_Res, Me.colCmoPayFactor, Me.colCmoResRate, Me.colCmoResManHr, Me.colCmoResQty, Me.colCmoResUm, Me.colCmoResQtyBilled, Me.colCmoResTotal, Me.colRfqMaId_Res, Me.colQteAward, Me.colCmoResMaCl, Me.colAlvariaCrBy_Res, Me.colAlvariaCrByDa_Res, Me.colAlvariaMoBy_Res, Me.colAlvariaMoByDa_Res, Me.colCmoResMaTy, Me.colCmoResMaNotes, Me.colCmoResMaDefDesc, Me.colCmoResLiEqpOwnCost, Me.colCmoResLiEqpFuelType, Me.colCmoResLiEqpFuelCons, Me.colCmoResLiEqpRepCost, Me.colCmoResLiEqpMaintCost, Me.colCmoResLiEqpWearCost, Me.colCmoCosAccId_Res})
        Me.dgvResources.DetailHeight = 1500
        Me.dgvResources.GridControl = Me.grcAccountCodes
        Me.dgvResources.GroupCount = 1
        Me.dgvResources.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoResTotal", Nothing, "(Total: {0:c})")})
        Me.dgvResources.Name = "dgvResources"
        Me.dgvResources.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvResources.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvResources.OptionsBehavior.ReadOnly = True
        Me.dgvResources.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvResources.OptionsSelection.MultiSelect = True
        Me.dgvResources.OptionsView.ColumnAutoWidth = False
        Me.dgvResources.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvResources.OptionsView.RowAutoHeight = True
        Me.dgvResources.OptionsView.ShowDetailButtons = False
        Me.dgvResources.OptionsView.ShowGroupPanel = False
        Me.dgvResources.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.[None]
        Me.dgvResources.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoResMaTy, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvResources.ViewCaption = "Estimated Resources"
        '
        'colRfqMaCnId_CmoRes
        '
        Me.colRfqMaCnId_CmoRes.Caption = "Vendor"
        Me.colRfqMaCnId_CmoRes.FieldName = "RfqMaCnId"
        Me.colRfqMaCnId_CmoRes.Name = "colRfqMaCnId_CmoRes"
        Me.colRfqMaCnId_CmoRes.OptionsColumn.AllowEdit = False
        Me.colRfqMaCnId_CmoRes.Visible = True
        Me.colRfqMaCnId_CmoRes.VisibleIndex = 6
        Me.colRfqMaCnId_CmoRes.Width = 233
        '
        'colCmoResMaId
        '
        Me.colCmoResMaId.Caption = "Resource Id"
        Me.colCmoResMaId.FieldName = "CmoResMaId"
        Me.colCmoResMaId.MinWidth = 23
        Me.colCmoResMaId.Name = "colCmoResMaId"
        Me.colCmoResMaId.OptionsColumn.AllowEdit = False
        Me.colCmoResMaId.Width = 87
        '
        'colCmoResLiId
        '
        Me.colCmoResLiId.Caption = "Description"
        Me.colCmoResLiId.FieldName = "CmoResLiId"
        Me.colCmoResLiId.MinWidth = 23
        Me.colCmoResLiId.Name = "colCmoResLiId"
        Me.colCmoResLiId.OptionsColumn.ReadOnly = True
        Me.colCmoResLiId.Visible = True
        Me.colCmoResLiId.VisibleIndex = 0
        Me.colCmoResLiId.Width = 467
        '
        'colCmoCosMaId_Res
        '
        Me.colCmoCosMaId_Res.Caption = "Work Task Id"
        Me.colCmoCosMaId_Res.FieldName = "CmoCosMaId"
        Me.colCmoCosMaId_Res.MinWidth = 23
        Me.colCmoCosMaId_Res.Name = "colCmoCosMaId_Res"
        Me.colCmoCosMaId_Res.OptionsColumn.AllowEdit = False
        Me.colCmoCosMaId_Res.Width = 87
        '
        'colCmoResMaCosLib
        '
        Me.colCmoResMaCosLib.Caption = "Work Task Library"
        Me.colCmoResMaCosLib.FieldName = "CmoResMaCosLib"
        Me.colCmoResMaCosLib.MinWidth = 23
        Me.colCmoResMaCosLib.Name = "colCmoResMaCosLib"
        Me.colCmoResMaCosLib.OptionsColumn.AllowEdit = False
        Me.colCmoResMaCosLib.Width = 87
        '
        'colPrjMaId_Res
        '
        Me.colPrjMaId_Res.Caption = "Project"
        Me.colPrjMaId_Res.FieldName = "PrjMaId"
        Me.colPrjMaId_Res.MinWidth = 23
        Me.colPrjMaId_Res.Name = "colPrjMaId_Res"
        Me.colPrjMaId_Res.OptionsColumn.AllowEdit = False
        Me.colPrjMaId_Res.Width = 87
        '
        'colCorMaId_Res
        '
        Me.colCorMaId_Res.Caption = "Work Order"
        Me.colCorMaId_Res.FieldName = "CorMaId"
        Me.colCorMaId_Res.MinWidth = 23
        Me.colCorMaId_Res.Name = "colCorMaId_Res"
        Me.colCorMaId_Res.OptionsColumn.AllowEdit = False
        Me.colCorMaId_Res.Width = 87
        '
        'colCmoPayId_Res
        '
        Me.colCmoPayId_Res.Caption = "Pay Item Id"
        Me.colCmoPayId_Res.FieldName = "CmoPayId"
        Me.colCmoPayId_Res.MinWidth = 23
        Me.colCmoPayId_Res.Name = "colCmoPayId_Res"
        Me.colCmoPayId_Res.OptionsColumn.AllowEdit = False
        Me.colCmoPayId_Res.Width = 87
        '
        'colCmoPaySt_Res
        '
        Me.colCmoPaySt_Res.Caption = "Pay Item Status"
        Me.colCmoPaySt_Res.FieldName = "CmoPaySt"
        Me.colCmoPaySt_Res.MinWidth = 23
        Me.colCmoPaySt_Res.Name = "colCmoPaySt_Res"
        Me.colCmoPaySt_Res.OptionsColumn.AllowEdit = False
        Me.colCmoPaySt_Res.Width = 87
        '
        'colCmoPayFactor
        '
        Me.colCmoPayFactor.Caption = "Pay Item Qty Factor"
        Me.colCmoPayFactor.FieldName = "CmoPayFactor"
        Me.colCmoPayFactor.MinWidth = 23
        Me.colCmoPayFactor.Name = "colCmoPayFactor"
        Me.colCmoPayFactor.OptionsColumn.AllowEdit = False
        Me.colCmoPayFactor.Width = 87
        '
        'colCmoResRate
        '
        Me.colCmoResRate.Caption = "Rate"
        Me.colCmoResRate.DisplayFormat.FormatString = "c2"
        Me.colCmoResRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResRate.FieldName = "CmoResRate"
        Me.colCmoResRate.MinWidth = 23
        Me.colCmoResRate.Name = "colCmoResRate"
        Me.colCmoResRate.Visible = True
        Me.colCmoResRate.VisibleIndex = 3
        Me.colCmoResRate.Width = 117
        '
        'colCmoResManHr
        '
        Me.colCmoResManHr.Caption = "Hours"
        Me.colCmoResManHr.DisplayFormat.FormatString = "n2"
        Me.colCmoResManHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResManHr.FieldName = "CmoResManHr"
        Me.colCmoResManHr.MinWidth = 23
        Me.colCmoResManHr.Name = "colCmoResManHr"
        Me.colCmoResManHr.OptionsColumn.AllowEdit = False
        Me.colCmoResManHr.Visible = True
        Me.colCmoResManHr.VisibleIndex = 5
        Me.colCmoResManHr.Width = 87
        '
        'colCmoResQty
        '
        Me.colCmoResQty.Caption = "Qty"
        Me.colCmoResQty.DisplayFormat.FormatString = "n4"
        Me.colCmoResQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResQty.FieldName = "CmoResQty"
        Me.colCmoResQty.MinWidth = 23
        Me.colCmoResQty.Name = "colCmoResQty"
        Me.colCmoResQty.Visible = True
        Me.colCmoResQty.VisibleIndex = 1
        Me.colCmoResQty.Width = 117
        '
        'colCmoResUm
        '
        Me.colCmoResUm.Caption = "UM"
        Me.colCmoResUm.FieldName = "CmoResUm"
        Me.colCmoResUm.MinWidth = 23
        Me.colCmoResUm.Name = "colCmoResUm"
        Me.colCmoResUm.OptionsColumn.AllowEdit = False
        Me.colCmoResUm.Visible = True
        Me.colCmoResUm.VisibleIndex = 2
        Me.colCmoResUm.Width = 58
        '
        'colCmoResQtyBilled
        '
        Me.colCmoResQtyBilled.Caption = "Qty Billed"
        Me.colCmoResQtyBilled.FieldName = "CmoResQtyBilled"
        Me.colCmoResQtyBilled.MinWidth = 23
        Me.colCmoResQtyBilled.Name = "colCmoResQtyBilled"
        Me.colCmoResQtyBilled.OptionsColumn.AllowEdit = False
        Me.colCmoResQtyBilled.Width = 87
        '
        'colCmoResTotal
        '
        Me.colCmoResTotal.Caption = "Total"
        Me.colCmoResTotal.DisplayFormat.FormatString = "c2"
        Me.colCmoResTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResTotal.FieldName = "CmoResTotal"
        Me.colCmoResTotal.MinWidth = 23
        Me.colCmoResTotal.Name = "colCmoResTotal"
        Me.colCmoResTotal.Visible = True
        Me.colCmoResTotal.VisibleIndex = 4
        Me.colCmoResTotal.Width = 117
        '
        'colRfqMaId_Res
        '
        Me.colRfqMaId_Res.Caption = "RFQ"
        Me.colRfqMaId_Res.FieldName = "RfqMaId"
        Me.colRfqMaId_Res.MinWidth = 23
        Me.colRfqMaId_Res.Name = "colRfqMaId_Res"
        Me.colRfqMaId_Res.OptionsColumn.AllowEdit = False
        Me.colRfqMaId_Res.Width = 87
        '
        'colQteAward
        '
        Me.colQteAward.Caption = "Awarded"
        Me.colQteAward.FieldName = "QteAward"
        Me.colQteAward.MinWidth = 23
        Me.colQteAward.Name = "colQteAward"
        Me.colQteAward.OptionsColumn.AllowEdit = False
        Me.colQteAward.Width = 87
        '
        'colCmoResMaCl
        '
        Me.colCmoResMaCl.Caption = "Class"
        Me.colCmoResMaCl.FieldName = "CmoResMaCl"
        Me.colCmoResMaCl.MinWidth = 23
        Me.colCmoResMaCl.Name = "colCmoResMaCl"
        Me.colCmoResMaCl.OptionsColumn.AllowEdit = False
        Me.colCmoResMaCl.Width = 87
        '
        'colAlvariaCrBy_Res
        '
        Me.colAlvariaCrBy_Res.Caption = "Created By"
        Me.colAlvariaCrBy_Res.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_Res.MinWidth = 23
        Me.colAlvariaCrBy_Res.Name = "colAlvariaCrBy_Res"
        Me.colAlvariaCrBy_Res.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrBy_Res.Width = 87
        '
        'colAlvariaCrByDa_Res
        '
        Me.colAlvariaCrByDa_Res.Caption = "Created Date"
        Me.colAlvariaCrByDa_Res.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_Res.MinWidth = 23
        Me.colAlvariaCrByDa_Res.Name = "colAlvariaCrByDa_Res"
        Me.colAlvariaCrByDa_Res.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrByDa_Res.Width = 87
        '
        'colAlvariaMoBy_Res
        '
        Me.colAlvariaMoBy_Res.Caption = "Modified By"
        Me.colAlvariaMoBy_Res.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Res.MinWidth = 23
        Me.colAlvariaMoBy_Res.Name = "colAlvariaMoBy_Res"
        Me.colAlvariaMoBy_Res.OptionsColumn.AllowEdit = False
        Me.colAlvariaMoBy_Res.Width = 87
        '
        'colAlvariaMoByDa_Res
        '
        Me.colAlvariaMoByDa_Res.Caption = "Modified Date"
        Me.colAlvariaMoByDa_Res.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_Res.MinWidth = 23
        Me.colAlvariaMoByDa_Res.Name = "colAlvariaMoByDa_Res"
        Me.colAlvariaMoByDa_Res.OptionsColumn.AllowEdit = False
        Me.colAlvariaMoByDa_Res.Width = 87
        '
        'colCmoResMaTy
        '
        Me.colCmoResMaTy.Caption = "Type"
        Me.colCmoResMaTy.FieldName = "CmoResMaTy"
        Me.colCmoResMaTy.MinWidth = 23
        Me.colCmoResMaTy.Name = "colCmoResMaTy"
        Me.colCmoResMaTy.OptionsColumn.AllowEdit = False
        Me.colCmoResMaTy.Visible = True
        Me.colCmoResMaTy.VisibleIndex = 7
        Me.colCmoResMaTy.Width = 175
        '
        'colCmoResMaNotes
        '
        Me.colCmoResMaNotes.Caption = "Notes"
        Me.colCmoResMaNotes.FieldName = "CmoResMaNotes"
        Me.colCmoResMaNotes.MinWidth = 23
        Me.colCmoResMaNotes.Name = "colCmoResMaNotes"
        Me.colCmoResMaNotes.Visible = True
        Me.colCmoResMaNotes.VisibleIndex = 7
        Me.colCmoResMaNotes.Width = 467
        '
        'colCmoResMaDefDesc
        '
        Me.colCmoResMaDefDesc.Caption = "Default Description"
        Me.colCmoResMaDefDesc.FieldName = "CmoResMaDefDesc"
        Me.colCmoResMaDefDesc.MinWidth = 23
        Me.colCmoResMaDefDesc.Name = "colCmoResMaDefDesc"
        Me.colCmoResMaDefDesc.OptionsColumn.AllowEdit = False
        Me.colCmoResMaDefDesc.Width = 87
        '
        'colCmoResLiEqpOwnCost
        '
        Me.colCmoResLiEqpOwnCost.Caption = "Eqp Ownership Cost"
        Me.colCmoResLiEqpOwnCost.DisplayFormat.FormatString = "c2"
        Me.colCmoResLiEqpOwnCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResLiEqpOwnCost.FieldName = "CmoResLiEqpOwnCost"
        Me.colCmoResLiEqpOwnCost.MinWidth = 23
        Me.colCmoResLiEqpOwnCost.Name = "colCmoResLiEqpOwnCost"
        Me.colCmoResLiEqpOwnCost.OptionsColumn.AllowEdit = False
        Me.colCmoResLiEqpOwnCost.Tag = "Eqp"
        Me.colCmoResLiEqpOwnCost.Width = 87
        '
        'colCmoResLiEqpFuelType
        '
        Me.colCmoResLiEqpFuelType.Caption = "Equipment Fuel"
        Me.colCmoResLiEqpFuelType.DisplayFormat.FormatString = "c2"
        Me.colCmoResLiEqpFuelType.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResLiEqpFuelType.FieldName = "CmoResLiEqpFuelType"
        Me.colCmoResLiEqpFuelType.MinWidth = 23
        Me.colCmoResLiEqpFuelType.Name = "colCmoResLiEqpFuelType"
        Me.colCmoResLiEqpFuelType.OptionsColumn.AllowEdit = False
        Me.colCmoResLiEqpFuelType.Tag = "Eqp"
        Me.colCmoResLiEqpFuelType.Width = 87
        '
        'colCmoResLiEqpFuelCons
        '
        Me.colCmoResLiEqpFuelCons.Caption = "Fuel Consumption"
        Me.colCmoResLiEqpFuelCons.FieldName = "CmoResLiEqpFuelCons"
        Me.colCmoResLiEqpFuelCons.MinWidth = 23
        Me.colCmoResLiEqpFuelCons.Name = "colCmoResLiEqpFuelCons"
        Me.colCmoResLiEqpFuelCons.OptionsColumn.AllowEdit = False
        Me.colCmoResLiEqpFuelCons.Tag = "Eqp"
        Me.colCmoResLiEqpFuelCons.Width = 87
        '
        'colCmoResLiEqpRepCost
        '
        Me.colCmoResLiEqpRepCost.Caption = "Eqp Repair Cost"
        Me.colCmoResLiEqpRepCost.DisplayFormat.FormatString = "c2"
        Me.colCmoResLiEqpRepCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResLiEqpRepCost.FieldName = "CmoResLiEqpRepCost"
        Me.colCmoResLiEqpRepCost.MinWidth = 23
        Me.colCmoResLiEqpRepCost.Name = "colCmoResLiEqpRepCost"
        Me.colCmoResLiEqpRepCost.OptionsColumn.AllowEdit = False
        Me.colCmoResLiEqpRepCost.Tag = "Eqp"
        Me.colCmoResLiEqpRepCost.Width = 87
        '
        'colCmoResLiEqpMaintCost
        '
        Me.colCmoResLiEqpMaintCost.Caption = "Eqp Maint Cost"
        Me.colCmoResLiEqpMaintCost.DisplayFormat.FormatString = "c2"
        Me.colCmoResLiEqpMaintCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResLiEqpMaintCost.FieldName = "CmoResLiEqpMaintCost"
        Me.colCmoResLiEqpMaintCost.MinWidth = 23
        Me.colCmoResLiEqpMaintCost.Name = "colCmoResLiEqpMaintCost"
        Me.colCmoResLiEqpMaintCost.OptionsColumn.AllowEdit = False
        Me.colCmoResLiEqpMaintCost.Tag = "Eqp"
        Me.colCmoResLiEqpMaintCost.Width = 87
        '
        'colCmoResLiEqpWearCost
        '
        Me.colCmoResLiEqpWearCost.Caption = "Eqp Wear Cost"
        Me.colCmoResLiEqpWearCost.DisplayFormat.FormatString = "c2"
        Me.colCmoResLiEqpWearCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResLiEqpWearCost.FieldName = "CmoResLiEqpWearCost"
        Me.colCmoResLiEqpWearCost.MinWidth = 23
        Me.colCmoResLiEqpWearCost.Name = "colCmoResLiEqpWearCost"
        Me.colCmoResLiEqpWearCost.OptionsColumn.AllowEdit = False
        Me.colCmoResLiEqpWearCost.Tag = "Eqp"
        Me.colCmoResLiEqpWearCost.Width = 87
        '
        'colCmoCosAccId_Res
        '
        Me.colCmoCosAccId_Res.Caption = "Cost Account"
        Me.colCmoCosAccId_Res.FieldName = "CmoCosAccId"
        Me.colCmoCosAccId_Res.MinWidth = 23
        Me.colCmoCosAccId_Res.Name = "colCmoCosAccId_Res"
        Me.colCmoCosAccId_Res.OptionsColumn.AllowEdit = False
        Me.colCmoCosAccId_Res.Width = 87
        '
        'grcAccountCodes
        '
        Me.grcAccountCodes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcAccountCodes.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        GridLevelNode1.LevelTemplate = Me.dgvResources
        GridLevelNode1.RelationName = "Resources_Est"
        GridLevelNode2.LevelTemplate = Me.dgvResourcesAct
        GridLevelNode2.RelationName = "Resources_Act"
        GridLevelNode3.LevelTemplate = Me.dgvPayItems
        GridLevelNode3.RelationName = "PayItems"
        GridLevelNode6.LevelTemplate = Me.dgvCostItems
        GridLevelNode6.RelationName = "CostItems"
        GridLevelNode8.LevelTemplate = Me.dgvQtyAct
        GridLevelNode8.RelationName = "Qty_Act"
        Me.grcAccountCodes.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1, GridLevelNode2, GridLevelNode3, GridLevelNode6, GridLevelNode8})
        Me.grcAccountCodes.Location = New System.Drawing.Point(0, 199)
        Me.grcAccountCodes.MainView = Me.dgvAccountCodes
        Me.grcAccountCodes.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcAccountCodes.Name = "grcAccountCodes"
        Me.grcAccountCodes.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.grcAccountCodes.Size = New System.Drawing.Size(1631, 506)
        Me.grcAccountCodes.TabIndex = 1
        Me.grcAccountCodes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvResourcesAct, Me.dgvPayItems, Me.dgvCostItems, Me.dgvQtyAct, Me.dgvAccountCodes, Me.dgvResources})
        '
        'dgvResourcesAct
        '
        Me.dgvResourcesAct.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.dgvResourcesAct.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvResourcesAct.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dgvResourcesAct.Appearance.Row.Options.UseFont = True
        Me.dgvResourcesAct.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVendor, Me.colResourceActualUid, Me.colResourceDescription, Me.colChangeOrder, Me.colResourceRate, Me.colResourceQty, Me.colResourceUm, Me.colResourceTotal, Me.colAlvariaCrBy_Act, Me.colAlvariaCrByDa_Act, Me.colAlvariaMoBy_Act, Me.colAlvariaMoByDa_Act, Me.colResourceType, Me.colResourceNote, Me.colResourceDate, Me.colResourceEnd})
        Me.dgvResourcesAct.DetailHeight = 1500
        Me.dgvResourcesAct.GridControl = Me.grcAccountCodes
        Me.dgvResourcesAct.GroupCount = 1
        Me.dgvResourcesAct.Name = "dgvResourcesAct"
        Me.dgvResourcesAct.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvResourcesAct.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvResourcesAct.OptionsBehavior.ReadOnly = True
        Me.dgvResourcesAct.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvResourcesAct.OptionsSelection.MultiSelect = True
        Me.dgvResourcesAct.OptionsView.ColumnAutoWidth = False
        Me.dgvResourcesAct.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvResourcesAct.OptionsView.RowAutoHeight = True
        Me.dgvResourcesAct.OptionsView.ShowDetailButtons = False
        Me.dgvResourcesAct.OptionsView.ShowGroupPanel = False
        Me.dgvResourcesAct.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.[None]
        Me.dgvResourcesAct.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colResourceType, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvResourcesAct.ViewCaption = "Actual Resources"
        '
        'colVendor
        '
        Me.colVendor.Caption = "Vendor"
        Me.colVendor.FieldName = "Vendor"
        Me.colVendor.Name = "colVendor"
        Me.colVendor.OptionsColumn.AllowEdit = False
        Me.colVendor.Visible = True
        Me.colVendor.VisibleIndex = 6
        Me.colVendor.Width = 233
        '
        'colResourceActualUid
        '
        Me.colResourceActualUid.Caption = "Resource Id"
        Me.colResourceActualUid.FieldName = "ResourceActualUid"
        Me.colResourceActualUid.MinWidth = 23
        Me.colResourceActualUid.Name = "colResourceActualUid"
        Me.colResourceActualUid.OptionsColumn.AllowEdit = False
        Me.colResourceActualUid.Width = 87
        '
        'colResourceDescription
        '
        Me.colResourceDescription.Caption = "Resource Description"
        Me.colResourceDescription.FieldName = "ResourceDescription"
        Me.colResourceDescription.MinWidth = 23
        Me.colResourceDescription.Name = "colResourceDescription"
        Me.colResourceDescription.OptionsColumn.ReadOnly = True
        Me.colResourceDescription.Visible = True
        Me.colResourceDescription.VisibleIndex = 0
        Me.colResourceDescription.Width = 289
        '
        'colChangeOrder
        '
        Me.colChangeOrder.Caption = "Change Order"
        Me.colChangeOrder.FieldName = "ChangeOrder"
        Me.colChangeOrder.MinWidth = 23
        Me.colChangeOrder.Name = "colChangeOrder"
        Me.colChangeOrder.OptionsColumn.AllowEdit = False
        Me.colChangeOrder.Width = 87
        '
        'colResourceRate
        '
        Me.colResourceRate.Caption = "Rescource Rate"
        Me.colResourceRate.DisplayFormat.FormatString = "c2"
        Me.colResourceRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colResourceRate.FieldName = "ResourceRate"
        Me.colResourceRate.MinWidth = 23
        Me.colResourceRate.Name = "colResourceRate"
        Me.colResourceRate.Visible = True
        Me.colResourceRate.VisibleIndex = 4
        Me.colResourceRate.Width = 117
        '
        'colResourceQty
        '
        Me.colResourceQty.Caption = "Resource Qty"
        Me.colResourceQty.DisplayFormat.FormatString = "n4"
        Me.colResourceQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colResourceQty.FieldName = "ResourceQty"
        Me.colResourceQty.MinWidth = 23
        Me.colResourceQty.Name = "colResourceQty"
        Me.colResourceQty.Visible = True
        Me.colResourceQty.VisibleIndex = 2
        Me.colResourceQty.Width = 117
        '
        'colResourceUm
        '
        Me.colResourceUm.Caption = "UM"
        Me.colResourceUm.FieldName = "ResourceUm"
        Me.colResourceUm.MinWidth = 23
        Me.colResourceUm.Name = "colResourceUm"
        Me.colResourceUm.OptionsColumn.AllowEdit = False
        Me.colResourceUm.Visible = True
        Me.colResourceUm.VisibleIndex = 3
        Me.colResourceUm.Width = 58
        '
        'colResourceTotal
        '
        Me.colResourceTotal.Caption = "Resource Total"
        Me.colResourceTotal.DisplayFormat.FormatString = "c2"
        Me.colResourceTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colResourceTotal.FieldName = "ResourceTotal"
        Me.colResourceTotal.MinWidth = 23
        Me.colResourceTotal.Name = "colResourceTotal"
        Me.colResourceTotal.Visible = True
        Me.colResourceTotal.VisibleIndex = 5
        Me.colResourceTotal.Width = 117
        '
        'colAlvariaCrBy_Act
        '
        Me.colAlvariaCrBy_Act.Caption = "Created By"
        Me.colAlvariaCrBy_Act.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_Act.MinWidth = 23
        Me.colAlvariaCrBy_Act.Name = "colAlvariaCrBy_Act"
        Me.colAlvariaCrBy_Act.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrBy_Act.Width = 87
        '
        'colAlvariaCrByDa_Act
        '
        Me.colAlvariaCrByDa_Act.Caption = "Created Date"
        Me.colAlvariaCrByDa_Act.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_Act.MinWidth = 23
        Me.colAlvariaCrByDa_Act.Name = "colAlvariaCrByDa_Act"
        Me.colAlvariaCrByDa_Act.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrByDa_Act.Width = 87
        '
        'colAlvariaMoBy_Act
        '
        Me.colAlvariaMoBy_Act.Caption = "Modified By"
        Me.colAlvariaMoBy_Act.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Act.MinWidth = 23
        Me.colAlvariaMoBy_Act.Name = "colAlvariaMoBy_Act"
        Me.colAlvariaMoBy_Act.OptionsColumn.AllowEdit = False
        Me.colAlvariaMoBy_Act.Width = 87
        '
        'colAlvariaMoByDa_Act
        '
        Me.colAlvariaMoByDa_Act.Caption = "Modified Date"
        Me.colAlvariaMoByDa_Act.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_Act.MinWidth = 23
        Me.colAlvariaMoByDa_Act.Name = "colAlvariaMoByDa_Act"
        Me.colAlvariaMoByDa_Act.OptionsColumn.AllowEdit = False
        Me.colAlvariaMoByDa_Act.Width = 87
        '
        'colResourceType
        '
        Me.colResourceType.Caption = "Resource Type"
        Me.colResourceType.FieldName = "ResourceType"
        Me.colResourceType.MinWidth = 23
        Me.colResourceType.Name = "colResourceType"
        Me.colResourceType.OptionsColumn.AllowEdit = False
        Me.colResourceType.Visible = True
        Me.colResourceType.VisibleIndex = 6
        Me.colResourceType.Width = 175
        '
        'colResourceNote
        '
        Me.colResourceNote.Caption = "Resource Note"
        Me.colResourceNote.FieldName = "ResourceNote"
        Me.colResourceNote.MinWidth = 23
        Me.colResourceNote.Name = "colResourceNote"
        Me.colResourceNote.Visible = True
        Me.colResourceNote.VisibleIndex = 7
        Me.colResourceNote.Width = 467
        '
        'colResourceDate
        '
        Me.colResourceDate.Caption = "Date"
        Me.colResourceDate.DisplayFormat.FormatString = "d"
        Me.colResourceDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colResourceDate.FieldName = "ResourceDate"
        Me.colResourceDate.Name = "colResourceDate"
        Me.colResourceDate.Visible = True
        Me.colResourceDate.VisibleIndex = 1
        Me.colResourceDate.Width = 113
        '
        'colResourceEnd
        '
        Me.colResourceEnd.Name = "colResourceEnd"
        '
        'dgvPayItems
        '
        Me.dgvPayItems.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.dgvPayItems.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvPayItems.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dgvPayItems.Appearance.Row.Options.UseFont = True
        Me.dgvPayItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoPayCostPlugLabUp, Me.colCmoPayCostPlugLabTot, Me.colCmoPayCostPlugEqpUp, Me.colCmoPayCostPlugEqpTot, Me.colCmoPayCostPlugMatUp, Me.colCmoPayCostPlugMatTot, Me.colCmoPayCostPlugSubUp, Me.colCmoPayCostPlugSubTot, Me.colCmoPayCostPlugOthUp, Me.colCmoPayCostPlugOthTot, Me.colCmoPayCostQuoteMatUp, Me.colCmoPayCostQuoteMatTot, Me.colCmoPayCostQuoteSubUp, Me.colCmoPayCostQuoteSubTot, Me.colCmoPayNo, Me.colCmoPayId, Me.colCmoPayClId, Me.colCmoPayLibId, Me.colCmoPayLibJBA, Me.colCmoPayCl, Me.colCmoPayDe, Me.colCmoPayQt, Me.colCmoPayTakTot, Me.colCmoPayUm, Me.colCmoPayUp, Me.colCmoPayTot, Me.colCmoPayNotes, Me.colCmoPaySchStartDate, Me.colCmoPaySchEndDate, Me.colCmoPayActStartDate, Me.colCmoPayActEndDate, Me.colCmoPayPerComplete, Me.colCmoPayCostUp, Me.colCmoPayCostTot, Me.colCmoPayDetailUp, Me.colCmoPayDetailTot, Me.colCmoPayCostQuoteUp, Me.colCmoPayCostQuote, Me.colCmoPayCostSource, Me.colCmoPayCostPlugUp, Me.colCmoPayCostPlug, Me.colCmoPayCostLab, Me.colCmoPayCostLabHr, Me.colCmoPayCostMat, Me.colCmoPayCostEqp, Me.colCmoPayCostEqpHr, Me.colCmoPayCostSub, Me.colCmoPayCostOth, Me.colCmoRetPer, Me.colCmoRetTot, Me.colCmoPayRvwStatus, Me.colCmoPaySt, Me.colCmoPaySu, Me.colCmoPaySuId, Me.GridColumn1, Me.colCorMaId, Me.colAssetMaId, Me.tlcTradeId, Me.colPaySub, Me.colRfqCnId_CmoPay, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.colCmoPayType, Me.colCmoPayCopyId, Me.colCmoPayUnitBal, Me.colCmoPayCostMargin, Me.colCmoPayQtyBilled, Me.colCmoPayQtyRem, Me.colCmoPayPrevBilled, Me.colCmoPayTotBilled, Me.colCmoPayTotRem, Me.colCmoPayTotBilledStoredMat, Me.colCmoPayRetTot, Me.colCmoPayUpLock, Me.colCmoCosAccId_Desc, Me.GridColumn6, Me.colRfqMaId_CmoPay, Me.colCmoPayExcTot})
        Me.dgvPayItems.DetailHeight = 1500
        GridFormatRule1.Column = Me.colCmoPayUp
        GridFormatRule1.ColumnApplyTo = Me.colCmoPayUp
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue1.Expression = "[CmoPayUp] <= 0"
        FormatConditionRuleValue1.PredefinedName = "Red Bold Text"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.dgvPayItems.FormatRules.Add(GridFormatRule1)
        Me.dgvPayItems.GridControl = Me.grcAccountCodes
        Me.dgvPayItems.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayTot", Nothing, "{0:c2}")})
        Me.dgvPayItems.Name = "dgvPayItems"
        Me.dgvPayItems.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvPayItems.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvPayItems.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvPayItems.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvPayItems.OptionsBehavior.SmartVertScrollBar = False
        Me.dgvPayItems.OptionsDetail.EnableMasterViewMode = False
        Me.dgvPayItems.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvPayItems.OptionsMenu.ShowFooterItem = True
        Me.dgvPayItems.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.dgvPayItems.OptionsSelection.MultiSelect = True
        Me.dgvPayItems.OptionsView.ColumnAutoWidth = False
        Me.dgvPayItems.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvPayItems.OptionsView.RowAutoHeight = True
        Me.dgvPayItems.OptionsView.ShowDetailButtons = False
        Me.dgvPayItems.OptionsView.ShowFooter = True
        Me.dgvPayItems.OptionsView.ShowGroupPanel = False
        Me.dgvPayItems.OptionsView.ShowGroupPanelColumnsAsSingleRow = True
        Me.dgvPayItems.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.[None]
        Me.dgvPayItems.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoPayNo, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCmoPayCostPlugLabUp
        '
        Me.colCmoPayCostPlugLabUp.Caption = "Plug Labor Unit"
        Me.colCmoPayCostPlugLabUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugLabUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugLabUp.FieldName = "CmoPayCostPlugLabUp"
        Me.colCmoPayCostPlugLabUp.Name = "colCmoPayCostPlugLabUp"
        '
        'colCmoPayCostPlugLabTot
        '
        Me.colCmoPayCostPlugLabTot.Caption = "Plug Labor Total"
        Me.colCmoPayCostPlugLabTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugLabTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugLabTot.FieldName = "CmoPayCostPlugLabTot"
        Me.colCmoPayCostPlugLabTot.Name = "colCmoPayCostPlugLabTot"
        '
        'colCmoPayCostPlugEqpUp
        '
        Me.colCmoPayCostPlugEqpUp.Caption = "Plug Equip Unit"
        Me.colCmoPayCostPlugEqpUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugEqpUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugEqpUp.FieldName = "CmoPayCostPlugEqpUp"
        Me.colCmoPayCostPlugEqpUp.Name = "colCmoPayCostPlugEqpUp"
        '
        'colCmoPayCostPlugEqpTot
        '
        Me.colCmoPayCostPlugEqpTot.Caption = "Plug Equip Total"
        Me.colCmoPayCostPlugEqpTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugEqpTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugEqpTot.FieldName = "CmoPayCostPlugEqpTot"
        Me.colCmoPayCostPlugEqpTot.Name = "colCmoPayCostPlugEqpTot"
        '
        'colCmoPayCostPlugMatUp
        '
        Me.colCmoPayCostPlugMatUp.Caption = "Plug Material Unit"
        Me.colCmoPayCostPlugMatUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugMatUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugMatUp.FieldName = "CmoPayCostPlugMatUp"
        Me.colCmoPayCostPlugMatUp.Name = "colCmoPayCostPlugMatUp"
        '
        'colCmoPayCostPlugMatTot
        '
        Me.colCmoPayCostPlugMatTot.Caption = "Plug Material Total"
        Me.colCmoPayCostPlugMatTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugMatTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugMatTot.FieldName = "CmoPayCostPlugMatTot"
        Me.colCmoPayCostPlugMatTot.Name = "colCmoPayCostPlugMatTot"
        '
        'colCmoPayCostPlugSubUp
        '
        Me.colCmoPayCostPlugSubUp.Caption = "Plub Sub Unit"
        Me.colCmoPayCostPlugSubUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugSubUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugSubUp.FieldName = "CmoPayCostPlugSubUp"
        Me.colCmoPayCostPlugSubUp.Name = "colCmoPayCostPlugSubUp"
        '
        'colCmoPayCostPlugSubTot
        '
        Me.colCmoPayCostPlugSubTot.Caption = "Plug Sub Total"
        Me.colCmoPayCostPlugSubTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugSubTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugSubTot.FieldName = "CmoPayCostPlugSubTot"
        Me.colCmoPayCostPlugSubTot.Name = "colCmoPayCostPlugSubTot"
        '
        'colCmoPayCostPlugOthUp
        '
        Me.colCmoPayCostPlugOthUp.Caption = "Plug Other Unit"
        Me.colCmoPayCostPlugOthUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugOthUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugOthUp.FieldName = "CmoPayCostPlugOthUp"
        Me.colCmoPayCostPlugOthUp.Name = "colCmoPayCostPlugOthUp"
        '
        'colCmoPayCostPlugOthTot
        '
        Me.colCmoPayCostPlugOthTot.Caption = "Plug Other Total"
        Me.colCmoPayCostPlugOthTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugOthTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugOthTot.FieldName = "CmoPayCostPlugOthTot"
        Me.colCmoPayCostPlugOthTot.Name = "colCmoPayCostPlugOthTot"
        '
        'colCmoPayCostQuoteMatUp
        '
        Me.colCmoPayCostQuoteMatUp.Caption = "Quote Material Unit"
        Me.colCmoPayCostQuoteMatUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostQuoteMatUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostQuoteMatUp.FieldName = "CmoPayCostQuoteMatUp"
        Me.colCmoPayCostQuoteMatUp.Name = "colCmoPayCostQuoteMatUp"
        '
        'colCmoPayCostQuoteMatTot
        '
        Me.colCmoPayCostQuoteMatTot.Caption = "Quote Material Total"
        Me.colCmoPayCostQuoteMatTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostQuoteMatTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostQuoteMatTot.FieldName = "CmoPayCostQuoteMatTot"
        Me.colCmoPayCostQuoteMatTot.Name = "colCmoPayCostQuoteMatTot"
        '
        'colCmoPayCostQuoteSubUp
        '
        Me.colCmoPayCostQuoteSubUp.Caption = "Quote Sub Unit"
        Me.colCmoPayCostQuoteSubUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostQuoteSubUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostQuoteSubUp.FieldName = "CmoPayCostQuoteSubUp"
        Me.colCmoPayCostQuoteSubUp.Name = "colCmoPayCostQuoteSubUp"
        '
        'colCmoPayCostQuoteSubTot
        '
        Me.colCmoPayCostQuoteSubTot.Caption = "Quote Sub Total"
        Me.colCmoPayCostQuoteSubTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostQuoteSubTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostQuoteSubTot.FieldName = "CmoPayCostQuoteSubTot"
        Me.colCmoPayCostQuoteSubTot.Name = "colCmoPayCostQuoteSubTot"
        '
        'colCmoPayNo
        '
        Me.colCmoPayNo.Caption = "Pay Item No."
        Me.colCmoPayNo.FieldName = "CmoPayNo"
        Me.colCmoPayNo.MinWidth = 23
        Me.colCmoPayNo.Name = "colCmoPayNo"
        Me.colCmoPayNo.Visible = True
        Me.colCmoPayNo.VisibleIndex = 0
        Me.colCmoPayNo.Width = 108
        '
        'colCmoPayId
        '
        Me.colCmoPayId.Caption = "Pay Item Id"
        Me.colCmoPayId.FieldName = "CmoPayId"
        Me.colCmoPayId.MinWidth = 23
        Me.colCmoPayId.Name = "colCmoPayId"
        Me.colCmoPayId.OptionsColumn.AllowEdit = False
        Me.colCmoPayId.Width = 146
        '
        'colCmoPayClId
        '
        Me.colCmoPayClId.Caption = "Client Library"
        Me.colCmoPayClId.FieldName = "CmoPayClId"
        Me.colCmoPayClId.MinWidth = 23
        Me.colCmoPayClId.Name = "colCmoPayClId"
        Me.colCmoPayClId.Width = 117
        '
        'colCmoPayLibId
        '
        Me.colCmoPayLibId.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayLibId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayLibId.Caption = "Pay Item Library"
        Me.colCmoPayLibId.FieldName = "CmoPayLibId"
        Me.colCmoPayLibId.MinWidth = 23
        Me.colCmoPayLibId.Name = "colCmoPayLibId"
        Me.colCmoPayLibId.Width = 126
        '
        'colCmoPayLibDORNENIA
        '
        Me.colCmoPayLibJBA.Caption = "DORNENIA Pay Library"
        Me.colCmoPayLibJBA.FieldName = "CmoPayLibDORNENIA"
        Me.colCmoPayLibJBA.Name = "colCmoPayLibDORNENIA"
        '
        'colCmoPayCl
        '
        Me.colCmoPayCl.Caption = "Pay Item Client No."
        Me.colCmoPayCl.FieldName = "CmoPayCl"
        Me.colCmoPayCl.MinWidth = 23
        Me.colCmoPayCl.Name = "colCmoPayCl"
        Me.colCmoPayCl.Visible = True
        Me.colCmoPayCl.VisibleIndex = 1
        Me.colCmoPayCl.Width = 153
        '
        'colCmoPayDe
        '
        Me.colCmoPayDe.Caption = "Description"
        Me.colCmoPayDe.FieldName = "CmoPayDe"
        Me.colCmoPayDe.MinWidth = 23
        Me.colCmoPayDe.Name = "colCmoPayDe"
        Me.colCmoPayDe.Visible = True
        Me.colCmoPayDe.VisibleIndex = 2
        Me.colCmoPayDe.Width = 350
        '
        'colCmoPayQt
        '
        Me.colCmoPayQt.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayQt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayQt.Caption = "Qty"
        Me.colCmoPayQt.DisplayFormat.FormatString = "n2"
        Me.colCmoPayQt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayQt.FieldName = "CmoPayQt"
        Me.colCmoPayQt.MinWidth = 23
        Me.colCmoPayQt.Name = "colCmoPayQt"
        Me.colCmoPayQt.Visible = True
        Me.colCmoPayQt.VisibleIndex = 3
        Me.colCmoPayQt.Width = 87
        '
        'colCmoPayTakTot
        '
        Me.colCmoPayTakTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayTakTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayTakTot.Caption = "Takeoff Qty"
        Me.colCmoPayTakTot.FieldName = "CmoPayTakTot"
        Me.colCmoPayTakTot.MinWidth = 23
        Me.colCmoPayTakTot.Name = "colCmoPayTakTot"
        Me.colCmoPayTakTot.Width = 87
        '
        'colCmoPayUm
        '
        Me.colCmoPayUm.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayUm.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayUm.Caption = "UM"
        Me.colCmoPayUm.FieldName = "CmoPayUm"
        Me.colCmoPayUm.MinWidth = 23
        Me.colCmoPayUm.Name = "colCmoPayUm"
        Me.colCmoPayUm.Visible = True
        Me.colCmoPayUm.VisibleIndex = 4
        Me.colCmoPayUm.Width = 58
        '
        'colCmoPayUp
        '
        Me.colCmoPayUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayUp.Caption = "Unit Price"
        Me.colCmoPayUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayUp.FieldName = "CmoPayUp"
        Me.colCmoPayUp.MinWidth = 23
        Me.colCmoPayUp.Name = "colCmoPayUp"
        Me.colCmoPayUp.Visible = True
        Me.colCmoPayUp.VisibleIndex = 6
        Me.colCmoPayUp.Width = 117
        '
        'colCmoPayTot
        '
        Me.colCmoPayTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayTot.Caption = "Total Price"
        Me.colCmoPayTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayTot.FieldName = "CmoPayTot"
        Me.colCmoPayTot.MinWidth = 23
        Me.colCmoPayTot.Name = "colCmoPayTot"
        Me.colCmoPayTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayTot", "{0:c2}")})
        Me.colCmoPayTot.Visible = True
        Me.colCmoPayTot.VisibleIndex = 7
        Me.colCmoPayTot.Width = 117
        '
        'colCmoPayNotes
        '
        Me.colCmoPayNotes.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayNotes.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayNotes.Caption = "Notes"
        Me.colCmoPayNotes.FieldName = "CmoPayNotes"
        Me.colCmoPayNotes.MinWidth = 23
        Me.colCmoPayNotes.Name = "colCmoPayNotes"
        Me.colCmoPayNotes.Width = 467
        '
        'colCmoPaySchStartDate
        '
        Me.colCmoPaySchStartDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPaySchStartDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPaySchStartDate.Caption = "Sched Start"
        Me.colCmoPaySchStartDate.DisplayFormat.FormatString = "d"
        Me.colCmoPaySchStartDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colCmoPaySchStartDate.FieldName = "CmoPaySchStartDate"
        Me.colCmoPaySchStartDate.MinWidth = 23
        Me.colCmoPaySchStartDate.Name = "colCmoPaySchStartDate"
        Me.colCmoPaySchStartDate.Width = 87
        '
        'colCmoPaySchEndDate
        '
        Me.colCmoPaySchEndDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPaySchEndDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPaySchEndDate.Caption = "Sched Finish"
        Me.colCmoPaySchEndDate.DisplayFormat.FormatString = "d"
        Me.colCmoPaySchEndDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colCmoPaySchEndDate.FieldName = "CmoPaySchEndDate"
        Me.colCmoPaySchEndDate.MinWidth = 23
        Me.colCmoPaySchEndDate.Name = "colCmoPaySchEndDate"
        Me.colCmoPaySchEndDate.Width = 87
        '
        'colCmoPayActStartDate
        '
        Me.colCmoPayActStartDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayActStartDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayActStartDate.Caption = "Actual Start"
        Me.colCmoPayActStartDate.FieldName = "CmoPayActStartDate"
        Me.colCmoPayActStartDate.MinWidth = 23
        Me.colCmoPayActStartDate.Name = "colCmoPayActStartDate"
        Me.colCmoPayActStartDate.Width = 87
        '
        'colCmoPayActEndDate
        '
        Me.colCmoPayActEndDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayActEndDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayActEndDate.Caption = "Actual Finish"
        Me.colCmoPayActEndDate.FieldName = "CmoPayActEndDate"
        Me.colCmoPayActEndDate.MinWidth = 23
        Me.colCmoPayActEndDate.Name = "colCmoPayActEndDate"
        Me.colCmoPayActEndDate.Width = 87
        '
        'colCmoPayPerComplete
        '
        Me.colCmoPayPerComplete.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayPerComplete.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayPerComplete.Caption = "Percent Complete"
        Me.colCmoPayPerComplete.FieldName = "CmoPayPerComplete"
        Me.colCmoPayPerComplete.MinWidth = 23
        Me.colCmoPayPerComplete.Name = "colCmoPayPerComplete"
        Me.colCmoPayPerComplete.OptionsColumn.AllowEdit = False
        Me.colCmoPayPerComplete.Width = 87
        '
        'colCmoPayCostUp
        '
        Me.colCmoPayCostUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayCostUp.Caption = "Unit Cost"
        Me.colCmoPayCostUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostUp.FieldName = "CmoPayCostUp"
        Me.colCmoPayCostUp.MinWidth = 23
        Me.colCmoPayCostUp.Name = "colCmoPayCostUp"
        Me.colCmoPayCostUp.OptionsColumn.AllowEdit = False
        Me.colCmoPayCostUp.Visible = True
        Me.colCmoPayCostUp.VisibleIndex = 9
        Me.colCmoPayCostUp.Width = 87
        '
        'colCmoPayCostTot
        '
        Me.colCmoPayCostTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayCostTot.Caption = "Total Cost"
        Me.colCmoPayCostTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostTot.FieldName = "CmoPayCostTot"
        Me.colCmoPayCostTot.MinWidth = 23
        Me.colCmoPayCostTot.Name = "colCmoPayCostTot"
        Me.colCmoPayCostTot.OptionsColumn.AllowEdit = False
        Me.colCmoPayCostTot.Visible = True
        Me.colCmoPayCostTot.VisibleIndex = 10
        Me.colCmoPayCostTot.Width = 87
        '
        'colCmoPayDetailUp
        '
        Me.colCmoPayDetailUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayDetailUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayDetailUp.Caption = "Detail Unit"
        Me.colCmoPayDetailUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayDetailUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayDetailUp.FieldName = "CmoPayDetailUp"
        Me.colCmoPayDetailUp.MinWidth = 23
        Me.colCmoPayDetailUp.Name = "colCmoPayDetailUp"
        Me.colCmoPayDetailUp.OptionsColumn.AllowEdit = False
        Me.colCmoPayDetailUp.Width = 87
        '
        'colCmoPayDetailTot
        '
        Me.colCmoPayDetailTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayDetailTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayDetailTot.Caption = "Detail Total"
        Me.colCmoPayDetailTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayDetailTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayDetailTot.FieldName = "CmoPayDetailTot"
        Me.colCmoPayDetailTot.MinWidth = 23
        Me.colCmoPayDetailTot.Name = "colCmoPayDetailTot"
        Me.colCmoPayDetailTot.OptionsColumn.AllowEdit = False
        Me.colCmoPayDetailTot.Width = 87
        '
        'colCmoPayCostQuoteUp
        '
        Me.colCmoPayCostQuoteUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostQuoteUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayCostQuoteUp.Caption = "Quote Unit"
        Me.colCmoPayCostQuoteUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostQuoteUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostQuoteUp.FieldName = "CmoPayCostQuoteUp"
        Me.colCmoPayCostQuoteUp.MinWidth = 23
        Me.colCmoPayCostQuoteUp.Name = "colCmoPayCostQuoteUp"
        Me.colCmoPayCostQuoteUp.OptionsColumn.AllowEdit = False
        Me.colCmoPayCostQuoteUp.Width = 87
        '
        'colCmoPayCostQuote
        '
        Me.colCmoPayCostQuote.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostQuote.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayCostQuote.Caption = "Quote Total"
        Me.colCmoPayCostQuote.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostQuote.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostQuote.FieldName = "CmoPayCostQuote"
        Me.colCmoPayCostQuote.MinWidth = 23
        Me.colCmoPayCostQuote.Name = "colCmoPayCostQuote"
        Me.colCmoPayCostQuote.OptionsColumn.AllowEdit = False
        Me.colCmoPayCostQuote.Width = 87
        '
        'colCmoPayCostSource
        '
        Me.colCmoPayCostSource.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostSource.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayCostSource.Caption = "Cost Source"
        Me.colCmoPayCostSource.FieldName = "CmoPayCostSource"
        Me.colCmoPayCostSource.MinWidth = 23
        Me.colCmoPayCostSource.Name = "colCmoPayCostSource"
        Me.colCmoPayCostSource.Width = 87
        '
        'colCmoPayCostPlugUp
        '
        Me.colCmoPayCostPlugUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostPlugUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayCostPlugUp.Caption = "Plug Unit"
        Me.colCmoPayCostPlugUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugUp.FieldName = "CmoPayCostPlugUp"
        Me.colCmoPayCostPlugUp.MinWidth = 23
        Me.colCmoPayCostPlugUp.Name = "colCmoPayCostPlugUp"
        Me.colCmoPayCostPlugUp.OptionsColumn.AllowEdit = False
        Me.colCmoPayCostPlugUp.Width = 87
        '
        'colCmoPayCostPlug
        '
        Me.colCmoPayCostPlug.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostPlug.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayCostPlug.Caption = "Plug Total"
        Me.colCmoPayCostPlug.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlug.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlug.FieldName = "CmoPayCostPlug"
        Me.colCmoPayCostPlug.MinWidth = 23
        Me.colCmoPayCostPlug.Name = "colCmoPayCostPlug"
        Me.colCmoPayCostPlug.OptionsColumn.AllowEdit = False
        Me.colCmoPayCostPlug.Width = 87
        '
        'colCmoPayCostLab
        '
        Me.colCmoPayCostLab.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayCostLab.Caption = "Labor Total"
        Me.colCmoPayCostLab.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostLab.FieldName = "CmoPayCostLab"
        Me.colCmoPayCostLab.MinWidth = 23
        Me.colCmoPayCostLab.Name = "colCmoPayCostLab"
        Me.colCmoPayCostLab.OptionsColumn.AllowEdit = False
        Me.colCmoPayCostLab.Visible = True
        Me.colCmoPayCostLab.VisibleIndex = 11
        Me.colCmoPayCostLab.Width = 87
        '
        'colCmoPayCostLabHr
        '
        Me.colCmoPayCostLabHr.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayCostLabHr.Caption = "Labor Hrs"
        Me.colCmoPayCostLabHr.DisplayFormat.FormatString = "n2"
        Me.colCmoPayCostLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostLabHr.FieldName = "CmoPayCostLabHr"
        Me.colCmoPayCostLabHr.MinWidth = 23
        Me.colCmoPayCostLabHr.Name = "colCmoPayCostLabHr"
        Me.colCmoPayCostLabHr.OptionsColumn.AllowEdit = False
        Me.colCmoPayCostLabHr.Visible = True
        Me.colCmoPayCostLabHr.VisibleIndex = 12
        Me.colCmoPayCostLabHr.Width = 87
        '
        'colCmoPayCostMat
        '
        Me.colCmoPayCostMat.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayCostMat.Caption = "Material Total"
        Me.colCmoPayCostMat.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostMat.FieldName = "CmoPayCostMat"
        Me.colCmoPayCostMat.MinWidth = 23
        Me.colCmoPayCostMat.Name = "colCmoPayCostMat"
        Me.colCmoPayCostMat.OptionsColumn.AllowEdit = False
        Me.colCmoPayCostMat.Visible = True
        Me.colCmoPayCostMat.VisibleIndex = 13
        Me.colCmoPayCostMat.Width = 87
        '
        'colCmoPayCostEqp
        '
        Me.colCmoPayCostEqp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayCostEqp.Caption = "Eqp Total"
        Me.colCmoPayCostEqp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostEqp.FieldName = "CmoPayCostEqp"
        Me.colCmoPayCostEqp.MinWidth = 23
        Me.colCmoPayCostEqp.Name = "colCmoPayCostEqp"
        Me.colCmoPayCostEqp.OptionsColumn.AllowEdit = False
        Me.colCmoPayCostEqp.Visible = True
        Me.colCmoPayCostEqp.VisibleIndex = 14
        Me.colCmoPayCostEqp.Width = 87
        '
        'colCmoPayCostEqpHr
        '
        Me.colCmoPayCostEqpHr.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostEqpHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayCostEqpHr.Caption = "Eqp Hrs"
        Me.colCmoPayCostEqpHr.DisplayFormat.FormatString = "n2"
        Me.colCmoPayCostEqpHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostEqpHr.FieldName = "CmoPayCostEqpHr"
        Me.colCmoPayCostEqpHr.MinWidth = 23
        Me.colCmoPayCostEqpHr.Name = "colCmoPayCostEqpHr"
        Me.colCmoPayCostEqpHr.OptionsColumn.AllowEdit = False
        Me.colCmoPayCostEqpHr.Visible = True
        Me.colCmoPayCostEqpHr.VisibleIndex = 15
        Me.colCmoPayCostEqpHr.Width = 87
        '
        'colCmoPayCostSub
        '
        Me.colCmoPayCostSub.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayCostSub.Caption = "Subcontract Total"
        Me.colCmoPayCostSub.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostSub.FieldName = "CmoPayCostSub"
        Me.colCmoPayCostSub.MinWidth = 23
        Me.colCmoPayCostSub.Name = "colCmoPayCostSub"
        Me.colCmoPayCostSub.OptionsColumn.AllowEdit = False
        Me.colCmoPayCostSub.Visible = True
        Me.colCmoPayCostSub.VisibleIndex = 16
        Me.colCmoPayCostSub.Width = 87
        '
        'colCmoPayCostOth
        '
        Me.colCmoPayCostOth.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayCostOth.Caption = "Other Total"
        Me.colCmoPayCostOth.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostOth.FieldName = "CmoPayCostOth"
        Me.colCmoPayCostOth.MinWidth = 23
        Me.colCmoPayCostOth.Name = "colCmoPayCostOth"
        Me.colCmoPayCostOth.OptionsColumn.AllowEdit = False
        Me.colCmoPayCostOth.Visible = True
        Me.colCmoPayCostOth.VisibleIndex = 17
        Me.colCmoPayCostOth.Width = 87
        '
        'colCmoRetPer
        '
        Me.colCmoRetPer.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoRetPer.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoRetPer.Caption = "Retention Percent"
        Me.colCmoRetPer.FieldName = "CmoRetPer"
        Me.colCmoRetPer.MinWidth = 23
        Me.colCmoRetPer.Name = "colCmoRetPer"
        Me.colCmoRetPer.Width = 87
        '
        'colCmoRetTot
        '
        Me.colCmoRetTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoRetTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoRetTot.Caption = "Retention Total"
        Me.colCmoRetTot.DisplayFormat.FormatString = "c2"
        Me.colCmoRetTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoRetTot.FieldName = "CmoRetTot"
        Me.colCmoRetTot.MinWidth = 23
        Me.colCmoRetTot.Name = "colCmoRetTot"
        Me.colCmoRetTot.OptionsColumn.AllowEdit = False
        Me.colCmoRetTot.Width = 87
        '
        'colCmoPayRvwStatus
        '
        Me.colCmoPayRvwStatus.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayRvwStatus.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayRvwStatus.Caption = "Review Status"
        Me.colCmoPayRvwStatus.FieldName = "CmoPayRvwStatus"
        Me.colCmoPayRvwStatus.MinWidth = 23
        Me.colCmoPayRvwStatus.Name = "colCmoPayRvwStatus"
        Me.colCmoPayRvwStatus.Width = 87
        '
        'colCmoPaySt
        '
        Me.colCmoPaySt.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPaySt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPaySt.Caption = "Pay Item Status"
        Me.colCmoPaySt.FieldName = "CmoPaySt"
        Me.colCmoPaySt.MinWidth = 23
        Me.colCmoPaySt.Name = "colCmoPaySt"
        Me.colCmoPaySt.OptionsColumn.AllowEdit = False
        Me.colCmoPaySt.Width = 87
        '
        'colCmoPaySu
        '
        Me.colCmoPaySu.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPaySu.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPaySu.Caption = "Sub-Total (Grouping)"
        Me.colCmoPaySu.FieldName = "CmoPaySu"
        Me.colCmoPaySu.MinWidth = 23
        Me.colCmoPaySu.Name = "colCmoPaySu"
        Me.colCmoPaySu.Width = 87
        '
        'colCmoPaySuId
        '
        Me.colCmoPaySuId.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPaySuId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPaySuId.Caption = "Sub-Total Phase"
        Me.colCmoPaySuId.FieldName = "CmoPaySuId"
        Me.colCmoPaySuId.MinWidth = 23
        Me.colCmoPaySuId.Name = "colCmoPaySuId"
        Me.colCmoPaySuId.Width = 87
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "Project"
        Me.GridColumn1.FieldName = "PrjMaId"
        Me.GridColumn1.MinWidth = 23
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Width = 87
        '
        'colCorMaId
        '
        Me.colCorMaId.AppearanceHeader.Options.UseTextOptions = True
        Me.colCorMaId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCorMaId.Caption = "Work Order"
        Me.colCorMaId.FieldName = "CorMaId"
        Me.colCorMaId.MinWidth = 23
        Me.colCorMaId.Name = "colCorMaId"
        Me.colCorMaId.OptionsColumn.AllowEdit = False
        Me.colCorMaId.Width = 87
        '
        'colAssetMaId
        '
        Me.colAssetMaId.AppearanceHeader.Options.UseTextOptions = True
        Me.colAssetMaId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAssetMaId.Caption = "Asset"
        Me.colAssetMaId.FieldName = "AssetMaId"
        Me.colAssetMaId.MinWidth = 23
        Me.colAssetMaId.Name = "colAssetMaId"
        Me.colAssetMaId.OptionsColumn.AllowEdit = False
        Me.colAssetMaId.Width = 87
        '
        'tlcTradeId
        '
        Me.tlcTradeId.AppearanceHeader.Options.UseTextOptions = True
        Me.tlcTradeId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.tlcTradeId.Caption = "Trade"
        Me.tlcTradeId.FieldName = "TdeId"
        Me.tlcTradeId.MinWidth = 23
        Me.tlcTradeId.Name = "tlcTradeId"
        Me.tlcTradeId.Width = 87
        '
        'colPaySub
        '
        Me.colPaySub.AppearanceHeader.Options.UseTextOptions = True
        Me.colPaySub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPaySub.Caption = "Subcontractor"
        Me.colPaySub.FieldName = "PaySub"
        Me.colPaySub.MinWidth = 23
        Me.colPaySub.Name = "colPaySub"
        Me.colPaySub.OptionsColumn.AllowEdit = False
        Me.colPaySub.Width = 87
        '
        'colRfqCnId_CmoPay
        '
        Me.colRfqCnId_CmoPay.AppearanceHeader.Options.UseTextOptions = True
        Me.colRfqCnId_CmoPay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqCnId_CmoPay.Caption = "Vendor"
        Me.colRfqCnId_CmoPay.FieldName = "RfqCnId"
        Me.colRfqCnId_CmoPay.MinWidth = 23
        Me.colRfqCnId_CmoPay.Name = "colRfqCnId_CmoPay"
        Me.colRfqCnId_CmoPay.OptionsColumn.AllowEdit = False
        Me.colRfqCnId_CmoPay.Width = 87
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "Created By"
        Me.GridColumn2.FieldName = "AlvariaCrBy"
        Me.GridColumn2.MinWidth = 23
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Width = 87
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "Created Date"
        Me.GridColumn3.FieldName = "AlvariaCrByDa"
        Me.GridColumn3.MinWidth = 23
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Width = 87
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "Modified By"
        Me.GridColumn4.FieldName = "AlvariaMoBy"
        Me.GridColumn4.MinWidth = 23
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Width = 87
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "Modified Date"
        Me.GridColumn5.FieldName = "AlvariaMoByDa"
        Me.GridColumn5.MinWidth = 23
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Width = 87
        '
        'colCmoPayType
        '
        Me.colCmoPayType.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayType.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayType.Caption = "Pay Type"
        Me.colCmoPayType.FieldName = "CmoPayType"
        Me.colCmoPayType.MinWidth = 23
        Me.colCmoPayType.Name = "colCmoPayType"
        Me.colCmoPayType.OptionsColumn.AllowEdit = False
        Me.colCmoPayType.Width = 87
        '
        'colCmoPayCopyId
        '
        Me.colCmoPayCopyId.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCopyId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayCopyId.Caption = "Copied From"
        Me.colCmoPayCopyId.FieldName = "CmoPayCopyId"
        Me.colCmoPayCopyId.MinWidth = 23
        Me.colCmoPayCopyId.Name = "colCmoPayCopyId"
        Me.colCmoPayCopyId.OptionsColumn.AllowEdit = False
        Me.colCmoPayCopyId.Width = 87
        '
        'colCmoPayUnitBal
        '
        Me.colCmoPayUnitBal.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayUnitBal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayUnitBal.Caption = "Unit Price Balanced"
        Me.colCmoPayUnitBal.DisplayFormat.FormatString = "c2"
        Me.colCmoPayUnitBal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayUnitBal.FieldName = "CmoPayUnitBal"
        Me.colCmoPayUnitBal.MinWidth = 23
        Me.colCmoPayUnitBal.Name = "colCmoPayUnitBal"
        Me.colCmoPayUnitBal.OptionsColumn.AllowEdit = False
        Me.colCmoPayUnitBal.Visible = True
        Me.colCmoPayUnitBal.VisibleIndex = 5
        Me.colCmoPayUnitBal.Width = 150
        '
        'colCmoPayCostMargin
        '
        Me.colCmoPayCostMargin.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostMargin.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayCostMargin.Caption = "Margin"
        Me.colCmoPayCostMargin.DisplayFormat.FormatString = "n2"
        Me.colCmoPayCostMargin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostMargin.FieldName = "CmoPayCostMargin"
        Me.colCmoPayCostMargin.MinWidth = 23
        Me.colCmoPayCostMargin.Name = "colCmoPayCostMargin"
        Me.colCmoPayCostMargin.OptionsColumn.AllowEdit = False
        Me.colCmoPayCostMargin.Visible = True
        Me.colCmoPayCostMargin.VisibleIndex = 8
        Me.colCmoPayCostMargin.Width = 87
        '
        'colCmoPayQtyBilled
        '
        Me.colCmoPayQtyBilled.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayQtyBilled.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayQtyBilled.Caption = "Qty Billed"
        Me.colCmoPayQtyBilled.FieldName = "CmoPayQtyBilled"
        Me.colCmoPayQtyBilled.MinWidth = 23
        Me.colCmoPayQtyBilled.Name = "colCmoPayQtyBilled"
        Me.colCmoPayQtyBilled.OptionsColumn.AllowEdit = False
        Me.colCmoPayQtyBilled.Width = 87
        '
        'colCmoPayQtyRem
        '
        Me.colCmoPayQtyRem.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayQtyRem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayQtyRem.Caption = "Qty Remaining"
        Me.colCmoPayQtyRem.FieldName = "CmoPayQtyRem"
        Me.colCmoPayQtyRem.MinWidth = 23
        Me.colCmoPayQtyRem.Name = "colCmoPayQtyRem"
        Me.colCmoPayQtyRem.OptionsColumn.AllowEdit = False
        Me.colCmoPayQtyRem.Width = 87
        '
        'colCmoPayPrevBilled
        '
        Me.colCmoPayPrevBilled.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayPrevBilled.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayPrevBilled.Caption = "Billing - Previous"
        Me.colCmoPayPrevBilled.DisplayFormat.FormatString = "c2"
        Me.colCmoPayPrevBilled.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayPrevBilled.FieldName = "CmoPayPrevBilled"
        Me.colCmoPayPrevBilled.MinWidth = 23
        Me.colCmoPayPrevBilled.Name = "colCmoPayPrevBilled"
        Me.colCmoPayPrevBilled.OptionsColumn.AllowEdit = False
        Me.colCmoPayPrevBilled.Width = 87
        '
        'colCmoPayTotBilled
        '
        Me.colCmoPayTotBilled.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayTotBilled.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayTotBilled.Caption = "Billing - Total"
        Me.colCmoPayTotBilled.DisplayFormat.FormatString = "c2"
        Me.colCmoPayTotBilled.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayTotBilled.FieldName = "CmoPayTotBilled"
        Me.colCmoPayTotBilled.MinWidth = 23
        Me.colCmoPayTotBilled.Name = "colCmoPayTotBilled"
        Me.colCmoPayTotBilled.OptionsColumn.AllowEdit = False
        Me.colCmoPayTotBilled.Width = 87
        '
        'colCmoPayTotRem
        '
        Me.colCmoPayTotRem.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayTotRem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayTotRem.Caption = "Billing - Remaining"
        Me.colCmoPayTotRem.DisplayFormat.FormatString = "c2"
        Me.colCmoPayTotRem.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayTotRem.FieldName = "CmoPayTotRem"
        Me.colCmoPayTotRem.MinWidth = 23
        Me.colCmoPayTotRem.Name = "colCmoPayTotRem"
        Me.colCmoPayTotRem.OptionsColumn.AllowEdit = False
        Me.colCmoPayTotRem.Width = 87
        '
        'colCmoPayTotBilledStoredMat
        '
        Me.colCmoPayTotBilledStoredMat.Caption = "Stored Materials"
        Me.colCmoPayTotBilledStoredMat.DisplayFormat.FormatString = "c2"
        Me.colCmoPayTotBilledStoredMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayTotBilledStoredMat.FieldName = "CmoPayTotBilledStoredMat"
        Me.colCmoPayTotBilledStoredMat.Name = "colCmoPayTotBilledStoredMat"
        Me.colCmoPayTotBilledStoredMat.OptionsColumn.AllowEdit = False
        Me.colCmoPayTotBilledStoredMat.Visible = True
        Me.colCmoPayTotBilledStoredMat.VisibleIndex = 18
        '
        'colCmoPayRetTot
        '
        Me.colCmoPayRetTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayRetTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayRetTot.Caption = "Billing - Retention Total"
        Me.colCmoPayRetTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayRetTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayRetTot.FieldName = "CmoPayRetTot"
        Me.colCmoPayRetTot.MinWidth = 23
        Me.colCmoPayRetTot.Name = "colCmoPayRetTot"
        Me.colCmoPayRetTot.OptionsColumn.AllowEdit = False
        Me.colCmoPayRetTot.Width = 87
        '
        'colCmoPayUpLock
        '
        Me.colCmoPayUpLock.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayUpLock.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayUpLock.Caption = "Lock"
        Me.colCmoPayUpLock.FieldName = "CmoPayUpLock"
        Me.colCmoPayUpLock.MinWidth = 23
        Me.colCmoPayUpLock.Name = "colCmoPayUpLock"
        Me.colCmoPayUpLock.Width = 87
        '
        'colCmoCosAccId_Desc
        '
        Me.colCmoCosAccId_Desc.Caption = "Account Code Desc"
        Me.colCmoCosAccId_Desc.FieldName = "CmoCosAccId"
        Me.colCmoCosAccId_Desc.Name = "colCmoCosAccId_Desc"
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "Cost Account"
        Me.GridColumn6.FieldName = "CmoCosAccId"
        Me.GridColumn6.MinWidth = 23
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Width = 87
        '
        'colRfqMaId_CmoPay
        '
        Me.colRfqMaId_CmoPay.Caption = "RFQ"
        Me.colRfqMaId_CmoPay.FieldName = "RfqMaId"
        Me.colRfqMaId_CmoPay.Name = "colRfqMaId_CmoPay"
        Me.colRfqMaId_CmoPay.OptionsColumn.AllowEdit = False
        '
        'colCmoPayExcTot
        '
        Me.colCmoPayExcTot.Caption = "Exclude from Total"
        Me.colCmoPayExcTot.FieldName = "CmoPayExcTot"
        Me.colCmoPayExcTot.Name = "colCmoPayExcTot"
        '
        'dgvCostItems
        '
        Me.dgvCostItems.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.dgvCostItems.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvCostItems.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dgvCostItems.Appearance.Row.Options.UseFont = True
        Me.dgvCostItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoCostPlugLabUp, Me.colCmoCostPlugLabTot, Me.colCmoCostPlugEqpUp, Me.colCmoCostPlugEqpTot, Me.colCmoCostPlugMatUp, Me.colCmoCostPlugMatTot, Me.colCmoCostPlugSubUp, Me.colCmoCostPlugSubTot, Me.colCmoCostPlugOthUp, Me.colCmoCostPlugOthTot, Me.colCmoCostQuoteMatUp, Me.colCmoCostQuoteMatTot, Me.colCmoCostQuoteSubUp, Me.colCmoCostQuoteSubTot, Me.colCmoCosMaId, Me.colCmoCosLibId, Me.colCmoCosMaDe, Me.colCmoCosMaQ1, Me.colCmoCosMaQ1Um, Me.colCmoCosMaQ2, Me.colCmoCosMaQ2Um, Me.colCmoCosMaQ3, Me.colCmoCosMaQ3Um, Me.colCmoCosQtyHr, Me.colCmoCosQtyDay, Me.colCmoCosQtyMH, Me.colCmoCosMHQty, Me.colCmoCosDay, Me.colCmoCosMaHr, Me.colCmoCosResLabHr, Me.colCmoCosResUp, Me.colCmoCosPlugUp, Me.colCmoCosPlug, Me.colCmoCosQuoteUp, Me.colCmoCosQuote, Me.colCmoCosSource, Me.colCmoCosUp, Me.colCmoCosTot, Me.colCmoCosResTot, Me.colCmoCosResLab, Me.colCmoCosLabCount, Me.colCmoCosResEqp, Me.colCmoCosEqpCount, Me.colCmoCosResMat, Me.colCmoCosResSub, Me.colCmoCosResOth, Me.colCmoCosMaNo, Me.colCmoCosMaCal, Me.colRfqMaId_CmoCos, Me.colPrjMaId_Cos, Me.colCorMaId_Cos, Me.colCmoPayId_Cos, Me.colCmoPaySt_Cos, Me.colPrjPhaId, Me.colAlvariaCrBy_Cos, Me.colAlvariaCrByDa_Cos, Me.colAlvariaMoBy_Cos, Me.colAlvariaMoByDa_Cos, Me.colCmoCosAccId_Cos, Me.colRfqCnId_CmoCos, Me.colCmoCosMaSeq, Me.colCmoCosDiameter, Me.colCmoCosWidth, Me.colCmoCosThickness, Me.colTag01, Me.colTag02, Me.colTag03, Me.colTag04, Me.colTag05, Me.colTag06, Me.colTag07, Me.colTag08, Me.colTag09, Me.colTag10})
        Me.dgvCostItems.DetailHeight = 1500
        Me.dgvCostItems.GridControl = Me.grcAccountCodes
        Me.dgvCostItems.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoCosTot", Me.colCmoCosTot, "{0:c2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoCosMaHr", Me.colCmoCosMaHr, "{0:n2}")})
        Me.dgvCostItems.Name = "dgvCostItems"
        Me.dgvCostItems.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvCostItems.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvCostItems.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvCostItems.OptionsMenu.ShowFooterItem = True
        Me.dgvCostItems.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.dgvCostItems.OptionsSelection.MultiSelect = True
        Me.dgvCostItems.OptionsView.ColumnAutoWidth = False
        Me.dgvCostItems.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvCostItems.OptionsView.RowAutoHeight = True
        Me.dgvCostItems.OptionsView.ShowDetailButtons = False
        Me.dgvCostItems.OptionsView.ShowFooter = True
        Me.dgvCostItems.OptionsView.ShowGroupedColumns = True
        Me.dgvCostItems.OptionsView.ShowGroupPanel = False
        Me.dgvCostItems.OptionsView.ShowGroupPanelColumnsAsSingleRow = True
        Me.dgvCostItems.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.[None]
        Me.dgvCostItems.ViewCaption = "Work Tasks"
        '
        'colCmoCostPlugLabUp
        '
        Me.colCmoCostPlugLabUp.Caption = "Plug Labor Unit"
        Me.colCmoCostPlugLabUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugLabUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugLabUp.FieldName = "CmoCostPlugLabUp"
        Me.colCmoCostPlugLabUp.Name = "colCmoCostPlugLabUp"
        '
        'colCmoCostPlugLabTot
        '
        Me.colCmoCostPlugLabTot.Caption = "Plug Labor Total"
        Me.colCmoCostPlugLabTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugLabTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugLabTot.FieldName = "CmoCostPlugLabTot"
        Me.colCmoCostPlugLabTot.Name = "colCmoCostPlugLabTot"
        '
        'colCmoCostPlugEqpUp
        '
        Me.colCmoCostPlugEqpUp.Caption = "Plug Equip Unit"
        Me.colCmoCostPlugEqpUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugEqpUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugEqpUp.FieldName = "CmoCostPlugEqpUp"
        Me.colCmoCostPlugEqpUp.Name = "colCmoCostPlugEqpUp"
        '
        'colCmoCostPlugEqpTot
        '
        Me.colCmoCostPlugEqpTot.Caption = "Plug Equip Total"
        Me.colCmoCostPlugEqpTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugEqpTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugEqpTot.FieldName = "CmoCostPlugEqpTot"
        Me.colCmoCostPlugEqpTot.Name = "colCmoCostPlugEqpTot"
        '
        'colCmoCostPlugMatUp
        '
        Me.colCmoCostPlugMatUp.Caption = "Plug Material Unit"
        Me.colCmoCostPlugMatUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugMatUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugMatUp.FieldName = "CmoCostPlugMatUp"
        Me.colCmoCostPlugMatUp.Name = "colCmoCostPlugMatUp"
        '
        'colCmoCostPlugMatTot
        '
        Me.colCmoCostPlugMatTot.Caption = "Plug Material Total"
        Me.colCmoCostPlugMatTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugMatTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugMatTot.FieldName = "CmoCostPlugMatTot"
        Me.colCmoCostPlugMatTot.Name = "colCmoCostPlugMatTot"
        '
        'colCmoCostPlugSubUp
        '
        Me.colCmoCostPlugSubUp.Caption = "Plug Sub Unit"
        Me.colCmoCostPlugSubUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugSubUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugSubUp.FieldName = "CmoCostPlugSubUp"
        Me.colCmoCostPlugSubUp.Name = "colCmoCostPlugSubUp"
        '
        'colCmoCostPlugSubTot
        '
        Me.colCmoCostPlugSubTot.Caption = "Plug Sub Total"
        Me.colCmoCostPlugSubTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugSubTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugSubTot.FieldName = "CmoCostPlugSubTot"
        Me.colCmoCostPlugSubTot.Name = "colCmoCostPlugSubTot"
        '
        'colCmoCostPlugOthUp
        '
        Me.colCmoCostPlugOthUp.Caption = "Plug Other Unit"
        Me.colCmoCostPlugOthUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugOthUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugOthUp.FieldName = "CmoCostPlugOthUp"
        Me.colCmoCostPlugOthUp.Name = "colCmoCostPlugOthUp"
        '
        'colCmoCostPlugOthTot
        '
        Me.colCmoCostPlugOthTot.Caption = "Plug Other Total"
        Me.colCmoCostPlugOthTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugOthTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugOthTot.FieldName = "CmoCostPlugOthTot"
        Me.colCmoCostPlugOthTot.Name = "colCmoCostPlugOthTot"
        '
        'colCmoCostQuoteMatUp
        '
        Me.colCmoCostQuoteMatUp.Caption = "Quote Material Unit"
        Me.colCmoCostQuoteMatUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostQuoteMatUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostQuoteMatUp.FieldName = "CmoCostQuoteMatUp"
        Me.colCmoCostQuoteMatUp.Name = "colCmoCostQuoteMatUp"
        '
        'colCmoCostQuoteMatTot
        '
        Me.colCmoCostQuoteMatTot.Caption = "Quote Material Total"
        Me.colCmoCostQuoteMatTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostQuoteMatTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostQuoteMatTot.FieldName = "CmoCostQuoteMatTot"
        Me.colCmoCostQuoteMatTot.Name = "colCmoCostQuoteMatTot"
        '
        'colCmoCostQuoteSubUp
        '
        Me.colCmoCostQuoteSubUp.Caption = "Quote Sub Unit"
        Me.colCmoCostQuoteSubUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostQuoteSubUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostQuoteSubUp.FieldName = "CmoCostQuoteSubUp"
        Me.colCmoCostQuoteSubUp.Name = "colCmoCostQuoteSubUp"
        '
        'colCmoCostQuoteSubTot
        '
        Me.colCmoCostQuoteSubTot.Caption = "Quote Sub Total"
        Me.colCmoCostQuoteSubTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostQuoteSubTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostQuoteSubTot.FieldName = "CmoCostQuoteSubTot"
        Me.colCmoCostQuoteSubTot.Name = "colCmoCostQuoteSubTot"
        '
        'colCmoCosMaId
        '
        Me.colCmoCosMaId.Caption = "Work Task Id"
        Me.colCmoCosMaId.FieldName = "CmoCosMaId"
        Me.colCmoCosMaId.MinWidth = 23
        Me.colCmoCosMaId.Name = "colCmoCosMaId"
        Me.colCmoCosMaId.OptionsColumn.AllowEdit = False
        Me.colCmoCosMaId.Width = 87
        '
        'colCmoCosLibId
        '
        Me.colCmoCosLibId.Caption = "Work Task Library"
        Me.colCmoCosLibId.FieldName = "CmoCosLibId"
        Me.colCmoCosLibId.MinWidth = 23
        Me.colCmoCosLibId.Name = "colCmoCosLibId"
        Me.colCmoCosLibId.Visible = True
        Me.colCmoCosLibId.VisibleIndex = 1
        Me.colCmoCosLibId.Width = 129
        '
        'colCmoCosMaDe
        '
        Me.colCmoCosMaDe.Caption = "Description"
        Me.colCmoCosMaDe.FieldName = "CmoCosMaDe"
        Me.colCmoCosMaDe.MinWidth = 23
        Me.colCmoCosMaDe.Name = "colCmoCosMaDe"
        Me.colCmoCosMaDe.Visible = True
        Me.colCmoCosMaDe.VisibleIndex = 2
        Me.colCmoCosMaDe.Width = 350
        '
        'colCmoCosMaQ1
        '
        Me.colCmoCosMaQ1.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaQ1.Caption = "Qty"
        Me.colCmoCosMaQ1.DisplayFormat.FormatString = "n4"
        Me.colCmoCosMaQ1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMaQ1.FieldName = "CmoCosMaQ1"
        Me.colCmoCosMaQ1.MinWidth = 23
        Me.colCmoCosMaQ1.Name = "colCmoCosMaQ1"
        Me.colCmoCosMaQ1.Visible = True
        Me.colCmoCosMaQ1.VisibleIndex = 3
        Me.colCmoCosMaQ1.Width = 87
        '
        'colCmoCosMaQ1Um
        '
        Me.colCmoCosMaQ1Um.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ1Um.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaQ1Um.Caption = "UM"
        Me.colCmoCosMaQ1Um.FieldName = "CmoCosMaQ1Um"
        Me.colCmoCosMaQ1Um.MinWidth = 23
        Me.colCmoCosMaQ1Um.Name = "colCmoCosMaQ1Um"
        Me.colCmoCosMaQ1Um.Visible = True
        Me.colCmoCosMaQ1Um.VisibleIndex = 4
        Me.colCmoCosMaQ1Um.Width = 87
        '
        'colCmoCosMaQ2
        '
        Me.colCmoCosMaQ2.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaQ2.Caption = "Alt Qty"
        Me.colCmoCosMaQ2.DisplayFormat.FormatString = "n4"
        Me.colCmoCosMaQ2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMaQ2.FieldName = "CmoCosMaQ2"
        Me.colCmoCosMaQ2.MinWidth = 23
        Me.colCmoCosMaQ2.Name = "colCmoCosMaQ2"
        Me.colCmoCosMaQ2.Width = 87
        '
        'colCmoCosMaQ2Um
        '
        Me.colCmoCosMaQ2Um.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ2Um.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaQ2Um.Caption = "Alt Qty UM"
        Me.colCmoCosMaQ2Um.FieldName = "CmoCosMaQ2Um"
        Me.colCmoCosMaQ2Um.MinWidth = 23
        Me.colCmoCosMaQ2Um.Name = "colCmoCosMaQ2Um"
        Me.colCmoCosMaQ2Um.Width = 87
        '
        'colCmoCosMaQ3
        '
        Me.colCmoCosMaQ3.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaQ3.Caption = "Secondary Qty"
        Me.colCmoCosMaQ3.DisplayFormat.FormatString = "n4"
        Me.colCmoCosMaQ3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMaQ3.FieldName = "CmoCosMaQ3"
        Me.colCmoCosMaQ3.MinWidth = 23
        Me.colCmoCosMaQ3.Name = "colCmoCosMaQ3"
        Me.colCmoCosMaQ3.Width = 87
        '
        'colCmoCosMaQ3Um
        '
        Me.colCmoCosMaQ3Um.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ3Um.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaQ3Um.Caption = "Sec Qty UM"
        Me.colCmoCosMaQ3Um.FieldName = "CmoCosMaQ3Um"
        Me.colCmoCosMaQ3Um.MinWidth = 23
        Me.colCmoCosMaQ3Um.Name = "colCmoCosMaQ3Um"
        Me.colCmoCosMaQ3Um.Width = 87
        '
        'colCmoCosQtyHr
        '
        Me.colCmoCosQtyHr.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQtyHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosQtyHr.Caption = "Qty/HR"
        Me.colCmoCosQtyHr.DisplayFormat.FormatString = "n2"
        Me.colCmoCosQtyHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQtyHr.FieldName = "CmoCosQtyHr"
        Me.colCmoCosQtyHr.MinWidth = 23
        Me.colCmoCosQtyHr.Name = "colCmoCosQtyHr"
        Me.colCmoCosQtyHr.Visible = True
        Me.colCmoCosQtyHr.VisibleIndex = 9
        Me.colCmoCosQtyHr.Width = 87
        '
        'colCmoCosQtyDay
        '
        Me.colCmoCosQtyDay.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQtyDay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosQtyDay.Caption = "Qty/Day"
        Me.colCmoCosQtyDay.DisplayFormat.FormatString = "n2"
        Me.colCmoCosQtyDay.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQtyDay.FieldName = "CmoCosQtyDay"
        Me.colCmoCosQtyDay.MinWidth = 23
        Me.colCmoCosQtyDay.Name = "colCmoCosQtyDay"
        Me.colCmoCosQtyDay.Visible = True
        Me.colCmoCosQtyDay.VisibleIndex = 10
        Me.colCmoCosQtyDay.Width = 87
        '
        'colCmoCosQtyMH
        '
        Me.colCmoCosQtyMH.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQtyMH.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosQtyMH.Caption = "Qty/MH"
        Me.colCmoCosQtyMH.DisplayFormat.FormatString = "n4"
        Me.colCmoCosQtyMH.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQtyMH.FieldName = "CmoCosQtyMH"
        Me.colCmoCosQtyMH.MinWidth = 23
        Me.colCmoCosQtyMH.Name = "colCmoCosQtyMH"
        Me.colCmoCosQtyMH.Visible = True
        Me.colCmoCosQtyMH.VisibleIndex = 11
        Me.colCmoCosQtyMH.Width = 87
        '
        'colCmoCosMHQty
        '
        Me.colCmoCosMHQty.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMHQty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMHQty.Caption = "MH/Qty"
        Me.colCmoCosMHQty.DisplayFormat.FormatString = "n4"
        Me.colCmoCosMHQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMHQty.FieldName = "CmoCosMHQty"
        Me.colCmoCosMHQty.MinWidth = 23
        Me.colCmoCosMHQty.Name = "colCmoCosMHQty"
        Me.colCmoCosMHQty.Visible = True
        Me.colCmoCosMHQty.VisibleIndex = 12
        Me.colCmoCosMHQty.Width = 87
        '
        'colCmoCosDay
        '
        Me.colCmoCosDay.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosDay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosDay.Caption = "Days"
        Me.colCmoCosDay.DisplayFormat.FormatString = "n2"
        Me.colCmoCosDay.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosDay.FieldName = "CmoCosDay"
        Me.colCmoCosDay.MinWidth = 23
        Me.colCmoCosDay.Name = "colCmoCosDay"
        Me.colCmoCosDay.Visible = True
        Me.colCmoCosDay.VisibleIndex = 8
        Me.colCmoCosDay.Width = 87
        '
        'colCmoCosMaHr
        '
        Me.colCmoCosMaHr.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaHr.Caption = "Hours"
        Me.colCmoCosMaHr.DisplayFormat.FormatString = "n4"
        Me.colCmoCosMaHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMaHr.FieldName = "CmoCosMaHr"
        Me.colCmoCosMaHr.MinWidth = 23
        Me.colCmoCosMaHr.Name = "colCmoCosMaHr"
        Me.colCmoCosMaHr.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoCosMaHr", "{0:n4}")})
        Me.colCmoCosMaHr.Visible = True
        Me.colCmoCosMaHr.VisibleIndex = 7
        Me.colCmoCosMaHr.Width = 87
        '
        'colCmoCosResLabHr
        '
        Me.colCmoCosResLabHr.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResLabHr.Caption = "Man Hours"
        Me.colCmoCosResLabHr.DisplayFormat.FormatString = "n4"
        Me.colCmoCosResLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResLabHr.FieldName = "CmoCosResLabHr"
        Me.colCmoCosResLabHr.MinWidth = 23
        Me.colCmoCosResLabHr.Name = "colCmoCosResLabHr"
        Me.colCmoCosResLabHr.OptionsColumn.[ReadOnly] = True
        Me.colCmoCosResLabHr.Visible = True
        Me.colCmoCosResLabHr.VisibleIndex = 14
        Me.colCmoCosResLabHr.Width = 87
        '
        'colCmoCosResUp
        '
        Me.colCmoCosResUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResUp.Caption = "Detail Unit"
        Me.colCmoCosResUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResUp.FieldName = "CmoCosResUp"
        Me.colCmoCosResUp.MinWidth = 23
        Me.colCmoCosResUp.Name = "colCmoCosResUp"
        Me.colCmoCosResUp.OptionsColumn.AllowEdit = False
        Me.colCmoCosResUp.Width = 87
        '
        'colCmoCosPlugUp
        '
        Me.colCmoCosPlugUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosPlugUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosPlugUp.Caption = "Plug Unit"
        Me.colCmoCosPlugUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosPlugUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosPlugUp.FieldName = "CmoCosPlugUp"
        Me.colCmoCosPlugUp.MinWidth = 23
        Me.colCmoCosPlugUp.Name = "colCmoCosPlugUp"
        Me.colCmoCosPlugUp.OptionsColumn.AllowEdit = False
        Me.colCmoCosPlugUp.Width = 87
        '
        'colCmoCosPlug
        '
        Me.colCmoCosPlug.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosPlug.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosPlug.Caption = "Plug Total"
        Me.colCmoCosPlug.DisplayFormat.FormatString = "c2"
        Me.colCmoCosPlug.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosPlug.FieldName = "CmoCosPlug"
        Me.colCmoCosPlug.MinWidth = 23
        Me.colCmoCosPlug.Name = "colCmoCosPlug"
        Me.colCmoCosPlug.OptionsColumn.AllowEdit = False
        Me.colCmoCosPlug.Width = 87
        '
        'colCmoCosQuoteUp
        '
        Me.colCmoCosQuoteUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQuoteUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosQuoteUp.Caption = "Quote Unit"
        Me.colCmoCosQuoteUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosQuoteUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQuoteUp.FieldName = "CmoCosQuoteUp"
        Me.colCmoCosQuoteUp.MinWidth = 23
        Me.colCmoCosQuoteUp.Name = "colCmoCosQuoteUp"
        Me.colCmoCosQuoteUp.OptionsColumn.AllowEdit = False
        Me.colCmoCosQuoteUp.Width = 87
        '
        'colCmoCosQuote
        '
        Me.colCmoCosQuote.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQuote.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosQuote.Caption = "Quote Total"
        Me.colCmoCosQuote.DisplayFormat.FormatString = "c2"
        Me.colCmoCosQuote.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQuote.FieldName = "CmoCosQuote"
        Me.colCmoCosQuote.MinWidth = 23
        Me.colCmoCosQuote.Name = "colCmoCosQuote"
        Me.colCmoCosQuote.OptionsColumn.AllowEdit = False
        Me.colCmoCosQuote.Width = 87
        '
        'colCmoCosSource
        '
        Me.colCmoCosSource.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosSource.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosSource.Caption = "Cost Source"
        Me.colCmoCosSource.FieldName = "CmoCosSource"
        Me.colCmoCosSource.MinWidth = 23
        Me.colCmoCosSource.Name = "colCmoCosSource"
        Me.colCmoCosSource.Width = 87
        '
        'colCmoCosUp
        '
        Me.colCmoCosUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosUp.Caption = "Unit"
        Me.colCmoCosUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosUp.FieldName = "CmoCosUp"
        Me.colCmoCosUp.MinWidth = 23
        Me.colCmoCosUp.Name = "colCmoCosUp"
        Me.colCmoCosUp.OptionsColumn.AllowEdit = False
        Me.colCmoCosUp.Visible = True
        Me.colCmoCosUp.VisibleIndex = 5
        Me.colCmoCosUp.Width = 87
        '
        'colCmoCosTot
        '
        Me.colCmoCosTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosTot.Caption = "Total"
        Me.colCmoCosTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCosTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosTot.FieldName = "CmoCosTot"
        Me.colCmoCosTot.MinWidth = 23
        Me.colCmoCosTot.Name = "colCmoCosTot"
        Me.colCmoCosTot.OptionsColumn.AllowEdit = False
        Me.colCmoCosTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoCosTot", "{0:c2}")})
        Me.colCmoCosTot.Visible = True
        Me.colCmoCosTot.VisibleIndex = 6
        Me.colCmoCosTot.Width = 87
        '
        'colCmoCosResTot
        '
        Me.colCmoCosResTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResTot.Caption = "Detail Total"
        Me.colCmoCosResTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResTot.FieldName = "CmoCosResTot"
        Me.colCmoCosResTot.MinWidth = 23
        Me.colCmoCosResTot.Name = "colCmoCosResTot"
        Me.colCmoCosResTot.OptionsColumn.AllowEdit = False
        Me.colCmoCosResTot.Width = 87
        '
        'colCmoCosResLab
        '
        Me.colCmoCosResLab.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResLab.Caption = "Labor Total"
        Me.colCmoCosResLab.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResLab.FieldName = "CmoCosResLab"
        Me.colCmoCosResLab.MinWidth = 23
        Me.colCmoCosResLab.Name = "colCmoCosResLab"
        Me.colCmoCosResLab.OptionsColumn.AllowEdit = False
        Me.colCmoCosResLab.Visible = True
        Me.colCmoCosResLab.VisibleIndex = 13
        Me.colCmoCosResLab.Width = 87
        '
        'colCmoCosLabCount
        '
        Me.colCmoCosLabCount.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosLabCount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosLabCount.Caption = "Labor Count"
        Me.colCmoCosLabCount.DisplayFormat.FormatString = "n2"
        Me.colCmoCosLabCount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosLabCount.FieldName = "CmoCosLabCount"
        Me.colCmoCosLabCount.MinWidth = 23
        Me.colCmoCosLabCount.Name = "colCmoCosLabCount"
        Me.colCmoCosLabCount.OptionsColumn.AllowEdit = False
        Me.colCmoCosLabCount.Visible = True
        Me.colCmoCosLabCount.VisibleIndex = 15
        Me.colCmoCosLabCount.Width = 87
        '
        'colCmoCosResEqp
        '
        Me.colCmoCosResEqp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResEqp.Caption = "Equipment Total"
        Me.colCmoCosResEqp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResEqp.FieldName = "CmoCosResEqp"
        Me.colCmoCosResEqp.MinWidth = 23
        Me.colCmoCosResEqp.Name = "colCmoCosResEqp"
        Me.colCmoCosResEqp.OptionsColumn.AllowEdit = False
        Me.colCmoCosResEqp.Visible = True
        Me.colCmoCosResEqp.VisibleIndex = 16
        Me.colCmoCosResEqp.Width = 87
        '
        'colCmoCosEqpCount
        '
        Me.colCmoCosEqpCount.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosEqpCount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosEqpCount.Caption = "Eqp Count"
        Me.colCmoCosEqpCount.DisplayFormat.FormatString = "n2"
        Me.colCmoCosEqpCount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosEqpCount.FieldName = "CmoCosEqpCount"
        Me.colCmoCosEqpCount.MinWidth = 23
        Me.colCmoCosEqpCount.Name = "colCmoCosEqpCount"
        Me.colCmoCosEqpCount.OptionsColumn.AllowEdit = False
        Me.colCmoCosEqpCount.Visible = True
        Me.colCmoCosEqpCount.VisibleIndex = 17
        Me.colCmoCosEqpCount.Width = 87
        '
        'colCmoCosResMat
        '
        Me.colCmoCosResMat.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResMat.Caption = "Materials Total"
        Me.colCmoCosResMat.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResMat.FieldName = "CmoCosResMat"
        Me.colCmoCosResMat.MinWidth = 23
        Me.colCmoCosResMat.Name = "colCmoCosResMat"
        Me.colCmoCosResMat.OptionsColumn.AllowEdit = False
        Me.colCmoCosResMat.Visible = True
        Me.colCmoCosResMat.VisibleIndex = 18
        Me.colCmoCosResMat.Width = 87
        '
        'colCmoCosResSub
        '
        Me.colCmoCosResSub.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResSub.Caption = "Subcontract Total"
        Me.colCmoCosResSub.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResSub.FieldName = "CmoCosResSub"
        Me.colCmoCosResSub.MinWidth = 23
        Me.colCmoCosResSub.Name = "colCmoCosResSub"
        Me.colCmoCosResSub.OptionsColumn.AllowEdit = False
        Me.colCmoCosResSub.Visible = True
        Me.colCmoCosResSub.VisibleIndex = 19
        Me.colCmoCosResSub.Width = 87
        '
        'colCmoCosResOth
        '
        Me.colCmoCosResOth.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResOth.Caption = "Other Total"
        Me.colCmoCosResOth.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResOth.FieldName = "CmoCosResOth"
        Me.colCmoCosResOth.MinWidth = 23
        Me.colCmoCosResOth.Name = "colCmoCosResOth"
        Me.colCmoCosResOth.OptionsColumn.AllowEdit = False
        Me.colCmoCosResOth.Visible = True
        Me.colCmoCosResOth.VisibleIndex = 20
        Me.colCmoCosResOth.Width = 87
        '
        'colCmoCosMaNo
        '
        Me.colCmoCosMaNo.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaNo.Caption = "Notes"
        Me.colCmoCosMaNo.FieldName = "CmoCosMaNo"
        Me.colCmoCosMaNo.MinWidth = 23
        Me.colCmoCosMaNo.Name = "colCmoCosMaNo"
        Me.colCmoCosMaNo.Width = 87
        '
        'colCmoCosMaCal
        '
        Me.colCmoCosMaCal.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaCal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaCal.Caption = "Calendar"
        Me.colCmoCosMaCal.FieldName = "CmoCosMaCal"
        Me.colCmoCosMaCal.MinWidth = 23
        Me.colCmoCosMaCal.Name = "colCmoCosMaCal"
        Me.colCmoCosMaCal.Width = 87
        '
        'colRfqMaId_CmoCos
        '
        Me.colRfqMaId_CmoCos.AppearanceHeader.Options.UseTextOptions = True
        Me.colRfqMaId_CmoCos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqMaId_CmoCos.Caption = "RFQ"
        Me.colRfqMaId_CmoCos.FieldName = "RfqMaId"
        Me.colRfqMaId_CmoCos.MinWidth = 23
        Me.colRfqMaId_CmoCos.Name = "colRfqMaId_CmoCos"
        Me.colRfqMaId_CmoCos.OptionsColumn.AllowEdit = False
        Me.colRfqMaId_CmoCos.Width = 87
        '
        'colPrjMaId_Cos
        '
        Me.colPrjMaId_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaId_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaId_Cos.Caption = "Project"
        Me.colPrjMaId_Cos.FieldName = "PrjMaId"
        Me.colPrjMaId_Cos.MinWidth = 23
        Me.colPrjMaId_Cos.Name = "colPrjMaId_Cos"
        Me.colPrjMaId_Cos.OptionsColumn.AllowEdit = False
        Me.colPrjMaId_Cos.Width = 87
        '
        'colCorMaId_Cos
        '
        Me.colCorMaId_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colCorMaId_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCorMaId_Cos.Caption = "Work Order"
        Me.colCorMaId_Cos.FieldName = "CorMaId"
        Me.colCorMaId_Cos.MinWidth = 23
        Me.colCorMaId_Cos.Name = "colCorMaId_Cos"
        Me.colCorMaId_Cos.OptionsColumn.AllowEdit = False
        Me.colCorMaId_Cos.Width = 87
        '
        'colCmoPayId_Cos
        '
        Me.colCmoPayId_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayId_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayId_Cos.Caption = "Pay Item Id"
        Me.colCmoPayId_Cos.FieldName = "CmoPayId"
        Me.colCmoPayId_Cos.MinWidth = 23
        Me.colCmoPayId_Cos.Name = "colCmoPayId_Cos"
        Me.colCmoPayId_Cos.OptionsColumn.AllowEdit = False
        Me.colCmoPayId_Cos.Width = 87
        '
        'colCmoPaySt_Cos
        '
        Me.colCmoPaySt_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPaySt_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPaySt_Cos.Caption = "Pay Item Status"
        Me.colCmoPaySt_Cos.FieldName = "CmoPaySt"
        Me.colCmoPaySt_Cos.MinWidth = 23
        Me.colCmoPaySt_Cos.Name = "colCmoPaySt_Cos"
        Me.colCmoPaySt_Cos.OptionsColumn.AllowEdit = False
        Me.colCmoPaySt_Cos.Width = 87
        '
        'colPrjPhaId
        '
        Me.colPrjPhaId.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjPhaId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjPhaId.Caption = "Phase"
        Me.colPrjPhaId.FieldName = "PrjPhaId"
        Me.colPrjPhaId.MinWidth = 23
        Me.colPrjPhaId.Name = "colPrjPhaId"
        Me.colPrjPhaId.OptionsColumn.AllowEdit = False
        Me.colPrjPhaId.Width = 87
        '
        'colAlvariaCrBy_Cos
        '
        Me.colAlvariaCrBy_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaCrBy_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaCrBy_Cos.Caption = "Created By"
        Me.colAlvariaCrBy_Cos.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_Cos.MinWidth = 23
        Me.colAlvariaCrBy_Cos.Name = "colAlvariaCrBy_Cos"
        Me.colAlvariaCrBy_Cos.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrBy_Cos.Width = 87
        '
        'colAlvariaCrByDa_Cos
        '
        Me.colAlvariaCrByDa_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaCrByDa_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaCrByDa_Cos.Caption = "Created Date"
        Me.colAlvariaCrByDa_Cos.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_Cos.MinWidth = 23
        Me.colAlvariaCrByDa_Cos.Name = "colAlvariaCrByDa_Cos"
        Me.colAlvariaCrByDa_Cos.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrByDa_Cos.Width = 87
        '
        'colAlvariaMoBy_Cos
        '
        Me.colAlvariaMoBy_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaMoBy_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaMoBy_Cos.Caption = "Modified By"
        Me.colAlvariaMoBy_Cos.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Cos.MinWidth = 23
        Me.colAlvariaMoBy_Cos.Name = "colAlvariaMoBy_Cos"
        Me.colAlvariaMoBy_Cos.OptionsColumn.AllowEdit = False
        Me.colAlvariaMoBy_Cos.Width = 87
        '
        'colAlvariaMoByDa_Cos
        '
        Me.colAlvariaMoByDa_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaMoByDa_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaMoByDa_Cos.Caption = "Modified Date"
        Me.colAlvariaMoByDa_Cos.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_Cos.MinWidth = 23
        Me.colAlvariaMoByDa_Cos.Name = "colAlvariaMoByDa_Cos"
        Me.colAlvariaMoByDa_Cos.OptionsColumn.AllowEdit = False
        Me.colAlvariaMoByDa_Cos.Width = 87
        '
        'colCmoCosAccId_Cos
        '
        Me.colCmoCosAccId_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosAccId_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosAccId_Cos.Caption = "Cost Account"
        Me.colCmoCosAccId_Cos.FieldName = "CmoCosAccId"
        Me.colCmoCosAccId_Cos.MinWidth = 23
        Me.colCmoCosAccId_Cos.Name = "colCmoCosAccId_Cos"
        Me.colCmoCosAccId_Cos.Width = 87
        '
        'colRfqCnId_CmoCos
        '
        Me.colRfqCnId_CmoCos.Caption = "Vendor"
        Me.colRfqCnId_CmoCos.FieldName = "RfqCnId"
        Me.colRfqCnId_CmoCos.Name = "colRfqCnId_CmoCos"
        Me.colRfqCnId_CmoCos.OptionsColumn.AllowEdit = False
        Me.colRfqCnId_CmoCos.Visible = True
        Me.colRfqCnId_CmoCos.VisibleIndex = 21
        '
        'colCmoCosMaSeq
        '
        Me.colCmoCosMaSeq.Caption = "Sequence"
        Me.colCmoCosMaSeq.FieldName = "CmoCosMaSeq"
        Me.colCmoCosMaSeq.Name = "colCmoCosMaSeq"
        Me.colCmoCosMaSeq.Visible = True
        Me.colCmoCosMaSeq.VisibleIndex = 0
        '
        'colCmoCosDiameter
        '
        Me.colCmoCosDiameter.Caption = "Diameter"
        Me.colCmoCosDiameter.FieldName = "CmoCosDiameter"
        Me.colCmoCosDiameter.Name = "colCmoCosDiameter"
        '
        'colCmoCosWidth
        '
        Me.colCmoCosWidth.Caption = "Width"
        Me.colCmoCosWidth.FieldName = "CmoCosWidth"
        Me.colCmoCosWidth.Name = "colCmoCosWidth"
        '
        'colCmoCosThickness
        '
        Me.colCmoCosThickness.Caption = "Thickness"
        Me.colCmoCosThickness.FieldName = "CmoCosThickness"
        Me.colCmoCosThickness.Name = "colCmoCosThickness"
        '
        'colTag01
        '
        Me.colTag01.Caption = "Tag 01"
        Me.colTag01.FieldName = "Tag01"
        Me.colTag01.Name = "colTag01"
        '
        'colTag02
        '
        Me.colTag02.Caption = "Tag 02"
        Me.colTag02.FieldName = "Tag02"
        Me.colTag02.Name = "colTag02"
        '
        'colTag03
        '
        Me.colTag03.Caption = "Tag 03"
        Me.colTag03.FieldName = "Tag03"
        Me.colTag03.Name = "colTag03"
        '
        'colTag04
        '
        Me.colTag04.Caption = "Tag 04"
        Me.colTag04.FieldName = "Tag04"
        Me.colTag04.Name = "colTag04"
        '
        'colTag05
        '
        Me.colTag05.Caption = "Tag 05"
        Me.colTag05.FieldName = "Tag05"
        Me.colTag05.Name = "colTag05"
        '
        'colTag06
        '
        Me.colTag06.Caption = "Tag 06"
        Me.colTag06.FieldName = "Tag06"
        Me.colTag06.Name = "colTag06"
        '
        'colTag07
        '
        Me.colTag07.Caption = "Tag 07"
        Me.colTag07.FieldName = "Tag07"
        Me.colTag07.Name = "colTag07"
        '
        'colTag08
        '
        Me.colTag08.Caption = "Tag 08"
        Me.colTag08.FieldName = "Tag08"
        Me.colTag08.Name = "colTag08"
        '
        'colTag09
        '
        Me.colTag09.Caption = "Tag 09"
        Me.colTag09.FieldName = "Tag09"
        Me.colTag09.Name = "colTag09"
        '
        'colTag10
        '
        Me.colTag10.Caption = "Tag 10"
        Me.colTag10.FieldName = "Tag10"
        Me.colTag10.Name = "colTag10"
        '
        'dgvQtyAct
        '
        Me.dgvQtyAct.GridControl = Me.grcAccountCodes
        Me.dgvQtyAct.Name = "dgvQtyAct"
        '
        'dgvAccountCodes
        '
        Me.dgvAccountCodes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoCosAccCode, Me.colCmoCosAccDesc, Me.colCmoCosAccEqpActCost, Me.colCmoCosAccEqpEstCost, Me.colCmoCosAccId, Me.colCmoCosAccLabActCost, Me.colCmoCosAccLabActMhQty, Me.colCmoCosAccLabActQtyMh, Me.colCmoCosAccLabEstCost, Me.colCmoCosAccLabEstMhQty, Me.colCmoCosAccLabEstQtyMh, Me.colCmoCosAccLabEstUnitCost, Me.colCmoCosAccLabHrAct, Me.colCmoCosAccLabHrEst, Me.colCmoCosAccLibId, Me.colCmoCosAccMatActCost, Me.colCmoCosAccMatEstCost, Me.colCmoCosAccNotes, Me.colCmoCosAccOthActCost, Me.colCmoCosAccOthEstCost, Me.colCmoCosAccQty, Me.colCmoCosAccUm, Me.colCmoCosAccSubActCost, Me.colCmoCosAccSubEstCost, Me.colCmoCosAccTotActCost, Me.colCmoCosAccTotEstCost, Me.colPrjMaId, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa, Me.colCmoCosAccTotEstUnitCost, Me.colCmoCosAccQtySource, Me.colTdeId_CmoCosAcc, Me.colTradeIdCode})
        Me.dgvAccountCodes.GridControl = Me.grcAccountCodes
        Me.dgvAccountCodes.Name = "dgvAccountCodes"
        Me.dgvAccountCodes.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvAccountCodes.OptionsSelection.MultiSelect = True
        Me.dgvAccountCodes.OptionsView.ColumnAutoWidth = False
        Me.dgvAccountCodes.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.dgvAccountCodes.OptionsView.ShowAutoFilterRow = True
        Me.dgvAccountCodes.OptionsView.ShowDetailButtons = False
        Me.dgvAccountCodes.OptionsView.ShowGroupPanel = False
        Me.dgvAccountCodes.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoCosAccCode, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCmoCosAccCode
        '
        Me.colCmoCosAccCode.AppearanceCell.Options.UseTextOptions = True
        Me.colCmoCosAccCode.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosAccCode.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosAccCode.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosAccCode.Caption = "Account Code"
        Me.colCmoCosAccCode.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colCmoCosAccCode.FieldName = "CmoCosAccCode"
        Me.colCmoCosAccCode.Name = "colCmoCosAccCode"
        Me.colCmoCosAccCode.Visible = True
        Me.colCmoCosAccCode.VisibleIndex = 0
        Me.colCmoCosAccCode.Width = 127
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colCmoCosAccDesc
        '
        Me.colCmoCosAccDesc.Caption = "Description"
        Me.colCmoCosAccDesc.FieldName = "CmoCosAccDesc"
        Me.colCmoCosAccDesc.Name = "colCmoCosAccDesc"
        Me.colCmoCosAccDesc.Visible = True
        Me.colCmoCosAccDesc.VisibleIndex = 1
        Me.colCmoCosAccDesc.Width = 269
        '
        'colCmoCosAccEqpActCost
        '
        Me.colCmoCosAccEqpActCost.Caption = "Actual Eqp"
        Me.colCmoCosAccEqpActCost.DisplayFormat.FormatString = "c2"
        Me.colCmoCosAccEqpActCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccEqpActCost.FieldName = "CmoCosAccEqpActCost"
        Me.colCmoCosAccEqpActCost.Name = "colCmoCosAccEqpActCost"
        Me.colCmoCosAccEqpActCost.OptionsColumn.AllowEdit = False
        '
        'colCmoCosAccEqpEstCost
        '
        Me.colCmoCosAccEqpEstCost.Caption = "Estimated Eqp"
        Me.colCmoCosAccEqpEstCost.DisplayFormat.FormatString = "c2"
        Me.colCmoCosAccEqpEstCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccEqpEstCost.FieldName = "CmoCosAccEqpEstCost"
        Me.colCmoCosAccEqpEstCost.Name = "colCmoCosAccEqpEstCost"
        Me.colCmoCosAccEqpEstCost.OptionsColumn.AllowEdit = False
        Me.colCmoCosAccEqpEstCost.Visible = True
        Me.colCmoCosAccEqpEstCost.VisibleIndex = 9
        Me.colCmoCosAccEqpEstCost.Width = 105
        '
        'colCmoCosAccId
        '
        Me.colCmoCosAccId.Caption = "Account Code Id"
        Me.colCmoCosAccId.FieldName = "CmoCosAccId"
        Me.colCmoCosAccId.Name = "colCmoCosAccId"
        Me.colCmoCosAccId.OptionsColumn.AllowEdit = False
        '
        'colCmoCosAccLabActCost
        '
        Me.colCmoCosAccLabActCost.Caption = "Actual Labor"
        Me.colCmoCosAccLabActCost.DisplayFormat.FormatString = "c2"
        Me.colCmoCosAccLabActCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccLabActCost.FieldName = "CmoCosAccLabActCost"
        Me.colCmoCosAccLabActCost.Name = "colCmoCosAccLabActCost"
        Me.colCmoCosAccLabActCost.OptionsColumn.AllowEdit = False
        Me.colCmoCosAccLabActCost.Width = 133
        '
        'colCmoCosAccLabActMhQty
        '
        Me.colCmoCosAccLabActMhQty.Caption = "Actual Labor Hr/Qty"
        Me.colCmoCosAccLabActMhQty.DisplayFormat.FormatString = "n2"
        Me.colCmoCosAccLabActMhQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccLabActMhQty.FieldName = "CmoCosAccLabActMhQty"
        Me.colCmoCosAccLabActMhQty.Name = "colCmoCosAccLabActMhQty"
        Me.colCmoCosAccLabActMhQty.OptionsColumn.AllowEdit = False
        '
        'colCmoCosAccLabActQtyMh
        '
        Me.colCmoCosAccLabActQtyMh.Caption = "Actual MH/Qty"
        Me.colCmoCosAccLabActQtyMh.DisplayFormat.FormatString = "n2"
        Me.colCmoCosAccLabActQtyMh.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccLabActQtyMh.FieldName = "CmoCosAccLabActQtyMh"
        Me.colCmoCosAccLabActQtyMh.Name = "colCmoCosAccLabActQtyMh"
        Me.colCmoCosAccLabActQtyMh.OptionsColumn.AllowEdit = False
        '
        'colCmoCosAccLabEstCost
        '
        Me.colCmoCosAccLabEstCost.Caption = "Estimated Labor"
        Me.colCmoCosAccLabEstCost.DisplayFormat.FormatString = "c2"
        Me.colCmoCosAccLabEstCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccLabEstCost.FieldName = "CmoCosAccLabEstCost"
        Me.colCmoCosAccLabEstCost.Name = "colCmoCosAccLabEstCost"
        Me.colCmoCosAccLabEstCost.OptionsColumn.AllowEdit = False
        Me.colCmoCosAccLabEstCost.Visible = True
        Me.colCmoCosAccLabEstCost.VisibleIndex = 7
        Me.colCmoCosAccLabEstCost.Width = 121
        '
        'colCmoCosAccLabEstMhQty
        '
        Me.colCmoCosAccLabEstMhQty.Caption = "Estimated MH/Qty"
        Me.colCmoCosAccLabEstMhQty.DisplayFormat.FormatString = "n2"
        Me.colCmoCosAccLabEstMhQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccLabEstMhQty.FieldName = "CmoCosAccLabEstMhQty"
        Me.colCmoCosAccLabEstMhQty.Name = "colCmoCosAccLabEstMhQty"
        Me.colCmoCosAccLabEstMhQty.OptionsColumn.AllowEdit = False
        Me.colCmoCosAccLabEstMhQty.Width = 120
        '
        'colCmoCosAccLabEstQtyMh
        '
        Me.colCmoCosAccLabEstQtyMh.Caption = "Estimated Qty/MH"
        Me.colCmoCosAccLabEstQtyMh.DisplayFormat.FormatString = "n2"
        Me.colCmoCosAccLabEstQtyMh.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccLabEstQtyMh.FieldName = "CmoCosAccLabEstQtyMh"
        Me.colCmoCosAccLabEstQtyMh.Name = "colCmoCosAccLabEstQtyMh"
        Me.colCmoCosAccLabEstQtyMh.OptionsColumn.AllowEdit = False
        Me.colCmoCosAccLabEstQtyMh.Width = 121
        '
        'colCmoCosAccLabEstUnitCost
        '
        Me.colCmoCosAccLabEstUnitCost.Caption = "Estimated Labor Unit"
        Me.colCmoCosAccLabEstUnitCost.DisplayFormat.FormatString = "c2"
        Me.colCmoCosAccLabEstUnitCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccLabEstUnitCost.FieldName = "CmoCosAccLabEstUnitCost"
        Me.colCmoCosAccLabEstUnitCost.Name = "colCmoCosAccLabEstUnitCost"
        Me.colCmoCosAccLabEstUnitCost.OptionsColumn.AllowEdit = False
        Me.colCmoCosAccLabEstUnitCost.Width = 139
        '
        'colCmoCosAccLabHrAct
        '
        Me.colCmoCosAccLabHrAct.Caption = "Actual Labor Hrs"
        Me.colCmoCosAccLabHrAct.DisplayFormat.FormatString = "n2"
        Me.colCmoCosAccLabHrAct.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccLabHrAct.FieldName = "CmoCosAccLabHrAct"
        Me.colCmoCosAccLabHrAct.Name = "colCmoCosAccLabHrAct"
        Me.colCmoCosAccLabHrAct.OptionsColumn.AllowEdit = False
        Me.colCmoCosAccLabHrAct.Width = 115
        '
        'colCmoCosAccLabHrEst
        '
        Me.colCmoCosAccLabHrEst.Caption = "Estimated Labor Hrs"
        Me.colCmoCosAccLabHrEst.DisplayFormat.FormatString = "n2"
        Me.colCmoCosAccLabHrEst.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccLabHrEst.FieldName = "CmoCosAccLabHrEst"
        Me.colCmoCosAccLabHrEst.Name = "colCmoCosAccLabHrEst"
        Me.colCmoCosAccLabHrEst.OptionsColumn.AllowEdit = False
        Me.colCmoCosAccLabHrEst.Visible = True
        Me.colCmoCosAccLabHrEst.VisibleIndex = 8
        Me.colCmoCosAccLabHrEst.Width = 146
        '
        'colCmoCosAccLibId
        '
        Me.colCmoCosAccLibId.Caption = "Library Cost Account"
        Me.colCmoCosAccLibId.FieldName = "CmoCosAccLibId"
        Me.colCmoCosAccLibId.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCmoCosAccLibId.Name = "colCmoCosAccLibId"
        Me.colCmoCosAccLibId.Width = 287
        '
        'colCmoCosAccMatActCost
        '
        Me.colCmoCosAccMatActCost.Caption = "Actual Materials"
        Me.colCmoCosAccMatActCost.DisplayFormat.FormatString = "c2"
        Me.colCmoCosAccMatActCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccMatActCost.FieldName = "CmoCosAccMatActCost"
        Me.colCmoCosAccMatActCost.Name = "colCmoCosAccMatActCost"
        Me.colCmoCosAccMatActCost.OptionsColumn.AllowEdit = False
        '
        'colCmoCosAccMatEstCost
        '
        Me.colCmoCosAccMatEstCost.Caption = "Estimated Materials"
        Me.colCmoCosAccMatEstCost.DisplayFormat.FormatString = "c2"
        Me.colCmoCosAccMatEstCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccMatEstCost.FieldName = "CmoCosAccMatEstCost"
        Me.colCmoCosAccMatEstCost.Name = "colCmoCosAccMatEstCost"
        Me.colCmoCosAccMatEstCost.OptionsColumn.AllowEdit = False
        Me.colCmoCosAccMatEstCost.Visible = True
        Me.colCmoCosAccMatEstCost.VisibleIndex = 10
        Me.colCmoCosAccMatEstCost.Width = 136
        '
        'colCmoCosAccNotes
        '
        Me.colCmoCosAccNotes.Caption = "Notes"
        Me.colCmoCosAccNotes.FieldName = "CmoCosAccNotes"
        Me.colCmoCosAccNotes.Name = "colCmoCosAccNotes"
        Me.colCmoCosAccNotes.Visible = True
        Me.colCmoCosAccNotes.VisibleIndex = 13
        Me.colCmoCosAccNotes.Width = 346
        '
        'colCmoCosAccOthActCost
        '
        Me.colCmoCosAccOthActCost.Caption = "Actual Other"
        Me.colCmoCosAccOthActCost.DisplayFormat.FormatString = "c2"
        Me.colCmoCosAccOthActCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccOthActCost.FieldName = "CmoCosAccOthActCost"
        Me.colCmoCosAccOthActCost.Name = "colCmoCosAccOthActCost"
        Me.colCmoCosAccOthActCost.OptionsColumn.AllowEdit = False
        '
        'colCmoCosAccOthEstCost
        '
        Me.colCmoCosAccOthEstCost.Caption = "Estimated Other"
        Me.colCmoCosAccOthEstCost.DisplayFormat.FormatString = "c2"
        Me.colCmoCosAccOthEstCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccOthEstCost.FieldName = "CmoCosAccOthEstCost"
        Me.colCmoCosAccOthEstCost.Name = "colCmoCosAccOthEstCost"
        Me.colCmoCosAccOthEstCost.OptionsColumn.AllowEdit = False
        Me.colCmoCosAccOthEstCost.Visible = True
        Me.colCmoCosAccOthEstCost.VisibleIndex = 12
        Me.colCmoCosAccOthEstCost.Width = 136
        '
        'colCmoCosAccQty
        '
        Me.colCmoCosAccQty.Caption = "Qty"
        Me.colCmoCosAccQty.DisplayFormat.FormatString = "n2"
        Me.colCmoCosAccQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccQty.FieldName = "CmoCosAccQty"
        Me.colCmoCosAccQty.Name = "colCmoCosAccQty"
        Me.colCmoCosAccQty.OptionsColumn.AllowEdit = False
        Me.colCmoCosAccQty.Visible = True
        Me.colCmoCosAccQty.VisibleIndex = 2
        '
        'colCmoCosAccUm
        '
        Me.colCmoCosAccUm.Caption = "UM"
        Me.colCmoCosAccUm.FieldName = "CmoCosAccUm"
        Me.colCmoCosAccUm.Name = "colCmoCosAccUm"
        Me.colCmoCosAccUm.Visible = True
        Me.colCmoCosAccUm.VisibleIndex = 3
        '
        'colCmoCosAccSubActCost
        '
        Me.colCmoCosAccSubActCost.Caption = "Actual Subs"
        Me.colCmoCosAccSubActCost.DisplayFormat.FormatString = "c2"
        Me.colCmoCosAccSubActCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccSubActCost.FieldName = "CmoCosAccSubActCost"
        Me.colCmoCosAccSubActCost.Name = "colCmoCosAccSubActCost"
        Me.colCmoCosAccSubActCost.OptionsColumn.AllowEdit = False
        '
        'colCmoCosAccSubEstCost
        '
        Me.colCmoCosAccSubEstCost.Caption = "Estimated Subs"
        Me.colCmoCosAccSubEstCost.DisplayFormat.FormatString = "c2"
        Me.colCmoCosAccSubEstCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccSubEstCost.FieldName = "CmoCosAccSubEstCost"
        Me.colCmoCosAccSubEstCost.Name = "colCmoCosAccSubEstCost"
        Me.colCmoCosAccSubEstCost.OptionsColumn.AllowEdit = False
        Me.colCmoCosAccSubEstCost.Visible = True
        Me.colCmoCosAccSubEstCost.VisibleIndex = 11
        Me.colCmoCosAccSubEstCost.Width = 122
        '
        'colCmoCosAccTotActCost
        '
        Me.colCmoCosAccTotActCost.Caption = "Actual Total"
        Me.colCmoCosAccTotActCost.DisplayFormat.FormatString = "c2"
        Me.colCmoCosAccTotActCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccTotActCost.FieldName = "CmoCosAccTotActCost"
        Me.colCmoCosAccTotActCost.Name = "colCmoCosAccTotActCost"
        Me.colCmoCosAccTotActCost.OptionsColumn.AllowEdit = False
        '
        'colCmoCosAccTotEstCost
        '
        Me.colCmoCosAccTotEstCost.Caption = "Estimated Total"
        Me.colCmoCosAccTotEstCost.DisplayFormat.FormatString = "c2"
        Me.colCmoCosAccTotEstCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccTotEstCost.FieldName = "CmoCosAccTotEstCost"
        Me.colCmoCosAccTotEstCost.Name = "colCmoCosAccTotEstCost"
        Me.colCmoCosAccTotEstCost.OptionsColumn.AllowEdit = False
        Me.colCmoCosAccTotEstCost.Visible = True
        Me.colCmoCosAccTotEstCost.VisibleIndex = 6
        Me.colCmoCosAccTotEstCost.Width = 118
        '
        'colPrjMaId
        '
        Me.colPrjMaId.Caption = "Project"
        Me.colPrjMaId.FieldName = "PrjMaId"
        Me.colPrjMaId.Name = "colPrjMaId"
        Me.colPrjMaId.OptionsColumn.AllowEdit = False
        '
        'colAlvariaCrBy
        '
        Me.colAlvariaCrBy.Caption = "Created By"
        Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
        Me.colAlvariaCrBy.OptionsColumn.AllowEdit = False
        '
        'colAlvariaCrByDa
        '
        Me.colAlvariaCrByDa.Caption = "Created"
        Me.colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        Me.colAlvariaCrByDa.OptionsColumn.AllowEdit = False
        '
        'colAlvariaMoBy
        '
        Me.colAlvariaMoBy.Caption = "Modified By"
        Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
        Me.colAlvariaMoBy.OptionsColumn.AllowEdit = False
        '
        'colAlvariaMoByDa
        '
        Me.colAlvariaMoByDa.Caption = "Modified"
        Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        Me.colAlvariaMoByDa.OptionsColumn.AllowEdit = False
        '
        'colCmoCosAccTotEstUnitCost
        '
        Me.colCmoCosAccTotEstUnitCost.Caption = "Est Unit Cost"
        Me.colCmoCosAccTotEstUnitCost.DisplayFormat.FormatString = "c2"
        Me.colCmoCosAccTotEstUnitCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccTotEstUnitCost.FieldName = "CmoCosAccTotEstUnitCost"
        Me.colCmoCosAccTotEstUnitCost.Name = "colCmoCosAccTotEstUnitCost"
        Me.colCmoCosAccTotEstUnitCost.Visible = True
        Me.colCmoCosAccTotEstUnitCost.VisibleIndex = 5
        Me.colCmoCosAccTotEstUnitCost.Width = 127
        '
        'colCmoCosAccQtySource
        '
        Me.colCmoCosAccQtySource.Caption = "Qty Source"
        Me.colCmoCosAccQtySource.FieldName = "CmoCosAccQtySource"
        Me.colCmoCosAccQtySource.Name = "colCmoCosAccQtySource"
        Me.colCmoCosAccQtySource.Visible = True
        Me.colCmoCosAccQtySource.VisibleIndex = 14
        Me.colCmoCosAccQtySource.Width = 108
        '
        'colTdeId_CmoCosAcc
        '
        Me.colTdeId_CmoCosAcc.Caption = "Trade"
        Me.colTdeId_CmoCosAcc.FieldName = "TdeId"
        Me.colTdeId_CmoCosAcc.Name = "colTdeId_CmoCosAcc"
        Me.colTdeId_CmoCosAcc.Visible = True
        Me.colTdeId_CmoCosAcc.VisibleIndex = 4
        Me.colTdeId_CmoCosAcc.Width = 225
        '
        'colTradeIdCode
        '
        Me.colTradeIdCode.Caption = "Trade"
        Me.colTradeIdCode.FieldName = "TdeId"
        Me.colTradeIdCode.Name = "colTradeIdCode"
        Me.colTradeIdCode.OptionsColumn.[ReadOnly] = True
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.grcAccountCodes)
        Me.pnlBody.Controls.Add(Me.pnlAnalytics)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(0, 168)
        Me.pnlBody.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(1631, 705)
        Me.pnlBody.TabIndex = 5
        '
        'pnlAnalytics
        '
        Me.pnlAnalytics.Controls.Add(Me.chtPrjEstVsAct)
        Me.pnlAnalytics.Controls.Add(Me.chtResourceAssignment)
        Me.pnlAnalytics.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlAnalytics.Location = New System.Drawing.Point(0, 0)
        Me.pnlAnalytics.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.pnlAnalytics.Name = "pnlAnalytics"
        Me.pnlAnalytics.Size = New System.Drawing.Size(1631, 199)
        Me.pnlAnalytics.TabIndex = 3
        Me.pnlAnalytics.Visible = False
        '
        'chtPrjEstVsAct
        '
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.chtPrjEstVsAct.Diagram = XyDiagram1
        Me.chtPrjEstVsAct.Dock = System.Windows.Forms.DockStyle.Right
        Me.chtPrjEstVsAct.Legend.AlignmentHorizontal = DevExpress.XtraCharts.LegendAlignmentHorizontal.Left
        Me.chtPrjEstVsAct.Legend.Border.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.chtPrjEstVsAct.Legend.Direction = DevExpress.XtraCharts.LegendDirection.LeftToRight
        Me.chtPrjEstVsAct.Legend.TextVisible = False
        Me.chtPrjEstVsAct.Legend.Title.Text = "Labor Hours"
        Me.chtPrjEstVsAct.Legend.Title.Visible = True
        Me.chtPrjEstVsAct.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.chtPrjEstVsAct.Location = New System.Drawing.Point(402, 2)
        Me.chtPrjEstVsAct.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.chtPrjEstVsAct.Name = "chtPrjEstVsAct"
        Series1.ArgumentDataMember = "Type"
        SideBySideBarSeriesLabel1.Position = DevExpress.XtraCharts.BarSeriesLabelPosition.Top
        SideBySideBarSeriesLabel1.ShowForZeroValues = True
        SideBySideBarSeriesLabel1.TextPattern = "{V:N2}"
        Series1.Label = SideBySideBarSeriesLabel1
        Series1.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[False]
        Series1.Name = "Series 4"
        Series1.SeriesID = 0
        Series1.ValueDataMembersSerializable = "LabHours"
        Me.chtPrjEstVsAct.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        Me.chtPrjEstVsAct.SeriesTemplate.ArgumentDataMember = "LabHours"
        Me.chtPrjEstVsAct.Size = New System.Drawing.Size(400, 195)
        Me.chtPrjEstVsAct.TabIndex = 3
        '
        'chtResourceAssignment
        '
        Me.chtResourceAssignment.Dock = System.Windows.Forms.DockStyle.Left
        Me.chtResourceAssignment.Legend.AlignmentHorizontal = DevExpress.XtraCharts.LegendAlignmentHorizontal.Right
        Me.chtResourceAssignment.Location = New System.Drawing.Point(2, 2)
        Me.chtResourceAssignment.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.chtResourceAssignment.Name = "chtResourceAssignment"
        Series2.ArgumentDataMember = "CostAssignmentStatus"
        Series2.LegendTextPattern = "{A} {V:c2}"
        Series2.Name = "Series 1"
        Series2.SeriesID = 0
        Series2.ValueDataMembersSerializable = "PrjResourceTotal"
        DoughnutSeriesView1.InnerDiameterFactor = 0.0R
        Series2.View = DoughnutSeriesView1
        Me.chtResourceAssignment.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series2}
        Me.chtResourceAssignment.Size = New System.Drawing.Size(400, 195)
        Me.chtResourceAssignment.TabIndex = 2
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnPrintGrid, Me.btnOkRibbon, Me.btnCancelRibbon, Me.btnCalcAccounts, Me.btnDelete, Me.btnImport, Me.btnPayItemDesc, Me.btnAssign, Me.btnUnassigned, Me.btnShowCharts, Me.btnOK, Me.btnCancel, Me.btnSaveAndClose})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonControl1.MaxItemId = 15
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgPrjAccountCodes})
        Me.RibbonControl1.Size = New System.Drawing.Size(1631, 168)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'btnPrintGrid
        '
        Me.btnPrintGrid.Caption = "Print-Export Grid"
        Me.btnPrintGrid.Id = 1
        Me.btnPrintGrid.ImageOptions.SvgImage = CType(resources.GetObject("btnPrintGrid.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPrintGrid.Name = "btnPrintGrid"
        '
        'btnOkRibbon
        '
        Me.btnOkRibbon.Caption = "OK"
        Me.btnOkRibbon.Id = 2
        Me.btnOkRibbon.ImageOptions.SvgImage = CType(resources.GetObject("btnOkRibbon.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOkRibbon.Name = "btnOkRibbon"
        '
        'btnCancelRibbon
        '
        Me.btnCancelRibbon.Caption = "Cancel"
        Me.btnCancelRibbon.Id = 3
        Me.btnCancelRibbon.ImageOptions.SvgImage = CType(resources.GetObject("btnCancelRibbon.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancelRibbon.Name = "btnCancelRibbon"
        '
        'btnCalcAccounts
        '
        Me.btnCalcAccounts.Caption = "Calc Budget"
        Me.btnCalcAccounts.Id = 4
        Me.btnCalcAccounts.ImageOptions.SvgImage = CType(resources.GetObject("btnCalcAccounts.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCalcAccounts.Name = "btnCalcAccounts"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 6
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'btnImport
        '
        Me.btnImport.Caption = "Import from Library"
        Me.btnImport.Id = 7
        Me.btnImport.ImageOptions.SvgImage = CType(resources.GetObject("btnImport.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImport.Name = "btnImport"
        '
        'btnPayItemDesc
        '
        Me.btnPayItemDesc.Caption = "Use Pay Item Desc"
        Me.btnPayItemDesc.Id = 8
        Me.btnPayItemDesc.ImageOptions.SvgImage = CType(resources.GetObject("btnPayItemDesc.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPayItemDesc.Name = "btnPayItemDesc"
        '
        'btnAssign
        '
        Me.btnAssign.Caption = "Assign"
        Me.btnAssign.Id = 9
        Me.btnAssign.ImageOptions.SvgImage = CType(resources.GetObject("btnAssign.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAssign.Name = "btnAssign"
        '
        'btnUnassigned
        '
        Me.btnUnassigned.Caption = "Unassigned Costs"
        Me.btnUnassigned.Id = 10
        Me.btnUnassigned.ImageOptions.SvgImage = CType(resources.GetObject("btnUnassigned.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUnassigned.Name = "btnUnassigned"
        '
        'btnShowCharts
        '
        Me.btnShowCharts.AllowAllUp = True
        Me.btnShowCharts.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.btnShowCharts.Caption = "Show Charts"
        Me.btnShowCharts.Id = 11
        Me.btnShowCharts.ImageOptions.SvgImage = CType(resources.GetObject("btnShowCharts.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnShowCharts.Name = "btnShowCharts"
        '
        'btnOK
        '
        Me.btnOK.Caption = "OK"
        Me.btnOK.Id = 12
        Me.btnOK.ImageOptions.SvgImage = CType(resources.GetObject("btnOK.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOK.Name = "btnOK"
        '
        'btnCancel
        '
        Me.btnCancel.Caption = "Cancel"
        Me.btnCancel.Id = 13
        Me.btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancel.Name = "btnCancel"
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Caption = "Save and Close"
        Me.btnSaveAndClose.Id = 14
        Me.btnSaveAndClose.ImageOptions.SvgImage = CType(resources.GetObject("btnSaveAndClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        '
        'rpgPrjAccountCodes
        '
        Me.rpgPrjAccountCodes.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog, Me.pgrAccountCodes, Me.pgrPayItems})
        Me.rpgPrjAccountCodes.MergeOrder = 0
        Me.rpgPrjAccountCodes.Name = "rpgPrjAccountCodes"
        Me.rpgPrjAccountCodes.Text = "Home"
        '
        'pgrDialog
        '
        Me.pgrDialog.ItemLinks.Add(Me.btnOK)
        Me.pgrDialog.ItemLinks.Add(Me.btnCancel)
        Me.pgrDialog.Name = "pgrDialog"
        Me.pgrDialog.Text = "Dialog"
        Me.pgrDialog.Visible = False
        '
        'pgrAccountCodes
        '
        Me.pgrAccountCodes.ItemLinks.Add(Me.btnSaveAndClose)
        Me.pgrAccountCodes.ItemLinks.Add(Me.btnPrintGrid)
        Me.pgrAccountCodes.ItemLinks.Add(Me.btnCalcAccounts)
        Me.pgrAccountCodes.ItemLinks.Add(Me.btnDelete)
        Me.pgrAccountCodes.ItemLinks.Add(Me.btnImport)
        Me.pgrAccountCodes.ItemLinks.Add(Me.btnUnassigned)
        Me.pgrAccountCodes.ItemLinks.Add(Me.btnShowCharts)
        Me.pgrAccountCodes.MergeOrder = 0
        Me.pgrAccountCodes.Name = "pgrAccountCodes"
        Me.pgrAccountCodes.Text = "Cost Accounts"
        '
        'pgrPayItems
        '
        Me.pgrPayItems.ItemLinks.Add(Me.btnPayItemDesc)
        Me.pgrPayItems.MergeOrder = 0
        Me.pgrPayItems.Name = "pgrPayItems"
        Me.pgrPayItems.Text = "Pay Items"
        Me.pgrPayItems.Visible = False
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 873)
        Me.RibbonStatusBar1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1631, 22)
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'frmPrjCosAcc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1631, 895)
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.IconOptions.Image = CType(resources.GetObject("frmPrjCosAcc.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmPrjCosAcc"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Cost Accounts"
        CType(Me.dgvResources, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcAccountCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvResourcesAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPayItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCostItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvQtyAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAccountCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBody.ResumeLayout(False)
        CType(Me.pnlAnalytics, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAnalytics.ResumeLayout(False)
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chtPrjEstVsAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DoughnutSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chtResourceAssignment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
