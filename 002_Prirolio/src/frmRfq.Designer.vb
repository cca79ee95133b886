<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRfq
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode3 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRfq))
        Me.dgvRfqCn = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRfqMaCnId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoCnId_RfqCn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaCnStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaCnNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaCnQte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId_RfqCn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaId_RfqCn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaCnBid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqQteTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqQteAward = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaCnRfqSent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaCnQteExp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcRfqMa = New DevExpress.XtraGrid.GridControl()
        Me.dgvRfqMa = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRfqMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaRo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaCa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaQte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaRfq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_RfqMa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_RfqMa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_RfqMa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_RfqMa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaDateDue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaSubBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaFtp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqEntityId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnOpenProject = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUploadQuote = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewQuote = New DevExpress.XtraBars.BarButtonItem()
        Me.btnShowCheckBoxes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOK = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNewResourceRFQ = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNewPayCostSubRfq = New DevExpress.XtraBars.BarButtonItem()
        Me.NewPayCostMatRfq = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrNewRFQ = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.dgvQtePayCost = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmoPayNo_QtePay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCl_QtePay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiCode_Pay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiDe_Pay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteMaQty_Pay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiUm_Pay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteMaUp_Pay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteMaTot_Pay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteMaAward = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteNo_Pay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteTdeId_Pay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgvQteRes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colQteMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiId_Qte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteMaUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteMaQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteMaTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteAward_Qte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjPhId_Qte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorMaId_Qte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteTdeId_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.nbcStatus = New DevExpress.XtraNavBar.NavBarControl()
        Me.sbnOkay = New DevExpress.XtraEditors.SimpleButton()
        Me.sbnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlDialog = New DevExpress.XtraEditors.PanelControl()
        CType(Me.dgvRfqCn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcRfqMa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRfqMa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvQtePayCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvQteRes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nbcStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlDialog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDialog.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvRfqCn
        '
        Me.dgvRfqCn.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRfqMaCnId, Me.colAddCoCnId_RfqCn, Me.colRfqMaCnStatus, Me.colRfqMaCnNo, Me.colRfqMaCnQte, Me.colPrjMaId_RfqCn, Me.colRfqMaId_RfqCn, Me.colRfqMaCnBid, Me.colAlvariaCrBy1, Me.colAlvariaCrByDa1, Me.colAlvariaMoBy1, Me.colAlvariaMoByDa1, Me.colRfqQteTot, Me.colRfqQteAward, Me.colRfqMaCnRfqSent, Me.colRfqMaCnQteExp})
        Me.dgvRfqCn.DetailHeight = 1500
        Me.dgvRfqCn.GridControl = Me.grcRfqMa
        Me.dgvRfqCn.Name = "dgvRfqCn"
        Me.dgvRfqCn.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvRfqCn.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvRfqCn.OptionsView.ColumnAutoWidth = False
        Me.dgvRfqCn.OptionsView.ShowDetailButtons = False
        Me.dgvRfqCn.OptionsView.ShowGroupPanel = False
        Me.dgvRfqCn.ViewCaption = "Vendors"
        '
        'colRfqMaCnId
        '
        Me.colRfqMaCnId.Caption = "Rfq Vendor Id"
        Me.colRfqMaCnId.FieldName = "RfqMaCnId"
        Me.colRfqMaCnId.Name = "colRfqMaCnId"
        Me.colRfqMaCnId.OptionsColumn.AllowEdit = False
        '
        'colAddCoCnId_RfqCn
        '
        Me.colAddCoCnId_RfqCn.Caption = "Vendor"
        Me.colAddCoCnId_RfqCn.FieldName = "AddCoCnId"
        Me.colAddCoCnId_RfqCn.Name = "colAddCoCnId_RfqCn"
        Me.colAddCoCnId_RfqCn.Visible = True
        Me.colAddCoCnId_RfqCn.VisibleIndex = 0
        Me.colAddCoCnId_RfqCn.Width = 440
        '
        'colRfqMaCnStatus
        '
        Me.colRfqMaCnStatus.Caption = "Status"
        Me.colRfqMaCnStatus.FieldName = "RfqMaCnStatus"
        Me.colRfqMaCnStatus.Name = "colRfqMaCnStatus"
        Me.colRfqMaCnStatus.Visible = True
        Me.colRfqMaCnStatus.VisibleIndex = 2
        Me.colRfqMaCnStatus.Width = 132
        '
        'colRfqMaCnNo
        '
        Me.colRfqMaCnNo.Caption = "Notes"
        Me.colRfqMaCnNo.FieldName = "RfqMaCnNo"
        Me.colRfqMaCnNo.Name = "colRfqMaCnNo"
        Me.colRfqMaCnNo.Visible = True
        Me.colRfqMaCnNo.VisibleIndex = 7
        Me.colRfqMaCnNo.Width = 479
        '
        'colRfqMaCnQte
        '
        Me.colRfqMaCnQte.AppearanceCell.Options.UseTextOptions = True
        Me.colRfqMaCnQte.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqMaCnQte.AppearanceHeader.Options.UseTextOptions = True
        Me.colRfqMaCnQte.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqMaCnQte.Caption = "Quoted"
        Me.colRfqMaCnQte.FieldName = "RfqMaCnQte"
        Me.colRfqMaCnQte.Name = "colRfqMaCnQte"
        Me.colRfqMaCnQte.Visible = True
        Me.colRfqMaCnQte.VisibleIndex = 4
        Me.colRfqMaCnQte.Width = 70
        '
        'colPrjMaId_RfqCn
        '
        Me.colPrjMaId_RfqCn.FieldName = "PrjMaId"
        Me.colPrjMaId_RfqCn.Name = "colPrjMaId_RfqCn"
        Me.colPrjMaId_RfqCn.OptionsColumn.AllowEdit = False
        '
        'colRfqMaId_RfqCn
        '
        Me.colRfqMaId_RfqCn.FieldName = "RfqMaId"
        Me.colRfqMaId_RfqCn.Name = "colRfqMaId_RfqCn"
        Me.colRfqMaId_RfqCn.OptionsColumn.AllowEdit = False
        Me.colRfqMaId_RfqCn.Width = 144
        '
        'colRfqMaCnBid
        '
        Me.colRfqMaCnBid.FieldName = "RfqMaCnBid"
        Me.colRfqMaCnBid.Name = "colRfqMaCnBid"
        Me.colRfqMaCnBid.OptionsColumn.AllowEdit = False
        '
        'colAlvariaCrBy1
        '
        Me.colAlvariaCrBy1.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy1.Name = "colAlvariaCrBy1"
        Me.colAlvariaCrBy1.OptionsColumn.AllowEdit = False
        '
        'colAlvariaCrByDa1
        '
        Me.colAlvariaCrByDa1.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa1.Name = "colAlvariaCrByDa1"
        Me.colAlvariaCrByDa1.OptionsColumn.AllowEdit = False
        '
        'colAlvariaMoBy1
        '
        Me.colAlvariaMoBy1.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy1.Name = "colAlvariaMoBy1"
        Me.colAlvariaMoBy1.OptionsColumn.AllowEdit = False
        '
        'colAlvariaMoByDa1
        '
        Me.colAlvariaMoByDa1.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa1.Name = "colAlvariaMoByDa1"
        Me.colAlvariaMoByDa1.OptionsColumn.AllowEdit = False
        '
        'colRfqQteTot
        '
        Me.colRfqQteTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colRfqQteTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqQteTot.Caption = "Quote Total"
        Me.colRfqQteTot.DisplayFormat.FormatString = "c2"
        Me.colRfqQteTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRfqQteTot.FieldName = "RfqQteTot"
        Me.colRfqQteTot.Name = "colRfqQteTot"
        Me.colRfqQteTot.OptionsColumn.AllowEdit = False
        Me.colRfqQteTot.Visible = True
        Me.colRfqQteTot.VisibleIndex = 1
        Me.colRfqQteTot.Width = 205
        '
        'colRfqQteAward
        '
        Me.colRfqQteAward.AppearanceCell.Options.UseTextOptions = True
        Me.colRfqQteAward.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqQteAward.AppearanceHeader.Options.UseTextOptions = True
        Me.colRfqQteAward.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqQteAward.Caption = "Awarded"
        Me.colRfqQteAward.FieldName = "RfqQteAward"
        Me.colRfqQteAward.Name = "colRfqQteAward"
        Me.colRfqQteAward.OptionsColumn.AllowEdit = False
        Me.colRfqQteAward.Visible = True
        Me.colRfqQteAward.VisibleIndex = 5
        Me.colRfqQteAward.Width = 91
        '
        'colRfqMaCnRfqSent
        '
        Me.colRfqMaCnRfqSent.AppearanceCell.Options.UseTextOptions = True
        Me.colRfqMaCnRfqSent.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqMaCnRfqSent.AppearanceHeader.Options.UseTextOptions = True
        Me.colRfqMaCnRfqSent.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqMaCnRfqSent.Caption = "Sent"
        Me.colRfqMaCnRfqSent.FieldName = "RfqMaCnRfqSent"
        Me.colRfqMaCnRfqSent.Name = "colRfqMaCnRfqSent"
        Me.colRfqMaCnRfqSent.OptionsColumn.AllowEdit = False
        Me.colRfqMaCnRfqSent.Visible = True
        Me.colRfqMaCnRfqSent.VisibleIndex = 3
        Me.colRfqMaCnRfqSent.Width = 58
        '
        'colRfqMaCnQteExp
        '
        Me.colRfqMaCnQteExp.AppearanceCell.Options.UseTextOptions = True
        Me.colRfqMaCnQteExp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqMaCnQteExp.AppearanceHeader.Options.UseTextOptions = True
        Me.colRfqMaCnQteExp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqMaCnQteExp.Caption = "Expiration Date"
        Me.colRfqMaCnQteExp.FieldName = "RfqMaCnQteExp"
        Me.colRfqMaCnQteExp.Name = "colRfqMaCnQteExp"
        Me.colRfqMaCnQteExp.Visible = True
        Me.colRfqMaCnQteExp.VisibleIndex = 6
        Me.colRfqMaCnQteExp.Width = 139
        '
        'grcRfqMa
        '
        Me.grcRfqMa.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.dgvRfqCn
        GridLevelNode2.LevelTemplate = Me.dgvQtePayCost
        GridLevelNode2.RelationName = "rfqmacn_qtema"
        GridLevelNode3.LevelTemplate = Me.dgvQteRes
        GridLevelNode3.RelationName = "rfqmacn_qtemapaycos"
        GridLevelNode1.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode2, GridLevelNode3})
        GridLevelNode1.RelationName = "rfqma_rfqcn"
        Me.grcRfqMa.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grcRfqMa.Location = New System.Drawing.Point(152, 168)
        Me.grcRfqMa.MainView = Me.dgvRfqMa
        Me.grcRfqMa.MenuManager = Me.RibbonControl
        Me.grcRfqMa.Name = "grcRfqMa"
        Me.grcRfqMa.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grcRfqMa.Size = New System.Drawing.Size(918, 409)
        Me.grcRfqMa.TabIndex = 2
        Me.grcRfqMa.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvRfqMa, Me.dgvQtePayCost, Me.dgvQteRes, Me.dgvRfqCn})
        '
        'dgvRfqMa
        '
        Me.dgvRfqMa.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRfqMaId, Me.colPrjMaId2, Me.colRfqMaRo, Me.colRfqMaDe, Me.colRfqMaNo, Me.colRfqMaCa, Me.colRfqMaQte, Me.colRfqMaRfq, Me.colAlvariaCrBy_RfqMa, Me.colAlvariaCrByDa_RfqMa, Me.colAlvariaMoBy_RfqMa, Me.colAlvariaMoByDa_RfqMa, Me.colRfqMaDate, Me.colRfqMaDateDue, Me.colRfqMaSubBy, Me.colRfqMaFtp, Me.colRfqEntityId})
        Me.dgvRfqMa.DetailHeight = 1500
        Me.dgvRfqMa.GridControl = Me.grcRfqMa
        Me.dgvRfqMa.GroupCount = 1
        Me.dgvRfqMa.Name = "dgvRfqMa"
        Me.dgvRfqMa.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvRfqMa.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvRfqMa.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvRfqMa.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvRfqMa.OptionsLayout.StoreFormatRules = True
        Me.dgvRfqMa.OptionsView.ColumnAutoWidth = False
        Me.dgvRfqMa.OptionsView.ShowDetailButtons = False
        Me.dgvRfqMa.OptionsView.ShowGroupPanel = False
        Me.dgvRfqMa.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRfqEntityId, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colRfqMaId
        '
        Me.colRfqMaId.Caption = "RFQ ID"
        Me.colRfqMaId.FieldName = "RfqMaId"
        Me.colRfqMaId.Name = "colRfqMaId"
        '
        'colPrjMaId2
        '
        Me.colPrjMaId2.Caption = "Project"
        Me.colPrjMaId2.FieldName = "PrjMaId"
        Me.colPrjMaId2.Name = "colPrjMaId2"
        Me.colPrjMaId2.Visible = True
        Me.colPrjMaId2.VisibleIndex = 1
        Me.colPrjMaId2.Width = 152
        '
        'colRfqMaRo
        '
        Me.colRfqMaRo.FieldName = "RfqMaRo"
        Me.colRfqMaRo.Name = "colRfqMaRo"
        '
        'colRfqMaDe
        '
        Me.colRfqMaDe.Caption = "Description"
        Me.colRfqMaDe.FieldName = "RfqMaDe"
        Me.colRfqMaDe.Name = "colRfqMaDe"
        Me.colRfqMaDe.Visible = True
        Me.colRfqMaDe.VisibleIndex = 0
        Me.colRfqMaDe.Width = 461
        '
        'colRfqMaNo
        '
        Me.colRfqMaNo.Caption = "Notes"
        Me.colRfqMaNo.FieldName = "RfqMaNo"
        Me.colRfqMaNo.Name = "colRfqMaNo"
        Me.colRfqMaNo.Visible = True
        Me.colRfqMaNo.VisibleIndex = 4
        Me.colRfqMaNo.Width = 564
        '
        'colRfqMaCa
        '
        Me.colRfqMaCa.FieldName = "RfqMaCa"
        Me.colRfqMaCa.Name = "colRfqMaCa"
        '
        'colRfqMaQte
        '
        Me.colRfqMaQte.FieldName = "RfqMaQte"
        Me.colRfqMaQte.Name = "colRfqMaQte"
        '
        'colRfqMaRfq
        '
        Me.colRfqMaRfq.FieldName = "RfqMaRfq"
        Me.colRfqMaRfq.Name = "colRfqMaRfq"
        '
        'colAlvariaCrBy_RfqMa
        '
        Me.colAlvariaCrBy_RfqMa.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_RfqMa.Name = "colAlvariaCrBy_RfqMa"
        '
        'colAlvariaCrByDa_RfqMa
        '
        Me.colAlvariaCrByDa_RfqMa.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_RfqMa.Name = "colAlvariaCrByDa_RfqMa"
        '
        'colAlvariaMoBy_RfqMa
        '
        Me.colAlvariaMoBy_RfqMa.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_RfqMa.Name = "colAlvariaMoBy_RfqMa"
        '
        'colAlvariaMoByDa_RfqMa
        '
        Me.colAlvariaMoByDa_RfqMa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_RfqMa.Name = "colAlvariaMoByDa_RfqMa"
        '
        'colRfqMaDate
        '
        Me.colRfqMaDate.AppearanceCell.Options.UseTextOptions = True
        Me.colRfqMaDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqMaDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colRfqMaDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqMaDate.Caption = "Date"
        Me.colRfqMaDate.FieldName = "RfqMaDate"
        Me.colRfqMaDate.Name = "colRfqMaDate"
        Me.colRfqMaDate.Visible = True
        Me.colRfqMaDate.VisibleIndex = 2
        Me.colRfqMaDate.Width = 131
        '
        'colRfqMaDateDue
        '
        Me.colRfqMaDateDue.AppearanceCell.Options.UseTextOptions = True
        Me.colRfqMaDateDue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqMaDateDue.AppearanceHeader.Options.UseTextOptions = True
        Me.colRfqMaDateDue.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqMaDateDue.Caption = "Due Date"
        Me.colRfqMaDateDue.FieldName = "RfqMaDateDue"
        Me.colRfqMaDateDue.Name = "colRfqMaDateDue"
        Me.colRfqMaDateDue.Visible = True
        Me.colRfqMaDateDue.VisibleIndex = 3
        Me.colRfqMaDateDue.Width = 116
        '
        'colRfqMaSubBy
        '
        Me.colRfqMaSubBy.FieldName = "RfqMaSubBy"
        Me.colRfqMaSubBy.Name = "colRfqMaSubBy"
        '
        'colRfqMaFtp
        '
        Me.colRfqMaFtp.Caption = "FTP Site"
        Me.colRfqMaFtp.FieldName = "RfqMaFtp"
        Me.colRfqMaFtp.Name = "colRfqMaFtp"
        '
        'colRfqEntityId
        '
        Me.colRfqEntityId.Caption = "RFQ Type"
        Me.colRfqEntityId.FieldName = "RfqEntityId"
        Me.colRfqEntityId.Name = "colRfqEntityId"
        Me.colRfqEntityId.Visible = True
        Me.colRfqEntityId.VisibleIndex = 1
        Me.colRfqEntityId.Width = 215
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.btnOpenProject, Me.btnUpdateStatus, Me.btnUploadQuote, Me.btnViewQuote, Me.btnShowCheckBoxes, Me.btnOK, Me.btnCancel, Me.btnNewResourceRFQ, Me.btnNewPayCostSubRfq, Me.NewPayCostMatRfq})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 11
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(1070, 168)
        '
        'btnOpenProject
        '
        Me.btnOpenProject.Caption = "Open Cost Model"
        Me.btnOpenProject.Id = 1
        Me.btnOpenProject.ImageOptions.SvgImage = CType(resources.GetObject("btnOpenProject.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOpenProject.Name = "btnOpenProject"
        '
        'btnUpdateStatus
        '
        Me.btnUpdateStatus.Caption = "Update Status"
        Me.btnUpdateStatus.Id = 2
        Me.btnUpdateStatus.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateStatus.Name = "btnUpdateStatus"
        '
        'btnUploadQuote
        '
        Me.btnUploadQuote.Caption = "Upload Quote"
        Me.btnUploadQuote.Id = 3
        Me.btnUploadQuote.ImageOptions.SvgImage = CType(resources.GetObject("btnUploadQuote.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUploadQuote.Name = "btnUploadQuote"
        '
        'btnViewQuote
        '
        Me.btnViewQuote.Caption = "View Quote"
        Me.btnViewQuote.Id = 4
        Me.btnViewQuote.ImageOptions.SvgImage = CType(resources.GetObject("btnViewQuote.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnViewQuote.Name = "btnViewQuote"
        '
        'btnShowCheckBoxes
        '
        Me.btnShowCheckBoxes.Caption = "Show Checkboxes"
        Me.btnShowCheckBoxes.Id = 5
        Me.btnShowCheckBoxes.ImageOptions.SvgImage = CType(resources.GetObject("btnShowCheckBoxes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnShowCheckBoxes.Name = "btnShowCheckBoxes"
        '
        'btnOK
        '
        Me.btnOK.Caption = "OK"
        Me.btnOK.Id = 6
        Me.btnOK.ImageOptions.SvgImage = CType(resources.GetObject("btnOK.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOK.Name = "btnOK"
        '
        'btnCancel
        '
        Me.btnCancel.Caption = "Cancel"
        Me.btnCancel.Id = 7
        Me.btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancel.Name = "btnCancel"
        '
        'btnNewResourceRFQ
        '
        Me.btnNewResourceRFQ.Caption = "New Resource RFQ"
        Me.btnNewResourceRFQ.Id = 8
        Me.btnNewResourceRFQ.ImageOptions.SvgImage = CType(resources.GetObject("btnNewResourceRFQ.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnNewResourceRFQ.Name = "btnNewResourceRFQ"
        Me.btnNewResourceRFQ.Tag = "3"
        '
        'btnNewPayCostSubRfq
        '
        Me.btnNewPayCostSubRfq.Caption = "New Pay-Cost Sub RFQ"
        Me.btnNewPayCostSubRfq.Id = 9
        Me.btnNewPayCostSubRfq.ImageOptions.SvgImage = CType(resources.GetObject("btnNewPayCostSubRfq.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnNewPayCostSubRfq.Name = "btnNewPayCostSubRfq"
        Me.btnNewPayCostSubRfq.Tag = "2"
        '
        'NewPayCostMatRfq
        '
        Me.NewPayCostMatRfq.Caption = "New Pay-Cost Material RFQ"
        Me.NewPayCostMatRfq.Id = 10
        Me.NewPayCostMatRfq.ImageOptions.SvgImage = CType(resources.GetObject("NewPayCostMatRfq.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NewPayCostMatRfq.Name = "NewPayCostMatRfq"
        Me.NewPayCostMatRfq.Tag = "1"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog, Me.pgrNewRFQ, Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Home"
        '
        'pgrDialog
        '
        Me.pgrDialog.ItemLinks.Add(Me.btnOK)
        Me.pgrDialog.ItemLinks.Add(Me.btnCancel)
        Me.pgrDialog.Name = "pgrDialog"
        Me.pgrDialog.Text = "Dialog"
        Me.pgrDialog.Visible = False
        '
        'pgrNewRFQ
        '
        Me.pgrNewRFQ.ItemLinks.Add(Me.btnNewResourceRFQ)
        Me.pgrNewRFQ.ItemLinks.Add(Me.btnNewPayCostSubRfq)
        Me.pgrNewRFQ.ItemLinks.Add(Me.NewPayCostMatRfq)
        Me.pgrNewRFQ.Name = "pgrNewRFQ"
        Me.pgrNewRFQ.Text = "New RFQ"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnOpenProject)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnUpdateStatus)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnUploadQuote)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnViewQuote)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnShowCheckBoxes)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RFQ"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
        '
        'dgvQtePayCost
        '
        Me.dgvQtePayCost.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoPayNo_QtePay, Me.colCmoPayCl_QtePay, Me.colCmoResLiCode_Pay, Me.colCmoResLiDe_Pay, Me.colQteMaQty_Pay, Me.colCmoResLiUm_Pay, Me.colQteMaUp_Pay, Me.colQteMaTot_Pay, Me.colQteMaAward, Me.colQteNo_Pay, Me.colQteTdeId_Pay})
        Me.dgvQtePayCost.DetailHeight = 1500
        Me.dgvQtePayCost.GridControl = Me.grcRfqMa
        Me.dgvQtePayCost.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "QteMaTot", Nothing, "{0:c2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.None, "PrjPhId", Nothing, "{0:c2}")})
        Me.dgvQtePayCost.Name = "dgvQtePayCost"
        Me.dgvQtePayCost.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvQtePayCost.OptionsSelection.MultiSelect = True
        Me.dgvQtePayCost.OptionsView.ColumnAutoWidth = False
        Me.dgvQtePayCost.OptionsView.ShowDetailButtons = False
        Me.dgvQtePayCost.OptionsView.ShowGroupPanel = False
        Me.dgvQtePayCost.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoPayNo_QtePay, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvQtePayCost.ViewCaption = "Work Tasks"
        '
        'colCmoPayNo_QtePay
        '
        Me.colCmoPayNo_QtePay.Caption = "Pay Item No."
        Me.colCmoPayNo_QtePay.FieldName = "CmoPayNo"
        Me.colCmoPayNo_QtePay.Name = "colCmoPayNo_QtePay"
        Me.colCmoPayNo_QtePay.Visible = True
        Me.colCmoPayNo_QtePay.VisibleIndex = 0
        Me.colCmoPayNo_QtePay.Width = 83
        '
        'colCmoPayCl_QtePay
        '
        Me.colCmoPayCl_QtePay.Caption = "Pay Item Client"
        Me.colCmoPayCl_QtePay.FieldName = "CmoPayCl"
        Me.colCmoPayCl_QtePay.Name = "colCmoPayCl_QtePay"
        Me.colCmoPayCl_QtePay.Visible = True
        Me.colCmoPayCl_QtePay.VisibleIndex = 1
        Me.colCmoPayCl_QtePay.Width = 144
        '
        'colCmoResLiCode_Pay
        '
        Me.colCmoResLiCode_Pay.Caption = "Item Code"
        Me.colCmoResLiCode_Pay.FieldName = "CmoResLICode"
        Me.colCmoResLiCode_Pay.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCmoResLiCode_Pay.Name = "colCmoResLiCode_Pay"
        Me.colCmoResLiCode_Pay.OptionsColumn.AllowEdit = False
        Me.colCmoResLiCode_Pay.Visible = True
        Me.colCmoResLiCode_Pay.VisibleIndex = 2
        Me.colCmoResLiCode_Pay.Width = 123
        '
        'colCmoResLiDe_Pay
        '
        Me.colCmoResLiDe_Pay.Caption = "Item Description"
        Me.colCmoResLiDe_Pay.FieldName = "CmoResLiDe"
        Me.colCmoResLiDe_Pay.Name = "colCmoResLiDe_Pay"
        Me.colCmoResLiDe_Pay.OptionsColumn.AllowEdit = False
        Me.colCmoResLiDe_Pay.Visible = True
        Me.colCmoResLiDe_Pay.VisibleIndex = 3
        Me.colCmoResLiDe_Pay.Width = 315
        '
        'colQteMaQty_Pay
        '
        Me.colQteMaQty_Pay.Caption = "Qty"
        Me.colQteMaQty_Pay.DisplayFormat.FormatString = "n2"
        Me.colQteMaQty_Pay.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaQty_Pay.FieldName = "QteMaQty"
        Me.colQteMaQty_Pay.Name = "colQteMaQty_Pay"
        Me.colQteMaQty_Pay.OptionsColumn.AllowEdit = False
        Me.colQteMaQty_Pay.Visible = True
        Me.colQteMaQty_Pay.VisibleIndex = 4
        Me.colQteMaQty_Pay.Width = 137
        '
        'colCmoResLiUm_Pay
        '
        Me.colCmoResLiUm_Pay.Caption = "UM"
        Me.colCmoResLiUm_Pay.FieldName = "CmoResLiUm"
        Me.colCmoResLiUm_Pay.Name = "colCmoResLiUm_Pay"
        Me.colCmoResLiUm_Pay.OptionsColumn.AllowEdit = False
        Me.colCmoResLiUm_Pay.Visible = True
        Me.colCmoResLiUm_Pay.VisibleIndex = 5
        Me.colCmoResLiUm_Pay.Width = 82
        '
        'colQteMaUp_Pay
        '
        Me.colQteMaUp_Pay.Caption = "Unit Price"
        Me.colQteMaUp_Pay.DisplayFormat.FormatString = "c2"
        Me.colQteMaUp_Pay.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaUp_Pay.FieldName = "QteMaUp"
        Me.colQteMaUp_Pay.Name = "colQteMaUp_Pay"
        Me.colQteMaUp_Pay.Visible = True
        Me.colQteMaUp_Pay.VisibleIndex = 6
        Me.colQteMaUp_Pay.Width = 119
        '
        'colQteMaTot_Pay
        '
        Me.colQteMaTot_Pay.Caption = "Total"
        Me.colQteMaTot_Pay.DisplayFormat.FormatString = "c2"
        Me.colQteMaTot_Pay.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaTot_Pay.FieldName = "QteMaTot"
        Me.colQteMaTot_Pay.Name = "colQteMaTot_Pay"
        Me.colQteMaTot_Pay.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "QteMaTot", "{0:c2}")})
        Me.colQteMaTot_Pay.Visible = True
        Me.colQteMaTot_Pay.VisibleIndex = 7
        Me.colQteMaTot_Pay.Width = 146
        '
        'colQteMaAward
        '
        Me.colQteMaAward.Caption = "Awarded"
        Me.colQteMaAward.FieldName = "QteAward"
        Me.colQteMaAward.Name = "colQteMaAward"
        Me.colQteMaAward.OptionsColumn.AllowEdit = False
        Me.colQteMaAward.Visible = True
        Me.colQteMaAward.VisibleIndex = 8
        '
        'colQteNo_Pay
        '
        Me.colQteNo_Pay.Caption = "Notes"
        Me.colQteNo_Pay.FieldName = "QteNo"
        Me.colQteNo_Pay.Name = "colQteNo_Pay"
        Me.colQteNo_Pay.Visible = True
        Me.colQteNo_Pay.VisibleIndex = 10
        Me.colQteNo_Pay.Width = 507
        '
        'colQteTdeId_Pay
        '
        Me.colQteTdeId_Pay.Caption = "Trade"
        Me.colQteTdeId_Pay.FieldName = "QteTdeId"
        Me.colQteTdeId_Pay.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colQteTdeId_Pay.Name = "colQteTdeId_Pay"
        Me.colQteTdeId_Pay.OptionsColumn.ReadOnly = True
        Me.colQteTdeId_Pay.Visible = True
        Me.colQteTdeId_Pay.VisibleIndex = 9
        Me.colQteTdeId_Pay.Width = 231
        '
        'dgvQteRes
        '
        Me.dgvQteRes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colQteMaId, Me.colCmoResLiId_Qte, Me.colQteMaUp, Me.colQteMaQty, Me.colQteMaTot, Me.colQteNo, Me.colQteAward_Qte, Me.colCmoResLiCode, Me.colCmoResLiDe, Me.colCmoResLiUm, Me.colPrjPhId_Qte, Me.colCorMaId_Qte, Me.colQteTdeId_Res})
        Me.dgvQteRes.DetailHeight = 1500
        Me.dgvQteRes.GridControl = Me.grcRfqMa
        Me.dgvQteRes.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "QteMaTot", Nothing, "{0:c2}")})
        Me.dgvQteRes.Name = "dgvQteRes"
        Me.dgvQteRes.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvQteRes.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvQteRes.OptionsSelection.MultiSelect = True
        Me.dgvQteRes.OptionsView.ColumnAutoWidth = False
        Me.dgvQteRes.OptionsView.ShowAutoFilterRow = True
        Me.dgvQteRes.OptionsView.ShowGroupPanel = False
        Me.dgvQteRes.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPrjPhId_Qte, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoResLiCode, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvQteRes.ViewCaption = "Resources"
        '
        'colQteMaId
        '
        Me.colQteMaId.Caption = "Quote Item Id"
        Me.colQteMaId.FieldName = "QteMaId"
        Me.colQteMaId.Name = "colQteMaId"
        Me.colQteMaId.OptionsColumn.AllowEdit = False
        Me.colQteMaId.Width = 234
        '
        'colCmoResLiId_Qte
        '
        Me.colCmoResLiId_Qte.Caption = "Res Library Id"
        Me.colCmoResLiId_Qte.FieldName = "CmoResLiId"
        Me.colCmoResLiId_Qte.Name = "colCmoResLiId_Qte"
        Me.colCmoResLiId_Qte.OptionsColumn.AllowEdit = False
        Me.colCmoResLiId_Qte.Width = 175
        '
        'colQteMaUp
        '
        Me.colQteMaUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colQteMaUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQteMaUp.Caption = "Unit Price"
        Me.colQteMaUp.DisplayFormat.FormatString = "c2"
        Me.colQteMaUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaUp.FieldName = "QteMaUp"
        Me.colQteMaUp.Name = "colQteMaUp"
        Me.colQteMaUp.Visible = True
        Me.colQteMaUp.VisibleIndex = 4
        Me.colQteMaUp.Width = 100
        '
        'colQteMaQty
        '
        Me.colQteMaQty.AppearanceHeader.Options.UseTextOptions = True
        Me.colQteMaQty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQteMaQty.Caption = "Qty"
        Me.colQteMaQty.DisplayFormat.FormatString = "n2"
        Me.colQteMaQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaQty.FieldName = "QteMaQty"
        Me.colQteMaQty.Name = "colQteMaQty"
        Me.colQteMaQty.OptionsColumn.AllowEdit = False
        Me.colQteMaQty.Visible = True
        Me.colQteMaQty.VisibleIndex = 2
        Me.colQteMaQty.Width = 91
        '
        'colQteMaTot
        '
        Me.colQteMaTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colQteMaTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQteMaTot.Caption = "Total"
        Me.colQteMaTot.DisplayFormat.FormatString = "c2"
        Me.colQteMaTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaTot.FieldName = "QteMaTot"
        Me.colQteMaTot.Name = "colQteMaTot"
        Me.colQteMaTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "QteMaTot", "{0:c2}")})
        Me.colQteMaTot.Visible = True
        Me.colQteMaTot.VisibleIndex = 5
        Me.colQteMaTot.Width = 126
        '
        'colQteNo
        '
        Me.colQteNo.Caption = "Notes"
        Me.colQteNo.FieldName = "QteNo"
        Me.colQteNo.Name = "colQteNo"
        Me.colQteNo.Visible = True
        Me.colQteNo.VisibleIndex = 9
        Me.colQteNo.Width = 636
        '
        'colQteAward_Qte
        '
        Me.colQteAward_Qte.Caption = "Awarded"
        Me.colQteAward_Qte.FieldName = "QteAward"
        Me.colQteAward_Qte.Name = "colQteAward_Qte"
        Me.colQteAward_Qte.OptionsColumn.AllowEdit = False
        Me.colQteAward_Qte.Visible = True
        Me.colQteAward_Qte.VisibleIndex = 6
        '
        'colCmoResLiCode
        '
        Me.colCmoResLiCode.Caption = "Item Code"
        Me.colCmoResLiCode.FieldName = "CmoResLiCode"
        Me.colCmoResLiCode.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCmoResLiCode.Name = "colCmoResLiCode"
        Me.colCmoResLiCode.OptionsColumn.AllowEdit = False
        Me.colCmoResLiCode.Visible = True
        Me.colCmoResLiCode.VisibleIndex = 0
        Me.colCmoResLiCode.Width = 126
        '
        'colCmoResLiDe
        '
        Me.colCmoResLiDe.Caption = "Item Description"
        Me.colCmoResLiDe.FieldName = "CmoResLiDe"
        Me.colCmoResLiDe.Name = "colCmoResLiDe"
        Me.colCmoResLiDe.OptionsColumn.AllowEdit = False
        Me.colCmoResLiDe.Visible = True
        Me.colCmoResLiDe.VisibleIndex = 1
        Me.colCmoResLiDe.Width = 430
        '
        'colCmoResLiUm
        '
        Me.colCmoResLiUm.Caption = "UM"
        Me.colCmoResLiUm.FieldName = "CmoResLiUm"
        Me.colCmoResLiUm.Name = "colCmoResLiUm"
        Me.colCmoResLiUm.OptionsColumn.AllowEdit = False
        Me.colCmoResLiUm.Visible = True
        Me.colCmoResLiUm.VisibleIndex = 3
        Me.colCmoResLiUm.Width = 52
        '
        'colPrjPhId_Qte
        '
        Me.colPrjPhId_Qte.Caption = "Phase"
        Me.colPrjPhId_Qte.FieldName = "PrjPhId"
        Me.colPrjPhId_Qte.Name = "colPrjPhId_Qte"
        Me.colPrjPhId_Qte.OptionsColumn.ReadOnly = True
        Me.colPrjPhId_Qte.Visible = True
        Me.colPrjPhId_Qte.VisibleIndex = 7
        Me.colPrjPhId_Qte.Width = 284
        '
        'colCorMaId_Qte
        '
        Me.colCorMaId_Qte.Caption = "Work Order"
        Me.colCorMaId_Qte.FieldName = "CorMaId"
        Me.colCorMaId_Qte.Name = "colCorMaId_Qte"
        Me.colCorMaId_Qte.Width = 126
        '
        'colQteTdeId_Res
        '
        Me.colQteTdeId_Res.Caption = "Trade"
        Me.colQteTdeId_Res.FieldName = "QteTdeId"
        Me.colQteTdeId_Res.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colQteTdeId_Res.Name = "colQteTdeId_Res"
        Me.colQteTdeId_Res.OptionsColumn.ReadOnly = True
        Me.colQteTdeId_Res.Visible = True
        Me.colQteTdeId_Res.VisibleIndex = 8
        Me.colQteTdeId_Res.Width = 245
        '
        'nbcStatus
        '
        Me.nbcStatus.Dock = System.Windows.Forms.DockStyle.Left
        Me.nbcStatus.Location = New System.Drawing.Point(0, 168)
        Me.nbcStatus.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.nbcStatus.Name = "nbcStatus"
        Me.nbcStatus.OptionsNavPane.ExpandedWidth = 152
        Me.nbcStatus.OptionsNavPane.ShowExpandButton = False
        Me.nbcStatus.OptionsNavPane.ShowOverflowButton = False
        Me.nbcStatus.OptionsNavPane.ShowOverflowPanel = False
        Me.nbcStatus.OptionsNavPane.ShowSplitter = False
        Me.nbcStatus.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.nbcStatus.Size = New System.Drawing.Size(152, 409)
        Me.nbcStatus.StoreDefaultPaintStyleName = True
        Me.nbcStatus.TabIndex = 8
        Me.nbcStatus.Text = "NavBarControl1"
        '
        'sbnOkay
        '
        Me.sbnOkay.Dock = System.Windows.Forms.DockStyle.Right
        Me.sbnOkay.Location = New System.Drawing.Point(918, 2)
        Me.sbnOkay.Name = "sbnOkay"
        Me.sbnOkay.Size = New System.Drawing.Size(75, 22)
        Me.sbnOkay.TabIndex = 11
        Me.sbnOkay.Text = "OK"
        '
        'sbnCancel
        '
        Me.sbnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.sbnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.sbnCancel.Location = New System.Drawing.Point(993, 2)
        Me.sbnCancel.Name = "sbnCancel"
        Me.sbnCancel.Size = New System.Drawing.Size(75, 22)
        Me.sbnCancel.TabIndex = 12
        Me.sbnCancel.Text = "Cancel"
        '
        'pnlDialog
        '
        Me.pnlDialog.Controls.Add(Me.sbnOkay)
        Me.pnlDialog.Controls.Add(Me.sbnCancel)
        Me.pnlDialog.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlDialog.Location = New System.Drawing.Point(0, 577)
        Me.pnlDialog.Name = "pnlDialog"
        Me.pnlDialog.Size = New System.Drawing.Size(1070, 26)
        Me.pnlDialog.TabIndex = 13
        Me.pnlDialog.Visible = False
        '
        'frmRfq
        '
        Me.AcceptButton = Me.sbnOkay
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.sbnCancel
        Me.ClientSize = New System.Drawing.Size(1070, 603)
        Me.Controls.Add(Me.grcRfqMa)
        Me.Controls.Add(Me.nbcStatus)
        Me.Controls.Add(Me.pnlDialog)
        Me.Controls.Add(Me.RibbonControl)
        Me.IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Me.Name = "frmRfq"
        Me.Ribbon = Me.RibbonControl
        Me.Text = "frmRfq"
        CType(Me.dgvRfqCn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcRfqMa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvRfqMa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvQtePayCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvQteRes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nbcStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlDialog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDialog.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnOpenProject As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents grcRfqMa As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvRfqMa As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents nbcStatus As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents btnUpdateStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUploadQuote As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnViewQuote As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnShowCheckBoxes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents dgvRfqCn As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRfqMaCnId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoCnId_RfqCn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaCnStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaCnNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaCnQte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId_RfqCn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaId_RfqCn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaCnBid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqQteTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqQteAward As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaCnRfqSent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaCnQteExp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvQtePayCost As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoPayNo_QtePay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCl_QtePay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiCode_Pay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiDe_Pay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaQty_Pay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiUm_Pay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaUp_Pay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaTot_Pay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaAward As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteNo_Pay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteTdeId_Pay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvQteRes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colQteMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiId_Qte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteAward_Qte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPhId_Qte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaId_Qte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteTdeId_Res As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaRo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaCa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaQte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaRfq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy_RfqMa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa_RfqMa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy_RfqMa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa_RfqMa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaDateDue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaSubBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaFtp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqEntityId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents sbnOkay As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents sbnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlDialog As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnNewResourceRFQ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNewPayCostSubRfq As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NewPayCostMatRfq As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrNewRFQ As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
