Partial Class frmPayHist
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPayHist))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.dgvBidResults = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPrjBidRes_Items_AddCoCn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidRes_Items_Bid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidRes_Items_Extension = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidRes_Items_No = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcPayItemHist = New DevExpress.XtraGrid.GridControl()
        Me.dgvPayItemHist = New DevExpress.XtraGrid.Views.Grid.GridView()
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
        Me.colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTdeId_Pay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaySub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqCnId_CmoPay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_PayItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_PayItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_PayItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_PayItem = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.colCmoCosAccId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayExcTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayRentWeekQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayRentWeekTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayRentMonthQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayRentMonthTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayFiscal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSoftCosts = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayItemAddAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLeadEstimator = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostDbId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayItemPriceAvg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayItemPriceMin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayItemPriceMax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnFillBidResults = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPayItemShowAll = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClearBidResults = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAssignClientLibrary = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAssignPayLibrary = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLibrary = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProject = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClient = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSelectCells = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFindReplace = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateCells = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOk1 = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSendToLibrary = New DevExpress.XtraBars.BarButtonItem()
        Me.btnResetLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAssignTrade = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOpenProject = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateLibraryUp = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateLib = New DevExpress.XtraBars.BarSubItem()
        Me.btnUnassignCostDB = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgPayItemHistory = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrPayItems = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrPayItemHistory = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrEditing = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgLayouts = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrLayouts = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDescription = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnLoadPayItems = New DevExpress.XtraEditors.SimpleButton()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.popPayHistory = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.RepositoryItemRibbonSearchEdit1 = New DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit()
        CType(Me.dgvBidResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcPayItemHist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPayItemHist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBody.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popPayHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRibbonSearchEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvBidResults
        '
        Me.dgvBidResults.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPrjBidRes_Items_AddCoCn, Me.colPrjBidRes_Items_Bid, Me.colPrjBidRes_Items_Extension, Me.colPrjBidRes_Items_No})
        Me.dgvBidResults.GridControl = Me.grcPayItemHist
        Me.dgvBidResults.Name = "dgvBidResults"
        Me.dgvBidResults.OptionsView.ColumnAutoWidth = False
        Me.dgvBidResults.OptionsView.ShowDetailButtons = False
        Me.dgvBidResults.OptionsView.ShowGroupPanel = False
        Me.dgvBidResults.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPrjBidRes_Items_Bid, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvBidResults.ViewCaption = "Bid Results"
        '
        'colPrjBidRes_Items_AddCoCn
        '
        Me.colPrjBidRes_Items_AddCoCn.Caption = "Bidder"
        Me.colPrjBidRes_Items_AddCoCn.FieldName = "PrjBidRes_Items_AddCoCn"
        Me.colPrjBidRes_Items_AddCoCn.Name = "colPrjBidRes_Items_AddCoCn"
        Me.colPrjBidRes_Items_AddCoCn.OptionsColumn.AllowEdit = False
        Me.colPrjBidRes_Items_AddCoCn.Visible = True
        Me.colPrjBidRes_Items_AddCoCn.VisibleIndex = 0
        Me.colPrjBidRes_Items_AddCoCn.Width = 391
        '
        'colPrjBidRes_Items_Bid
        '
        Me.colPrjBidRes_Items_Bid.Caption = "Unit Price"
        Me.colPrjBidRes_Items_Bid.DisplayFormat.FormatString = "c2"
        Me.colPrjBidRes_Items_Bid.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjBidRes_Items_Bid.FieldName = "PrjBidRes_Items_Bid"
        Me.colPrjBidRes_Items_Bid.Name = "colPrjBidRes_Items_Bid"
        Me.colPrjBidRes_Items_Bid.OptionsColumn.AllowEdit = False
        Me.colPrjBidRes_Items_Bid.Visible = True
        Me.colPrjBidRes_Items_Bid.VisibleIndex = 1
        Me.colPrjBidRes_Items_Bid.Width = 108
        '
        'colPrjBidRes_Items_Extension
        '
        Me.colPrjBidRes_Items_Extension.Caption = "Total"
        Me.colPrjBidRes_Items_Extension.DisplayFormat.FormatString = "c2"
        Me.colPrjBidRes_Items_Extension.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjBidRes_Items_Extension.FieldName = "PrjBidRes_Items_Extension"
        Me.colPrjBidRes_Items_Extension.Name = "colPrjBidRes_Items_Extension"
        Me.colPrjBidRes_Items_Extension.OptionsColumn.AllowEdit = False
        Me.colPrjBidRes_Items_Extension.Visible = True
        Me.colPrjBidRes_Items_Extension.VisibleIndex = 2
        Me.colPrjBidRes_Items_Extension.Width = 143
        '
        'colPrjBidRes_Items_No
        '
        Me.colPrjBidRes_Items_No.Caption = "Notes"
        Me.colPrjBidRes_Items_No.FieldName = "PrjBidRes_Items_No"
        Me.colPrjBidRes_Items_No.Name = "colPrjBidRes_Items_No"
        Me.colPrjBidRes_Items_No.OptionsColumn.AllowEdit = False
        Me.colPrjBidRes_Items_No.Visible = True
        Me.colPrjBidRes_Items_No.VisibleIndex = 3
        Me.colPrjBidRes_Items_No.Width = 712
        '
        'grcPayItemHist
        '
        Me.grcPayItemHist.DataMember = "Query"
        Me.grcPayItemHist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcPayItemHist.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        GridLevelNode1.LevelTemplate = Me.dgvBidResults
        GridLevelNode1.RelationName = "cmopayma_bidresults"
        Me.grcPayItemHist.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grcPayItemHist.Location = New System.Drawing.Point(0, 47)
        Me.grcPayItemHist.MainView = Me.dgvPayItemHist
        Me.grcPayItemHist.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcPayItemHist.MenuManager = Me.RibbonControl1
        Me.grcPayItemHist.Name = "grcPayItemHist"
        Me.grcPayItemHist.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grcPayItemHist.Size = New System.Drawing.Size(1448, 762)
        Me.grcPayItemHist.TabIndex = 0
        Me.grcPayItemHist.UseEmbeddedNavigator = True
        Me.grcPayItemHist.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPayItemHist, Me.dgvBidResults})
        '
        'dgvPayItemHist
        '
        Me.dgvPayItemHist.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.dgvPayItemHist.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvPayItemHist.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dgvPayItemHist.Appearance.Row.Options.UseFont = True
        Me.dgvPayItemHist.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoPayCostPlugLabUp, Me.colCmoPayCostPlugLabTot, Me.colCmoPayCostPlugEqpUp, Me.colCmoPayCostPlugEqpTot, Me.colCmoPayCostPlugMatUp, Me.colCmoPayCostPlugMatTot, Me.colCmoPayCostPlugSubUp, Me.colCmoPayCostPlugSubTot, Me.colCmoPayCostPlugOthUp, Me.colCmoPayCostPlugOthTot, Me.colCmoPayCostQuoteMatUp, Me.colCmoPayCostQuoteMatTot, Me.colCmoPayCostQuoteSubUp, Me.colCmoPayCostQuoteSubTot, Me.colCmoPayNo, Me.colCmoPayId, Me.colCmoPayCl, Me.colCmoPayDe, Me.colCmoPayQt, Me.colCmoPayTakTot, Me.colCmoPayUm, Me.colCmoPayUp, Me.colCmoPayTot, Me.colCmoPayNotes, Me.colCmoPaySchStartDate, Me.colCmoPaySchEndDate, Me.colCmoPayActStartDate, Me.colCmoPayActEndDate, Me.colCmoPayPerComplete, Me.colCmoPayCostUp, Me.colCmoPayCostTot, Me.colCmoPayDetailUp, Me.colCmoPayDetailTot, Me.colCmoPayCostQuoteUp, Me.colCmoPayCostQuote, Me.colCmoPayCostSource, Me.colCmoPayCostPlugUp, Me.colCmoPayCostPlug, Me.colCmoPayCostLab, Me.colCmoPayCostLabHr, Me.colCmoPayCostMat, Me.colCmoPayCostEqp, Me.colCmoPayCostEqpHr, Me.colCmoPayCostSub, Me.colCmoPayCostOth, Me.colCmoRetPer, Me.colCmoRetTot, Me.colCmoPayRvwStatus, Me.colCmoPaySt, Me.colCmoPaySu, Me.colCmoPaySuId, Me.colPrjMaId, Me.colCorMaId, Me.colAssetMaId, Me.colTdeId_Pay, Me.colPaySub, Me.colRfqCnId_CmoPay, Me.colAlvariaCrBy_PayItem, Me.colAlvariaCrByDa_PayItem, Me.colAlvariaMoBy_PayItem, Me.colAlvariaMoByDa_PayItem, Me.colCmoPayType, Me.colCmoPayCopyId, Me.colCmoPayUnitBal, Me.colCmoPayCostMargin, Me.colCmoPayQtyBilled, Me.colCmoPayQtyRem, Me.colCmoPayPrevBilled, Me.colCmoPayTotBilled, Me.colCmoPayTotRem, Me.colCmoPayTotBilledStoredMat, Me.colCmoPayRetTot, Me.colCmoPayUpLock, Me.colCmoCosAccId, Me.colCmoPayExcTot, Me.colCmoPayRentWeekQty, Me.colCmoPayRentWeekTotal, Me.colCmoPayRentMonthQty, Me.colCmoPayRentMonthTotal, Me.colCmoPayFiscal, Me.colSoftCosts, Me.colPayItemAddAmount, Me.colLeadEstimator, Me.colCostDbId, Me.colPayItemPriceAvg, Me.colPayItemPriceMin, Me.colPayItemPriceMax})
        Me.dgvPayItemHist.DetailHeight = 1500
        GridFormatRule1.Column = Me.colCmoPayUp
        GridFormatRule1.ColumnApplyTo = Me.colCmoPayUp
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue1.Expression = "[CmoPayUp] <= 0"
        FormatConditionRuleValue1.PredefinedName = "Red Bold Text"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.dgvPayItemHist.FormatRules.Add(GridFormatRule1)
        Me.dgvPayItemHist.GridControl = Me.grcPayItemHist
        Me.dgvPayItemHist.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayTot", Me.colCmoPayTot, "{0:c2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayCostTot", Me.colCmoPayCostTot, "{0:c2}")})
        Me.dgvPayItemHist.Name = "dgvPayItemHist"
        Me.dgvPayItemHist.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvPayItemHist.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvPayItemHist.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvPayItemHist.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvPayItemHist.OptionsDetail.AutoZoomDetail = True
        Me.dgvPayItemHist.OptionsEditForm.EditFormColumnCount = 2
        Me.dgvPayItemHist.OptionsEditForm.PopupEditFormWidth = 600
        Me.dgvPayItemHist.OptionsFind.AlwaysVisible = True
        Me.dgvPayItemHist.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvPayItemHist.OptionsMenu.ShowFooterItem = True
        Me.dgvPayItemHist.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.dgvPayItemHist.OptionsSelection.MultiSelect = True
        Me.dgvPayItemHist.OptionsView.ColumnAutoWidth = False
        Me.dgvPayItemHist.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvPayItemHist.OptionsView.RowAutoHeight = True
        Me.dgvPayItemHist.OptionsView.ShowAutoFilterRow = True
        Me.dgvPayItemHist.OptionsView.ShowDetailButtons = False
        Me.dgvPayItemHist.OptionsView.ShowFooter = True
        Me.dgvPayItemHist.OptionsView.ShowGroupPanel = False
        Me.dgvPayItemHist.OptionsView.ShowGroupPanelColumnsAsSingleRow = True
        Me.dgvPayItemHist.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.None
        Me.dgvPayItemHist.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoPayNo, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvPayItemHist.ViewCaption = "Pay Items"
        '
        'colCmoPayCostPlugLabUp
        '
        Me.colCmoPayCostPlugLabUp.Caption = "Plug Labor Unit"
        Me.colCmoPayCostPlugLabUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugLabUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugLabUp.FieldName = "CmoPayCostPlugLabUp"
        Me.colCmoPayCostPlugLabUp.MinWidth = 150
        Me.colCmoPayCostPlugLabUp.Name = "colCmoPayCostPlugLabUp"
        Me.colCmoPayCostPlugLabUp.OptionsColumn.ReadOnly = True
        Me.colCmoPayCostPlugLabUp.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colCmoPayCostPlugLabTot
        '
        Me.colCmoPayCostPlugLabTot.Caption = "Plug Labor Total"
        Me.colCmoPayCostPlugLabTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugLabTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugLabTot.FieldName = "CmoPayCostPlugLabTot"
        Me.colCmoPayCostPlugLabTot.MinWidth = 150
        Me.colCmoPayCostPlugLabTot.Name = "colCmoPayCostPlugLabTot"
        Me.colCmoPayCostPlugLabTot.OptionsColumn.ReadOnly = True
        '
        'colCmoPayCostPlugEqpUp
        '
        Me.colCmoPayCostPlugEqpUp.Caption = "Plug Equip Unit"
        Me.colCmoPayCostPlugEqpUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugEqpUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugEqpUp.FieldName = "CmoPayCostPlugEqpUp"
        Me.colCmoPayCostPlugEqpUp.MinWidth = 150
        Me.colCmoPayCostPlugEqpUp.Name = "colCmoPayCostPlugEqpUp"
        Me.colCmoPayCostPlugEqpUp.OptionsColumn.ReadOnly = True
        '
        'colCmoPayCostPlugEqpTot
        '
        Me.colCmoPayCostPlugEqpTot.Caption = "Plug Equip Total"
        Me.colCmoPayCostPlugEqpTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugEqpTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugEqpTot.FieldName = "CmoPayCostPlugEqpTot"
        Me.colCmoPayCostPlugEqpTot.MinWidth = 150
        Me.colCmoPayCostPlugEqpTot.Name = "colCmoPayCostPlugEqpTot"
        Me.colCmoPayCostPlugEqpTot.OptionsColumn.ReadOnly = True
        '
        'colCmoPayCostPlugMatUp
        '
        Me.colCmoPayCostPlugMatUp.Caption = "Plug Material Unit"
        Me.colCmoPayCostPlugMatUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugMatUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugMatUp.FieldName = "CmoPayCostPlugMatUp"
        Me.colCmoPayCostPlugMatUp.MinWidth = 150
        Me.colCmoPayCostPlugMatUp.Name = "colCmoPayCostPlugMatUp"
        Me.colCmoPayCostPlugMatUp.OptionsColumn.ReadOnly = True
        '
        'colCmoPayCostPlugMatTot
        '
        Me.colCmoPayCostPlugMatTot.Caption = "Plug Material Total"
        Me.colCmoPayCostPlugMatTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugMatTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugMatTot.FieldName = "CmoPayCostPlugMatTot"
        Me.colCmoPayCostPlugMatTot.MinWidth = 150
        Me.colCmoPayCostPlugMatTot.Name = "colCmoPayCostPlugMatTot"
        Me.colCmoPayCostPlugMatTot.OptionsColumn.ReadOnly = True
        '
        'colCmoPayCostPlugSubUp
        '
        Me.colCmoPayCostPlugSubUp.Caption = "Plug Sub Unit"
        Me.colCmoPayCostPlugSubUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugSubUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugSubUp.FieldName = "CmoPayCostPlugSubUp"
        Me.colCmoPayCostPlugSubUp.MinWidth = 150
        Me.colCmoPayCostPlugSubUp.Name = "colCmoPayCostPlugSubUp"
        Me.colCmoPayCostPlugSubUp.OptionsColumn.ReadOnly = True
        '
        'colCmoPayCostPlugSubTot
        '
        Me.colCmoPayCostPlugSubTot.Caption = "Plug Sub Total"
        Me.colCmoPayCostPlugSubTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugSubTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugSubTot.FieldName = "CmoPayCostPlugSubTot"
        Me.colCmoPayCostPlugSubTot.MinWidth = 150
        Me.colCmoPayCostPlugSubTot.Name = "colCmoPayCostPlugSubTot"
        Me.colCmoPayCostPlugSubTot.OptionsColumn.ReadOnly = True
        '
        'colCmoPayCostPlugOthUp
        '
        Me.colCmoPayCostPlugOthUp.Caption = "Plug Other Unit"
        Me.colCmoPayCostPlugOthUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugOthUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugOthUp.FieldName = "CmoPayCostPlugOthUp"
        Me.colCmoPayCostPlugOthUp.MinWidth = 150
        Me.colCmoPayCostPlugOthUp.Name = "colCmoPayCostPlugOthUp"
        Me.colCmoPayCostPlugOthUp.OptionsColumn.ReadOnly = True
        '
        'colCmoPayCostPlugOthTot
        '
        Me.colCmoPayCostPlugOthTot.Caption = "Plug Other Total"
        Me.colCmoPayCostPlugOthTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostPlugOthTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostPlugOthTot.FieldName = "CmoPayCostPlugOthTot"
        Me.colCmoPayCostPlugOthTot.MinWidth = 150
        Me.colCmoPayCostPlugOthTot.Name = "colCmoPayCostPlugOthTot"
        Me.colCmoPayCostPlugOthTot.OptionsColumn.ReadOnly = True
        '
        'colCmoPayCostQuoteMatUp
        '
        Me.colCmoPayCostQuoteMatUp.Caption = "Quote Material Unit"
        Me.colCmoPayCostQuoteMatUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostQuoteMatUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostQuoteMatUp.FieldName = "CmoPayCostQuoteMatUp"
        Me.colCmoPayCostQuoteMatUp.Name = "colCmoPayCostQuoteMatUp"
        Me.colCmoPayCostQuoteMatUp.OptionsColumn.ReadOnly = True
        '
        'colCmoPayCostQuoteMatTot
        '
        Me.colCmoPayCostQuoteMatTot.Caption = "Quote Material Total"
        Me.colCmoPayCostQuoteMatTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostQuoteMatTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostQuoteMatTot.FieldName = "CmoPayCostQuoteMatTot"
        Me.colCmoPayCostQuoteMatTot.Name = "colCmoPayCostQuoteMatTot"
        Me.colCmoPayCostQuoteMatTot.OptionsColumn.ReadOnly = True
        '
        'colCmoPayCostQuoteSubUp
        '
        Me.colCmoPayCostQuoteSubUp.Caption = "Quote Sub Unit"
        Me.colCmoPayCostQuoteSubUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostQuoteSubUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostQuoteSubUp.FieldName = "CmoPayCostQuoteSubUp"
        Me.colCmoPayCostQuoteSubUp.Name = "colCmoPayCostQuoteSubUp"
        Me.colCmoPayCostQuoteSubUp.OptionsColumn.ReadOnly = True
        '
        'colCmoPayCostQuoteSubTot
        '
        Me.colCmoPayCostQuoteSubTot.Caption = "Quote Sub Total"
        Me.colCmoPayCostQuoteSubTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostQuoteSubTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostQuoteSubTot.FieldName = "CmoPayCostQuoteSubTot"
        Me.colCmoPayCostQuoteSubTot.Name = "colCmoPayCostQuoteSubTot"
        Me.colCmoPayCostQuoteSubTot.OptionsColumn.ReadOnly = True
        '
        'colCmoPayNo
        '
        Me.colCmoPayNo.Caption = "Pay Item No."
        Me.colCmoPayNo.FieldName = "CmoPayNo"
        Me.colCmoPayNo.MinWidth = 23
        Me.colCmoPayNo.Name = "colCmoPayNo"
        Me.colCmoPayNo.OptionsColumn.ReadOnly = True
        Me.colCmoPayNo.Visible = True
        Me.colCmoPayNo.VisibleIndex = 1
        Me.colCmoPayNo.Width = 108
        '
        'colCmoPayId
        '
        Me.colCmoPayId.Caption = "Pay Item Id"
        Me.colCmoPayId.FieldName = "CmoPayId"
        Me.colCmoPayId.MinWidth = 23
        Me.colCmoPayId.Name = "colCmoPayId"
        Me.colCmoPayId.OptionsColumn.AllowEdit = False
        Me.colCmoPayId.OptionsColumn.ReadOnly = True
        Me.colCmoPayId.Width = 146
        '
        'colCmoPayCl
        '
        Me.colCmoPayCl.Caption = "Pay Item Client No."
        Me.colCmoPayCl.FieldName = "CmoPayCl"
        Me.colCmoPayCl.MinWidth = 23
        Me.colCmoPayCl.Name = "colCmoPayCl"
        Me.colCmoPayCl.OptionsColumn.ReadOnly = True
        Me.colCmoPayCl.Width = 153
        '
        'colCmoPayDe
        '
        Me.colCmoPayDe.Caption = "Description"
        Me.colCmoPayDe.FieldName = "CmoPayDe"
        Me.colCmoPayDe.MinWidth = 23
        Me.colCmoPayDe.Name = "colCmoPayDe"
        Me.colCmoPayDe.OptionsColumn.ReadOnly = True
        Me.colCmoPayDe.OptionsEditForm.ColumnSpan = 2
        Me.colCmoPayDe.Visible = True
        Me.colCmoPayDe.VisibleIndex = 2
        Me.colCmoPayDe.Width = 369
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
        Me.colCmoPayQt.OptionsColumn.ReadOnly = True
        Me.colCmoPayQt.Visible = True
        Me.colCmoPayQt.VisibleIndex = 3
        Me.colCmoPayQt.Width = 120
        '
        'colCmoPayTakTot
        '
        Me.colCmoPayTakTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayTakTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayTakTot.Caption = "Takeoff Qty"
        Me.colCmoPayTakTot.FieldName = "CmoPayTakTot"
        Me.colCmoPayTakTot.MinWidth = 23
        Me.colCmoPayTakTot.Name = "colCmoPayTakTot"
        Me.colCmoPayTakTot.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayUm.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayUp.OptionsColumn.ReadOnly = True
        Me.colCmoPayUp.Visible = True
        Me.colCmoPayUp.VisibleIndex = 6
        Me.colCmoPayUp.Width = 125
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
        Me.colCmoPayTot.OptionsColumn.ReadOnly = True
        Me.colCmoPayTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayTot", "{0:c2}")})
        Me.colCmoPayTot.Width = 134
        '
        'colCmoPayNotes
        '
        Me.colCmoPayNotes.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayNotes.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayNotes.Caption = "Notes"
        Me.colCmoPayNotes.FieldName = "CmoPayNotes"
        Me.colCmoPayNotes.MinWidth = 23
        Me.colCmoPayNotes.Name = "colCmoPayNotes"
        Me.colCmoPayNotes.OptionsColumn.ReadOnly = True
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
        Me.colCmoPaySchStartDate.OptionsColumn.ReadOnly = True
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
        Me.colCmoPaySchEndDate.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayActStartDate.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayActEndDate.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayPerComplete.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayCostUp.OptionsColumn.ReadOnly = True
        Me.colCmoPayCostUp.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoPayCostUp.Width = 121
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
        Me.colCmoPayCostTot.OptionsColumn.ReadOnly = True
        Me.colCmoPayCostTot.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoPayCostTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayCostTot", "{0:c2}")})
        Me.colCmoPayCostTot.Width = 143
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
        Me.colCmoPayDetailUp.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayDetailTot.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayCostQuoteUp.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayCostQuote.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayCostSource.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayCostPlugUp.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayCostPlug.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayCostLab.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayCostLabHr.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayCostMat.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayCostEqp.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayCostEqpHr.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayCostSub.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayCostOth.OptionsColumn.ReadOnly = True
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
        Me.colCmoRetPer.OptionsColumn.ReadOnly = True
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
        Me.colCmoRetTot.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayRvwStatus.OptionsColumn.ReadOnly = True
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
        Me.colCmoPaySt.OptionsColumn.ReadOnly = True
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
        Me.colCmoPaySu.OptionsColumn.ReadOnly = True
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
        Me.colCmoPaySuId.OptionsColumn.AllowEdit = False
        Me.colCmoPaySuId.OptionsColumn.ReadOnly = True
        Me.colCmoPaySuId.Width = 87
        '
        'colPrjMaId
        '
        Me.colPrjMaId.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaId.Caption = "Project"
        Me.colPrjMaId.FieldName = "PrjMaIdDesc"
        Me.colPrjMaId.MinWidth = 23
        Me.colPrjMaId.Name = "colPrjMaId"
        Me.colPrjMaId.OptionsColumn.AllowEdit = False
        Me.colPrjMaId.OptionsColumn.ReadOnly = True
        Me.colPrjMaId.OptionsFilter.AllowFilter = False
        Me.colPrjMaId.Visible = True
        Me.colPrjMaId.VisibleIndex = 0
        Me.colPrjMaId.Width = 358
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
        Me.colCorMaId.OptionsColumn.ReadOnly = True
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
        Me.colAssetMaId.OptionsColumn.ReadOnly = True
        Me.colAssetMaId.Width = 87
        '
        'colTdeId_Pay
        '
        Me.colTdeId_Pay.AppearanceHeader.Options.UseTextOptions = True
        Me.colTdeId_Pay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTdeId_Pay.Caption = "Trade"
        Me.colTdeId_Pay.FieldName = "TdeId"
        Me.colTdeId_Pay.MinWidth = 23
        Me.colTdeId_Pay.Name = "colTdeId_Pay"
        Me.colTdeId_Pay.OptionsColumn.AllowEdit = False
        Me.colTdeId_Pay.OptionsColumn.ReadOnly = True
        Me.colTdeId_Pay.Width = 87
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
        Me.colPaySub.OptionsColumn.ReadOnly = True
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
        Me.colRfqCnId_CmoPay.OptionsColumn.ReadOnly = True
        Me.colRfqCnId_CmoPay.Width = 87
        '
        'colAlvariaCrBy_PayItem
        '
        Me.colAlvariaCrBy_PayItem.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaCrBy_PayItem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaCrBy_PayItem.Caption = "Created By"
        Me.colAlvariaCrBy_PayItem.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_PayItem.MinWidth = 23
        Me.colAlvariaCrBy_PayItem.Name = "colAlvariaCrBy_PayItem"
        Me.colAlvariaCrBy_PayItem.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrBy_PayItem.OptionsColumn.ReadOnly = True
        Me.colAlvariaCrBy_PayItem.Width = 87
        '
        'colAlvariaCrByDa_PayItem
        '
        Me.colAlvariaCrByDa_PayItem.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaCrByDa_PayItem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaCrByDa_PayItem.Caption = "Created Date"
        Me.colAlvariaCrByDa_PayItem.DisplayFormat.FormatString = "G"
        Me.colAlvariaCrByDa_PayItem.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaCrByDa_PayItem.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_PayItem.MinWidth = 23
        Me.colAlvariaCrByDa_PayItem.Name = "colAlvariaCrByDa_PayItem"
        Me.colAlvariaCrByDa_PayItem.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrByDa_PayItem.OptionsColumn.ReadOnly = True
        Me.colAlvariaCrByDa_PayItem.Width = 87
        '
        'colAlvariaMoBy_PayItem
        '
        Me.colAlvariaMoBy_PayItem.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaMoBy_PayItem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaMoBy_PayItem.Caption = "Modified By"
        Me.colAlvariaMoBy_PayItem.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_PayItem.MinWidth = 23
        Me.colAlvariaMoBy_PayItem.Name = "colAlvariaMoBy_PayItem"
        Me.colAlvariaMoBy_PayItem.OptionsColumn.AllowEdit = False
        Me.colAlvariaMoBy_PayItem.OptionsColumn.ReadOnly = True
        Me.colAlvariaMoBy_PayItem.Width = 87
        '
        'colAlvariaMoByDa_PayItem
        '
        Me.colAlvariaMoByDa_PayItem.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaMoByDa_PayItem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaMoByDa_PayItem.Caption = "Modified Date"
        Me.colAlvariaMoByDa_PayItem.DisplayFormat.FormatString = "G"
        Me.colAlvariaMoByDa_PayItem.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaMoByDa_PayItem.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_PayItem.MinWidth = 23
        Me.colAlvariaMoByDa_PayItem.Name = "colAlvariaMoByDa_PayItem"
        Me.colAlvariaMoByDa_PayItem.OptionsColumn.AllowEdit = False
        Me.colAlvariaMoByDa_PayItem.OptionsColumn.ReadOnly = True
        Me.colAlvariaMoByDa_PayItem.Width = 87
        '
        'colCmoPayType
        '
        Me.colCmoPayType.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayType.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayType.Caption = "Pay Type"
        Me.colCmoPayType.FieldName = "CmoPayType"
        Me.colCmoPayType.MinWidth = 23
        Me.colCmoPayType.Name = "colCmoPayType"
        Me.colCmoPayType.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayCopyId.OptionsColumn.ReadOnly = True
        Me.colCmoPayCopyId.Width = 87
        '
        'colCmoPayUnitBal
        '
        Me.colCmoPayUnitBal.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayUnitBal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayUnitBal.Caption = "Balanced Price"
        Me.colCmoPayUnitBal.DisplayFormat.FormatString = "c2"
        Me.colCmoPayUnitBal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayUnitBal.FieldName = "CmoPayUnitBal"
        Me.colCmoPayUnitBal.MinWidth = 23
        Me.colCmoPayUnitBal.Name = "colCmoPayUnitBal"
        Me.colCmoPayUnitBal.OptionsColumn.AllowEdit = False
        Me.colCmoPayUnitBal.OptionsColumn.ReadOnly = True
        Me.colCmoPayUnitBal.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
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
        Me.colCmoPayCostMargin.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayQtyBilled.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayQtyRem.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayPrevBilled.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayTotBilled.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayTotRem.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayTotBilledStoredMat.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayRetTot.OptionsColumn.ReadOnly = True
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
        Me.colCmoPayUpLock.OptionsColumn.AllowEdit = False
        Me.colCmoPayUpLock.OptionsColumn.ReadOnly = True
        Me.colCmoPayUpLock.Width = 87
        '
        'colCmoCosAccId
        '
        Me.colCmoCosAccId.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosAccId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosAccId.Caption = "Cost Account"
        Me.colCmoCosAccId.FieldName = "CmoCosAccId"
        Me.colCmoCosAccId.MinWidth = 23
        Me.colCmoCosAccId.Name = "colCmoCosAccId"
        Me.colCmoCosAccId.OptionsColumn.ReadOnly = True
        Me.colCmoCosAccId.Width = 87
        '
        'colCmoPayExcTot
        '
        Me.colCmoPayExcTot.Caption = "Exclude from Total"
        Me.colCmoPayExcTot.FieldName = "CmoPayExcTot"
        Me.colCmoPayExcTot.Name = "colCmoPayExcTot"
        Me.colCmoPayExcTot.OptionsColumn.ReadOnly = True
        '
        'colCmoPayRentWeekQty
        '
        Me.colCmoPayRentWeekQty.Caption = "Weekly Rental Qty"
        Me.colCmoPayRentWeekQty.DisplayFormat.FormatString = "n0"
        Me.colCmoPayRentWeekQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayRentWeekQty.FieldName = "CmoPayRentWeekQty"
        Me.colCmoPayRentWeekQty.Name = "colCmoPayRentWeekQty"
        Me.colCmoPayRentWeekQty.OptionsColumn.ReadOnly = True
        '
        'colCmoPayRentWeekTotal
        '
        Me.colCmoPayRentWeekTotal.Caption = "Weekly Rent Total"
        Me.colCmoPayRentWeekTotal.DisplayFormat.FormatString = "c2"
        Me.colCmoPayRentWeekTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayRentWeekTotal.FieldName = "CmoPayRentWeekTotal"
        Me.colCmoPayRentWeekTotal.Name = "colCmoPayRentWeekTotal"
        Me.colCmoPayRentWeekTotal.OptionsColumn.ReadOnly = True
        '
        'colCmoPayRentMonthQty
        '
        Me.colCmoPayRentMonthQty.Caption = "Monthly Rental Qty"
        Me.colCmoPayRentMonthQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayRentMonthQty.FieldName = "CmoPayRentMonthQty"
        Me.colCmoPayRentMonthQty.Name = "colCmoPayRentMonthQty"
        Me.colCmoPayRentMonthQty.OptionsColumn.ReadOnly = True
        '
        'colCmoPayRentMonthTotal
        '
        Me.colCmoPayRentMonthTotal.Caption = "Monthly Rental Total"
        Me.colCmoPayRentMonthTotal.DisplayFormat.FormatString = "c2"
        Me.colCmoPayRentMonthTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayRentMonthTotal.FieldName = "CmoPayRentMonthTotal"
        Me.colCmoPayRentMonthTotal.Name = "colCmoPayRentMonthTotal"
        Me.colCmoPayRentMonthTotal.OptionsColumn.ReadOnly = True
        '
        'colCmoPayFiscal
        '
        Me.colCmoPayFiscal.Caption = "Fiscal Year"
        Me.colCmoPayFiscal.FieldName = "CmoPayFiscal"
        Me.colCmoPayFiscal.Name = "colCmoPayFiscal"
        Me.colCmoPayFiscal.OptionsColumn.ReadOnly = True
        '
        'colSoftCosts
        '
        Me.colSoftCosts.Caption = "Allocated Soft Costs"
        Me.colSoftCosts.DisplayFormat.FormatString = "c2"
        Me.colSoftCosts.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSoftCosts.FieldName = "PayItemSoftCostAmount"
        Me.colSoftCosts.MinWidth = 125
        Me.colSoftCosts.Name = "colSoftCosts"
        Me.colSoftCosts.OptionsColumn.ReadOnly = True
        Me.colSoftCosts.Width = 125
        '
        'colPayItemAddAmount
        '
        Me.colPayItemAddAmount.Caption = "Soft Cost"
        Me.colPayItemAddAmount.DisplayFormat.FormatString = "c2"
        Me.colPayItemAddAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPayItemAddAmount.FieldName = "PayItemSoftCostAmount"
        Me.colPayItemAddAmount.Name = "colPayItemAddAmount"
        Me.colPayItemAddAmount.OptionsColumn.ReadOnly = True
        Me.colPayItemAddAmount.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colLeadEstimator
        '
        Me.colLeadEstimator.Caption = "Lead Estimator"
        Me.colLeadEstimator.FieldName = "LeadEstimator"
        Me.colLeadEstimator.MinWidth = 125
        Me.colLeadEstimator.Name = "colLeadEstimator"
        Me.colLeadEstimator.OptionsColumn.ReadOnly = True
        '
        'colCostDbId
        '
        Me.colCostDbId.Caption = "Cost DB Id"
        Me.colCostDbId.FieldName = "CmoPayLibId"
        Me.colCostDbId.Name = "colCostDbId"
        Me.colCostDbId.OptionsColumn.ReadOnly = True
        Me.colCostDbId.Width = 125
        '
        'colPayItemPriceAvg
        '
        Me.colPayItemPriceAvg.Caption = "Unit Price Avg"
        Me.colPayItemPriceAvg.DisplayFormat.FormatString = "c2"
        Me.colPayItemPriceAvg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPayItemPriceAvg.FieldName = "PayItemPriceAvg"
        Me.colPayItemPriceAvg.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colPayItemPriceAvg.Name = "colPayItemPriceAvg"
        Me.colPayItemPriceAvg.OptionsColumn.ReadOnly = True
        Me.colPayItemPriceAvg.Visible = True
        Me.colPayItemPriceAvg.VisibleIndex = 7
        Me.colPayItemPriceAvg.Width = 125
        '
        'colPayItemPriceMin
        '
        Me.colPayItemPriceMin.Caption = "Unit Price Min"
        Me.colPayItemPriceMin.DisplayFormat.FormatString = "c2"
        Me.colPayItemPriceMin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPayItemPriceMin.FieldName = "PayItemPriceMin"
        Me.colPayItemPriceMin.Name = "colPayItemPriceMin"
        Me.colPayItemPriceMin.OptionsColumn.ReadOnly = True
        Me.colPayItemPriceMin.Visible = True
        Me.colPayItemPriceMin.VisibleIndex = 8
        Me.colPayItemPriceMin.Width = 125
        '
        'colPayItemPriceMax
        '
        Me.colPayItemPriceMax.Caption = "Unit Price Max"
        Me.colPayItemPriceMax.DisplayFormat.FormatString = "c2"
        Me.colPayItemPriceMax.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPayItemPriceMax.FieldName = "PayItemPriceMax"
        Me.colPayItemPriceMax.Name = "colPayItemPriceMax"
        Me.colPayItemPriceMax.OptionsColumn.ReadOnly = True
        Me.colPayItemPriceMax.Visible = True
        Me.colPayItemPriceMax.VisibleIndex = 9
        Me.colPayItemPriceMax.Width = 125
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnFillBidResults, Me.btnPayItemShowAll, Me.btnClearBidResults, Me.btnAssignClientLibrary, Me.btnAssignPayLibrary, Me.btnLibrary, Me.btnProject, Me.btnClient, Me.btnSelectCells, Me.btnFindReplace, Me.btnUpdateCells, Me.btnOk1, Me.bbtnCancel, Me.btnSendToLibrary, Me.btnResetLayout, Me.btnAssignTrade, Me.btnOpenProject, Me.btnRefresh, Me.btnUpdateLibraryUp, Me.btnUpdateLib, Me.btnUnassignCostDB})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.RibbonControl1.MaxItemId = 26
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgPayItemHistory, Me.rpgLayouts})
        Me.RibbonControl1.Size = New System.Drawing.Size(1448, 168)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'btnFillBidResults
        '
        Me.btnFillBidResults.Caption = "Fill Bid Results"
        Me.btnFillBidResults.Id = 1
        Me.btnFillBidResults.ImageOptions.SvgImage = CType(resources.GetObject("btnFillBidResults.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnFillBidResults.Name = "btnFillBidResults"
        '
        'btnPayItemShowAll
        '
        Me.btnPayItemShowAll.Caption = "Show All Pay Items"
        Me.btnPayItemShowAll.Id = 3
        Me.btnPayItemShowAll.ImageOptions.SvgImage = CType(resources.GetObject("btnPayItemShowAll.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPayItemShowAll.Name = "btnPayItemShowAll"
        '
        'btnClearBidResults
        '
        Me.btnClearBidResults.Caption = "Clear Bid Results"
        Me.btnClearBidResults.Id = 5
        Me.btnClearBidResults.ImageOptions.SvgImage = CType(resources.GetObject("btnClearBidResults.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnClearBidResults.Name = "btnClearBidResults"
        '
        'btnAssignClientLibrary
        '
        Me.btnAssignClientLibrary.Caption = "Assign to Client Library"
        Me.btnAssignClientLibrary.Id = 6
        Me.btnAssignClientLibrary.ImageOptions.SvgImage = CType(resources.GetObject("btnAssignClientLibrary.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAssignClientLibrary.Name = "btnAssignClientLibrary"
        Me.btnAssignClientLibrary.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnAssignPayLibrary
        '
        Me.btnAssignPayLibrary.Caption = "Assign to Cost DB"
        Me.btnAssignPayLibrary.Id = 7
        Me.btnAssignPayLibrary.ImageOptions.SvgImage = CType(resources.GetObject("btnAssignPayLibrary.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAssignPayLibrary.Name = "btnAssignPayLibrary"
        '
        'btnLibrary
        '
        Me.btnLibrary.Caption = "Template"
        Me.btnLibrary.Id = 8
        Me.btnLibrary.ImageOptions.SvgImage = CType(resources.GetObject("btnLibrary.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnLibrary.Name = "btnLibrary"
        '
        'btnProject
        '
        Me.btnProject.Caption = "Select Project"
        Me.btnProject.Id = 9
        Me.btnProject.ImageOptions.SvgImage = CType(resources.GetObject("btnProject.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnProject.Name = "btnProject"
        '
        'btnClient
        '
        Me.btnClient.Caption = "Client Code"
        Me.btnClient.Id = 10
        Me.btnClient.ImageOptions.SvgImage = CType(resources.GetObject("btnClient.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnClient.Name = "btnClient"
        Me.btnClient.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnSelectCells
        '
        Me.btnSelectCells.Caption = "Select Cells"
        Me.btnSelectCells.Id = 11
        Me.btnSelectCells.ImageOptions.SvgImage = CType(resources.GetObject("btnSelectCells.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSelectCells.Name = "btnSelectCells"
        '
        'btnFindReplace
        '
        Me.btnFindReplace.Caption = "Find/Replace"
        Me.btnFindReplace.Id = 12
        Me.btnFindReplace.ImageOptions.SvgImage = CType(resources.GetObject("btnFindReplace.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnFindReplace.Name = "btnFindReplace"
        '
        'btnUpdateCells
        '
        Me.btnUpdateCells.Caption = "Update Cells"
        Me.btnUpdateCells.Id = 13
        Me.btnUpdateCells.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateCells.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateCells.Name = "btnUpdateCells"
        '
        'btnOk1
        '
        Me.btnOk1.Caption = "OK"
        Me.btnOk1.Id = 15
        Me.btnOk1.ImageOptions.SvgImage = CType(resources.GetObject("btnOk1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOk1.Name = "btnOk1"
        '
        'bbtnCancel
        '
        Me.bbtnCancel.Caption = "Cancel"
        Me.bbtnCancel.Id = 16
        Me.bbtnCancel.ImageOptions.SvgImage = CType(resources.GetObject("bbtnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.bbtnCancel.Name = "bbtnCancel"
        '
        'btnSendToLibrary
        '
        Me.btnSendToLibrary.Caption = "Update Cost DB"
        Me.btnSendToLibrary.Id = 17
        Me.btnSendToLibrary.ImageOptions.SvgImage = CType(resources.GetObject("btnSendToLibrary.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSendToLibrary.Name = "btnSendToLibrary"
        '
        'btnResetLayout
        '
        Me.btnResetLayout.Caption = "Reset Layout"
        Me.btnResetLayout.Id = 19
        Me.btnResetLayout.ImageOptions.SvgImage = CType(resources.GetObject("btnResetLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnResetLayout.Name = "btnResetLayout"
        '
        'btnAssignTrade
        '
        Me.btnAssignTrade.Caption = "Assign Trade"
        Me.btnAssignTrade.Id = 20
        Me.btnAssignTrade.ImageOptions.SvgImage = CType(resources.GetObject("btnAssignTrade.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAssignTrade.Name = "btnAssignTrade"
        '
        'btnOpenProject
        '
        Me.btnOpenProject.Caption = "Go To Project"
        Me.btnOpenProject.Id = 21
        Me.btnOpenProject.ImageOptions.SvgImage = CType(resources.GetObject("btnOpenProject.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOpenProject.Name = "btnOpenProject"
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.Id = 22
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Name = "btnRefresh"
        '
        'btnUpdateLibraryUp
        '
        Me.btnUpdateLibraryUp.Caption = "Unit Price"
        Me.btnUpdateLibraryUp.Id = 23
        Me.btnUpdateLibraryUp.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateLibraryUp.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateLibraryUp.Name = "btnUpdateLibraryUp"
        '
        'btnUpdateLib
        '
        Me.btnUpdateLib.Caption = "Update Library"
        Me.btnUpdateLib.Id = 24
        Me.btnUpdateLib.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnUpdateLibraryUp)})
        Me.btnUpdateLib.Name = "btnUpdateLib"
        Me.btnUpdateLib.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnUnassignCostDB
        '
        Me.btnUnassignCostDB.Caption = "Unassign Cost DB"
        Me.btnUnassignCostDB.Id = 25
        Me.btnUnassignCostDB.ImageOptions.SvgImage = CType(resources.GetObject("btnUnassignCostDB.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUnassignCostDB.Name = "btnUnassignCostDB"
        '
        'rpgPayItemHistory
        '
        Me.rpgPayItemHistory.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog, Me.pgrPayItems, Me.pgrPayItemHistory, Me.pgrEditing})
        Me.rpgPayItemHistory.MergeOrder = 0
        Me.rpgPayItemHistory.Name = "rpgPayItemHistory"
        Me.rpgPayItemHistory.Text = "Home"
        '
        'pgrDialog
        '
        Me.pgrDialog.ItemLinks.Add(Me.btnOk1)
        Me.pgrDialog.ItemLinks.Add(Me.bbtnCancel)
        Me.pgrDialog.Name = "pgrDialog"
        Me.pgrDialog.Text = "Dialog"
        Me.pgrDialog.Visible = False
        '
        'pgrPayItems
        '
        Me.pgrPayItems.ItemLinks.Add(Me.btnLibrary)
        Me.pgrPayItems.ItemLinks.Add(Me.btnProject)
        Me.pgrPayItems.ItemLinks.Add(Me.btnPayItemShowAll)
        Me.pgrPayItems.ItemLinks.Add(Me.btnAssignPayLibrary)
        Me.pgrPayItems.ItemLinks.Add(Me.btnSendToLibrary)
        Me.pgrPayItems.ItemLinks.Add(Me.btnUnassignCostDB)
        Me.pgrPayItems.ItemLinks.Add(Me.btnRefresh)
        Me.pgrPayItems.ItemLinks.Add(Me.btnUpdateLib)
        Me.pgrPayItems.MergeOrder = 0
        Me.pgrPayItems.Name = "pgrPayItems"
        Me.pgrPayItems.Text = "Pay Items"
        '
        'pgrPayItemHistory
        '
        Me.pgrPayItemHistory.ItemLinks.Add(Me.btnFillBidResults)
        Me.pgrPayItemHistory.ItemLinks.Add(Me.btnClearBidResults)
        Me.pgrPayItemHistory.MergeOrder = 0
        Me.pgrPayItemHistory.Name = "pgrPayItemHistory"
        Me.pgrPayItemHistory.Text = "Pay Item History"
        Me.pgrPayItemHistory.Visible = False
        '
        'pgrEditing
        '
        Me.pgrEditing.ItemLinks.Add(Me.btnOpenProject)
        Me.pgrEditing.ItemLinks.Add(Me.btnAssignTrade)
        Me.pgrEditing.ItemLinks.Add(Me.btnSelectCells)
        Me.pgrEditing.ItemLinks.Add(Me.btnFindReplace)
        Me.pgrEditing.ItemLinks.Add(Me.btnUpdateCells)
        Me.pgrEditing.MergeOrder = 0
        Me.pgrEditing.Name = "pgrEditing"
        Me.pgrEditing.Text = "Editing"
        '
        'rpgLayouts
        '
        Me.rpgLayouts.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrLayouts})
        Me.rpgLayouts.Name = "rpgLayouts"
        Me.rpgLayouts.Text = "Layouts"
        '
        'pgrLayouts
        '
        Me.pgrLayouts.ItemLinks.Add(Me.btnResetLayout)
        Me.pgrLayouts.Name = "pgrLayouts"
        Me.pgrLayouts.Text = "Pay Item History"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 977)
        Me.RibbonStatusBar1.Margin = New System.Windows.Forms.Padding(4)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1448, 22)
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.grcPayItemHist)
        Me.pnlBody.Controls.Add(Me.PanelControl1)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(0, 168)
        Me.pnlBody.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(1448, 809)
        Me.pnlBody.TabIndex = 5
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.txtDescription)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.btnLoadPayItems)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1448, 47)
        Me.PanelControl1.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(729, 6)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(219, 30)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "*Searching all Pay Items can be slow"
        '
        'txtDescription
        '
        Me.txtDescription.EditValue = ""
        Me.txtDescription.Location = New System.Drawing.Point(162, 5)
        Me.txtDescription.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDescription.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDescription.Properties.AutoHeight = False
        Me.txtDescription.Size = New System.Drawing.Size(427, 30)
        Me.txtDescription.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(13, 5)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(144, 30)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Description Search:"
        '
        'btnLoadPayItems
        '
        Me.btnLoadPayItems.Location = New System.Drawing.Point(595, 6)
        Me.btnLoadPayItems.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnLoadPayItems.Name = "btnLoadPayItems"
        Me.btnLoadPayItems.Size = New System.Drawing.Size(128, 30)
        Me.btnLoadPayItems.TabIndex = 1
        Me.btnLoadPayItems.Text = "Load Pay Items"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'popPayHistory
        '
        Me.popPayHistory.ItemLinks.Add(Me.btnSendToLibrary)
        Me.popPayHistory.ItemLinks.Add(Me.btnUnassignCostDB)
        Me.popPayHistory.ItemLinks.Add(Me.btnAssignPayLibrary)
        Me.popPayHistory.ItemLinks.Add(Me.btnAssignTrade)
        Me.popPayHistory.ItemLinks.Add(Me.btnFillBidResults)
        Me.popPayHistory.ItemLinks.Add(Me.btnUpdateCells)
        Me.popPayHistory.ItemLinks.Add(Me.btnFindReplace)
        Me.popPayHistory.Name = "popPayHistory"
        Me.popPayHistory.Ribbon = Me.RibbonControl1
        '
        'RepositoryItemRibbonSearchEdit1
        '
        Me.RepositoryItemRibbonSearchEdit1.AllowFocused = False
        Me.RepositoryItemRibbonSearchEdit1.AutoHeight = False
        Me.RepositoryItemRibbonSearchEdit1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        EditorButtonImageOptions1.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        EditorButtonImageOptions1.SvgImage = CType(resources.GetObject("EditorButtonImageOptions1.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.RepositoryItemRibbonSearchEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, True, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default]), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.RepositoryItemRibbonSearchEdit1.Name = "RepositoryItemRibbonSearchEdit1"
        Me.RepositoryItemRibbonSearchEdit1.NullText = "Search"
        '
        'frmPayHist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1448, 999)
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmPayHist.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.Image = CType(resources.GetObject("frmPayHist.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmPayHist"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Pay Item History"
        CType(Me.dgvBidResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcPayItemHist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPayItemHist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBody.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popPayHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRibbonSearchEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
