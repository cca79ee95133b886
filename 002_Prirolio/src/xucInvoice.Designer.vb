Partial Class xucInvoice
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xucInvoice))
        Me.dgvCurBilling = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCurAriItemId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurAriItemQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurAriItemNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colCurAriItemDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurAriItemTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurAriItemTotStoredMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurAriItemRetTotStoredMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurAriItemRetTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcBilling = New DevExpress.XtraGrid.GridControl()
        Me.dgvBillingHistory = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colHisAriItemId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHisAriItemQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHisAriItemDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHisAriItemTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHisAriItemTotStoredMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHisAriItemRetTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHisAriItemRetTotStoredMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHisAriItemNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHisAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHisAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHisAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHisAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHisAriMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgvBilling = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAriItemQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayQtyBilled = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriItemTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriItemTotStoredMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriItemType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId_Prj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayClId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCl = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayQt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayPerComplete = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPaySuId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemOrigination = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayPrevQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayQtyRem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayPrevBilled = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayTotBilled = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayTotBilledStoredMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayTotRem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayRetTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPaySchTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPaySchRem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayPerBilled = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnBillSelected = New DevExpress.XtraBars.BarButtonItem()
        Me.btnApproveInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateBillingCalcs = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPreviewInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRptAIA = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefreshWorkOrders = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSubmitInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInvPayment = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSendInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.btnShowUnbilled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnShowAllItems = New DevExpress.XtraBars.BarButtonItem()
        Me.btnShowCurrentBilling = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRejectInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBillRemaining = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgInvoice = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrInvoice = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrItems = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrQuickBill = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.grcInvoice = New DevExpress.XtraGrid.GridControl()
        Me.dgvInvoice = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAriMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaSubTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaNu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaPayPeriod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaDateThru = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaSubBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaTotStoredMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaRetPer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaRetTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaPrjRem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaInvTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaPrjContract = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaRetTotStoredMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaPrjTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaDateBegin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaDatePaid = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.dgvCurBilling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcBilling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvBillingHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvBilling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvCurBilling
        '
        Me.dgvCurBilling.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCurAriItemId, Me.colCurAriItemQty, Me.colCurAriItemNotes, Me.colCurAriItemDate, Me.colCurAriItemTot, Me.colCurAriItemTotStoredMat, Me.colCurAriItemRetTotStoredMat, Me.colCurAlvariaCrBy, Me.colCurAlvariaCrByDa, Me.colCurAlvariaMoBy, Me.colCurAlvariaMoByDa, Me.colCurAriItemRetTot})
        Me.dgvCurBilling.GridControl = Me.grcBilling
        Me.dgvCurBilling.Name = "dgvCurBilling"
        Me.dgvCurBilling.OptionsView.ColumnAutoWidth = False
        Me.dgvCurBilling.OptionsView.ShowGroupPanel = False
        Me.dgvCurBilling.ViewCaption = "Current Billing"
        '
        'colCurAriItemId
        '
        Me.colCurAriItemId.Caption = "Billing Item Id"
        Me.colCurAriItemId.FieldName = "AriItemId"
        Me.colCurAriItemId.Name = "colCurAriItemId"
        '
        'colCurAriItemQty
        '
        Me.colCurAriItemQty.Caption = "Qty Billed"
        Me.colCurAriItemQty.DisplayFormat.FormatString = "n2"
        Me.colCurAriItemQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCurAriItemQty.FieldName = "AriItemQty"
        Me.colCurAriItemQty.Name = "colCurAriItemQty"
        Me.colCurAriItemQty.Visible = True
        Me.colCurAriItemQty.VisibleIndex = 0
        Me.colCurAriItemQty.Width = 142
        '
        'colCurAriItemNotes
        '
        Me.colCurAriItemNotes.Caption = "Notes"
        Me.colCurAriItemNotes.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colCurAriItemNotes.FieldName = "AriItemNotes"
        Me.colCurAriItemNotes.Name = "colCurAriItemNotes"
        Me.colCurAriItemNotes.Visible = True
        Me.colCurAriItemNotes.VisibleIndex = 6
        Me.colCurAriItemNotes.Width = 681
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colCurAriItemDate
        '
        Me.colCurAriItemDate.Caption = "Billed Date"
        Me.colCurAriItemDate.FieldName = "AriItemDate"
        Me.colCurAriItemDate.Name = "colCurAriItemDate"
        Me.colCurAriItemDate.Visible = True
        Me.colCurAriItemDate.VisibleIndex = 5
        Me.colCurAriItemDate.Width = 137
        '
        'colCurAriItemTot
        '
        Me.colCurAriItemTot.Caption = "Item Total"
        Me.colCurAriItemTot.DisplayFormat.FormatString = "c2"
        Me.colCurAriItemTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCurAriItemTot.FieldName = "AriItemTot"
        Me.colCurAriItemTot.Name = "colCurAriItemTot"
        Me.colCurAriItemTot.Visible = True
        Me.colCurAriItemTot.VisibleIndex = 1
        Me.colCurAriItemTot.Width = 142
        '
        'colCurAriItemTotStoredMat
        '
        Me.colCurAriItemTotStoredMat.Caption = "Stored Materials"
        Me.colCurAriItemTotStoredMat.DisplayFormat.FormatString = "c2"
        Me.colCurAriItemTotStoredMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCurAriItemTotStoredMat.FieldName = "AriItemTotStoredMat"
        Me.colCurAriItemTotStoredMat.Name = "colCurAriItemTotStoredMat"
        Me.colCurAriItemTotStoredMat.Visible = True
        Me.colCurAriItemTotStoredMat.VisibleIndex = 3
        Me.colCurAriItemTotStoredMat.Width = 142
        '
        'colCurAriItemRetTotStoredMat
        '
        Me.colCurAriItemRetTotStoredMat.Caption = "Retention Stored Materials"
        Me.colCurAriItemRetTotStoredMat.DisplayFormat.FormatString = "c2"
        Me.colCurAriItemRetTotStoredMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCurAriItemRetTotStoredMat.FieldName = "AriItemRetTotStoredMat"
        Me.colCurAriItemRetTotStoredMat.Name = "colCurAriItemRetTotStoredMat"
        Me.colCurAriItemRetTotStoredMat.Visible = True
        Me.colCurAriItemRetTotStoredMat.VisibleIndex = 4
        Me.colCurAriItemRetTotStoredMat.Width = 169
        '
        'colCurAlvariaCrBy
        '
        Me.colCurAlvariaCrBy.Caption = "Created By"
        Me.colCurAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colCurAlvariaCrBy.Name = "colCurAlvariaCrBy"
        Me.colCurAlvariaCrBy.Width = 137
        '
        'colCurAlvariaCrByDa
        '
        Me.colCurAlvariaCrByDa.Caption = "Created"
        Me.colCurAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colCurAlvariaCrByDa.Name = "colCurAlvariaCrByDa"
        Me.colCurAlvariaCrByDa.Width = 137
        '
        'colCurAlvariaMoBy
        '
        Me.colCurAlvariaMoBy.Caption = "Modified By"
        Me.colCurAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colCurAlvariaMoBy.Name = "colCurAlvariaMoBy"
        Me.colCurAlvariaMoBy.Width = 137
        '
        'colCurAlvariaMoByDa
        '
        Me.colCurAlvariaMoByDa.Caption = "Modified"
        Me.colCurAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colCurAlvariaMoByDa.Name = "colCurAlvariaMoByDa"
        Me.colCurAlvariaMoByDa.Width = 150
        '
        'colCurAriItemRetTot
        '
        Me.colCurAriItemRetTot.Caption = "Retention Total"
        Me.colCurAriItemRetTot.DisplayFormat.FormatString = "c2"
        Me.colCurAriItemRetTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCurAriItemRetTot.FieldName = "AriItemRetTot"
        Me.colCurAriItemRetTot.Name = "colCurAriItemRetTot"
        Me.colCurAriItemRetTot.Visible = True
        Me.colCurAriItemRetTot.VisibleIndex = 2
        Me.colCurAriItemRetTot.Width = 142
        '
        'grcBilling
        '
        Me.grcBilling.DataMember = "ariitems"
        Me.grcBilling.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.dgvCurBilling
        GridLevelNode1.RelationName = "cmopaybilling_ariitems"
        GridLevelNode2.LevelTemplate = Me.dgvBillingHistory
        GridLevelNode2.RelationName = "cmopaybilling_history"
        Me.grcBilling.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1, GridLevelNode2})
        Me.grcBilling.Location = New System.Drawing.Point(0, 256)
        Me.grcBilling.MainView = Me.dgvBilling
        Me.grcBilling.MenuManager = Me.RibbonControl1
        Me.grcBilling.Name = "grcBilling"
        Me.grcBilling.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.grcBilling.Size = New System.Drawing.Size(1205, 290)
        Me.grcBilling.TabIndex = 32
        Me.grcBilling.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvBillingHistory, Me.dgvBilling, Me.dgvCurBilling})
        '
        'dgvBillingHistory
        '
        Me.dgvBillingHistory.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colHisAriItemId, Me.colHisAriItemQty, Me.colHisAriItemDate, Me.colHisAriItemTot, Me.colHisAriItemTotStoredMat, Me.colHisAriItemRetTot, Me.colHisAriItemRetTotStoredMat, Me.colHisAriItemNotes, Me.colHisAlvariaCrBy, Me.colHisAlvariaCrByDa, Me.colHisAlvariaMoBy, Me.colHisAlvariaMoByDa, Me.colHisAriMaId})
        Me.dgvBillingHistory.GridControl = Me.grcBilling
        Me.dgvBillingHistory.Name = "dgvBillingHistory"
        Me.dgvBillingHistory.OptionsView.ColumnAutoWidth = False
        Me.dgvBillingHistory.OptionsView.ShowGroupPanel = False
        Me.dgvBillingHistory.ViewCaption = "Billing History"
        '
        'colHisAriItemId
        '
        Me.colHisAriItemId.Caption = "Item Id"
        Me.colHisAriItemId.FieldName = "AriItemId"
        Me.colHisAriItemId.Name = "colHisAriItemId"
        '
        'colHisAriItemQty
        '
        Me.colHisAriItemQty.Caption = "Qty"
        Me.colHisAriItemQty.FieldName = "AriItemQty"
        Me.colHisAriItemQty.Name = "colHisAriItemQty"
        Me.colHisAriItemQty.Visible = True
        Me.colHisAriItemQty.VisibleIndex = 0
        Me.colHisAriItemQty.Width = 86
        '
        'colHisAriItemDate
        '
        Me.colHisAriItemDate.Caption = "Billed Date"
        Me.colHisAriItemDate.FieldName = "AriItemDate"
        Me.colHisAriItemDate.Name = "colHisAriItemDate"
        Me.colHisAriItemDate.Visible = True
        Me.colHisAriItemDate.VisibleIndex = 6
        Me.colHisAriItemDate.Width = 129
        '
        'colHisAriItemTot
        '
        Me.colHisAriItemTot.Caption = "Item Total"
        Me.colHisAriItemTot.DisplayFormat.FormatString = "c2"
        Me.colHisAriItemTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHisAriItemTot.FieldName = "AriItemTot"
        Me.colHisAriItemTot.Name = "colHisAriItemTot"
        Me.colHisAriItemTot.Visible = True
        Me.colHisAriItemTot.VisibleIndex = 1
        Me.colHisAriItemTot.Width = 100
        '
        'colHisAriItemTotStoredMat
        '
        Me.colHisAriItemTotStoredMat.Caption = "Stored Materials"
        Me.colHisAriItemTotStoredMat.DisplayFormat.FormatString = "c2"
        Me.colHisAriItemTotStoredMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHisAriItemTotStoredMat.FieldName = "AriItemTotStoredMat"
        Me.colHisAriItemTotStoredMat.Name = "colHisAriItemTotStoredMat"
        Me.colHisAriItemTotStoredMat.Visible = True
        Me.colHisAriItemTotStoredMat.VisibleIndex = 2
        Me.colHisAriItemTotStoredMat.Width = 116
        '
        'colHisAriItemRetTot
        '
        Me.colHisAriItemRetTot.Caption = "Retention Total"
        Me.colHisAriItemRetTot.DisplayFormat.FormatString = "c2"
        Me.colHisAriItemRetTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHisAriItemRetTot.FieldName = "AriItemRetTot"
        Me.colHisAriItemRetTot.Name = "colHisAriItemRetTot"
        Me.colHisAriItemRetTot.Visible = True
        Me.colHisAriItemRetTot.VisibleIndex = 3
        Me.colHisAriItemRetTot.Width = 104
        '
        'colHisAriItemRetTotStoredMat
        '
        Me.colHisAriItemRetTotStoredMat.Caption = "Retention Stored Materials"
        Me.colHisAriItemRetTotStoredMat.DisplayFormat.FormatString = "c2"
        Me.colHisAriItemRetTotStoredMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHisAriItemRetTotStoredMat.FieldName = "AriItemRetTotStoredMat"
        Me.colHisAriItemRetTotStoredMat.Name = "colHisAriItemRetTotStoredMat"
        Me.colHisAriItemRetTotStoredMat.Visible = True
        Me.colHisAriItemRetTotStoredMat.VisibleIndex = 4
        Me.colHisAriItemRetTotStoredMat.Width = 213
        '
        'colHisAriItemNotes
        '
        Me.colHisAriItemNotes.Caption = "Notes"
        Me.colHisAriItemNotes.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colHisAriItemNotes.FieldName = "AriItemNotes"
        Me.colHisAriItemNotes.Name = "colHisAriItemNotes"
        Me.colHisAriItemNotes.Visible = True
        Me.colHisAriItemNotes.VisibleIndex = 7
        Me.colHisAriItemNotes.Width = 586
        '
        'colHisAlvariaCrBy
        '
        Me.colHisAlvariaCrBy.Caption = "Created By"
        Me.colHisAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colHisAlvariaCrBy.Name = "colHisAlvariaCrBy"
        '
        'colHisAlvariaCrByDa
        '
        Me.colHisAlvariaCrByDa.Caption = "Created"
        Me.colHisAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colHisAlvariaCrByDa.Name = "colHisAlvariaCrByDa"
        '
        'colHisAlvariaMoBy
        '
        Me.colHisAlvariaMoBy.Caption = "Modified By"
        Me.colHisAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colHisAlvariaMoBy.Name = "colHisAlvariaMoBy"
        '
        'colHisAlvariaMoByDa
        '
        Me.colHisAlvariaMoByDa.Caption = "Modified"
        Me.colHisAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colHisAlvariaMoByDa.Name = "colHisAlvariaMoByDa"
        '
        'colHisAriMaId
        '
        Me.colHisAriMaId.Caption = "Invoice"
        Me.colHisAriMaId.FieldName = "AriMaId"
        Me.colHisAriMaId.Name = "colHisAriMaId"
        Me.colHisAriMaId.Visible = True
        Me.colHisAriMaId.VisibleIndex = 5
        Me.colHisAriMaId.Width = 141
        '
        'dgvBilling
        '
        Me.dgvBilling.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.dgvBilling.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.dgvBilling.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAriItemQty, Me.colCmoPayQtyBilled, Me.colAriItemTot, Me.colAriItemTotStoredMat, Me.colAriItemType, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa, Me.colPrjMaId_Prj, Me.colCmoPayId, Me.colCmoPayNo, Me.colCmoPayClId, Me.colCmoPayCl, Me.colCmoPayDe, Me.colCmoPayQt, Me.colCmoPayUm, Me.colCmoPayUp, Me.colCmoPayTot, Me.colCmoPayPerComplete, Me.colCmoPaySuId, Me.colItemOrigination, Me.colAssetMaId, Me.colCmoPayPrevQty, Me.colCmoPayQtyRem, Me.colCmoPayPrevBilled, Me.colCmoPayTotBilled, Me.colCmoPayTotBilledStoredMat, Me.colCmoPayTotRem, Me.colCmoPayRetTot, Me.colCmoPaySchTot, Me.colCmoPaySchRem, Me.colCmoPayPerBilled})
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.colCmoPayPerComplete
        GridFormatRule1.ColumnApplyTo = Me.colCmoPayPerComplete
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleExpression2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        FormatConditionRuleExpression2.Appearance.Options.UseFont = True
        FormatConditionRuleExpression2.Expression = "[CmoPayPerComplete] = 1"
        GridFormatRule1.Rule = FormatConditionRuleExpression2
        Me.dgvBilling.FormatRules.Add(GridFormatRule1)
        Me.dgvBilling.GridControl = Me.grcBilling
        Me.dgvBilling.GroupCount = 2
        Me.dgvBilling.GroupFormat = " {1}"
        Me.dgvBilling.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayTot", Me.colCmoPayTot, "{0:c2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "AriItemTot", Me.colAriItemTot, "{0:c2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayRetTot", Me.colCmoPayRetTot, "{0:c2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "AriItemTotStoredMat", Me.colAriItemTotStoredMat, "{0:c2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayTotBilled", Me.colCmoPayTotBilled, "{0:c2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayPrevBilled", Me.colCmoPayPrevBilled, "{0:c2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayTotRem", Me.colCmoPayTotRem, "{0:c2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayTotBilledStoredMat", Me.colCmoPayTotBilledStoredMat, "{0:c2}")})
        Me.dgvBilling.Name = "dgvBilling"
        Me.dgvBilling.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvBilling.OptionsMenu.EnableFooterMenu = False
        Me.dgvBilling.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.dgvBilling.OptionsSelection.MultiSelect = True
        Me.dgvBilling.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.dgvBilling.OptionsView.ColumnAutoWidth = False
        Me.dgvBilling.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvBilling.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.dgvBilling.OptionsView.RowAutoHeight = True
        Me.dgvBilling.OptionsView.ShowFooter = True
        Me.dgvBilling.OptionsView.ShowGroupPanel = False
        Me.dgvBilling.OptionsView.ShowViewCaption = True
        Me.dgvBilling.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colItemOrigination, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoPaySuId, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvBilling.ViewCaption = "Billing Items"
        '
        'colAriItemQty
        '
        Me.colAriItemQty.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.colAriItemQty.AppearanceCell.Options.UseFont = True
        Me.colAriItemQty.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.colAriItemQty.AppearanceHeader.Options.UseFont = True
        Me.colAriItemQty.AppearanceHeader.Options.UseTextOptions = True
        Me.colAriItemQty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAriItemQty.Caption = "Current Qty"
        Me.colAriItemQty.DisplayFormat.FormatString = "n2"
        Me.colAriItemQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAriItemQty.FieldName = "AriItemQty"
        Me.colAriItemQty.Name = "colAriItemQty"
        Me.colAriItemQty.OptionsColumn.AllowMove = False
        Me.colAriItemQty.Visible = True
        Me.colAriItemQty.VisibleIndex = 8
        Me.colAriItemQty.Width = 80
        '
        'colCmoPayQtyBilled
        '
        Me.colCmoPayQtyBilled.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.colCmoPayQtyBilled.AppearanceCell.Options.UseFont = True
        Me.colCmoPayQtyBilled.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.colCmoPayQtyBilled.AppearanceHeader.Options.UseFont = True
        Me.colCmoPayQtyBilled.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayQtyBilled.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayQtyBilled.Caption = "Total Qty BIlled"
        Me.colCmoPayQtyBilled.DisplayFormat.FormatString = "n2"
        Me.colCmoPayQtyBilled.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayQtyBilled.FieldName = "CmoPayQtyBilled"
        Me.colCmoPayQtyBilled.Name = "colCmoPayQtyBilled"
        Me.colCmoPayQtyBilled.OptionsColumn.AllowMove = False
        Me.colCmoPayQtyBilled.Visible = True
        Me.colCmoPayQtyBilled.VisibleIndex = 18
        Me.colCmoPayQtyBilled.Width = 102
        '
        'colAriItemTot
        '
        Me.colAriItemTot.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.colAriItemTot.AppearanceCell.Options.UseFont = True
        Me.colAriItemTot.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.colAriItemTot.AppearanceHeader.Options.UseFont = True
        Me.colAriItemTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colAriItemTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAriItemTot.Caption = "Current Billing Total"
        Me.colAriItemTot.DisplayFormat.FormatString = "c2"
        Me.colAriItemTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAriItemTot.FieldName = "AriItemTot"
        Me.colAriItemTot.Name = "colAriItemTot"
        Me.colAriItemTot.OptionsColumn.AllowMove = False
        Me.colAriItemTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "AriItemTot", "{0:c2}")})
        Me.colAriItemTot.Visible = True
        Me.colAriItemTot.VisibleIndex = 11
        Me.colAriItemTot.Width = 102
        '
        'colAriItemTotStoredMat
        '
        Me.colAriItemTotStoredMat.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.colAriItemTotStoredMat.AppearanceCell.Options.UseFont = True
        Me.colAriItemTotStoredMat.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.colAriItemTotStoredMat.AppearanceHeader.Options.UseFont = True
        Me.colAriItemTotStoredMat.AppearanceHeader.Options.UseTextOptions = True
        Me.colAriItemTotStoredMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAriItemTotStoredMat.Caption = "Current Stored Materials"
        Me.colAriItemTotStoredMat.DisplayFormat.FormatString = "c2"
        Me.colAriItemTotStoredMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAriItemTotStoredMat.FieldName = "AriItemTotStoredMat"
        Me.colAriItemTotStoredMat.Name = "colAriItemTotStoredMat"
        Me.colAriItemTotStoredMat.OptionsColumn.AllowMove = False
        Me.colAriItemTotStoredMat.Visible = True
        Me.colAriItemTotStoredMat.VisibleIndex = 10
        Me.colAriItemTotStoredMat.Width = 106
        '
        'colAriItemType
        '
        Me.colAriItemType.Caption = "Type"
        Me.colAriItemType.FieldName = "AriItemType"
        Me.colAriItemType.Name = "colAriItemType"
        Me.colAriItemType.OptionsColumn.AllowEdit = False
        Me.colAriItemType.OptionsColumn.AllowMove = False
        '
        'colAlvariaCrBy
        '
        Me.colAlvariaCrBy.Caption = "Created By"
        Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
        Me.colAlvariaCrBy.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrBy.OptionsColumn.AllowMove = False
        '
        'colAlvariaCrByDa
        '
        Me.colAlvariaCrByDa.Caption = "Created Date"
        Me.colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        Me.colAlvariaCrByDa.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrByDa.OptionsColumn.AllowMove = False
        '
        'colAlvariaMoBy
        '
        Me.colAlvariaMoBy.Caption = "Modified By"
        Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
        Me.colAlvariaMoBy.OptionsColumn.AllowEdit = False
        Me.colAlvariaMoBy.OptionsColumn.AllowMove = False
        '
        'colAlvariaMoByDa
        '
        Me.colAlvariaMoByDa.Caption = "Modified"
        Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        Me.colAlvariaMoByDa.OptionsColumn.AllowEdit = False
        Me.colAlvariaMoByDa.OptionsColumn.AllowMove = False
        '
        'colPrjMaId_Prj
        '
        Me.colPrjMaId_Prj.Caption = "Project"
        Me.colPrjMaId_Prj.FieldName = "PrjMaId"
        Me.colPrjMaId_Prj.Name = "colPrjMaId_Prj"
        Me.colPrjMaId_Prj.OptionsColumn.AllowEdit = False
        Me.colPrjMaId_Prj.OptionsColumn.AllowMove = False
        '
        'colCmoPayId
        '
        Me.colCmoPayId.Caption = "Pay Item ID"
        Me.colCmoPayId.FieldName = "CmoPayId"
        Me.colCmoPayId.Name = "colCmoPayId"
        Me.colCmoPayId.OptionsColumn.AllowEdit = False
        Me.colCmoPayId.OptionsColumn.AllowMove = False
        '
        'colCmoPayNo
        '
        Me.colCmoPayNo.AppearanceCell.Options.UseTextOptions = True
        Me.colCmoPayNo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayNo.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayNo.Caption = "Pay Item No."
        Me.colCmoPayNo.FieldName = "CmoPayNo"
        Me.colCmoPayNo.Name = "colCmoPayNo"
        Me.colCmoPayNo.OptionsColumn.AllowEdit = False
        Me.colCmoPayNo.OptionsColumn.AllowMove = False
        Me.colCmoPayNo.Visible = True
        Me.colCmoPayNo.VisibleIndex = 1
        Me.colCmoPayNo.Width = 100
        '
        'colCmoPayClId
        '
        Me.colCmoPayClId.Caption = "Pay Item Client Library"
        Me.colCmoPayClId.FieldName = "CmoPayClId"
        Me.colCmoPayClId.Name = "colCmoPayClId"
        Me.colCmoPayClId.OptionsColumn.AllowEdit = False
        Me.colCmoPayClId.OptionsColumn.AllowMove = False
        Me.colCmoPayClId.Width = 184
        '
        'colCmoPayCl
        '
        Me.colCmoPayCl.Caption = "Pay Item Client Code"
        Me.colCmoPayCl.FieldName = "CmoPayCl"
        Me.colCmoPayCl.Name = "colCmoPayCl"
        Me.colCmoPayCl.OptionsColumn.AllowEdit = False
        Me.colCmoPayCl.OptionsColumn.AllowMove = False
        Me.colCmoPayCl.Visible = True
        Me.colCmoPayCl.VisibleIndex = 2
        Me.colCmoPayCl.Width = 128
        '
        'colCmoPayDe
        '
        Me.colCmoPayDe.Caption = "Pay Item Description"
        Me.colCmoPayDe.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colCmoPayDe.FieldName = "CmoPayDe"
        Me.colCmoPayDe.Name = "colCmoPayDe"
        Me.colCmoPayDe.OptionsColumn.AllowEdit = False
        Me.colCmoPayDe.OptionsColumn.AllowMove = False
        Me.colCmoPayDe.Visible = True
        Me.colCmoPayDe.VisibleIndex = 3
        Me.colCmoPayDe.Width = 234
        '
        'colCmoPayQt
        '
        Me.colCmoPayQt.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayQt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayQt.Caption = "Pay Item Qty"
        Me.colCmoPayQt.DisplayFormat.FormatString = "n2"
        Me.colCmoPayQt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayQt.FieldName = "CmoPayQt"
        Me.colCmoPayQt.Name = "colCmoPayQt"
        Me.colCmoPayQt.OptionsColumn.AllowEdit = False
        Me.colCmoPayQt.OptionsColumn.AllowMove = False
        Me.colCmoPayQt.Visible = True
        Me.colCmoPayQt.VisibleIndex = 4
        Me.colCmoPayQt.Width = 96
        '
        'colCmoPayUm
        '
        Me.colCmoPayUm.Caption = "UM"
        Me.colCmoPayUm.FieldName = "CmoPayUm"
        Me.colCmoPayUm.Name = "colCmoPayUm"
        Me.colCmoPayUm.OptionsColumn.AllowEdit = False
        Me.colCmoPayUm.OptionsColumn.AllowMove = False
        Me.colCmoPayUm.Visible = True
        Me.colCmoPayUm.VisibleIndex = 5
        Me.colCmoPayUm.Width = 52
        '
        'colCmoPayUp
        '
        Me.colCmoPayUp.Caption = "Unit Price"
        Me.colCmoPayUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayUp.FieldName = "CmoPayUp"
        Me.colCmoPayUp.Name = "colCmoPayUp"
        Me.colCmoPayUp.OptionsColumn.AllowEdit = False
        Me.colCmoPayUp.OptionsColumn.AllowMove = False
        Me.colCmoPayUp.Visible = True
        Me.colCmoPayUp.VisibleIndex = 6
        Me.colCmoPayUp.Width = 106
        '
        'colCmoPayTot
        '
        Me.colCmoPayTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayTot.Caption = "Pay Item Total"
        Me.colCmoPayTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayTot.FieldName = "CmoPayTot"
        Me.colCmoPayTot.Name = "colCmoPayTot"
        Me.colCmoPayTot.OptionsColumn.AllowEdit = False
        Me.colCmoPayTot.OptionsColumn.AllowMove = False
        Me.colCmoPayTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayTot", "{0:c2}")})
        Me.colCmoPayTot.Visible = True
        Me.colCmoPayTot.VisibleIndex = 7
        Me.colCmoPayTot.Width = 130
        '
        'colCmoPayPerComplete
        '
        Me.colCmoPayPerComplete.AppearanceCell.Options.UseTextOptions = True
        Me.colCmoPayPerComplete.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayPerComplete.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayPerComplete.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayPerComplete.Caption = "% Complete"
        Me.colCmoPayPerComplete.DisplayFormat.FormatString = "P0"
        Me.colCmoPayPerComplete.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayPerComplete.FieldName = "CmoPayPerComplete"
        Me.colCmoPayPerComplete.Name = "colCmoPayPerComplete"
        Me.colCmoPayPerComplete.OptionsColumn.AllowEdit = False
        Me.colCmoPayPerComplete.OptionsColumn.AllowMove = False
        Me.colCmoPayPerComplete.Visible = True
        Me.colCmoPayPerComplete.VisibleIndex = 14
        Me.colCmoPayPerComplete.Width = 73
        '
        'colCmoPaySuId
        '
        Me.colCmoPaySuId.Caption = "Sub-Total Phase"
        Me.colCmoPaySuId.FieldName = "CmoPaySuId"
        Me.colCmoPaySuId.Name = "colCmoPaySuId"
        Me.colCmoPaySuId.OptionsColumn.AllowEdit = False
        Me.colCmoPaySuId.OptionsColumn.AllowMove = False
        Me.colCmoPaySuId.Visible = True
        Me.colCmoPaySuId.VisibleIndex = 19
        Me.colCmoPaySuId.Width = 104
        '
        'colItemOrigination
        '
        Me.colItemOrigination.Caption = "Item Origination"
        Me.colItemOrigination.FieldName = "ItemOrigination"
        Me.colItemOrigination.GroupFormat.FormatString = "{1}"
        Me.colItemOrigination.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colItemOrigination.Name = "colItemOrigination"
        Me.colItemOrigination.OptionsColumn.AllowEdit = False
        Me.colItemOrigination.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colItemOrigination.OptionsColumn.AllowMove = False
        Me.colItemOrigination.OptionsFilter.AllowFilter = False
        Me.colItemOrigination.Visible = True
        Me.colItemOrigination.VisibleIndex = 0
        Me.colItemOrigination.Width = 90
        '
        'colAssetMaId
        '
        Me.colAssetMaId.Caption = "Asset"
        Me.colAssetMaId.FieldName = "AssetMaId"
        Me.colAssetMaId.Name = "colAssetMaId"
        Me.colAssetMaId.OptionsColumn.AllowEdit = False
        Me.colAssetMaId.OptionsColumn.AllowMove = False
        '
        'colCmoPayPrevQty
        '
        Me.colCmoPayPrevQty.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayPrevQty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayPrevQty.Caption = "Qty Prev Billed"
        Me.colCmoPayPrevQty.DisplayFormat.FormatString = "n2"
        Me.colCmoPayPrevQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayPrevQty.FieldName = "CmoPayPrevQty"
        Me.colCmoPayPrevQty.Name = "colCmoPayPrevQty"
        Me.colCmoPayPrevQty.OptionsColumn.AllowEdit = False
        Me.colCmoPayPrevQty.OptionsColumn.AllowMove = False
        Me.colCmoPayPrevQty.Visible = True
        Me.colCmoPayPrevQty.VisibleIndex = 9
        Me.colCmoPayPrevQty.Width = 87
        '
        'colCmoPayQtyRem
        '
        Me.colCmoPayQtyRem.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayQtyRem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayQtyRem.Caption = "Qty Remaining"
        Me.colCmoPayQtyRem.DisplayFormat.FormatString = "n2"
        Me.colCmoPayQtyRem.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayQtyRem.FieldName = "CmoPayQtyRem"
        Me.colCmoPayQtyRem.Name = "colCmoPayQtyRem"
        Me.colCmoPayQtyRem.OptionsColumn.AllowEdit = False
        Me.colCmoPayQtyRem.OptionsColumn.AllowMove = False
        Me.colCmoPayQtyRem.Visible = True
        Me.colCmoPayQtyRem.VisibleIndex = 19
        Me.colCmoPayQtyRem.Width = 98
        '
        'colCmoPayPrevBilled
        '
        Me.colCmoPayPrevBilled.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayPrevBilled.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayPrevBilled.Caption = "Prev Billed Total"
        Me.colCmoPayPrevBilled.DisplayFormat.FormatString = "c2"
        Me.colCmoPayPrevBilled.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayPrevBilled.FieldName = "CmoPayPrevBilled"
        Me.colCmoPayPrevBilled.Name = "colCmoPayPrevBilled"
        Me.colCmoPayPrevBilled.OptionsColumn.AllowEdit = False
        Me.colCmoPayPrevBilled.OptionsColumn.AllowMove = False
        Me.colCmoPayPrevBilled.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayPrevBilled", "{0:c2}")})
        Me.colCmoPayPrevBilled.Visible = True
        Me.colCmoPayPrevBilled.VisibleIndex = 15
        Me.colCmoPayPrevBilled.Width = 114
        '
        'colCmoPayTotBilled
        '
        Me.colCmoPayTotBilled.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayTotBilled.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayTotBilled.Caption = "Total Billed"
        Me.colCmoPayTotBilled.DisplayFormat.FormatString = "c2"
        Me.colCmoPayTotBilled.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayTotBilled.FieldName = "CmoPayTotBilled"
        Me.colCmoPayTotBilled.Name = "colCmoPayTotBilled"
        Me.colCmoPayTotBilled.OptionsColumn.AllowEdit = False
        Me.colCmoPayTotBilled.OptionsColumn.AllowMove = False
        Me.colCmoPayTotBilled.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayTotBilled", "{0:c2}")})
        Me.colCmoPayTotBilled.Visible = True
        Me.colCmoPayTotBilled.VisibleIndex = 13
        Me.colCmoPayTotBilled.Width = 103
        '
        'colCmoPayTotBilledStoredMat
        '
        Me.colCmoPayTotBilledStoredMat.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayTotBilledStoredMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayTotBilledStoredMat.Caption = "Prev Stored Materials"
        Me.colCmoPayTotBilledStoredMat.DisplayFormat.FormatString = "c2"
        Me.colCmoPayTotBilledStoredMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayTotBilledStoredMat.FieldName = "CmoPayTotBilledStoredMat"
        Me.colCmoPayTotBilledStoredMat.Name = "colCmoPayTotBilledStoredMat"
        Me.colCmoPayTotBilledStoredMat.OptionsColumn.AllowEdit = False
        Me.colCmoPayTotBilledStoredMat.OptionsColumn.AllowMove = False
        Me.colCmoPayTotBilledStoredMat.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayTotBilledStoredMat", "{0:c2}")})
        Me.colCmoPayTotBilledStoredMat.Visible = True
        Me.colCmoPayTotBilledStoredMat.VisibleIndex = 16
        Me.colCmoPayTotBilledStoredMat.Width = 108
        '
        'colCmoPayTotRem
        '
        Me.colCmoPayTotRem.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayTotRem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayTotRem.Caption = "Amount Remaining"
        Me.colCmoPayTotRem.DisplayFormat.FormatString = "c2"
        Me.colCmoPayTotRem.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayTotRem.FieldName = "CmoPayTotRem"
        Me.colCmoPayTotRem.Name = "colCmoPayTotRem"
        Me.colCmoPayTotRem.OptionsColumn.AllowEdit = False
        Me.colCmoPayTotRem.OptionsColumn.AllowMove = False
        Me.colCmoPayTotRem.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayTotRem", "{0:c2}")})
        Me.colCmoPayTotRem.Visible = True
        Me.colCmoPayTotRem.VisibleIndex = 17
        Me.colCmoPayTotRem.Width = 140
        '
        'colCmoPayRetTot
        '
        Me.colCmoPayRetTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayRetTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayRetTot.Caption = "Retention Total"
        Me.colCmoPayRetTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayRetTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayRetTot.FieldName = "CmoPayRetTot"
        Me.colCmoPayRetTot.Name = "colCmoPayRetTot"
        Me.colCmoPayRetTot.OptionsColumn.AllowEdit = False
        Me.colCmoPayRetTot.OptionsColumn.AllowMove = False
        Me.colCmoPayRetTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayRetTot", "{0:c2}")})
        Me.colCmoPayRetTot.Visible = True
        Me.colCmoPayRetTot.VisibleIndex = 12
        Me.colCmoPayRetTot.Width = 99
        '
        'colCmoPaySchTot
        '
        Me.colCmoPaySchTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPaySchTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPaySchTot.Caption = "Scheduled Total"
        Me.colCmoPaySchTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPaySchTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPaySchTot.FieldName = "CmoPaySchTot"
        Me.colCmoPaySchTot.Name = "colCmoPaySchTot"
        Me.colCmoPaySchTot.OptionsColumn.AllowEdit = False
        Me.colCmoPaySchTot.OptionsColumn.AllowMove = False
        '
        'colCmoPaySchRem
        '
        Me.colCmoPaySchRem.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPaySchRem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPaySchRem.Caption = "Scheduled Remaining"
        Me.colCmoPaySchRem.DisplayFormat.FormatString = "c2"
        Me.colCmoPaySchRem.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPaySchRem.FieldName = "CmoPaySchRem"
        Me.colCmoPaySchRem.Name = "colCmoPaySchRem"
        Me.colCmoPaySchRem.OptionsColumn.AllowEdit = False
        Me.colCmoPaySchRem.OptionsColumn.AllowMove = False
        '
        'colCmoPayPerBilled
        '
        Me.colCmoPayPerBilled.AppearanceCell.Options.UseTextOptions = True
        Me.colCmoPayPerBilled.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayPerBilled.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayPerBilled.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayPerBilled.Caption = "% Billed"
        Me.colCmoPayPerBilled.DisplayFormat.FormatString = "P0"
        Me.colCmoPayPerBilled.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayPerBilled.FieldName = "CmoPayPerBilled"
        Me.colCmoPayPerBilled.Name = "colCmoPayPerBilled"
        Me.colCmoPayPerBilled.OptionsColumn.AllowMove = False
        Me.colCmoPayPerBilled.Width = 53
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnBillSelected, Me.btnApproveInvoice, Me.btnUpdateBillingCalcs, Me.btnPreviewInvoice, Me.btnRptAIA, Me.btnRefreshWorkOrders, Me.btnSubmitInvoice, Me.btnInvPayment, Me.btnSendInvoice, Me.btnShowUnbilled, Me.btnShowAllItems, Me.btnShowCurrentBilling, Me.btnRejectInvoice, Me.btnBillRemaining})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 18
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgInvoice})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.Size = New System.Drawing.Size(1205, 133)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnBillSelected
        '
        Me.btnBillSelected.Caption = "Bill Selected"
        Me.btnBillSelected.CloseSubMenuOnClickMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnBillSelected.Id = 2
        Me.btnBillSelected.ImageOptions.SvgImage = CType(resources.GetObject("btnBillSelected.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnBillSelected.Name = "btnBillSelected"
        '
        'btnApproveInvoice
        '
        Me.btnApproveInvoice.Caption = "Approve Invoice"
        Me.btnApproveInvoice.Id = 3
        Me.btnApproveInvoice.ImageOptions.Image = CType(resources.GetObject("btnApproveInvoice.ImageOptions.Image"), System.Drawing.Image)
        Me.btnApproveInvoice.ImageOptions.LargeImage = CType(resources.GetObject("btnApproveInvoice.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnApproveInvoice.Name = "btnApproveInvoice"
        '
        'btnUpdateBillingCalcs
        '
        Me.btnUpdateBillingCalcs.Caption = "Update Billing Calcs"
        Me.btnUpdateBillingCalcs.Id = 4
        Me.btnUpdateBillingCalcs.ImageOptions.Image = CType(resources.GetObject("btnUpdateBillingCalcs.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUpdateBillingCalcs.ImageOptions.LargeImage = CType(resources.GetObject("btnUpdateBillingCalcs.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnUpdateBillingCalcs.Name = "btnUpdateBillingCalcs"
        '
        'btnPreviewInvoice
        '
        Me.btnPreviewInvoice.Caption = "Quick Invoice"
        Me.btnPreviewInvoice.Id = 5
        Me.btnPreviewInvoice.ImageOptions.Image = CType(resources.GetObject("btnPreviewInvoice.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPreviewInvoice.ImageOptions.LargeImage = CType(resources.GetObject("btnPreviewInvoice.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPreviewInvoice.Name = "btnPreviewInvoice"
        '
        'btnRptAIA
        '
        Me.btnRptAIA.Caption = "Run AIA Report"
        Me.btnRptAIA.Id = 6
        Me.btnRptAIA.ImageOptions.SvgImage = CType(resources.GetObject("btnRptAIA.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRptAIA.Name = "btnRptAIA"
        '
        'btnRefreshWorkOrders
        '
        Me.btnRefreshWorkOrders.Caption = "Refresh Project Data"
        Me.btnRefreshWorkOrders.Id = 7
        Me.btnRefreshWorkOrders.ImageOptions.SvgImage = CType(resources.GetObject("btnRefreshWorkOrders.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefreshWorkOrders.Name = "btnRefreshWorkOrders"
        '
        'btnSubmitInvoice
        '
        Me.btnSubmitInvoice.Caption = "Submit Invoice"
        Me.btnSubmitInvoice.Id = 8
        Me.btnSubmitInvoice.ImageOptions.SvgImage = CType(resources.GetObject("btnSubmitInvoice.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSubmitInvoice.Name = "btnSubmitInvoice"
        '
        'btnInvPayment
        '
        Me.btnInvPayment.Caption = "Recieve Payment"
        Me.btnInvPayment.Id = 9
        Me.btnInvPayment.ImageOptions.SvgImage = CType(resources.GetObject("btnInvPayment.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnInvPayment.Name = "btnInvPayment"
        '
        'btnSendInvoice
        '
        Me.btnSendInvoice.Caption = "Send Invoice"
        Me.btnSendInvoice.Id = 10
        Me.btnSendInvoice.ImageOptions.SvgImage = CType(resources.GetObject("btnSendInvoice.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSendInvoice.Name = "btnSendInvoice"
        '
        'btnShowUnbilled
        '
        Me.btnShowUnbilled.Caption = "Show Unbilled"
        Me.btnShowUnbilled.Id = 11
        Me.btnShowUnbilled.ImageOptions.SvgImage = CType(resources.GetObject("btnShowUnbilled.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnShowUnbilled.Name = "btnShowUnbilled"
        '
        'btnShowAllItems
        '
        Me.btnShowAllItems.Caption = "Show All"
        Me.btnShowAllItems.Id = 12
        Me.btnShowAllItems.ImageOptions.SvgImage = CType(resources.GetObject("btnShowAllItems.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnShowAllItems.Name = "btnShowAllItems"
        '
        'btnShowCurrentBilling
        '
        Me.btnShowCurrentBilling.Caption = "Show Current Billed"
        Me.btnShowCurrentBilling.Id = 13
        Me.btnShowCurrentBilling.ImageOptions.SvgImage = CType(resources.GetObject("btnShowCurrentBilling.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnShowCurrentBilling.Name = "btnShowCurrentBilling"
        '
        'btnRejectInvoice
        '
        Me.btnRejectInvoice.Caption = "Reject Invoice"
        Me.btnRejectInvoice.Id = 16
        Me.btnRejectInvoice.Name = "btnRejectInvoice"
        '
        'btnBillRemaining
        '
        Me.btnBillRemaining.Caption = "Bill Remaining"
        Me.btnBillRemaining.Id = 17
        Me.btnBillRemaining.ImageOptions.SvgImage = CType(resources.GetObject("btnBillRemaining.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnBillRemaining.Name = "btnBillRemaining"
        '
        'rpgInvoice
        '
        Me.rpgInvoice.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrInvoice, Me.pgrItems, Me.pgrQuickBill})
        Me.rpgInvoice.MergeOrder = 0
        Me.rpgInvoice.Name = "rpgInvoice"
        Me.rpgInvoice.Text = "Home"
        '
        'pgrInvoice
        '
        Me.pgrInvoice.ItemLinks.Add(Me.btnPreviewInvoice)
        Me.pgrInvoice.ItemLinks.Add(Me.btnRptAIA)
        Me.pgrInvoice.ItemLinks.Add(Me.btnSendInvoice)
        Me.pgrInvoice.ItemLinks.Add(Me.btnSubmitInvoice)
        Me.pgrInvoice.ItemLinks.Add(Me.btnApproveInvoice)
        Me.pgrInvoice.ItemLinks.Add(Me.btnRejectInvoice)
        Me.pgrInvoice.ItemLinks.Add(Me.btnInvPayment)
        Me.pgrInvoice.ItemLinks.Add(Me.btnUpdateBillingCalcs)
        Me.pgrInvoice.ItemLinks.Add(Me.btnRefreshWorkOrders)
        Me.pgrInvoice.MergeOrder = 0
        Me.pgrInvoice.Name = "pgrInvoice"
        Me.pgrInvoice.Text = "Invoice"
        '
        'pgrItems
        '
        Me.pgrItems.ItemLinks.Add(Me.btnShowUnbilled)
        Me.pgrItems.ItemLinks.Add(Me.btnShowCurrentBilling)
        Me.pgrItems.ItemLinks.Add(Me.btnShowAllItems)
        Me.pgrItems.MergeOrder = 0
        Me.pgrItems.Name = "pgrItems"
        Me.pgrItems.Text = "Items"
        '
        'pgrQuickBill
        '
        Me.pgrQuickBill.ItemLinks.Add(Me.btnBillRemaining)
        Me.pgrQuickBill.ItemLinks.Add(Me.btnBillSelected)
        Me.pgrQuickBill.MergeOrder = 0
        Me.pgrQuickBill.Name = "pgrQuickBill"
        Me.pgrQuickBill.Text = "Quick Bill"
        '
        'grcInvoice
        '
        Me.grcInvoice.DataMember = "arima"
        Me.grcInvoice.Dock = System.Windows.Forms.DockStyle.Top
        Me.grcInvoice.Location = New System.Drawing.Point(0, 133)
        Me.grcInvoice.MainView = Me.dgvInvoice
        Me.grcInvoice.Name = "grcInvoice"
        Me.grcInvoice.Size = New System.Drawing.Size(1205, 123)
        Me.grcInvoice.TabIndex = 14
        Me.grcInvoice.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvInvoice})
        '
        'dgvInvoice
        '
        Me.dgvInvoice.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAriMaId, Me.colAriMaDate, Me.colAriMaStatus, Me.colAriMaSubTo, Me.colAriMaDesc, Me.colAriMaNotes, Me.colAriMaNu, Me.colAriMaPayPeriod, Me.colAriMaDateThru, Me.colAriMaSubBy, Me.colAriMaTot, Me.colAriMaTotStoredMat, Me.colAriMaRetPer, Me.colAriMaRetTot, Me.colAriMaPrjRem, Me.colAriMaInvTot, Me.colAriMaPrjContract, Me.colAriMaRetTotStoredMat, Me.colAriMaPrjTot, Me.colAriMaDateBegin, Me.colAriMaDatePaid})
        Me.dgvInvoice.GridControl = Me.grcInvoice
        Me.dgvInvoice.Name = "dgvInvoice"
        Me.dgvInvoice.OptionsView.ColumnAutoWidth = False
        Me.dgvInvoice.OptionsView.ShowGroupPanel = False
        Me.dgvInvoice.OptionsView.ShowViewCaption = True
        Me.dgvInvoice.ViewCaption = "Invoice"
        '
        'colAriMaId
        '
        Me.colAriMaId.Caption = "Invoice Number"
        Me.colAriMaId.FieldName = "AriMaId"
        Me.colAriMaId.Name = "colAriMaId"
        Me.colAriMaId.OptionsColumn.AllowEdit = False
        Me.colAriMaId.Visible = True
        Me.colAriMaId.VisibleIndex = 0
        Me.colAriMaId.Width = 122
        '
        'colAriMaDate
        '
        Me.colAriMaDate.Caption = "Invoice Date"
        Me.colAriMaDate.FieldName = "AriMaDate"
        Me.colAriMaDate.Name = "colAriMaDate"
        Me.colAriMaDate.Visible = True
        Me.colAriMaDate.VisibleIndex = 1
        Me.colAriMaDate.Width = 93
        '
        'colAriMaStatus
        '
        Me.colAriMaStatus.Caption = "Invoice Status"
        Me.colAriMaStatus.FieldName = "AriMaStatus"
        Me.colAriMaStatus.Name = "colAriMaStatus"
        Me.colAriMaStatus.OptionsColumn.AllowEdit = False
        Me.colAriMaStatus.Visible = True
        Me.colAriMaStatus.VisibleIndex = 7
        Me.colAriMaStatus.Width = 130
        '
        'colAriMaSubTo
        '
        Me.colAriMaSubTo.Caption = "Submitted To"
        Me.colAriMaSubTo.FieldName = "AriMaSubTo"
        Me.colAriMaSubTo.Name = "colAriMaSubTo"
        Me.colAriMaSubTo.Visible = True
        Me.colAriMaSubTo.VisibleIndex = 8
        Me.colAriMaSubTo.Width = 178
        '
        'colAriMaDesc
        '
        Me.colAriMaDesc.Caption = "Description"
        Me.colAriMaDesc.FieldName = "AriMaDesc"
        Me.colAriMaDesc.Name = "colAriMaDesc"
        Me.colAriMaDesc.Visible = True
        Me.colAriMaDesc.VisibleIndex = 9
        Me.colAriMaDesc.Width = 296
        '
        'colAriMaNotes
        '
        Me.colAriMaNotes.Caption = "Notes"
        Me.colAriMaNotes.FieldName = "AriMaNotes"
        Me.colAriMaNotes.Name = "colAriMaNotes"
        Me.colAriMaNotes.Visible = True
        Me.colAriMaNotes.VisibleIndex = 19
        Me.colAriMaNotes.Width = 618
        '
        'colAriMaNu
        '
        Me.colAriMaNu.Caption = "Invoice Code"
        Me.colAriMaNu.FieldName = "AriMaNu"
        Me.colAriMaNu.Name = "colAriMaNu"
        '
        'colAriMaPayPeriod
        '
        Me.colAriMaPayPeriod.Caption = "Pay Period"
        Me.colAriMaPayPeriod.FieldName = "AriMaPayPeriod"
        Me.colAriMaPayPeriod.Name = "colAriMaPayPeriod"
        Me.colAriMaPayPeriod.Visible = True
        Me.colAriMaPayPeriod.VisibleIndex = 2
        Me.colAriMaPayPeriod.Width = 88
        '
        'colAriMaDateThru
        '
        Me.colAriMaDateThru.Caption = "Date Through"
        Me.colAriMaDateThru.FieldName = "AriMaDateThru"
        Me.colAriMaDateThru.Name = "colAriMaDateThru"
        Me.colAriMaDateThru.Visible = True
        Me.colAriMaDateThru.VisibleIndex = 4
        Me.colAriMaDateThru.Width = 98
        '
        'colAriMaSubBy
        '
        Me.colAriMaSubBy.Caption = "Submitted By"
        Me.colAriMaSubBy.FieldName = "AriMaSubBy"
        Me.colAriMaSubBy.Name = "colAriMaSubBy"
        Me.colAriMaSubBy.Visible = True
        Me.colAriMaSubBy.VisibleIndex = 18
        Me.colAriMaSubBy.Width = 158
        '
        'colAriMaTot
        '
        Me.colAriMaTot.Caption = "Cur Billing Total"
        Me.colAriMaTot.DisplayFormat.FormatString = "c2"
        Me.colAriMaTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAriMaTot.FieldName = "AriMaTot"
        Me.colAriMaTot.Name = "colAriMaTot"
        Me.colAriMaTot.OptionsColumn.AllowEdit = False
        Me.colAriMaTot.Visible = True
        Me.colAriMaTot.VisibleIndex = 12
        Me.colAriMaTot.Width = 120
        '
        'colAriMaTotStoredMat
        '
        Me.colAriMaTotStoredMat.Caption = "Stored Materials"
        Me.colAriMaTotStoredMat.DisplayFormat.FormatString = "c2"
        Me.colAriMaTotStoredMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAriMaTotStoredMat.FieldName = "AriMaTotStoredMat"
        Me.colAriMaTotStoredMat.Name = "colAriMaTotStoredMat"
        Me.colAriMaTotStoredMat.Visible = True
        Me.colAriMaTotStoredMat.VisibleIndex = 15
        Me.colAriMaTotStoredMat.Width = 121
        '
        'colAriMaRetPer
        '
        Me.colAriMaRetPer.Caption = "Retention Percentage"
        Me.colAriMaRetPer.FieldName = "AriMaRetPer"
        Me.colAriMaRetPer.Name = "colAriMaRetPer"
        Me.colAriMaRetPer.Visible = True
        Me.colAriMaRetPer.VisibleIndex = 13
        Me.colAriMaRetPer.Width = 133
        '
        'colAriMaRetTot
        '
        Me.colAriMaRetTot.Caption = "Retentention Total"
        Me.colAriMaRetTot.DisplayFormat.FormatString = "c2"
        Me.colAriMaRetTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAriMaRetTot.FieldName = "AriMaRetTot"
        Me.colAriMaRetTot.Name = "colAriMaRetTot"
        Me.colAriMaRetTot.OptionsColumn.AllowEdit = False
        Me.colAriMaRetTot.Visible = True
        Me.colAriMaRetTot.VisibleIndex = 14
        Me.colAriMaRetTot.Width = 126
        '
        'colAriMaPrjRem
        '
        Me.colAriMaPrjRem.Caption = "Amount Remaining"
        Me.colAriMaPrjRem.DisplayFormat.FormatString = "c2"
        Me.colAriMaPrjRem.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAriMaPrjRem.FieldName = "AriMaPrjRem"
        Me.colAriMaPrjRem.Name = "colAriMaPrjRem"
        Me.colAriMaPrjRem.Visible = True
        Me.colAriMaPrjRem.VisibleIndex = 17
        Me.colAriMaPrjRem.Width = 126
        '
        'colAriMaInvTot
        '
        Me.colAriMaInvTot.Caption = "Invoice Amount"
        Me.colAriMaInvTot.DisplayFormat.FormatString = "c2"
        Me.colAriMaInvTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAriMaInvTot.FieldName = "AriMaInvTot"
        Me.colAriMaInvTot.Name = "colAriMaInvTot"
        Me.colAriMaInvTot.Visible = True
        Me.colAriMaInvTot.VisibleIndex = 6
        Me.colAriMaInvTot.Width = 131
        '
        'colAriMaPrjContract
        '
        Me.colAriMaPrjContract.Caption = "Contract Total"
        Me.colAriMaPrjContract.DisplayFormat.FormatString = "c2"
        Me.colAriMaPrjContract.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAriMaPrjContract.FieldName = "AriMaPrjContract"
        Me.colAriMaPrjContract.Name = "colAriMaPrjContract"
        Me.colAriMaPrjContract.Visible = True
        Me.colAriMaPrjContract.VisibleIndex = 10
        Me.colAriMaPrjContract.Width = 125
        '
        'colAriMaRetTotStoredMat
        '
        Me.colAriMaRetTotStoredMat.Caption = "Stored Materials Retention"
        Me.colAriMaRetTotStoredMat.FieldName = "AriMaRetTotStoredMat"
        Me.colAriMaRetTotStoredMat.Name = "colAriMaRetTotStoredMat"
        Me.colAriMaRetTotStoredMat.Visible = True
        Me.colAriMaRetTotStoredMat.VisibleIndex = 16
        Me.colAriMaRetTotStoredMat.Width = 163
        '
        'colAriMaPrjTot
        '
        Me.colAriMaPrjTot.Caption = "Prj Billed Total"
        Me.colAriMaPrjTot.DisplayFormat.FormatString = "c2"
        Me.colAriMaPrjTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAriMaPrjTot.FieldName = "AriMaPrjTot"
        Me.colAriMaPrjTot.Name = "colAriMaPrjTot"
        Me.colAriMaPrjTot.Visible = True
        Me.colAriMaPrjTot.VisibleIndex = 11
        Me.colAriMaPrjTot.Width = 118
        '
        'colAriMaDateBegin
        '
        Me.colAriMaDateBegin.Caption = "Date From"
        Me.colAriMaDateBegin.FieldName = "AriMaDateBegin"
        Me.colAriMaDateBegin.Name = "colAriMaDateBegin"
        Me.colAriMaDateBegin.Visible = True
        Me.colAriMaDateBegin.VisibleIndex = 3
        Me.colAriMaDateBegin.Width = 98
        '
        'colAriMaDatePaid
        '
        Me.colAriMaDatePaid.Caption = "Date Paid"
        Me.colAriMaDatePaid.FieldName = "AriMaDatePaid"
        Me.colAriMaDatePaid.Name = "colAriMaDatePaid"
        Me.colAriMaDatePaid.Visible = True
        Me.colAriMaDatePaid.VisibleIndex = 5
        '
        'xucInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grcBilling)
        Me.Controls.Add(Me.grcInvoice)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "xucInvoice"
        Me.Size = New System.Drawing.Size(1205, 546)
        CType(Me.dgvCurBilling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcBilling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvBillingHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvBilling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
