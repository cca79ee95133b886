Partial Class frmProposals
	Inherits DevExpress.XtraBars.Ribbon.RibbonForm

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Me.components = New ComponentModel.Container()
		Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmProposals))
		Dim GridLevelNode4 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
		Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
		Me.btnAddProposal = New DevExpress.XtraBars.BarButtonItem()
		Me.btnPreviewProposal = New DevExpress.XtraBars.BarButtonItem()
		Me.btnSendProposal = New DevExpress.XtraBars.BarButtonItem()
		Me.btnSendEmail = New DevExpress.XtraBars.BarButtonItem()
		Me.btnDeleteProposal = New DevExpress.XtraBars.BarButtonItem()
		Me.btnCalcProposal = New DevExpress.XtraBars.BarButtonItem()
		Me.btnNewCondition = New DevExpress.XtraBars.BarButtonItem()
		Me.btnNewExclusion = New DevExpress.XtraBars.BarButtonItem()
		Me.btnScopeGroups = New DevExpress.XtraBars.BarButtonItem()
		Me.btnImportScopes = New DevExpress.XtraBars.BarButtonItem()
		Me.btnProposalFolder = New DevExpress.XtraBars.BarButtonItem()
		Me.btnUploadScopeImage = New DevExpress.XtraBars.BarButtonItem()
		Me.btnDeleteScope = New DevExpress.XtraBars.BarButtonItem()
		Me.btnViewImage = New DevExpress.XtraBars.BarButtonItem()
		Me.btnPasteImage = New DevExpress.XtraBars.BarButtonItem()
		Me.btnSaveAndClose = New DevExpress.XtraBars.BarButtonItem()
		Me.btnAddAllPayItems = New DevExpress.XtraBars.BarButtonItem()
		Me.btnSelectPayItems = New DevExpress.XtraBars.BarButtonItem()
		Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
		Me.btnDeleteProposalItem = New DevExpress.XtraBars.BarButtonItem()
		Me.btnSaveAndSubmit = New DevExpress.XtraBars.BarButtonItem()
		Me.btnCall = New DevExpress.XtraBars.BarButtonItem()
		Me.btnEditProject = New DevExpress.XtraBars.BarButtonItem()
		Me.btnAssignCustomerPO = New DevExpress.XtraBars.BarButtonItem()
		Me.btnRemoveImage = New DevExpress.XtraBars.BarButtonItem()
		Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
		Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
		Me.pgrProposal = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
		Me.pgrProposalItems = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
		Me.pgrScopes = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
		Me.pgrReports = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
		Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
		Me.grcPrjScopes = New DevExpress.XtraGrid.GridControl()
		Me.dgvPrjScopes = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.colPrjProScopeDe = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
		Me.colPrjProScopeId = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPrjProScopeStdId = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPrjProScopeType = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPrjProScopeSupplied = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
		Me.colPrjProScopeInstalled = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPrjProScopeExcluded = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPrjProScopeNu = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPrjProScopeImage = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
		Me.grcProposals = New DevExpress.XtraGrid.GridControl()
		Me.dgvProposals = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.colPrjProCnId = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colAddCoCnId = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPrjProCnNo = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colAlvariaCrByProposal = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colAlvariaCrByDaProposal = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colAlvariaMoByProposal = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colAlvariaMoByDaProposal = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPrjMaId1 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colprjProDe = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colprjProDa = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colprjProSubBy = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPrjProStId = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colTotalPrice = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.tedCurrency = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
		Me.colTotalCost = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPrjProRevNotes = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPrjProUnitPrices = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPrjProHideTotals = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPrjProCostPrices = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colProposalExpiration = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colAllPayItems = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colMargin = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.tedPercentage = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
		Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
		Me.popProposals = New DevExpress.XtraBars.PopupMenu(Me.components)
		Me.popScopes = New DevExpress.XtraBars.PopupMenu(Me.components)
		Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
		Me.tpgProposalItems = New DevExpress.XtraTab.XtraTabPage()
		Me.grcProposalItems = New DevExpress.XtraGrid.GridControl()
		Me.dgvProposalItems = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.colCmoPayNo = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colCmoPayDe = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colCmoPayQt = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colCmoPayUm = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colCmoPayUnitBal = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.txeCurrency = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
		Me.colItemQty = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.txeQty = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
		Me.colCmoPayUp = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colItemPrice = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colItemTotal = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colItemMargin = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.txePercent = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
		Me.colCmoPayCostMargin = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colCmoPayCostUp = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colAllocatedUnit = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colMarkupUnit = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colCustomerPO = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.tpgScopes = New DevExpress.XtraTab.XtraTabPage()
		Me.tpgHistory = New DevExpress.XtraTab.XtraTabPage()
		CType(Me.RibbonControl, ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.grcPrjScopes, ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dgvPrjScopes, ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemMemoEdit3, ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemCheckEdit2, ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemRichTextEdit1, ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.grcProposals, ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dgvProposals, ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tedCurrency, ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tedPercentage, ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemCheckEdit1, ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.popProposals, ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.popScopes, ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.XtraTabControl1, ComponentModel.ISupportInitialize).BeginInit()
		Me.XtraTabControl1.SuspendLayout()
		Me.tpgProposalItems.SuspendLayout()
		CType(Me.grcProposalItems, ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dgvProposalItems, ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txeCurrency, ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txeQty, ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txePercent, ComponentModel.ISupportInitialize).BeginInit()
		Me.tpgScopes.SuspendLayout()
		Me.SuspendLayout()
		'
		'RibbonControl
		'
		Me.RibbonControl.ExpandCollapseItem.Id = 0
		Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnAddProposal, Me.btnPreviewProposal, Me.btnSendProposal, Me.btnSendEmail, Me.btnDeleteProposal, Me.btnCalcProposal, Me.btnNewCondition, Me.btnNewExclusion, Me.btnScopeGroups, Me.btnImportScopes, Me.btnProposalFolder, Me.btnUploadScopeImage, Me.btnDeleteScope, Me.btnViewImage, Me.btnPasteImage, Me.btnSaveAndClose, Me.btnAddAllPayItems, Me.btnSelectPayItems, Me.btnRefresh, Me.btnDeleteProposalItem, Me.btnSaveAndSubmit, Me.btnCall, Me.btnEditProject, Me.btnAssignCustomerPO, Me.btnRemoveImage})
		Me.RibbonControl.Location = New Point(0, 0)
		Me.RibbonControl.Margin = New Padding(4, 2, 4, 2)
		Me.RibbonControl.MaxItemId = 32
		Me.RibbonControl.MdiMergeStyle = DevExpress.XtraBars.Ribbon.RibbonMdiMergeStyle.Always
		Me.RibbonControl.Name = "RibbonControl"
		Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
		Me.RibbonControl.Size = New Size(1424, 168)
		Me.RibbonControl.StatusBar = Me.RibbonStatusBar
		'
		'btnAddProposal
		'
		Me.btnAddProposal.Caption = "Add Proposal"
		Me.btnAddProposal.Id = 1
		Me.btnAddProposal.ImageOptions.SvgImage = CType(resources.GetObject("btnAddProposal.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnAddProposal.Name = "btnAddProposal"
		'
		'btnPreviewProposal
		'
		Me.btnPreviewProposal.Caption = "Preview"
		Me.btnPreviewProposal.Id = 2
		Me.btnPreviewProposal.ImageOptions.SvgImage = CType(resources.GetObject("btnPreviewProposal.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnPreviewProposal.Name = "btnPreviewProposal"
		'
		'btnSendProposal
		'
		Me.btnSendProposal.Caption = "Send Proposal"
		Me.btnSendProposal.Id = 3
		Me.btnSendProposal.ImageOptions.SvgImage = CType(resources.GetObject("btnSendProposal.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnSendProposal.Name = "btnSendProposal"
		'
		'btnSendEmail
		'
		Me.btnSendEmail.Caption = "Send Email"
		Me.btnSendEmail.Id = 4
		Me.btnSendEmail.ImageOptions.SvgImage = CType(resources.GetObject("btnSendEmail.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnSendEmail.Name = "btnSendEmail"
		'
		'btnDeleteProposal
		'
		Me.btnDeleteProposal.Caption = "Delete Proposal"
		Me.btnDeleteProposal.Id = 5
		Me.btnDeleteProposal.ImageOptions.SvgImage = CType(resources.GetObject("btnDeleteProposal.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnDeleteProposal.Name = "btnDeleteProposal"
		'
		'btnCalcProposal
		'
		Me.btnCalcProposal.Caption = "Calc Proposal"
		Me.btnCalcProposal.Id = 6
		Me.btnCalcProposal.ImageOptions.SvgImage = CType(resources.GetObject("btnCalcProposal.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnCalcProposal.Name = "btnCalcProposal"
		Me.btnCalcProposal.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
		'
		'btnNewCondition
		'
		Me.btnNewCondition.Caption = "New Condition"
		Me.btnNewCondition.Id = 8
		Me.btnNewCondition.ImageOptions.SvgImage = CType(resources.GetObject("btnNewCondition.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnNewCondition.Name = "btnNewCondition"
		'
		'btnNewExclusion
		'
		Me.btnNewExclusion.Caption = "New Exclusion"
		Me.btnNewExclusion.Id = 10
		Me.btnNewExclusion.ImageOptions.SvgImage = CType(resources.GetObject("btnNewExclusion.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnNewExclusion.Name = "btnNewExclusion"
		'
		'btnScopeGroups
		'
		Me.btnScopeGroups.Caption = "Scope Groups"
		Me.btnScopeGroups.Id = 15
		Me.btnScopeGroups.ImageOptions.SvgImage = CType(resources.GetObject("btnScopeGroups.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnScopeGroups.Name = "btnScopeGroups"
		Me.btnScopeGroups.Tag = "4"
		'
		'btnImportScopes
		'
		Me.btnImportScopes.Caption = "Import Scopes"
		Me.btnImportScopes.Id = 16
		Me.btnImportScopes.ImageOptions.SvgImage = CType(resources.GetObject("btnImportScopes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnImportScopes.Name = "btnImportScopes"
		'
		'btnProposalFolder
		'
		Me.btnProposalFolder.Caption = "Proposal Folder"
		Me.btnProposalFolder.Id = 17
		Me.btnProposalFolder.ImageOptions.SvgImage = CType(resources.GetObject("btnProposalFolder.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnProposalFolder.Name = "btnProposalFolder"
		'
		'btnUploadScopeImage
		'
		Me.btnUploadScopeImage.Caption = "Upload Image"
		Me.btnUploadScopeImage.Id = 18
		Me.btnUploadScopeImage.ImageOptions.SvgImage = CType(resources.GetObject("btnUploadScopeImage.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnUploadScopeImage.Name = "btnUploadScopeImage"
		'
		'btnDeleteScope
		'
		Me.btnDeleteScope.Caption = "Delete Scope"
		Me.btnDeleteScope.Id = 19
		Me.btnDeleteScope.ImageOptions.SvgImage = CType(resources.GetObject("btnDeleteScope.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnDeleteScope.Name = "btnDeleteScope"
		'
		'btnViewImage
		'
		Me.btnViewImage.Caption = "View Image"
		Me.btnViewImage.Id = 20
		Me.btnViewImage.ImageOptions.SvgImage = CType(resources.GetObject("btnViewImage.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnViewImage.Name = "btnViewImage"
		'
		'btnPasteImage
		'
		Me.btnPasteImage.Caption = "Paste Image"
		Me.btnPasteImage.Id = 21
		Me.btnPasteImage.ImageOptions.SvgImage = CType(resources.GetObject("btnPasteImage.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnPasteImage.Name = "btnPasteImage"
		'
		'btnSaveAndClose
		'
		Me.btnSaveAndClose.Caption = "Save and Close"
		Me.btnSaveAndClose.Id = 22
		Me.btnSaveAndClose.ImageOptions.SvgImage = CType(resources.GetObject("btnSaveAndClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnSaveAndClose.MergeOrder = -1
		Me.btnSaveAndClose.Name = "btnSaveAndClose"
		'
		'btnAddAllPayItems
		'
		Me.btnAddAllPayItems.Caption = "Sync Pay Items"
		Me.btnAddAllPayItems.Id = 23
		Me.btnAddAllPayItems.ImageOptions.SvgImage = CType(resources.GetObject("btnAddAllPayItems.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnAddAllPayItems.Name = "btnAddAllPayItems"
		'
		'btnSelectPayItems
		'
		Me.btnSelectPayItems.Caption = "Select Pay Items"
		Me.btnSelectPayItems.Id = 24
		Me.btnSelectPayItems.ImageOptions.SvgImage = CType(resources.GetObject("btnSelectPayItems.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnSelectPayItems.Name = "btnSelectPayItems"
		'
		'btnRefresh
		'
		Me.btnRefresh.Caption = "Refresh"
		Me.btnRefresh.Id = 25
		Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnRefresh.Name = "btnRefresh"
		'
		'btnDeleteProposalItem
		'
		Me.btnDeleteProposalItem.Caption = "Delete Proposal Item"
		Me.btnDeleteProposalItem.Id = 26
		Me.btnDeleteProposalItem.ImageOptions.SvgImage = CType(resources.GetObject("btnDeleteProposalItem.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnDeleteProposalItem.Name = "btnDeleteProposalItem"
		'
		'btnSaveAndSubmit
		'
		Me.btnSaveAndSubmit.Caption = "Save and Submit"
		Me.btnSaveAndSubmit.Id = 27
		Me.btnSaveAndSubmit.ImageOptions.SvgImage = CType(resources.GetObject("btnSaveAndSubmit.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnSaveAndSubmit.Name = "btnSaveAndSubmit"
		'
		'btnCall
		'
		Me.btnCall.Caption = "Call Contact"
		Me.btnCall.Id = 28
		Me.btnCall.ImageOptions.SvgImage = CType(resources.GetObject("btnCall.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnCall.Name = "btnCall"
		Me.btnCall.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
		'
		'btnEditProject
		'
		Me.btnEditProject.Caption = "Edit Project"
		Me.btnEditProject.Id = 29
		Me.btnEditProject.ImageOptions.SvgImage = CType(resources.GetObject("btnEditProject.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnEditProject.Name = "btnEditProject"
		'
		'btnAssignCustomerPO
		'
		Me.btnAssignCustomerPO.Caption = "Assign Customer PO"
		Me.btnAssignCustomerPO.Id = 30
		Me.btnAssignCustomerPO.ImageOptions.SvgImage = CType(resources.GetObject("btnAssignCustomerPO.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnAssignCustomerPO.Name = "btnAssignCustomerPO"
		'
		'btnRemoveImage
		'
		Me.btnRemoveImage.Caption = "Remove Image"
		Me.btnRemoveImage.Id = 31
		Me.btnRemoveImage.ImageOptions.SvgImage = CType(resources.GetObject("btnRemoveImage.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.btnRemoveImage.Name = "btnRemoveImage"
		'
		'rpgHome
		'
		Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.pgrProposal, Me.pgrProposalItems, Me.pgrScopes, Me.pgrReports})
		Me.rpgHome.MergeOrder = 0
		Me.rpgHome.Name = "rpgHome"
		Me.rpgHome.Text = "Home"
		'
		'RibbonPageGroup1
		'
		Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSaveAndClose)
		Me.RibbonPageGroup1.ItemLinks.Add(Me.btnEditProject)
		Me.RibbonPageGroup1.MergeOrder = 0
		Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
		Me.RibbonPageGroup1.Text = "Home"
		'
		'pgrProposal
		'
		Me.pgrProposal.ItemLinks.Add(Me.btnSaveAndSubmit)
		Me.pgrProposal.ItemLinks.Add(Me.btnAddProposal)
		Me.pgrProposal.ItemLinks.Add(Me.btnPreviewProposal)
		Me.pgrProposal.ItemLinks.Add(Me.btnSendProposal)
		Me.pgrProposal.ItemLinks.Add(Me.btnCall)
		Me.pgrProposal.ItemLinks.Add(Me.btnSendEmail)
		Me.pgrProposal.ItemLinks.Add(Me.btnProposalFolder)
		Me.pgrProposal.ItemLinks.Add(Me.btnCalcProposal)
		Me.pgrProposal.ItemLinks.Add(Me.btnRefresh)
		Me.pgrProposal.ItemLinks.Add(Me.btnDeleteProposal)
		Me.pgrProposal.MergeOrder = 0
		Me.pgrProposal.Name = "pgrProposal"
		Me.pgrProposal.Text = "Proposal"
		'
		'pgrProposalItems
		'
		Me.pgrProposalItems.ItemLinks.Add(Me.btnSelectPayItems)
		Me.pgrProposalItems.ItemLinks.Add(Me.btnAddAllPayItems)
		Me.pgrProposalItems.ItemLinks.Add(Me.btnAssignCustomerPO)
		Me.pgrProposalItems.ItemLinks.Add(Me.btnDeleteProposalItem)
		Me.pgrProposalItems.MergeOrder = 0
		Me.pgrProposalItems.Name = "pgrProposalItems"
		Me.pgrProposalItems.Text = "Proposal Items"
		Me.pgrProposalItems.Visible = False
		'
		'pgrScopes
		'
		Me.pgrScopes.ItemLinks.Add(Me.btnScopeGroups)
		Me.pgrScopes.ItemLinks.Add(Me.btnImportScopes)
		Me.pgrScopes.ItemLinks.Add(Me.btnUploadScopeImage)
		Me.pgrScopes.ItemLinks.Add(Me.btnPasteImage)
		Me.pgrScopes.ItemLinks.Add(Me.btnViewImage)
		Me.pgrScopes.ItemLinks.Add(Me.btnRemoveImage)
		Me.pgrScopes.ItemLinks.Add(Me.btnDeleteScope)
		Me.pgrScopes.MergeOrder = 0
		Me.pgrScopes.Name = "pgrScopes"
		Me.pgrScopes.Text = "Scopes"
		'
		'pgrReports
		'
		Me.pgrReports.Name = "pgrReports"
		Me.pgrReports.Text = "Reports"
		'
		'RibbonStatusBar
		'
		Me.RibbonStatusBar.Location = New Point(0, 739)
		Me.RibbonStatusBar.Margin = New Padding(4, 2, 4, 2)
		Me.RibbonStatusBar.Name = "RibbonStatusBar"
		Me.RibbonStatusBar.Ribbon = Me.RibbonControl
		Me.RibbonStatusBar.Size = New Size(1424, 24)
		'
		'grcPrjScopes
		'
		Me.grcPrjScopes.Dock = DockStyle.Fill
		Me.grcPrjScopes.EmbeddedNavigator.Margin = New Padding(4, 2, 4, 2)
		GridLevelNode4.RelationName = "Level1"
		Me.grcPrjScopes.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode4})
		Me.grcPrjScopes.Location = New Point(0, 0)
		Me.grcPrjScopes.MainView = Me.dgvPrjScopes
		Me.grcPrjScopes.Margin = New Padding(4, 2, 4, 2)
		Me.grcPrjScopes.Name = "grcPrjScopes"
		Me.grcPrjScopes.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit3, Me.RepositoryItemCheckEdit2, Me.RepositoryItemRichTextEdit1})
		Me.grcPrjScopes.Size = New Size(1398, 261)
		Me.grcPrjScopes.TabIndex = 5
		Me.grcPrjScopes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPrjScopes})
		'
		'dgvPrjScopes
		'
		Me.dgvPrjScopes.Appearance.ViewCaption.Options.UseTextOptions = True
		Me.dgvPrjScopes.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
		Me.dgvPrjScopes.AutoFillColumn = Me.colPrjProScopeDe
		Me.dgvPrjScopes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPrjProScopeId, Me.colPrjProScopeDe, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa, Me.colPrjProScopeStdId, Me.colPrjMaId, Me.colPrjProScopeType, Me.colPrjProScopeSupplied, Me.colPrjProScopeInstalled, Me.colPrjProScopeExcluded, Me.colPrjProScopeNu, Me.colPrjProScopeImage})
		Me.dgvPrjScopes.GridControl = Me.grcPrjScopes
		Me.dgvPrjScopes.GroupCount = 1
		Me.dgvPrjScopes.LevelIndent = 0
		Me.dgvPrjScopes.Name = "dgvPrjScopes"
		Me.dgvPrjScopes.OptionsBehavior.AutoExpandAllGroups = True
		Me.dgvPrjScopes.OptionsFind.AlwaysVisible = True
		Me.dgvPrjScopes.OptionsSelection.MultiSelect = True
		Me.dgvPrjScopes.OptionsView.ColumnAutoWidth = False
		Me.dgvPrjScopes.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
		Me.dgvPrjScopes.OptionsView.RowAutoHeight = True
		Me.dgvPrjScopes.OptionsView.ShowGroupedColumns = True
		Me.dgvPrjScopes.OptionsView.ShowGroupPanel = False
		Me.dgvPrjScopes.OptionsView.ShowViewCaption = True
		Me.dgvPrjScopes.PreviewIndent = 0
		Me.dgvPrjScopes.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPrjProScopeType, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPrjProScopeNu, DevExpress.Data.ColumnSortOrder.Ascending)})
		Me.dgvPrjScopes.ViewCaption = "Scopes"
		Me.dgvPrjScopes.ViewCaptionHeight = 30
		'
		'colPrjProScopeDe
		'
		Me.colPrjProScopeDe.Caption = "Scope"
		Me.colPrjProScopeDe.ColumnEdit = Me.RepositoryItemMemoEdit3
		Me.colPrjProScopeDe.FieldName = "PrjProScopeDe"
		Me.colPrjProScopeDe.Name = "colPrjProScopeDe"
		Me.colPrjProScopeDe.Visible = True
		Me.colPrjProScopeDe.VisibleIndex = 2
		Me.colPrjProScopeDe.Width = 430
		'
		'RepositoryItemMemoEdit3
		'
		Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
		'
		'colPrjProScopeId
		'
		Me.colPrjProScopeId.Caption = "Scope Id"
		Me.colPrjProScopeId.FieldName = "PrjProScopeId"
		Me.colPrjProScopeId.Name = "colPrjProScopeId"
		'
		'colAlvariaCrBy
		'
		Me.colAlvariaCrBy.Caption = "Created By"
		Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
		Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
		'
		'colAlvariaCrByDa
		'
		Me.colAlvariaCrByDa.Caption = "Created"
		Me.colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
		Me.colAlvariaCrByDa.Name = "colAlvariaCrByDa"
		'
		'colAlvariaMoBy
		'
		Me.colAlvariaMoBy.Caption = "Modified By"
		Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
		Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
		'
		'colAlvariaMoByDa
		'
		Me.colAlvariaMoByDa.Caption = "Modified"
		Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
		Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
		'
		'colPrjProScopeStdId
		'
		Me.colPrjProScopeStdId.Caption = "Standard Scope"
		Me.colPrjProScopeStdId.FieldName = "PrjProScopeStdId"
		Me.colPrjProScopeStdId.Name = "colPrjProScopeStdId"
		'
		'colPrjMaId
		'
		Me.colPrjMaId.Caption = "Project"
		Me.colPrjMaId.FieldName = "PrjMaId"
		Me.colPrjMaId.Name = "colPrjMaId"
		'
		'colPrjProScopeType
		'
		Me.colPrjProScopeType.Caption = "Scope Type"
		Me.colPrjProScopeType.FieldName = "PrjProScopeType"
		Me.colPrjProScopeType.Name = "colPrjProScopeType"
		Me.colPrjProScopeType.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.True
		Me.colPrjProScopeType.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colPrjProScopeType.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
		Me.colPrjProScopeType.Visible = True
		Me.colPrjProScopeType.VisibleIndex = 0
		Me.colPrjProScopeType.Width = 248
		'
		'colPrjProScopeSupplied
		'
		Me.colPrjProScopeSupplied.Caption = "Supplied"
		Me.colPrjProScopeSupplied.ColumnEdit = Me.RepositoryItemCheckEdit2
		Me.colPrjProScopeSupplied.FieldName = "PrjProScopeSupplied"
		Me.colPrjProScopeSupplied.Name = "colPrjProScopeSupplied"
		Me.colPrjProScopeSupplied.OptionsColumn.ShowInCustomizationForm = False
		'
		'RepositoryItemCheckEdit2
		'
		Me.RepositoryItemCheckEdit2.AutoHeight = False
		Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
		Me.RepositoryItemCheckEdit2.ValueChecked = 1
		Me.RepositoryItemCheckEdit2.ValueUnchecked = 0
		'
		'colPrjProScopeInstalled
		'
		Me.colPrjProScopeInstalled.Caption = "Installed"
		Me.colPrjProScopeInstalled.ColumnEdit = Me.RepositoryItemCheckEdit2
		Me.colPrjProScopeInstalled.FieldName = "PrjProScopeInstalled"
		Me.colPrjProScopeInstalled.Name = "colPrjProScopeInstalled"
		Me.colPrjProScopeInstalled.OptionsColumn.ShowInCustomizationForm = False
		'
		'colPrjProScopeExcluded
		'
		Me.colPrjProScopeExcluded.Caption = "Excluded"
		Me.colPrjProScopeExcluded.ColumnEdit = Me.RepositoryItemCheckEdit2
		Me.colPrjProScopeExcluded.FieldName = "PrjProScopeExcluded"
		Me.colPrjProScopeExcluded.Name = "colPrjProScopeExcluded"
		Me.colPrjProScopeExcluded.OptionsColumn.ShowInCustomizationForm = False
		'
		'colPrjProScopeNu
		'
		Me.colPrjProScopeNu.Caption = "Scope No."
		Me.colPrjProScopeNu.FieldName = "PrjProScopeNu"
		Me.colPrjProScopeNu.Name = "colPrjProScopeNu"
		Me.colPrjProScopeNu.Visible = True
		Me.colPrjProScopeNu.VisibleIndex = 1
		Me.colPrjProScopeNu.Width = 104
		'
		'colPrjProScopeImage
		'
		Me.colPrjProScopeImage.Caption = "Image"
		Me.colPrjProScopeImage.FieldName = "DocMaBlob"
		Me.colPrjProScopeImage.MaxWidth = 100
		Me.colPrjProScopeImage.Name = "colPrjProScopeImage"
		Me.colPrjProScopeImage.OptionsColumn.AllowEdit = False
		Me.colPrjProScopeImage.Visible = True
		Me.colPrjProScopeImage.VisibleIndex = 3
		Me.colPrjProScopeImage.Width = 100
		'
		'RepositoryItemRichTextEdit1
		'
		Me.RepositoryItemRichTextEdit1.Name = "RepositoryItemRichTextEdit1"
		Me.RepositoryItemRichTextEdit1.ShowCaretInReadOnly = False
		'
		'grcProposals
		'
		Me.grcProposals.DataMember = "prjprocn"
		Me.grcProposals.Dock = DockStyle.Top
		Me.grcProposals.EmbeddedNavigator.Margin = New Padding(4, 2, 4, 2)
		Me.grcProposals.Location = New Point(0, 168)
		Me.grcProposals.MainView = Me.dgvProposals
		Me.grcProposals.Margin = New Padding(4, 2, 4, 2)
		Me.grcProposals.Name = "grcProposals"
		Me.grcProposals.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.tedCurrency, Me.tedPercentage})
		Me.grcProposals.Size = New Size(1424, 276)
		Me.grcProposals.TabIndex = 9
		Me.grcProposals.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvProposals})
		'
		'dgvProposals
		'
		Me.dgvProposals.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPrjProCnId, Me.colAddCoCnId, Me.colPrjProCnNo, Me.colAlvariaCrByProposal, Me.colAlvariaCrByDaProposal, Me.colAlvariaMoByProposal, Me.colAlvariaMoByDaProposal, Me.colPrjMaId1, Me.colprjProDe, Me.colprjProDa, Me.colprjProSubBy, Me.colPrjProStId, Me.colTotalPrice, Me.colTotalCost, Me.colPrjProRevNotes, Me.colPrjProUnitPrices, Me.colPrjProHideTotals, Me.colPrjProCostPrices, Me.colProposalExpiration, Me.colAllPayItems, Me.colMargin})
		Me.dgvProposals.GridControl = Me.grcProposals
		Me.dgvProposals.LevelIndent = 0
		Me.dgvProposals.Name = "dgvProposals"
		Me.dgvProposals.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.True
		Me.dgvProposals.OptionsSelection.MultiSelect = True
		Me.dgvProposals.OptionsView.ColumnAutoWidth = False
		Me.dgvProposals.OptionsView.RowAutoHeight = True
		Me.dgvProposals.OptionsView.ShowDetailButtons = False
		Me.dgvProposals.OptionsView.ShowGroupPanel = False
		Me.dgvProposals.PreviewIndent = 0
		Me.dgvProposals.ViewCaption = "Proposals"
		'
		'colPrjProCnId
		'
		Me.colPrjProCnId.Caption = "Proposal ID"
		Me.colPrjProCnId.FieldName = "PrjProCnId"
		Me.colPrjProCnId.Name = "colPrjProCnId"
		Me.colPrjProCnId.OptionsColumn.ReadOnly = True
		'
		'colAddCoCnId
		'
		Me.colAddCoCnId.AppearanceCell.Options.UseTextOptions = True
		Me.colAddCoCnId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
		Me.colAddCoCnId.Caption = "Attention"
		Me.colAddCoCnId.FieldName = "AddCoCnId"
		Me.colAddCoCnId.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
		Me.colAddCoCnId.Name = "colAddCoCnId"
		Me.colAddCoCnId.OptionsColumn.ReadOnly = True
		Me.colAddCoCnId.Visible = True
		Me.colAddCoCnId.VisibleIndex = 1
		Me.colAddCoCnId.Width = 324
		'
		'colPrjProCnNo
		'
		Me.colPrjProCnNo.Caption = "Notes"
		Me.colPrjProCnNo.FieldName = "PrjProCnNo"
		Me.colPrjProCnNo.Name = "colPrjProCnNo"
		'
		'colAlvariaCrByProposal
		'
		Me.colAlvariaCrByProposal.Caption = "Created By"
		Me.colAlvariaCrByProposal.FieldName = "AlvariaCrBy"
		Me.colAlvariaCrByProposal.Name = "colAlvariaCrByProposal"
		'
		'colAlvariaCrByDaProposal
		'
		Me.colAlvariaCrByDaProposal.Caption = "Created"
		Me.colAlvariaCrByDaProposal.FieldName = "AlvariaCrByDa"
		Me.colAlvariaCrByDaProposal.Name = "colAlvariaCrByDaProposal"
		'
		'colAlvariaMoByProposal
		'
		Me.colAlvariaMoByProposal.Caption = "Modified By"
		Me.colAlvariaMoByProposal.FieldName = "AlvariaMoBy"
		Me.colAlvariaMoByProposal.Name = "colAlvariaMoByProposal"
		'
		'colAlvariaMoByDaProposal
		'
		Me.colAlvariaMoByDaProposal.Caption = "Modified By"
		Me.colAlvariaMoByDaProposal.FieldName = "AlvariaMoByDa"
		Me.colAlvariaMoByDaProposal.Name = "colAlvariaMoByDaProposal"
		'
		'colPrjMaId1
		'
		Me.colPrjMaId1.Caption = "Project"
		Me.colPrjMaId1.FieldName = "PrjMaId"
		Me.colPrjMaId1.Name = "colPrjMaId1"
		'
		'colprjProDe
		'
		Me.colprjProDe.Caption = "Description"
		Me.colprjProDe.FieldName = "prjProDe"
		Me.colprjProDe.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
		Me.colprjProDe.Name = "colprjProDe"
		Me.colprjProDe.Visible = True
		Me.colprjProDe.VisibleIndex = 0
		Me.colprjProDe.Width = 164
		'
		'colprjProDa
		'
		Me.colprjProDa.AppearanceCell.Options.UseTextOptions = True
		Me.colprjProDa.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colprjProDa.Caption = "Date"
		Me.colprjProDa.FieldName = "prjProDa"
		Me.colprjProDa.Name = "colprjProDa"
		Me.colprjProDa.Visible = True
		Me.colprjProDa.VisibleIndex = 7
		Me.colprjProDa.Width = 101
		'
		'colprjProSubBy
		'
		Me.colprjProSubBy.AppearanceCell.Options.UseTextOptions = True
		Me.colprjProSubBy.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
		Me.colprjProSubBy.Caption = "Submitted By"
		Me.colprjProSubBy.FieldName = "prjProSubBy"
		Me.colprjProSubBy.Name = "colprjProSubBy"
		Me.colprjProSubBy.Visible = True
		Me.colprjProSubBy.VisibleIndex = 6
		Me.colprjProSubBy.Width = 178
		'
		'colPrjProStId
		'
		Me.colPrjProStId.AppearanceCell.Options.UseTextOptions = True
		Me.colPrjProStId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colPrjProStId.Caption = "Status"
		Me.colPrjProStId.FieldName = "PrjProStId"
		Me.colPrjProStId.Name = "colPrjProStId"
		Me.colPrjProStId.Visible = True
		Me.colPrjProStId.VisibleIndex = 5
		Me.colPrjProStId.Width = 125
		'
		'colTotalPrice
		'
		Me.colTotalPrice.Caption = "Total Price"
		Me.colTotalPrice.ColumnEdit = Me.tedCurrency
		Me.colTotalPrice.DisplayFormat.FormatString = "c2"
		Me.colTotalPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.colTotalPrice.FieldName = "TotalPrice"
		Me.colTotalPrice.Name = "colTotalPrice"
		Me.colTotalPrice.OptionsColumn.ReadOnly = True
		Me.colTotalPrice.Visible = True
		Me.colTotalPrice.VisibleIndex = 9
		Me.colTotalPrice.Width = 108
		'
		'tedCurrency
		'
		Me.tedCurrency.AutoHeight = False
		Me.tedCurrency.DisplayFormat.FormatString = "c2"
		Me.tedCurrency.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.tedCurrency.EditFormat.FormatString = "c2"
		Me.tedCurrency.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.tedCurrency.Name = "tedCurrency"
		'
		'colTotalCost
		'
		Me.colTotalCost.Caption = "Total Cost"
		Me.colTotalCost.ColumnEdit = Me.tedCurrency
		Me.colTotalCost.FieldName = "TotalCost"
		Me.colTotalCost.Name = "colTotalCost"
		Me.colTotalCost.OptionsColumn.ReadOnly = True
		Me.colTotalCost.Visible = True
		Me.colTotalCost.VisibleIndex = 10
		Me.colTotalCost.Width = 106
		'
		'colPrjProRevNotes
		'
		Me.colPrjProRevNotes.Caption = "Notes"
		Me.colPrjProRevNotes.FieldName = "PrjProRevNotes"
		Me.colPrjProRevNotes.Name = "colPrjProRevNotes"
		Me.colPrjProRevNotes.Visible = True
		Me.colPrjProRevNotes.VisibleIndex = 12
		Me.colPrjProRevNotes.Width = 584
		'
		'colPrjProUnitPrices
		'
		Me.colPrjProUnitPrices.Caption = "Hide Unit Prices"
		Me.colPrjProUnitPrices.FieldName = "PrjProUnitPrices"
		Me.colPrjProUnitPrices.Name = "colPrjProUnitPrices"
		Me.colPrjProUnitPrices.Visible = True
		Me.colPrjProUnitPrices.VisibleIndex = 4
		Me.colPrjProUnitPrices.Width = 106
		'
		'colPrjProHideTotals
		'
		Me.colPrjProHideTotals.Caption = "Hide Total"
		Me.colPrjProHideTotals.FieldName = "PrjProHideTotals"
		Me.colPrjProHideTotals.Name = "colPrjProHideTotals"
		Me.colPrjProHideTotals.Visible = True
		Me.colPrjProHideTotals.VisibleIndex = 3
		Me.colPrjProHideTotals.Width = 73
		'
		'colPrjProCostPrices
		'
		Me.colPrjProCostPrices.Caption = "Show Work Task Pricing"
		Me.colPrjProCostPrices.FieldName = "PrjProCostPrices"
		Me.colPrjProCostPrices.Name = "colPrjProCostPrices"
		Me.colPrjProCostPrices.Width = 143
		'
		'colProposalExpiration
		'
		Me.colProposalExpiration.Caption = "Proposal Expiration"
		Me.colProposalExpiration.FieldName = "ProposalExpiration"
		Me.colProposalExpiration.Name = "colProposalExpiration"
		Me.colProposalExpiration.Visible = True
		Me.colProposalExpiration.VisibleIndex = 8
		Me.colProposalExpiration.Width = 126
		'
		'colAllPayItems
		'
		Me.colAllPayItems.Caption = "All Pay Items"
		Me.colAllPayItems.FieldName = "AllPayItems"
		Me.colAllPayItems.Name = "colAllPayItems"
		Me.colAllPayItems.Visible = True
		Me.colAllPayItems.VisibleIndex = 2
		Me.colAllPayItems.Width = 86
		'
		'colMargin
		'
		Me.colMargin.Caption = "Margin"
		Me.colMargin.ColumnEdit = Me.tedPercentage
		Me.colMargin.FieldName = "Margin"
		Me.colMargin.Name = "colMargin"
		Me.colMargin.Visible = True
		Me.colMargin.VisibleIndex = 11
		Me.colMargin.Width = 59
		'
		'tedPercentage
		'
		Me.tedPercentage.AutoHeight = False
		Me.tedPercentage.DisplayFormat.FormatString = "p2"
		Me.tedPercentage.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.tedPercentage.EditFormat.FormatString = "p2"
		Me.tedPercentage.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.tedPercentage.Name = "tedPercentage"
		'
		'RepositoryItemCheckEdit1
		'
		Me.RepositoryItemCheckEdit1.AutoHeight = False
		Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
		Me.RepositoryItemCheckEdit1.ValueChecked = 1
		Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
		'
		'popProposals
		'
		Me.popProposals.ItemLinks.Add(Me.btnAddProposal)
		Me.popProposals.ItemLinks.Add(Me.btnPreviewProposal)
		Me.popProposals.ItemLinks.Add(Me.btnSendProposal)
		Me.popProposals.ItemLinks.Add(Me.btnSendEmail)
		Me.popProposals.ItemLinks.Add(Me.btnDeleteProposal)
		Me.popProposals.Name = "popProposals"
		Me.popProposals.Ribbon = Me.RibbonControl
		'
		'popScopes
		'
		Me.popScopes.ItemLinks.Add(Me.btnPasteImage)
		Me.popScopes.ItemLinks.Add(Me.btnUploadScopeImage)
		Me.popScopes.ItemLinks.Add(Me.btnViewImage)
		Me.popScopes.ItemLinks.Add(Me.btnScopeGroups)
		Me.popScopes.ItemLinks.Add(Me.btnRemoveImage)
		Me.popScopes.ItemLinks.Add(Me.btnDeleteScope)
		Me.popScopes.Name = "popScopes"
		Me.popScopes.Ribbon = Me.RibbonControl
		'
		'XtraTabControl1
		'
		Me.XtraTabControl1.Dock = DockStyle.Fill
		Me.XtraTabControl1.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Top
		Me.XtraTabControl1.Location = New Point(0, 444)
		Me.XtraTabControl1.Margin = New Padding(2)
		Me.XtraTabControl1.Name = "XtraTabControl1"
		Me.XtraTabControl1.SelectedTabPage = Me.tpgProposalItems
		Me.XtraTabControl1.Size = New Size(1424, 295)
		Me.XtraTabControl1.TabIndex = 12
		Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpgProposalItems, Me.tpgScopes, Me.tpgHistory})
		'
		'tpgProposalItems
		'
		Me.tpgProposalItems.Controls.Add(Me.grcProposalItems)
		Me.tpgProposalItems.Margin = New Padding(2)
		Me.tpgProposalItems.Name = "tpgProposalItems"
		Me.tpgProposalItems.Size = New Size(1398, 293)
		Me.tpgProposalItems.Text = "Proposal Items"
		'
		'grcProposalItems
		'
		Me.grcProposalItems.Dock = DockStyle.Fill
		Me.grcProposalItems.EmbeddedNavigator.Margin = New Padding(2)
		Me.grcProposalItems.Location = New Point(0, 0)
		Me.grcProposalItems.MainView = Me.dgvProposalItems
		Me.grcProposalItems.Margin = New Padding(2)
		Me.grcProposalItems.MenuManager = Me.RibbonControl
		Me.grcProposalItems.Name = "grcProposalItems"
		Me.grcProposalItems.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txeCurrency, Me.txeQty, Me.txePercent})
		Me.grcProposalItems.Size = New Size(1398, 293)
		Me.grcProposalItems.TabIndex = 0
		Me.grcProposalItems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvProposalItems})
		'
		'dgvProposalItems
		'
		Me.dgvProposalItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoPayNo, Me.colCmoPayDe, Me.colCmoPayQt, Me.colCmoPayUm, Me.colCmoPayUnitBal, Me.colItemQty, Me.colCmoPayUp, Me.colItemPrice, Me.colItemTotal, Me.colItemMargin, Me.colCmoPayCostMargin, Me.colCmoPayCostUp, Me.colAllocatedUnit, Me.colMarkupUnit, Me.colCustomerPO})
		Me.dgvProposalItems.DetailHeight = 181
		Me.dgvProposalItems.GridControl = Me.grcProposalItems
		Me.dgvProposalItems.LevelIndent = 0
		Me.dgvProposalItems.Name = "dgvProposalItems"
		Me.dgvProposalItems.OptionsEditForm.PopupEditFormWidth = 400
		Me.dgvProposalItems.OptionsView.ColumnAutoWidth = False
		Me.dgvProposalItems.OptionsView.ShowGroupPanel = False
		Me.dgvProposalItems.PreviewIndent = 0
		Me.dgvProposalItems.ViewCaption = "Proposal Items"
		'
		'colCmoPayNo
		'
		Me.colCmoPayNo.Caption = "Pay Item No."
		Me.colCmoPayNo.FieldName = "CmoPayNo"
		Me.colCmoPayNo.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
		Me.colCmoPayNo.Name = "colCmoPayNo"
		Me.colCmoPayNo.OptionsColumn.ReadOnly = True
		Me.colCmoPayNo.Visible = True
		Me.colCmoPayNo.VisibleIndex = 0
		Me.colCmoPayNo.Width = 83
		'
		'colCmoPayDe
		'
		Me.colCmoPayDe.Caption = "Description"
		Me.colCmoPayDe.FieldName = "CmoPayDe"
		Me.colCmoPayDe.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
		Me.colCmoPayDe.Name = "colCmoPayDe"
		Me.colCmoPayDe.OptionsColumn.ReadOnly = True
		Me.colCmoPayDe.Visible = True
		Me.colCmoPayDe.VisibleIndex = 1
		Me.colCmoPayDe.Width = 300
		'
		'colCmoPayQt
		'
		Me.colCmoPayQt.Caption = "Estimate Qty"
		Me.colCmoPayQt.DisplayFormat.FormatString = "n2"
		Me.colCmoPayQt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.colCmoPayQt.FieldName = "CmoPayQt"
		Me.colCmoPayQt.Name = "colCmoPayQt"
		Me.colCmoPayQt.OptionsColumn.ReadOnly = True
		Me.colCmoPayQt.Visible = True
		Me.colCmoPayQt.VisibleIndex = 2
		Me.colCmoPayQt.Width = 105
		'
		'colCmoPayUm
		'
		Me.colCmoPayUm.Caption = "UM"
		Me.colCmoPayUm.FieldName = "CmoPayUm"
		Me.colCmoPayUm.Name = "colCmoPayUm"
		Me.colCmoPayUm.OptionsColumn.ReadOnly = True
		Me.colCmoPayUm.Visible = True
		Me.colCmoPayUm.VisibleIndex = 4
		Me.colCmoPayUm.Width = 59
		'
		'colCmoPayUnitBal
		'
		Me.colCmoPayUnitBal.Caption = "Balanced Price"
		Me.colCmoPayUnitBal.ColumnEdit = Me.txeCurrency
		Me.colCmoPayUnitBal.DisplayFormat.FormatString = "c2"
		Me.colCmoPayUnitBal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.colCmoPayUnitBal.FieldName = "CmoPayUnitBal"
		Me.colCmoPayUnitBal.Name = "colCmoPayUnitBal"
		Me.colCmoPayUnitBal.OptionsColumn.ReadOnly = True
		Me.colCmoPayUnitBal.Visible = True
		Me.colCmoPayUnitBal.VisibleIndex = 5
		Me.colCmoPayUnitBal.Width = 101
		'
		'txeCurrency
		'
		Me.txeCurrency.AllowNullInput = DevExpress.Utils.DefaultBoolean.False
		Me.txeCurrency.AutoHeight = False
		Me.txeCurrency.DisplayFormat.FormatString = "c2"
		Me.txeCurrency.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.txeCurrency.EditFormat.FormatString = "n2"
		Me.txeCurrency.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.txeCurrency.Name = "txeCurrency"
		'
		'colItemQty
		'
		Me.colItemQty.AppearanceCell.Font = New Font("Tahoma", 9.75!, FontStyle.Bold Or FontStyle.Italic)
		Me.colItemQty.AppearanceCell.Options.UseFont = True
		Me.colItemQty.AppearanceHeader.Font = New Font("Tahoma", 9.75!, FontStyle.Bold Or FontStyle.Italic)
		Me.colItemQty.AppearanceHeader.Options.UseFont = True
		Me.colItemQty.Caption = "Proposal Qty"
		Me.colItemQty.ColumnEdit = Me.txeQty
		Me.colItemQty.FieldName = "ItemQty"
		Me.colItemQty.Name = "colItemQty"
		Me.colItemQty.Visible = True
		Me.colItemQty.VisibleIndex = 3
		Me.colItemQty.Width = 125
		'
		'txeQty
		'
		Me.txeQty.AllowNullInput = DevExpress.Utils.DefaultBoolean.False
		Me.txeQty.AutoHeight = False
		Me.txeQty.DisplayFormat.FormatString = "n2"
		Me.txeQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.txeQty.EditFormat.FormatString = "n2"
		Me.txeQty.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.txeQty.Name = "txeQty"
		'
		'colCmoPayUp
		'
		Me.colCmoPayUp.Caption = "Estimate Unit Price"
		Me.colCmoPayUp.ColumnEdit = Me.txeCurrency
		Me.colCmoPayUp.DisplayFormat.FormatString = "c2"
		Me.colCmoPayUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.colCmoPayUp.FieldName = "CmoPayUp"
		Me.colCmoPayUp.Name = "colCmoPayUp"
		Me.colCmoPayUp.OptionsColumn.ReadOnly = True
		Me.colCmoPayUp.Width = 150
		'
		'colItemPrice
		'
		Me.colItemPrice.AppearanceCell.Font = New Font("Tahoma", 9.75!, FontStyle.Bold Or FontStyle.Italic)
		Me.colItemPrice.AppearanceCell.Options.UseFont = True
		Me.colItemPrice.AppearanceHeader.Font = New Font("Tahoma", 9.75!, FontStyle.Bold Or FontStyle.Italic)
		Me.colItemPrice.AppearanceHeader.Options.UseFont = True
		Me.colItemPrice.Caption = "Proposal Unit Price"
		Me.colItemPrice.ColumnEdit = Me.txeCurrency
		Me.colItemPrice.DisplayFormat.FormatString = "c2"
		Me.colItemPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.colItemPrice.FieldName = "ItemPrice"
		Me.colItemPrice.Name = "colItemPrice"
		Me.colItemPrice.Visible = True
		Me.colItemPrice.VisibleIndex = 6
		Me.colItemPrice.Width = 139
		'
		'colItemTotal
		'
		Me.colItemTotal.AppearanceCell.Font = New Font("Tahoma", 9.75!, FontStyle.Bold Or FontStyle.Italic)
		Me.colItemTotal.AppearanceCell.Options.UseFont = True
		Me.colItemTotal.AppearanceHeader.Font = New Font("Tahoma", 9.75!, FontStyle.Bold Or FontStyle.Italic)
		Me.colItemTotal.AppearanceHeader.Options.UseFont = True
		Me.colItemTotal.Caption = "Total Price"
		Me.colItemTotal.ColumnEdit = Me.txeCurrency
		Me.colItemTotal.DisplayFormat.FormatString = "c2"
		Me.colItemTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.colItemTotal.FieldName = "ItemTotal"
		Me.colItemTotal.Name = "colItemTotal"
		Me.colItemTotal.Visible = True
		Me.colItemTotal.VisibleIndex = 8
		Me.colItemTotal.Width = 113
		'
		'colItemMargin
		'
		Me.colItemMargin.Caption = "Proposal Margin"
		Me.colItemMargin.ColumnEdit = Me.txePercent
		Me.colItemMargin.DisplayFormat.FormatString = "p2"
		Me.colItemMargin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.colItemMargin.FieldName = "ItemMargin"
		Me.colItemMargin.Name = "colItemMargin"
		Me.colItemMargin.OptionsColumn.ReadOnly = True
		Me.colItemMargin.Visible = True
		Me.colItemMargin.VisibleIndex = 10
		Me.colItemMargin.Width = 113
		'
		'txePercent
		'
		Me.txePercent.AutoHeight = False
		Me.txePercent.DisplayFormat.FormatString = "p2"
		Me.txePercent.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.txePercent.EditFormat.FormatString = "p2"
		Me.txePercent.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.txePercent.Name = "txePercent"
		'
		'colCmoPayCostMargin
		'
		Me.colCmoPayCostMargin.Caption = "Estimate Margin"
		Me.colCmoPayCostMargin.ColumnEdit = Me.txePercent
		Me.colCmoPayCostMargin.DisplayFormat.FormatString = "p2"
		Me.colCmoPayCostMargin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.colCmoPayCostMargin.FieldName = "CmoPayCostMargin"
		Me.colCmoPayCostMargin.Name = "colCmoPayCostMargin"
		Me.colCmoPayCostMargin.OptionsColumn.ReadOnly = True
		Me.colCmoPayCostMargin.Visible = True
		Me.colCmoPayCostMargin.VisibleIndex = 11
		Me.colCmoPayCostMargin.Width = 125
		'
		'colCmoPayCostUp
		'
		Me.colCmoPayCostUp.Caption = "Unit Cost"
		Me.colCmoPayCostUp.ColumnEdit = Me.txeCurrency
		Me.colCmoPayCostUp.FieldName = "CmoPayCosUp"
		Me.colCmoPayCostUp.Name = "colCmoPayCostUp"
		Me.colCmoPayCostUp.Width = 125
		'
		'colAllocatedUnit
		'
		Me.colAllocatedUnit.Caption = "Allocated Unit Cost"
		Me.colAllocatedUnit.ColumnEdit = Me.txeCurrency
		Me.colAllocatedUnit.FieldName = "ItemCostUnit"
		Me.colAllocatedUnit.Name = "colAllocatedUnit"
		Me.colAllocatedUnit.Visible = True
		Me.colAllocatedUnit.VisibleIndex = 9
		Me.colAllocatedUnit.Width = 119
		'
		'colMarkupUnit
		'
		Me.colMarkupUnit.AppearanceCell.Font = New Font("Tahoma", 9.75!, FontStyle.Bold)
		Me.colMarkupUnit.AppearanceCell.Options.UseFont = True
		Me.colMarkupUnit.AppearanceHeader.Font = New Font("Tahoma", 9.75!, FontStyle.Bold)
		Me.colMarkupUnit.AppearanceHeader.Options.UseFont = True
		Me.colMarkupUnit.Caption = "Markup Unit"
		Me.colMarkupUnit.ColumnEdit = Me.txeCurrency
		Me.colMarkupUnit.FieldName = "MarkupUnit"
		Me.colMarkupUnit.Name = "colMarkupUnit"
		Me.colMarkupUnit.Visible = True
		Me.colMarkupUnit.VisibleIndex = 7
		Me.colMarkupUnit.Width = 101
		'
		'colCustomerPO
		'
		Me.colCustomerPO.Caption = "Customer PO"
		Me.colCustomerPO.FieldName = "CustomerPO"
		Me.colCustomerPO.Name = "colCustomerPO"
		Me.colCustomerPO.Visible = True
		Me.colCustomerPO.VisibleIndex = 12
		Me.colCustomerPO.Width = 125
		'
		'tpgScopes
		'
		Me.tpgScopes.Controls.Add(Me.grcPrjScopes)
		Me.tpgScopes.Margin = New Padding(2)
		Me.tpgScopes.Name = "tpgScopes"
		Me.tpgScopes.Size = New Size(1398, 261)
		Me.tpgScopes.Text = "Scopes"
		'
		'tpgHistory
		'
		Me.tpgHistory.Margin = New Padding(4, 2, 4, 2)
		Me.tpgHistory.Name = "tpgHistory"
		Me.tpgHistory.PageVisible = False
		Me.tpgHistory.Size = New Size(1398, 261)
		Me.tpgHistory.Text = "History"
		'
		'frmProposals
		'
		Me.Appearance.Options.UseFont = True
		Me.AutoScaleDimensions = New SizeF(7.0!, 16.0!)
		Me.AutoScaleMode = AutoScaleMode.Font
		Me.ClientSize = New Size(1424, 763)
		Me.Controls.Add(Me.XtraTabControl1)
		Me.Controls.Add(Me.grcProposals)
		Me.Controls.Add(Me.RibbonControl)
		Me.Controls.Add(Me.RibbonStatusBar)
		Me.Font = New Font("Tahoma", 9.75!)
		Me.IconOptions.Image = CType(resources.GetObject("frmProposals.IconOptions.Image"), Image)
		Me.Margin = New Padding(4, 2, 4, 2)
		Me.Name = "frmProposals"
		Me.Ribbon = Me.RibbonControl
		Me.StatusBar = Me.RibbonStatusBar
		Me.Text = "frmProposals"
		CType(Me.RibbonControl, ComponentModel.ISupportInitialize).EndInit()
		CType(Me.grcPrjScopes, ComponentModel.ISupportInitialize).EndInit()
		CType(Me.dgvPrjScopes, ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RepositoryItemMemoEdit3, ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RepositoryItemCheckEdit2, ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RepositoryItemRichTextEdit1, ComponentModel.ISupportInitialize).EndInit()
		CType(Me.grcProposals, ComponentModel.ISupportInitialize).EndInit()
		CType(Me.dgvProposals, ComponentModel.ISupportInitialize).EndInit()
		CType(Me.tedCurrency, ComponentModel.ISupportInitialize).EndInit()
		CType(Me.tedPercentage, ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RepositoryItemCheckEdit1, ComponentModel.ISupportInitialize).EndInit()
		CType(Me.popProposals, ComponentModel.ISupportInitialize).EndInit()
		CType(Me.popScopes, ComponentModel.ISupportInitialize).EndInit()
		CType(Me.XtraTabControl1, ComponentModel.ISupportInitialize).EndInit()
		Me.XtraTabControl1.ResumeLayout(False)
		Me.tpgProposalItems.ResumeLayout(False)
		CType(Me.grcProposalItems, ComponentModel.ISupportInitialize).EndInit()
		CType(Me.dgvProposalItems, ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txeCurrency, ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txeQty, ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txePercent, ComponentModel.ISupportInitialize).EndInit()
		Me.tpgScopes.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
End Class
