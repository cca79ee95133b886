<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class diaSelectResources
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaSelectResources))
        Me.ribResource = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnEditEqpOp = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNewResource = New DevExpress.XtraBars.BarButtonItem()
        Me.btnResHyperlink = New DevExpress.XtraBars.BarButtonItem()
        Me.btnResQuoteHistory = New DevExpress.XtraBars.BarButtonItem()
        Me.btnResUnused = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReplaceResource = New DevExpress.XtraBars.BarButtonItem()
        Me.btnResRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateTrade = New DevExpress.XtraBars.BarButtonItem()
        Me.btnResetLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFindReplace = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddtoPlanswift = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPasteHyperlink = New DevExpress.XtraBars.BarButtonItem()
        Me.btnResourceUtilization = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCollapse = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateRatesFromExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRateUpdateTemplate = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateResourceCode = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOkDialog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancelDialog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateFuelRates = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrHomeDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrResources = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrResTools = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrJetBidResources = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgDialog = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgPlanswift = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrPlanswift = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pnlBottom = New DevExpress.XtraEditors.PanelControl()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.grcSelectResources = New DevExpress.XtraGrid.GridControl()
        Me.dgvSelectResources = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmoResLiDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiBr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.colCmoResLiUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiTy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiTde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiHypLink = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemHyperLinkEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        Me.colCmoResLiNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colResUtilizationCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiSequence = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResLiTde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiUi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiSupplier = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTdeIdCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitWeight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAsset = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContact = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceBasis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInActive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colActual = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProductionBased = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.popResources = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.colWorkTaskUtilization = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.ribResource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        CType(Me.grcSelectResources, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSelectResources, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popResources, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ribResource
        '
        Me.ribResource.ExpandCollapseItem.Id = 0
        Me.ribResource.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribResource.ExpandCollapseItem, Me.btnEditEqpOp, Me.btnNewResource, Me.btnResHyperlink, Me.btnResQuoteHistory, Me.btnResUnused, Me.btnReplaceResource, Me.btnResRefresh, Me.btnDelete, Me.btnImport, Me.btnUpdateTrade, Me.btnResetLayout, Me.btnFindReplace, Me.btnAddtoPlanswift, Me.btnPasteHyperlink, Me.btnResourceUtilization, Me.btnCollapse, Me.btnUpdateRatesFromExcel, Me.btnRateUpdateTemplate, Me.btnUpdateResourceCode, Me.btnOkDialog, Me.btnCancelDialog, Me.btnUpdateFuelRates})
        Me.ribResource.Location = New System.Drawing.Point(0, 0)
        Me.ribResource.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.ribResource.MaxItemId = 34
        Me.ribResource.Name = "ribResource"
        Me.ribResource.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome, Me.rpgDialog, Me.RibbonPage1, Me.rpgPlanswift})
        Me.ribResource.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.ribResource.Size = New System.Drawing.Size(1046, 168)
        '
        'btnEditEqpOp
        '
        Me.btnEditEqpOp.Caption = "Edit Equip"
        Me.btnEditEqpOp.Id = 2
        Me.btnEditEqpOp.ImageOptions.SvgImage = CType(resources.GetObject("btnEditEqpOp.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEditEqpOp.Name = "btnEditEqpOp"
        '
        'btnNewResource
        '
        Me.btnNewResource.Caption = "New Resource"
        Me.btnNewResource.Id = 3
        Me.btnNewResource.ImageOptions.SvgImage = CType(resources.GetObject("btnNewResource.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnNewResource.Name = "btnNewResource"
        '
        'btnResHyperlink
        '
        Me.btnResHyperlink.Caption = "Go to Link"
        Me.btnResHyperlink.Id = 5
        Me.btnResHyperlink.ImageOptions.SvgImage = CType(resources.GetObject("btnResHyperlink.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnResHyperlink.Name = "btnResHyperlink"
        '
        'btnResQuoteHistory
        '
        Me.btnResQuoteHistory.Caption = "Quote History"
        Me.btnResQuoteHistory.Id = 7
        Me.btnResQuoteHistory.ImageOptions.SvgImage = CType(resources.GetObject("btnResQuoteHistory.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnResQuoteHistory.Name = "btnResQuoteHistory"
        '
        'btnResUnused
        '
        Me.btnResUnused.Caption = "Global Resource Updates"
        Me.btnResUnused.Id = 8
        Me.btnResUnused.ImageOptions.SvgImage = CType(resources.GetObject("btnResUnused.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnResUnused.Name = "btnResUnused"
        '
        'btnReplaceResource
        '
        Me.btnReplaceResource.Caption = "Replace and Delete Resource"
        Me.btnReplaceResource.Id = 9
        Me.btnReplaceResource.ImageOptions.SvgImage = CType(resources.GetObject("btnReplaceResource.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnReplaceResource.Name = "btnReplaceResource"
        '
        'btnResRefresh
        '
        Me.btnResRefresh.Caption = "Refresh"
        Me.btnResRefresh.Id = 10
        Me.btnResRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnResRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnResRefresh.Name = "btnResRefresh"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 12
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'btnImport
        '
        Me.btnImport.Caption = "Import"
        Me.btnImport.Id = 13
        Me.btnImport.ImageOptions.SvgImage = CType(resources.GetObject("btnImport.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImport.Name = "btnImport"
        '
        'btnUpdateTrade
        '
        Me.btnUpdateTrade.Caption = "Update Trade"
        Me.btnUpdateTrade.Id = 14
        Me.btnUpdateTrade.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateTrade.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateTrade.Name = "btnUpdateTrade"
        '
        'btnResetLayout
        '
        Me.btnResetLayout.Caption = "Reset Layout"
        Me.btnResetLayout.Id = 15
        Me.btnResetLayout.ImageOptions.SvgImage = CType(resources.GetObject("btnResetLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnResetLayout.Name = "btnResetLayout"
        '
        'btnFindReplace
        '
        Me.btnFindReplace.Caption = "Find/Replace"
        Me.btnFindReplace.Id = 16
        Me.btnFindReplace.Name = "btnFindReplace"
        '
        'btnAddtoPlanswift
        '
        Me.btnAddtoPlanswift.Caption = "Add to Planswift"
        Me.btnAddtoPlanswift.Id = 19
        Me.btnAddtoPlanswift.ImageOptions.Image = CType(resources.GetObject("btnAddtoPlanswift.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAddtoPlanswift.Name = "btnAddtoPlanswift"
        Me.btnAddtoPlanswift.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnPasteHyperlink
        '
        Me.btnPasteHyperlink.Caption = "Paste Hyperlink"
        Me.btnPasteHyperlink.Id = 21
        Me.btnPasteHyperlink.ImageOptions.SvgImage = CType(resources.GetObject("btnPasteHyperlink.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPasteHyperlink.Name = "btnPasteHyperlink"
        '
        'btnResourceUtilization
        '
        Me.btnResourceUtilization.Caption = "Utilization"
        Me.btnResourceUtilization.Id = 22
        Me.btnResourceUtilization.ImageOptions.SvgImage = CType(resources.GetObject("btnResourceUtilization.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnResourceUtilization.Name = "btnResourceUtilization"
        '
        'btnCollapse
        '
        Me.btnCollapse.Caption = "Collapse All"
        Me.btnCollapse.Id = 24
        Me.btnCollapse.ImageOptions.SvgImage = CType(resources.GetObject("btnCollapse.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCollapse.Name = "btnCollapse"
        '
        'btnUpdateRatesFromExcel
        '
        Me.btnUpdateRatesFromExcel.Caption = "Update Rates from Excel"
        Me.btnUpdateRatesFromExcel.Id = 25
        Me.btnUpdateRatesFromExcel.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateRatesFromExcel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateRatesFromExcel.Name = "btnUpdateRatesFromExcel"
        '
        'btnRateUpdateTemplate
        '
        Me.btnRateUpdateTemplate.Caption = "Create Rate Update Template"
        Me.btnRateUpdateTemplate.Id = 26
        Me.btnRateUpdateTemplate.ImageOptions.SvgImage = CType(resources.GetObject("btnRateUpdateTemplate.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRateUpdateTemplate.Name = "btnRateUpdateTemplate"
        '
        'btnUpdateResourceCode
        '
        Me.btnUpdateResourceCode.Caption = "Update Resource Code"
        Me.btnUpdateResourceCode.Id = 27
        Me.btnUpdateResourceCode.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateResourceCode.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateResourceCode.Name = "btnUpdateResourceCode"
        Me.btnUpdateResourceCode.Tag = "1"
        '
        'btnOkDialog
        '
        Me.btnOkDialog.Caption = "OK"
        Me.btnOkDialog.Id = 30
        Me.btnOkDialog.ImageOptions.SvgImage = CType(resources.GetObject("btnOkDialog.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOkDialog.Name = "btnOkDialog"
        Me.btnOkDialog.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnCancelDialog
        '
        Me.btnCancelDialog.Caption = "Cancel"
        Me.btnCancelDialog.Id = 32
        Me.btnCancelDialog.ImageOptions.SvgImage = CType(resources.GetObject("btnCancelDialog.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancelDialog.Name = "btnCancelDialog"
        Me.btnCancelDialog.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnUpdateFuelRates
        '
        Me.btnUpdateFuelRates.Caption = "Update Fuel Rates"
        Me.btnUpdateFuelRates.Id = 33
        Me.btnUpdateFuelRates.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateFuelRates.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateFuelRates.Name = "btnUpdateFuelRates"
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrHomeDialog, Me.pgrResources, Me.pgrResTools, Me.pgrJetBidResources})
        Me.rpgHome.MergeOrder = 0
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'pgrHomeDialog
        '
        Me.pgrHomeDialog.ItemLinks.Add(Me.btnOkDialog)
        Me.pgrHomeDialog.ItemLinks.Add(Me.btnCancelDialog)
        Me.pgrHomeDialog.Name = "pgrHomeDialog"
        Me.pgrHomeDialog.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        Me.pgrHomeDialog.Text = "Dialog"
        Me.pgrHomeDialog.Visible = False
        '
        'pgrResources
        '
        Me.pgrResources.ItemLinks.Add(Me.btnNewResource)
        Me.pgrResources.ItemLinks.Add(Me.btnEditEqpOp)
        Me.pgrResources.ItemLinks.Add(Me.btnResHyperlink)
        Me.pgrResources.ItemLinks.Add(Me.btnPasteHyperlink)
        Me.pgrResources.ItemLinks.Add(Me.btnResQuoteHistory)
        Me.pgrResources.ItemLinks.Add(Me.btnDelete)
        Me.pgrResources.MergeOrder = 0
        Me.pgrResources.Name = "pgrResources"
        Me.pgrResources.Text = "Resources"
        '
        'pgrResTools
        '
        Me.pgrResTools.ItemLinks.Add(Me.btnUpdateFuelRates)
        Me.pgrResTools.ItemLinks.Add(Me.btnUpdateTrade)
        Me.pgrResTools.ItemLinks.Add(Me.btnResourceUtilization)
        Me.pgrResTools.ItemLinks.Add(Me.btnReplaceResource)
        Me.pgrResTools.ItemLinks.Add(Me.btnResRefresh)
        Me.pgrResTools.ItemLinks.Add(Me.btnFindReplace)
        Me.pgrResTools.ItemLinks.Add(Me.btnCollapse)
        Me.pgrResTools.ItemLinks.Add(Me.btnResUnused)
        Me.pgrResTools.ItemLinks.Add(Me.btnUpdateRatesFromExcel)
        Me.pgrResTools.ItemLinks.Add(Me.btnRateUpdateTemplate)
        Me.pgrResTools.ItemLinks.Add(Me.btnUpdateResourceCode)
        Me.pgrResTools.MergeOrder = 0
        Me.pgrResTools.Name = "pgrResTools"
        Me.pgrResTools.Text = "Tools"
        '
        'pgrJetBidResources
        '
        Me.pgrJetBidResources.ItemLinks.Add(Me.btnImport)
        Me.pgrJetBidResources.Name = "pgrJetBidResources"
        Me.pgrJetBidResources.Text = "PriroLio Global Resources"
        Me.pgrJetBidResources.Visible = False
        '
        'rpgDialog
        '
        Me.rpgDialog.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog})
        Me.rpgDialog.Name = "rpgDialog"
        Me.rpgDialog.Text = "Dialog"
        Me.rpgDialog.Visible = False
        '
        'pgrDialog
        '
        Me.pgrDialog.ItemLinks.Add(Me.btnOkDialog)
        Me.pgrDialog.ItemLinks.Add(Me.btnCancelDialog)
        Me.pgrDialog.Name = "pgrDialog"
        Me.pgrDialog.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        Me.pgrDialog.Text = "Dialog"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Appearance"
        Me.RibbonPage1.Visible = False
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnResetLayout)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Resource Library"
        '
        'rpgPlanswift
        '
        Me.rpgPlanswift.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrPlanswift})
        Me.rpgPlanswift.Name = "rpgPlanswift"
        Me.rpgPlanswift.Text = "Planswift"
        Me.rpgPlanswift.Visible = False
        '
        'pgrPlanswift
        '
        Me.pgrPlanswift.ItemLinks.Add(Me.btnAddtoPlanswift)
        Me.pgrPlanswift.Name = "pgrPlanswift"
        Me.pgrPlanswift.Text = "Planswift"
        '
        'pnlBottom
        '
        Me.pnlBottom.Controls.Add(Me.btnOK)
        Me.pnlBottom.Controls.Add(Me.btnCancel)
        Me.pnlBottom.Location = New System.Drawing.Point(0, 538)
        Me.pnlBottom.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1182, 30)
        Me.pnlBottom.TabIndex = 6
        Me.pnlBottom.Visible = False
        '
        'btnOK
        '
        Me.btnOK.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnOK.Location = New System.Drawing.Point(986, 2)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(119, 26)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "Select and Close"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.Location = New System.Drawing.Point(1105, 2)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 26)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        '
        'grcSelectResources
        '
        Me.grcSelectResources.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcSelectResources.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcSelectResources.Location = New System.Drawing.Point(0, 168)
        Me.grcSelectResources.MainView = Me.dgvSelectResources
        Me.grcSelectResources.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcSelectResources.MenuManager = Me.ribResource
        Me.grcSelectResources.Name = "grcSelectResources"
        Me.grcSelectResources.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemMemoEdit1, Me.RepositoryItemHyperLinkEdit1, Me.RepositoryItemCalcEdit1})
        Me.grcSelectResources.Size = New System.Drawing.Size(1046, 662)
        Me.grcSelectResources.TabIndex = 7
        Me.grcSelectResources.UseEmbeddedNavigator = True
        Me.grcSelectResources.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvSelectResources})
        '
        'dgvSelectResources
        '
        Me.dgvSelectResources.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoResLiDe, Me.colCmoResLiBr, Me.colCmoResLiUm, Me.colCmoResLiTy, Me.colCmoResLiTde, Me.colCmoResLiHypLink, Me.colCmoResLiNotes, Me.colResUtilizationCount, Me.colCmoResLiSequence, Me.colResLiTde, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa, Me.colCmoResLiUi, Me.colCmoResLiSupplier, Me.colTdeIdCode, Me.colUnitWeight, Me.colAsset, Me.colContact, Me.colResourceBasis, Me.colInActive, Me.colActual, Me.colProductionBased, Me.colWorkTaskUtilization})
        Me.dgvSelectResources.GridControl = Me.grcSelectResources
        Me.dgvSelectResources.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "AlvariaMoByDa", Nothing, "")})
        Me.dgvSelectResources.Name = "dgvSelectResources"
        Me.dgvSelectResources.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvSelectResources.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvSelectResources.OptionsBehavior.KeepFocusedRowOnUpdate = False
        Me.dgvSelectResources.OptionsFind.AlwaysVisible = True
        Me.dgvSelectResources.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvSelectResources.OptionsSelection.MultiSelect = True
        Me.dgvSelectResources.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.dgvSelectResources.OptionsView.ColumnAutoWidth = False
        Me.dgvSelectResources.OptionsView.RowAutoHeight = True
        Me.dgvSelectResources.OptionsView.ShowAutoFilterRow = True
        Me.dgvSelectResources.OptionsView.ShowGroupedColumns = True
        Me.dgvSelectResources.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoResLiTy, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoResLiDe, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvSelectResources.ViewCaption = "Resources"
        '
        'colCmoResLiDe
        '
        Me.colCmoResLiDe.Caption = "Description"
        Me.colCmoResLiDe.FieldName = "CmoResLiDe"
        Me.colCmoResLiDe.Name = "colCmoResLiDe"
        Me.colCmoResLiDe.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCmoResLiDe.Visible = True
        Me.colCmoResLiDe.VisibleIndex = 1
        Me.colCmoResLiDe.Width = 374
        '
        'colCmoResLiBr
        '
        Me.colCmoResLiBr.Caption = "Unit Rate"
        Me.colCmoResLiBr.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colCmoResLiBr.DisplayFormat.FormatString = "c2"
        Me.colCmoResLiBr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResLiBr.FieldName = "CmoResLiBr"
        Me.colCmoResLiBr.Name = "colCmoResLiBr"
        Me.colCmoResLiBr.Visible = True
        Me.colCmoResLiBr.VisibleIndex = 2
        Me.colCmoResLiBr.Width = 175
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'colCmoResLiUm
        '
        Me.colCmoResLiUm.Caption = "UM"
        Me.colCmoResLiUm.FieldName = "CmoResLiUm"
        Me.colCmoResLiUm.Name = "colCmoResLiUm"
        Me.colCmoResLiUm.Visible = True
        Me.colCmoResLiUm.VisibleIndex = 3
        '
        'colCmoResLiTy
        '
        Me.colCmoResLiTy.Caption = "Type"
        Me.colCmoResLiTy.FieldName = "CmoResLiTy"
        Me.colCmoResLiTy.Name = "colCmoResLiTy"
        Me.colCmoResLiTy.OptionsColumn.AllowEdit = False
        Me.colCmoResLiTy.Visible = True
        Me.colCmoResLiTy.VisibleIndex = 4
        Me.colCmoResLiTy.Width = 149
        '
        'colCmoResLiTde
        '
        Me.colCmoResLiTde.Caption = "Trade"
        Me.colCmoResLiTde.FieldName = "CmoResLiTde"
        Me.colCmoResLiTde.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCmoResLiTde.Name = "colCmoResLiTde"
        Me.colCmoResLiTde.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCmoResLiTde.Visible = True
        Me.colCmoResLiTde.VisibleIndex = 0
        Me.colCmoResLiTde.Width = 227
        '
        'colCmoResLiHypLink
        '
        Me.colCmoResLiHypLink.Caption = "Hyperlink"
        Me.colCmoResLiHypLink.ColumnEdit = Me.RepositoryItemHyperLinkEdit1
        Me.colCmoResLiHypLink.FieldName = "CmoResLiHypLink"
        Me.colCmoResLiHypLink.Name = "colCmoResLiHypLink"
        Me.colCmoResLiHypLink.Width = 262
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.AutoHeight = False
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
        Me.RepositoryItemHyperLinkEdit1.SingleClick = True
        '
        'colCmoResLiNotes
        '
        Me.colCmoResLiNotes.Caption = "Notes"
        Me.colCmoResLiNotes.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colCmoResLiNotes.FieldName = "CmoResLiNotes"
        Me.colCmoResLiNotes.Name = "colCmoResLiNotes"
        Me.colCmoResLiNotes.Visible = True
        Me.colCmoResLiNotes.VisibleIndex = 6
        Me.colCmoResLiNotes.Width = 339
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colResUtilizationCount
        '
        Me.colResUtilizationCount.Caption = "Utilization Count"
        Me.colResUtilizationCount.FieldName = "UtilizationCount"
        Me.colResUtilizationCount.Name = "colResUtilizationCount"
        Me.colResUtilizationCount.OptionsColumn.ShowInCustomizationForm = False
        Me.colResUtilizationCount.Width = 125
        '
        'colCmoResLiSequence
        '
        Me.colCmoResLiSequence.Caption = "Sequence"
        Me.colCmoResLiSequence.FieldName = "CmoResLiSequence"
        Me.colCmoResLiSequence.Name = "colCmoResLiSequence"
        Me.colCmoResLiSequence.Visible = True
        Me.colCmoResLiSequence.VisibleIndex = 5
        '
        'colResLiTde
        '
        Me.colResLiTde.Caption = "Trade Id"
        Me.colResLiTde.FieldName = "CmoResLiTde"
        Me.colResLiTde.Name = "colResLiTde"
        Me.colResLiTde.OptionsColumn.ReadOnly = True
        '
        'colAlvariaCrBy
        '
        Me.colAlvariaCrBy.Caption = "Created By"
        Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
        Me.colAlvariaCrBy.OptionsColumn.ReadOnly = True
        '
        'colAlvariaCrByDa
        '
        Me.colAlvariaCrByDa.Caption = "Created"
        Me.colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        Me.colAlvariaCrByDa.OptionsColumn.ReadOnly = True
        '
        'colAlvariaMoBy
        '
        Me.colAlvariaMoBy.Caption = "Modified By"
        Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
        Me.colAlvariaMoBy.OptionsColumn.ReadOnly = True
        Me.colAlvariaMoBy.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "AlvariaMoBy", "{0}")})
        Me.colAlvariaMoBy.Width = 114
        '
        'colAlvariaMoByDa
        '
        Me.colAlvariaMoByDa.Caption = "Modified"
        Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.DateYear
        Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        Me.colAlvariaMoByDa.OptionsColumn.ReadOnly = True
        Me.colAlvariaMoByDa.Width = 122
        '
        'colCmoResLiUi
        '
        Me.colCmoResLiUi.Caption = "Resource Id"
        Me.colCmoResLiUi.FieldName = "CmoResLiUi"
        Me.colCmoResLiUi.Name = "colCmoResLiUi"
        Me.colCmoResLiUi.OptionsColumn.ReadOnly = True
        '
        'colCmoResLiSupplier
        '
        Me.colCmoResLiSupplier.Caption = "Default Supplier"
        Me.colCmoResLiSupplier.FieldName = "CmoResLiSupplier"
        Me.colCmoResLiSupplier.Name = "colCmoResLiSupplier"
        Me.colCmoResLiSupplier.Visible = True
        Me.colCmoResLiSupplier.VisibleIndex = 7
        '
        'colTdeIdCode
        '
        Me.colTdeIdCode.Caption = "Trade Id Code"
        Me.colTdeIdCode.FieldName = "CmoResLiTde"
        Me.colTdeIdCode.Name = "colTdeIdCode"
        Me.colTdeIdCode.OptionsColumn.ReadOnly = True
        '
        'colUnitWeight
        '
        Me.colUnitWeight.Caption = "Unit Weight"
        Me.colUnitWeight.DisplayFormat.FormatString = "n0"
        Me.colUnitWeight.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUnitWeight.FieldName = "UnitWeight"
        Me.colUnitWeight.Name = "colUnitWeight"
        Me.colUnitWeight.Visible = True
        Me.colUnitWeight.VisibleIndex = 8
        '
        'colAsset
        '
        Me.colAsset.Caption = "Asset"
        Me.colAsset.FieldName = "Asset"
        Me.colAsset.Name = "colAsset"
        Me.colAsset.OptionsColumn.ReadOnly = True
        '
        'colContact
        '
        Me.colContact.Caption = "Contact"
        Me.colContact.FieldName = "Contact"
        Me.colContact.Name = "colContact"
        Me.colContact.OptionsColumn.ReadOnly = True
        '
        'colResourceBasis
        '
        Me.colResourceBasis.Caption = "Resource Basis"
        Me.colResourceBasis.FieldName = "ResourceBasis"
        Me.colResourceBasis.Name = "colResourceBasis"
        Me.colResourceBasis.Tag = "1"
        '
        'colInActive
        '
        Me.colInActive.Caption = "InActive"
        Me.colInActive.FieldName = "InActive"
        Me.colInActive.Name = "colInActive"
        '
        'colActual
        '
        Me.colActual.Caption = "Actual Resource"
        Me.colActual.FieldName = "Actual"
        Me.colActual.Name = "colActual"
        '
        'colProductionBased
        '
        Me.colProductionBased.Caption = "Production Based"
        Me.colProductionBased.FieldName = "ProductionBased"
        Me.colProductionBased.Name = "colProductionBased"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = CType(1, Byte)
        Me.RepositoryItemCheckEdit1.ValueUnchecked = CType(0, Byte)
        '
        'popResources
        '
        Me.popResources.ItemLinks.Add(Me.btnResQuoteHistory)
        Me.popResources.ItemLinks.Add(Me.btnResourceUtilization)
        Me.popResources.ItemLinks.Add(Me.btnResHyperlink)
        Me.popResources.ItemLinks.Add(Me.btnPasteHyperlink)
        Me.popResources.ItemLinks.Add(Me.btnUpdateTrade)
        Me.popResources.ItemLinks.Add(Me.btnFindReplace)
        Me.popResources.ItemLinks.Add(Me.btnDelete)
        Me.popResources.Name = "popResources"
        Me.popResources.Ribbon = Me.ribResource
        '
        'colWorkTaskUtilization
        '
        Me.colWorkTaskUtilization.Caption = "Work Task Utilization"
        Me.colWorkTaskUtilization.FieldName = "WorkTaskUtilization"
        Me.colWorkTaskUtilization.Name = "colWorkTaskUtilization"
        Me.colWorkTaskUtilization.Width = 125
        '
        'diaSelectResources
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(1046, 830)
        Me.Controls.Add(Me.grcSelectResources)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.ribResource)
        Me.IconOptions.Icon = CType(resources.GetObject("diaSelectResources.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.Image = CType(resources.GetObject("diaSelectResources.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "diaSelectResources"
        Me.Ribbon = Me.ribResource
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Resources"
        CType(Me.ribResource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        CType(Me.grcSelectResources, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSelectResources, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popResources, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ribResource As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrResources As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents pnlBottom As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grcSelectResources As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvSelectResources As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colCmoResLiDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiBr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiTy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiTde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnEditEqpOp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNewResource As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnResHyperlink As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colCmoResLiHypLink As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnResQuoteHistory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colCmoResLiNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents btnResUnused As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrResTools As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colResUtilizationCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnReplaceResource As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnResRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popResources As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnImport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrJetBidResources As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colCmoResLiSequence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnUpdateTrade As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colResLiTde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnResetLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFindReplace As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddtoPlanswift As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgPlanswift As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrPlanswift As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colCmoResLiUi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiSupplier As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemHyperLinkEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents btnPasteHyperlink As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colTdeIdCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnResourceUtilization As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCollapse As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpdateRatesFromExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRateUpdateTemplate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpdateResourceCode As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnOkDialog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancelDialog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgDialog As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrHomeDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colUnitWeight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAsset As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContact As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceBasis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInActive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colActual As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProductionBased As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents btnUpdateFuelRates As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colWorkTaskUtilization As DevExpress.XtraGrid.Columns.GridColumn
End Class
