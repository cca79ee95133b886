Partial Class frmEditPayItem
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditPayItem))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnSaveAndClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEditTask = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddTask = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDeleteWorkTask = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSave = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddResource = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnWorkTaskTakeoff = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSendToLibrary = New DevExpress.XtraBars.BarButtonItem()
        Me.pgrPayItem = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrWorkTasks = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrResource = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcPayItemDetail = New DevExpress.XtraGrid.GridControl()
        Me.dgvPayItemDetail = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPayItemNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colPayItemId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayItemNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayItemDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayItemQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayItemUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayItemCostSource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayItemUnitCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayItemTotalCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayItemBalancePrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayItemUnitPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayItemTotalPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayItemMargin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tnpPayItem = New DevExpress.XtraBars.Navigation.TabPane()
        Me.tabPayItemQuotes = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcPayItemQuotes = New DevExpress.XtraGrid.GridControl()
        Me.dgvPayItemQuotes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabDocuments = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcDocPayItems = New DevExpress.XtraGrid.GridControl()
        Me.dgvDocPayItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDocMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaHy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaLoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaTyId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoCnId_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.tabWorkTasks = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.splWorkTask = New DevExpress.XtraEditors.SplitContainerControl()
        Me.grcCostItem = New DevExpress.XtraGrid.GridControl()
        Me.dgvCostItem = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colCmoCosMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ1Um = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostSource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.vgcResource = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.rowCmoPayDetailUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoPayDetailTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowResourceCostType = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowInstallCosts = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoPayCostLab = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosResLab = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowResourceEqpUnit = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosResEqp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowResourceMatUnit = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosResMat = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowResourceSubUnit = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosResSub = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowResourceOthUnit = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosResOth = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.vgcPlugValues = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.repCalcEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.rowPlugUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosPlug = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowPlugCostType = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowCmoCostPlugLabUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugLabTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugEqpUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugEqpTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugMatUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugMatTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugSubUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugSubTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugOthUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugOthTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.tnpWorkTaskDetails = New DevExpress.XtraBars.Navigation.TabPane()
        Me.tabResources = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcResource = New DevExpress.XtraGrid.GridControl()
        Me.dgvResource = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colResourceNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceSequence = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProductionBased = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProductionQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabWorkTaskQuotes = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcCostItemQuotes = New DevExpress.XtraGrid.GridControl()
        Me.dgvCostItemQuotes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabTakeoff = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tabIssues = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tabCostData = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.splCostData = New DevExpress.XtraEditors.SplitContainerControl()
        Me.vgcProduction = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.rowHours = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowQtyHr = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDay = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowQtyDay = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowManhour = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowManhourQty = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowQtyManhour = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowShiftHours = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowLaborCount = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEquipCount = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.vgcQuoteValues = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.rowCmoCosQuoteUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosQuote = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowQuoteCostType = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowCmoCostQuoteMatUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostQuoteMatTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostQuoteSubUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostQuoteSubTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAwardedVendor = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.tabScope = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcScope = New DevExpress.XtraGrid.GridControl()
        Me.dgvScope = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colScope = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcPayItemDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPayItemDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tnpPayItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tnpPayItem.SuspendLayout()
        Me.tabPayItemQuotes.SuspendLayout()
        CType(Me.grcPayItemQuotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPayItemQuotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDocuments.SuspendLayout()
        CType(Me.grcDocPayItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDocPayItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabWorkTasks.SuspendLayout()
        CType(Me.splWorkTask, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splWorkTask.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splWorkTask.Panel1.SuspendLayout()
        CType(Me.splWorkTask.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splWorkTask.Panel2.SuspendLayout()
        Me.splWorkTask.SuspendLayout()
        CType(Me.grcCostItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCostItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vgcResource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vgcPlugValues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repCalcEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tnpWorkTaskDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tnpWorkTaskDetails.SuspendLayout()
        Me.tabResources.SuspendLayout()
        CType(Me.grcResource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvResource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabWorkTaskQuotes.SuspendLayout()
        CType(Me.grcCostItemQuotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCostItemQuotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCostData.SuspendLayout()
        CType(Me.splCostData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splCostData.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splCostData.Panel1.SuspendLayout()
        CType(Me.splCostData.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splCostData.SuspendLayout()
        CType(Me.vgcProduction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vgcQuoteValues, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabScope.SuspendLayout()
        CType(Me.grcScope, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvScope, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraScrollableControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnSaveAndClose, Me.btnEditTask, Me.btnAddTask, Me.btnDeleteWorkTask, Me.btnSave, Me.btnAddResource, Me.btnDelete, Me.btnWorkTaskTakeoff, Me.btnSendToLibrary})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonControl.MaxItemId = 10
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.pgrPayItem})
        Me.RibbonControl.Size = New System.Drawing.Size(2013, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Caption = "Save and Close"
        Me.btnSaveAndClose.Id = 1
        Me.btnSaveAndClose.ImageOptions.SvgImage = CType(resources.GetObject("btnSaveAndClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSaveAndClose.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W)
        Me.btnSaveAndClose.MergeOrder = -1
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        '
        'btnEditTask
        '
        Me.btnEditTask.Caption = "Edit Task"
        Me.btnEditTask.Id = 2
        Me.btnEditTask.ImageOptions.SvgImage = CType(resources.GetObject("btnEditTask.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEditTask.Name = "btnEditTask"
        '
        'btnAddTask
        '
        Me.btnAddTask.Caption = "Add Task"
        Me.btnAddTask.Id = 3
        Me.btnAddTask.ImageOptions.SvgImage = CType(resources.GetObject("btnAddTask.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddTask.Name = "btnAddTask"
        '
        'btnDeleteWorkTask
        '
        Me.btnDeleteWorkTask.Caption = "Delete"
        Me.btnDeleteWorkTask.Id = 4
        Me.btnDeleteWorkTask.ImageOptions.SvgImage = CType(resources.GetObject("btnDeleteWorkTask.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDeleteWorkTask.Name = "btnDeleteWorkTask"
        '
        'btnSave
        '
        Me.btnSave.Caption = "Save"
        Me.btnSave.Id = 5
        Me.btnSave.ImageOptions.SvgImage = CType(resources.GetObject("btnSave.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSave.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S)
        Me.btnSave.MergeOrder = -1
        Me.btnSave.Name = "btnSave"
        '
        'btnAddResource
        '
        Me.btnAddResource.Caption = "Add Resource"
        Me.btnAddResource.Id = 6
        Me.btnAddResource.ImageOptions.SvgImage = CType(resources.GetObject("btnAddResource.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddResource.Name = "btnAddResource"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 7
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'btnWorkTaskTakeoff
        '
        Me.btnWorkTaskTakeoff.Caption = "Work Task Takeoff"
        Me.btnWorkTaskTakeoff.Id = 8
        Me.btnWorkTaskTakeoff.ImageOptions.SvgImage = CType(resources.GetObject("btnWorkTaskTakeoff.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnWorkTaskTakeoff.Name = "btnWorkTaskTakeoff"
        '
        'btnSendToLibrary
        '
        Me.btnSendToLibrary.Caption = "Update Cost DB"
        Me.btnSendToLibrary.Id = 9
        Me.btnSendToLibrary.ImageOptions.SvgImage = CType(resources.GetObject("btnSendToLibrary.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSendToLibrary.Name = "btnSendToLibrary"
        '
        'pgrPayItem
        '
        Me.pgrPayItem.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.pgrWorkTasks, Me.pgrResource})
        Me.pgrPayItem.MergeOrder = 0
        Me.pgrPayItem.Name = "pgrPayItem"
        Me.pgrPayItem.Text = "Home"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSaveAndClose)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSave)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSendToLibrary)
        Me.RibbonPageGroup1.MergeOrder = 0
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Home"
        '
        'pgrWorkTasks
        '
        Me.pgrWorkTasks.ItemLinks.Add(Me.btnAddTask)
        Me.pgrWorkTasks.ItemLinks.Add(Me.btnEditTask)
        Me.pgrWorkTasks.ItemLinks.Add(Me.btnDeleteWorkTask)
        Me.pgrWorkTasks.ItemLinks.Add(Me.btnWorkTaskTakeoff)
        Me.pgrWorkTasks.MergeOrder = 0
        Me.pgrWorkTasks.Name = "pgrWorkTasks"
        Me.pgrWorkTasks.Text = "Work Tasks"
        '
        'pgrResource
        '
        Me.pgrResource.ItemLinks.Add(Me.btnAddResource)
        Me.pgrResource.ItemLinks.Add(Me.btnDelete)
        Me.pgrResource.MergeOrder = 0
        Me.pgrResource.Name = "pgrResource"
        Me.pgrResource.Text = "Resources"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 1049)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(2013, 22)
        '
        'grcPayItemDetail
        '
        Me.grcPayItemDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.grcPayItemDetail.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcPayItemDetail.Location = New System.Drawing.Point(0, 168)
        Me.grcPayItemDetail.MainView = Me.dgvPayItemDetail
        Me.grcPayItemDetail.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcPayItemDetail.MenuManager = Me.RibbonControl
        Me.grcPayItemDetail.Name = "grcPayItemDetail"
        Me.grcPayItemDetail.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2})
        Me.grcPayItemDetail.Size = New System.Drawing.Size(2013, 130)
        Me.grcPayItemDetail.TabIndex = 5
        Me.grcPayItemDetail.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPayItemDetail})
        '
        'dgvPayItemDetail
        '
        Me.dgvPayItemDetail.AutoFillColumn = Me.colPayItemNotes
        Me.dgvPayItemDetail.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPayItemId, Me.colPayItemNumber, Me.colPayItemDesc, Me.colPayItemQty, Me.colPayItemUm, Me.colPayItemCostSource, Me.colPayItemUnitCost, Me.colPayItemTotalCost, Me.colPayItemBalancePrice, Me.colPayItemUnitPrice, Me.colPayItemTotalPrice, Me.colPayItemMargin, Me.colPayItemNotes})
        Me.dgvPayItemDetail.GridControl = Me.grcPayItemDetail
        Me.dgvPayItemDetail.Name = "dgvPayItemDetail"
        Me.dgvPayItemDetail.OptionsCustomization.AllowColumnMoving = False
        Me.dgvPayItemDetail.OptionsCustomization.AllowColumnResizing = False
        Me.dgvPayItemDetail.OptionsCustomization.AllowFilter = False
        Me.dgvPayItemDetail.OptionsCustomization.AllowGroup = False
        Me.dgvPayItemDetail.OptionsCustomization.AllowSort = False
        Me.dgvPayItemDetail.OptionsDetail.EnableMasterViewMode = False
        Me.dgvPayItemDetail.OptionsView.ColumnAutoWidth = False
        Me.dgvPayItemDetail.OptionsView.ShowGroupPanel = False
        Me.dgvPayItemDetail.OptionsView.ShowViewCaption = True
        Me.dgvPayItemDetail.ViewCaption = "Pay Item Details"
        '
        'colPayItemNotes
        '
        Me.colPayItemNotes.Caption = "Notes"
        Me.colPayItemNotes.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.colPayItemNotes.FieldName = "CmoPayNotes"
        Me.colPayItemNotes.Name = "colPayItemNotes"
        Me.colPayItemNotes.Visible = True
        Me.colPayItemNotes.VisibleIndex = 12
        Me.colPayItemNotes.Width = 569
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'colPayItemId
        '
        Me.colPayItemId.Caption = "Pay Item Id"
        Me.colPayItemId.FieldName = "CmoPayId"
        Me.colPayItemId.Name = "colPayItemId"
        Me.colPayItemId.OptionsColumn.AllowEdit = False
        Me.colPayItemId.Visible = True
        Me.colPayItemId.VisibleIndex = 0
        Me.colPayItemId.Width = 100
        '
        'colPayItemNumber
        '
        Me.colPayItemNumber.Caption = "No."
        Me.colPayItemNumber.FieldName = "CmoPayNo"
        Me.colPayItemNumber.Name = "colPayItemNumber"
        Me.colPayItemNumber.Visible = True
        Me.colPayItemNumber.VisibleIndex = 1
        '
        'colPayItemDesc
        '
        Me.colPayItemDesc.Caption = "Description"
        Me.colPayItemDesc.FieldName = "CmoPayDe"
        Me.colPayItemDesc.Name = "colPayItemDesc"
        Me.colPayItemDesc.Visible = True
        Me.colPayItemDesc.VisibleIndex = 2
        Me.colPayItemDesc.Width = 400
        '
        'colPayItemQty
        '
        Me.colPayItemQty.Caption = "Quantity"
        Me.colPayItemQty.DisplayFormat.FormatString = "n2"
        Me.colPayItemQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPayItemQty.FieldName = "CmoPayQt"
        Me.colPayItemQty.Name = "colPayItemQty"
        Me.colPayItemQty.Visible = True
        Me.colPayItemQty.VisibleIndex = 3
        Me.colPayItemQty.Width = 150
        '
        'colPayItemUm
        '
        Me.colPayItemUm.Caption = "UM"
        Me.colPayItemUm.FieldName = "CmoPayUm"
        Me.colPayItemUm.Name = "colPayItemUm"
        Me.colPayItemUm.Visible = True
        Me.colPayItemUm.VisibleIndex = 4
        '
        'colPayItemCostSource
        '
        Me.colPayItemCostSource.Caption = "Cost Source"
        Me.colPayItemCostSource.FieldName = "CmoPayCostSource"
        Me.colPayItemCostSource.Name = "colPayItemCostSource"
        Me.colPayItemCostSource.Visible = True
        Me.colPayItemCostSource.VisibleIndex = 5
        Me.colPayItemCostSource.Width = 100
        '
        'colPayItemUnitCost
        '
        Me.colPayItemUnitCost.Caption = "Unit Cost"
        Me.colPayItemUnitCost.DisplayFormat.FormatString = "c2"
        Me.colPayItemUnitCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPayItemUnitCost.FieldName = "CmoPayCostUp"
        Me.colPayItemUnitCost.Name = "colPayItemUnitCost"
        Me.colPayItemUnitCost.OptionsColumn.AllowEdit = False
        Me.colPayItemUnitCost.Visible = True
        Me.colPayItemUnitCost.VisibleIndex = 6
        Me.colPayItemUnitCost.Width = 150
        '
        'colPayItemTotalCost
        '
        Me.colPayItemTotalCost.Caption = "Total Cost"
        Me.colPayItemTotalCost.DisplayFormat.FormatString = "c2"
        Me.colPayItemTotalCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPayItemTotalCost.FieldName = "CmoPayCostTot"
        Me.colPayItemTotalCost.Name = "colPayItemTotalCost"
        Me.colPayItemTotalCost.OptionsColumn.AllowEdit = False
        Me.colPayItemTotalCost.Visible = True
        Me.colPayItemTotalCost.VisibleIndex = 7
        Me.colPayItemTotalCost.Width = 150
        '
        'colPayItemBalancePrice
        '
        Me.colPayItemBalancePrice.Caption = "Balanced Price"
        Me.colPayItemBalancePrice.DisplayFormat.FormatString = "c2"
        Me.colPayItemBalancePrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPayItemBalancePrice.FieldName = "CmoPayUnitBal"
        Me.colPayItemBalancePrice.Name = "colPayItemBalancePrice"
        Me.colPayItemBalancePrice.OptionsColumn.AllowEdit = False
        Me.colPayItemBalancePrice.Visible = True
        Me.colPayItemBalancePrice.VisibleIndex = 8
        Me.colPayItemBalancePrice.Width = 150
        '
        'colPayItemUnitPrice
        '
        Me.colPayItemUnitPrice.Caption = "Unit Price"
        Me.colPayItemUnitPrice.DisplayFormat.FormatString = "c2"
        Me.colPayItemUnitPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPayItemUnitPrice.FieldName = "CmoPayUp"
        Me.colPayItemUnitPrice.Name = "colPayItemUnitPrice"
        Me.colPayItemUnitPrice.Visible = True
        Me.colPayItemUnitPrice.VisibleIndex = 9
        Me.colPayItemUnitPrice.Width = 150
        '
        'colPayItemTotalPrice
        '
        Me.colPayItemTotalPrice.Caption = "Total Price"
        Me.colPayItemTotalPrice.DisplayFormat.FormatString = "c2"
        Me.colPayItemTotalPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPayItemTotalPrice.FieldName = "CmoPayTot"
        Me.colPayItemTotalPrice.Name = "colPayItemTotalPrice"
        Me.colPayItemTotalPrice.Visible = True
        Me.colPayItemTotalPrice.VisibleIndex = 10
        Me.colPayItemTotalPrice.Width = 150
        '
        'colPayItemMargin
        '
        Me.colPayItemMargin.Caption = "Margin"
        Me.colPayItemMargin.DisplayFormat.FormatString = "p2"
        Me.colPayItemMargin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPayItemMargin.FieldName = "CmoPayCostMargin"
        Me.colPayItemMargin.Name = "colPayItemMargin"
        Me.colPayItemMargin.OptionsColumn.AllowEdit = False
        Me.colPayItemMargin.Visible = True
        Me.colPayItemMargin.VisibleIndex = 11
        Me.colPayItemMargin.Width = 100
        '
        'tnpPayItem
        '
        Me.tnpPayItem.Controls.Add(Me.tabPayItemQuotes)
        Me.tnpPayItem.Controls.Add(Me.tabDocuments)
        Me.tnpPayItem.Controls.Add(Me.tabWorkTasks)
        Me.tnpPayItem.Controls.Add(Me.tabIssues)
        Me.tnpPayItem.Controls.Add(Me.tabCostData)
        Me.tnpPayItem.Controls.Add(Me.tabScope)
        Me.tnpPayItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tnpPayItem.Location = New System.Drawing.Point(0, 0)
        Me.tnpPayItem.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpPayItem.Name = "tnpPayItem"
        Me.tnpPayItem.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.tabWorkTasks, Me.tabCostData, Me.tabScope, Me.tabPayItemQuotes, Me.tabIssues, Me.tabDocuments})
        Me.tnpPayItem.RegularSize = New System.Drawing.Size(2013, 751)
        Me.tnpPayItem.SelectedPage = Me.tabWorkTasks
        Me.tnpPayItem.Size = New System.Drawing.Size(2013, 751)
        Me.tnpPayItem.TabIndex = 6
        Me.tnpPayItem.Text = "Tasks"
        '
        'tabPayItemQuotes
        '
        Me.tabPayItemQuotes.Caption = "Pay Item Quotes"
        Me.tabPayItemQuotes.Controls.Add(Me.grcPayItemQuotes)
        Me.tabPayItemQuotes.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tabPayItemQuotes.Name = "tabPayItemQuotes"
        Me.tabPayItemQuotes.PageVisible = False
        Me.tabPayItemQuotes.Size = New System.Drawing.Size(1954, 590)
        '
        'grcPayItemQuotes
        '
        Me.grcPayItemQuotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcPayItemQuotes.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.grcPayItemQuotes.Location = New System.Drawing.Point(0, 0)
        Me.grcPayItemQuotes.MainView = Me.dgvPayItemQuotes
        Me.grcPayItemQuotes.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcPayItemQuotes.MenuManager = Me.RibbonControl
        Me.grcPayItemQuotes.Name = "grcPayItemQuotes"
        Me.grcPayItemQuotes.Size = New System.Drawing.Size(1954, 590)
        Me.grcPayItemQuotes.TabIndex = 4
        Me.grcPayItemQuotes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPayItemQuotes, Me.GridView6})
        '
        'dgvPayItemQuotes
        '
        Me.dgvPayItemQuotes.GridControl = Me.grcPayItemQuotes
        Me.dgvPayItemQuotes.Name = "dgvPayItemQuotes"
        Me.dgvPayItemQuotes.OptionsDetail.EnableMasterViewMode = False
        Me.dgvPayItemQuotes.OptionsView.ShowGroupPanel = False
        '
        'GridView6
        '
        Me.GridView6.GridControl = Me.grcPayItemQuotes
        Me.GridView6.Name = "GridView6"
        '
        'tabDocuments
        '
        Me.tabDocuments.Caption = "Documents"
        Me.tabDocuments.Controls.Add(Me.grcDocPayItems)
        Me.tabDocuments.Controls.Add(Me.BarDockControl3)
        Me.tabDocuments.Controls.Add(Me.BarDockControl4)
        Me.tabDocuments.Controls.Add(Me.BarDockControl2)
        Me.tabDocuments.Controls.Add(Me.BarDockControl1)
        Me.tabDocuments.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tabDocuments.Name = "tabDocuments"
        Me.tabDocuments.PageVisible = False
        Me.tabDocuments.Size = New System.Drawing.Size(1954, 590)
        '
        'grcDocPayItems
        '
        Me.grcDocPayItems.DataMember = "docmaster"
        Me.grcDocPayItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcDocPayItems.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.grcDocPayItems.Location = New System.Drawing.Point(0, 0)
        Me.grcDocPayItems.MainView = Me.dgvDocPayItems
        Me.grcDocPayItems.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcDocPayItems.Name = "grcDocPayItems"
        Me.grcDocPayItems.Size = New System.Drawing.Size(1954, 590)
        Me.grcDocPayItems.TabIndex = 3
        Me.grcDocPayItems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvDocPayItems})
        '
        'dgvDocPayItems
        '
        Me.dgvDocPayItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDocMaId, Me.colDocMaDe, Me.colDocMaHy, Me.colDocMaLoc, Me.colDocMaDa, Me.colDocMaNo, Me.colDocMaTyId, Me.colAlvariaCrBy_Doc, Me.colAlvariaCrByDa_Doc, Me.colAlvariaMoBy_Doc, Me.colAlvariaMoByDa_Doc, Me.colAddCoCnId_Doc})
        Me.dgvDocPayItems.GridControl = Me.grcDocPayItems
        Me.dgvDocPayItems.Name = "dgvDocPayItems"
        Me.dgvDocPayItems.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvDocPayItems.OptionsBehavior.Editable = False
        Me.dgvDocPayItems.OptionsView.ColumnAutoWidth = False
        Me.dgvDocPayItems.OptionsView.ShowDetailButtons = False
        Me.dgvDocPayItems.OptionsView.ShowGroupPanel = False
        Me.dgvDocPayItems.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAlvariaMoByDa_Doc, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colDocMaId
        '
        Me.colDocMaId.Caption = "Document Id"
        Me.colDocMaId.FieldName = "DocMaId"
        Me.colDocMaId.Name = "colDocMaId"
        Me.colDocMaId.OptionsColumn.ReadOnly = True
        Me.colDocMaId.Visible = True
        Me.colDocMaId.VisibleIndex = 0
        Me.colDocMaId.Width = 93
        '
        'colDocMaDe
        '
        Me.colDocMaDe.Caption = "Description"
        Me.colDocMaDe.FieldName = "DocMaDe"
        Me.colDocMaDe.Name = "colDocMaDe"
        Me.colDocMaDe.Visible = True
        Me.colDocMaDe.VisibleIndex = 1
        Me.colDocMaDe.Width = 465
        '
        'colDocMaHy
        '
        Me.colDocMaHy.Caption = "Hyperlink"
        Me.colDocMaHy.FieldName = "DocMaHy"
        Me.colDocMaHy.Name = "colDocMaHy"
        Me.colDocMaHy.Width = 301
        '
        'colDocMaLoc
        '
        Me.colDocMaLoc.Caption = "Location"
        Me.colDocMaLoc.FieldName = "DocMaLoc"
        Me.colDocMaLoc.Name = "colDocMaLoc"
        Me.colDocMaLoc.Width = 269
        '
        'colDocMaDa
        '
        Me.colDocMaDa.Caption = "Document Date"
        Me.colDocMaDa.FieldName = "DocMaDa"
        Me.colDocMaDa.Name = "colDocMaDa"
        Me.colDocMaDa.Width = 129
        '
        'colDocMaNo
        '
        Me.colDocMaNo.Caption = "Notes"
        Me.colDocMaNo.FieldName = "DocMaNo"
        Me.colDocMaNo.Name = "colDocMaNo"
        Me.colDocMaNo.Visible = True
        Me.colDocMaNo.VisibleIndex = 2
        Me.colDocMaNo.Width = 450
        '
        'colDocMaTyId
        '
        Me.colDocMaTyId.Caption = "Type"
        Me.colDocMaTyId.FieldName = "DocMaTyId"
        Me.colDocMaTyId.Name = "colDocMaTyId"
        '
        'colAlvariaCrBy_Doc
        '
        Me.colAlvariaCrBy_Doc.Caption = "Created By"
        Me.colAlvariaCrBy_Doc.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_Doc.Name = "colAlvariaCrBy_Doc"
        Me.colAlvariaCrBy_Doc.Width = 152
        '
        'colAlvariaCrByDa_Doc
        '
        Me.colAlvariaCrByDa_Doc.Caption = "Created"
        Me.colAlvariaCrByDa_Doc.DisplayFormat.FormatString = "g"
        Me.colAlvariaCrByDa_Doc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaCrByDa_Doc.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_Doc.Name = "colAlvariaCrByDa_Doc"
        Me.colAlvariaCrByDa_Doc.Width = 122
        '
        'colAlvariaMoBy_Doc
        '
        Me.colAlvariaMoBy_Doc.Caption = "Modified By"
        Me.colAlvariaMoBy_Doc.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Doc.Name = "colAlvariaMoBy_Doc"
        Me.colAlvariaMoBy_Doc.Width = 119
        '
        'colAlvariaMoByDa_Doc
        '
        Me.colAlvariaMoByDa_Doc.Caption = "Modified"
        Me.colAlvariaMoByDa_Doc.DisplayFormat.FormatString = "d"
        Me.colAlvariaMoByDa_Doc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaMoByDa_Doc.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_Doc.Name = "colAlvariaMoByDa_Doc"
        Me.colAlvariaMoByDa_Doc.Width = 125
        '
        'colAddCoCnId_Doc
        '
        Me.colAddCoCnId_Doc.Caption = "Document Owner"
        Me.colAddCoCnId_Doc.FieldName = "AddCoCnId"
        Me.colAddCoCnId_Doc.Name = "colAddCoCnId_Doc"
        Me.colAddCoCnId_Doc.Width = 197
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl3.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 590)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(1954, 0)
        Me.BarDockControl4.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 590)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 590)
        Me.BarDockControl2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BarDockControl2.Size = New System.Drawing.Size(1954, 0)
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BarDockControl1.Size = New System.Drawing.Size(1954, 0)
        '
        'tabWorkTasks
        '
        Me.tabWorkTasks.Caption = "Work Tasks"
        Me.tabWorkTasks.Controls.Add(Me.splWorkTask)
        Me.tabWorkTasks.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tabWorkTasks.Name = "tabWorkTasks"
        Me.tabWorkTasks.PageText = "Work Tasks"
        Me.tabWorkTasks.Size = New System.Drawing.Size(2013, 711)
        '
        'splWorkTask
        '
        Me.splWorkTask.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splWorkTask.Horizontal = False
        Me.splWorkTask.Location = New System.Drawing.Point(0, 0)
        Me.splWorkTask.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.splWorkTask.Name = "splWorkTask"
        '
        'splWorkTask.Panel1
        '
        Me.splWorkTask.Panel1.Controls.Add(Me.grcCostItem)
        Me.splWorkTask.Panel1.Controls.Add(Me.vgcResource)
        Me.splWorkTask.Panel1.Controls.Add(Me.vgcPlugValues)
        Me.splWorkTask.Panel1.Text = "Panel1"
        '
        'splWorkTask.Panel2
        '
        Me.splWorkTask.Panel2.Controls.Add(Me.tnpWorkTaskDetails)
        Me.splWorkTask.Panel2.Text = "Panel2"
        Me.splWorkTask.ShowSplitGlyph = DevExpress.Utils.DefaultBoolean.[False]
        Me.splWorkTask.Size = New System.Drawing.Size(2013, 711)
        Me.splWorkTask.SplitterPosition = 254
        Me.splWorkTask.TabIndex = 34
        '
        'grcCostItem
        '
        Me.grcCostItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcCostItem.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcCostItem.Location = New System.Drawing.Point(0, 0)
        Me.grcCostItem.MainView = Me.dgvCostItem
        Me.grcCostItem.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcCostItem.MenuManager = Me.RibbonControl
        Me.grcCostItem.Name = "grcCostItem"
        Me.grcCostItem.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoExEdit1, Me.RepositoryItemMemoEdit1})
        Me.grcCostItem.Size = New System.Drawing.Size(1413, 254)
        Me.grcCostItem.TabIndex = 32
        Me.grcCostItem.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvCostItem})
        '
        'dgvCostItem
        '
        Me.dgvCostItem.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvCostItem.Appearance.GroupRow.Options.UseFont = True
        Me.dgvCostItem.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvCostItem.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvCostItem.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvCostItem.Appearance.Row.Options.UseFont = True
        Me.dgvCostItem.AutoFillColumn = Me.colNotes
        Me.dgvCostItem.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoCosMaId, Me.colCmoCosMaDe, Me.colCmoCosMaQ1, Me.colCmoCosMaQ1Um, Me.colCostSource, Me.colCmoCosUp, Me.colCmoCosTot, Me.colNotes})
        Me.dgvCostItem.GridControl = Me.grcCostItem
        Me.dgvCostItem.Name = "dgvCostItem"
        Me.dgvCostItem.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvCostItem.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvCostItem.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvCostItem.OptionsCustomization.AllowColumnMoving = False
        Me.dgvCostItem.OptionsCustomization.AllowColumnResizing = False
        Me.dgvCostItem.OptionsCustomization.AllowFilter = False
        Me.dgvCostItem.OptionsCustomization.AllowGroup = False
        Me.dgvCostItem.OptionsCustomization.AllowMergedGrouping = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvCostItem.OptionsCustomization.AllowQuickHideColumns = False
        Me.dgvCostItem.OptionsCustomization.AllowSort = False
        Me.dgvCostItem.OptionsView.ColumnAutoWidth = False
        Me.dgvCostItem.OptionsView.ShowGroupPanel = False
        '
        'colNotes
        '
        Me.colNotes.Caption = "Notes"
        Me.colNotes.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colNotes.FieldName = "CmoCosMaNo"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.Visible = True
        Me.colNotes.VisibleIndex = 7
        Me.colNotes.Width = 444
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colCmoCosMaId
        '
        Me.colCmoCosMaId.Caption = "Work Task Id"
        Me.colCmoCosMaId.FieldName = "CmoCosMaId"
        Me.colCmoCosMaId.Name = "colCmoCosMaId"
        Me.colCmoCosMaId.OptionsColumn.AllowEdit = False
        Me.colCmoCosMaId.OptionsColumn.ReadOnly = True
        Me.colCmoCosMaId.Visible = True
        Me.colCmoCosMaId.VisibleIndex = 0
        Me.colCmoCosMaId.Width = 113
        '
        'colCmoCosMaDe
        '
        Me.colCmoCosMaDe.Caption = "Description"
        Me.colCmoCosMaDe.FieldName = "CmoCosMaDe"
        Me.colCmoCosMaDe.Name = "colCmoCosMaDe"
        Me.colCmoCosMaDe.Visible = True
        Me.colCmoCosMaDe.VisibleIndex = 1
        Me.colCmoCosMaDe.Width = 312
        '
        'colCmoCosMaQ1
        '
        Me.colCmoCosMaQ1.Caption = "Quantity"
        Me.colCmoCosMaQ1.DisplayFormat.FormatString = "n2"
        Me.colCmoCosMaQ1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMaQ1.FieldName = "CmoCosMaQ1"
        Me.colCmoCosMaQ1.Name = "colCmoCosMaQ1"
        Me.colCmoCosMaQ1.Tag = "Calc"
        Me.colCmoCosMaQ1.Visible = True
        Me.colCmoCosMaQ1.VisibleIndex = 2
        Me.colCmoCosMaQ1.Width = 147
        '
        'colCmoCosMaQ1Um
        '
        Me.colCmoCosMaQ1Um.Caption = "UM"
        Me.colCmoCosMaQ1Um.FieldName = "CmoCosMaQ1Um"
        Me.colCmoCosMaQ1Um.Name = "colCmoCosMaQ1Um"
        Me.colCmoCosMaQ1Um.Visible = True
        Me.colCmoCosMaQ1Um.VisibleIndex = 3
        '
        'colCostSource
        '
        Me.colCostSource.Caption = "Cost Source"
        Me.colCostSource.FieldName = "CmoCosSource"
        Me.colCostSource.Name = "colCostSource"
        Me.colCostSource.Tag = "Calc"
        Me.colCostSource.Visible = True
        Me.colCostSource.VisibleIndex = 6
        Me.colCostSource.Width = 181
        '
        'colCmoCosUp
        '
        Me.colCmoCosUp.Caption = "Unit Cost"
        Me.colCmoCosUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosUp.FieldName = "CmoCosUp"
        Me.colCmoCosUp.Name = "colCmoCosUp"
        Me.colCmoCosUp.OptionsColumn.ReadOnly = True
        Me.colCmoCosUp.Tag = "Calc"
        Me.colCmoCosUp.Visible = True
        Me.colCmoCosUp.VisibleIndex = 4
        Me.colCmoCosUp.Width = 151
        '
        'colCmoCosTot
        '
        Me.colCmoCosTot.Caption = "Total Cost"
        Me.colCmoCosTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCosTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosTot.FieldName = "CmoCosTot"
        Me.colCmoCosTot.Name = "colCmoCosTot"
        Me.colCmoCosTot.OptionsColumn.ReadOnly = True
        Me.colCmoCosTot.Tag = "Calc"
        Me.colCmoCosTot.Visible = True
        Me.colCmoCosTot.VisibleIndex = 5
        Me.colCmoCosTot.Width = 142
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'vgcResource
        '
        Me.vgcResource.Caption = "Detail Values"
        Me.vgcResource.Dock = System.Windows.Forms.DockStyle.Right
        Me.vgcResource.Location = New System.Drawing.Point(1413, 0)
        Me.vgcResource.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.vgcResource.MenuManager = Me.RibbonControl
        Me.vgcResource.Name = "vgcResource"
        Me.vgcResource.OptionsView.MinRowAutoHeight = 12
        Me.vgcResource.OptionsView.ShowCaption = True
        Me.vgcResource.RecordWidth = 133
        Me.vgcResource.RowHeaderWidth = 135
        Me.vgcResource.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowCmoPayDetailUp, Me.rowCmoPayDetailTot, Me.rowResourceCostType, Me.rowInstallCosts, Me.rowCmoPayCostLab, Me.rowCmoCosResLab, Me.rowResourceEqpUnit, Me.rowCmoCosResEqp, Me.rowResourceMatUnit, Me.rowCmoCosResMat, Me.rowResourceSubUnit, Me.rowCmoCosResSub, Me.rowResourceOthUnit, Me.rowCmoCosResOth})
        Me.vgcResource.Size = New System.Drawing.Size(300, 254)
        Me.vgcResource.TabIndex = 7
        '
        'rowCmoPayDetailUp
        '
        Me.rowCmoPayDetailUp.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.rowCmoPayDetailUp.AppearanceCell.Options.UseFont = True
        Me.rowCmoPayDetailUp.Height = 22
        Me.rowCmoPayDetailUp.Name = "rowCmoPayDetailUp"
        Me.rowCmoPayDetailUp.Properties.AllowEdit = False
        Me.rowCmoPayDetailUp.Properties.Caption = "Detail Unit"
        Me.rowCmoPayDetailUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoPayDetailUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoPayDetailUp.Properties.FieldName = "CmoPayDetailUp"
        Me.rowCmoPayDetailUp.Properties.ReadOnly = True
        '
        'rowCmoPayDetailTot
        '
        Me.rowCmoPayDetailTot.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.rowCmoPayDetailTot.AppearanceCell.Options.UseFont = True
        Me.rowCmoPayDetailTot.Height = 22
        Me.rowCmoPayDetailTot.Name = "rowCmoPayDetailTot"
        Me.rowCmoPayDetailTot.Properties.AllowEdit = False
        Me.rowCmoPayDetailTot.Properties.Caption = "Detail Total"
        Me.rowCmoPayDetailTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoPayDetailTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoPayDetailTot.Properties.FieldName = "CmoPayDetailTot"
        Me.rowCmoPayDetailTot.Properties.ReadOnly = True
        '
        'rowResourceCostType
        '
        Me.rowResourceCostType.Height = 22
        Me.rowResourceCostType.Name = "rowResourceCostType"
        Me.rowResourceCostType.Properties.Caption = "Detail Cost Types"
        '
        'rowInstallCosts
        '
        Me.rowInstallCosts.Height = 22
        Me.rowInstallCosts.Name = "rowInstallCosts"
        Me.rowInstallCosts.Properties.Caption = "Install Unit"
        Me.rowInstallCosts.Properties.DisplayFormat.FormatString = "c2"
        Me.rowInstallCosts.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowInstallCosts.Properties.FieldName = "InstallUnit"
        Me.rowInstallCosts.Properties.ReadOnly = True
        Me.rowInstallCosts.Properties.ToolTip = "Labor and Equipment"
        '
        'rowCmoPayCostLab
        '
        Me.rowCmoPayCostLab.Height = 22
        Me.rowCmoPayCostLab.Name = "rowCmoPayCostLab"
        Me.rowCmoPayCostLab.Properties.AllowEdit = False
        Me.rowCmoPayCostLab.Properties.Caption = "Labor Unit"
        Me.rowCmoPayCostLab.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoPayCostLab.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoPayCostLab.Properties.FieldName = "CmoPayCostDetailLabUp"
        Me.rowCmoPayCostLab.Properties.ReadOnly = True
        Me.rowCmoPayCostLab.Tag = "10"
        '
        'rowCmoCosResLab
        '
        Me.rowCmoCosResLab.Height = 22
        Me.rowCmoCosResLab.Name = "rowCmoCosResLab"
        Me.rowCmoCosResLab.Properties.AllowEdit = False
        Me.rowCmoCosResLab.Properties.Caption = "Labor Total"
        Me.rowCmoCosResLab.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosResLab.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosResLab.Properties.FieldName = "CmoPayCostDetailLabTot"
        Me.rowCmoCosResLab.Properties.ReadOnly = True
        Me.rowCmoCosResLab.Tag = "10"
        '
        'rowResourceEqpUnit
        '
        Me.rowResourceEqpUnit.Height = 22
        Me.rowResourceEqpUnit.Name = "rowResourceEqpUnit"
        Me.rowResourceEqpUnit.Properties.AllowEdit = False
        Me.rowResourceEqpUnit.Properties.Caption = "Equip Unit"
        Me.rowResourceEqpUnit.Properties.DisplayFormat.FormatString = "c2"
        Me.rowResourceEqpUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowResourceEqpUnit.Properties.FieldName = "CmoPayCostDetailEqpUp"
        Me.rowResourceEqpUnit.Properties.ReadOnly = True
        Me.rowResourceEqpUnit.Tag = "10"
        '
        'rowCmoCosResEqp
        '
        Me.rowCmoCosResEqp.Height = 22
        Me.rowCmoCosResEqp.Name = "rowCmoCosResEqp"
        Me.rowCmoCosResEqp.Properties.AllowEdit = False
        Me.rowCmoCosResEqp.Properties.Caption = "Equip Total"
        Me.rowCmoCosResEqp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosResEqp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosResEqp.Properties.FieldName = "CmoPayCostDetailEqpTot"
        Me.rowCmoCosResEqp.Properties.ReadOnly = True
        Me.rowCmoCosResEqp.Tag = "10"
        '
        'rowResourceMatUnit
        '
        Me.rowResourceMatUnit.Height = 22
        Me.rowResourceMatUnit.Name = "rowResourceMatUnit"
        Me.rowResourceMatUnit.Properties.AllowEdit = False
        Me.rowResourceMatUnit.Properties.Caption = "Material Unit"
        Me.rowResourceMatUnit.Properties.DisplayFormat.FormatString = "c2"
        Me.rowResourceMatUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowResourceMatUnit.Properties.FieldName = "CmoPayCostDetailMatUp"
        Me.rowResourceMatUnit.Properties.ReadOnly = True
        Me.rowResourceMatUnit.Tag = "10"
        '
        'rowCmoCosResMat
        '
        Me.rowCmoCosResMat.Height = 22
        Me.rowCmoCosResMat.Name = "rowCmoCosResMat"
        Me.rowCmoCosResMat.Properties.AllowEdit = False
        Me.rowCmoCosResMat.Properties.Caption = "Material Total"
        Me.rowCmoCosResMat.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosResMat.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosResMat.Properties.FieldName = "CmoPayCostDetailMatTot"
        Me.rowCmoCosResMat.Properties.ReadOnly = True
        Me.rowCmoCosResMat.Tag = "10"
        '
        'rowResourceSubUnit
        '
        Me.rowResourceSubUnit.Height = 22
        Me.rowResourceSubUnit.Name = "rowResourceSubUnit"
        Me.rowResourceSubUnit.Properties.AllowEdit = False
        Me.rowResourceSubUnit.Properties.Caption = "Subcontract Unit"
        Me.rowResourceSubUnit.Properties.DisplayFormat.FormatString = "c2"
        Me.rowResourceSubUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowResourceSubUnit.Properties.FieldName = "CmoPayCostDetailSubUp"
        Me.rowResourceSubUnit.Properties.ReadOnly = True
        Me.rowResourceSubUnit.Tag = "10"
        '
        'rowCmoCosResSub
        '
        Me.rowCmoCosResSub.Height = 22
        Me.rowCmoCosResSub.Name = "rowCmoCosResSub"
        Me.rowCmoCosResSub.Properties.AllowEdit = False
        Me.rowCmoCosResSub.Properties.Caption = "Subcontract Total"
        Me.rowCmoCosResSub.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosResSub.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosResSub.Properties.FieldName = "CmoPayCostDetailSubTot"
        Me.rowCmoCosResSub.Properties.ReadOnly = True
        Me.rowCmoCosResSub.Tag = "10"
        '
        'rowResourceOthUnit
        '
        Me.rowResourceOthUnit.Height = 22
        Me.rowResourceOthUnit.Name = "rowResourceOthUnit"
        Me.rowResourceOthUnit.Properties.AllowEdit = False
        Me.rowResourceOthUnit.Properties.Caption = "Other Unit"
        Me.rowResourceOthUnit.Properties.DisplayFormat.FormatString = "c2"
        Me.rowResourceOthUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowResourceOthUnit.Properties.FieldName = "CmoPayCostDetailOthUp"
        Me.rowResourceOthUnit.Properties.ReadOnly = True
        Me.rowResourceOthUnit.Tag = "10"
        '
        'rowCmoCosResOth
        '
        Me.rowCmoCosResOth.Height = 22
        Me.rowCmoCosResOth.Name = "rowCmoCosResOth"
        Me.rowCmoCosResOth.Properties.AllowEdit = False
        Me.rowCmoCosResOth.Properties.Caption = "Other Total"
        Me.rowCmoCosResOth.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosResOth.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosResOth.Properties.FieldName = "CmoPayCostDetailOthTot"
        Me.rowCmoCosResOth.Properties.ReadOnly = True
        Me.rowCmoCosResOth.Tag = "10"
        '
        'vgcPlugValues
        '
        Me.vgcPlugValues.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.vgcPlugValues.Caption = "Plug Values"
        Me.vgcPlugValues.Dock = System.Windows.Forms.DockStyle.Right
        Me.vgcPlugValues.Location = New System.Drawing.Point(1713, 0)
        Me.vgcPlugValues.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.vgcPlugValues.MenuManager = Me.RibbonControl
        Me.vgcPlugValues.Name = "vgcPlugValues"
        Me.vgcPlugValues.OptionsView.MinRowAutoHeight = 12
        Me.vgcPlugValues.OptionsView.ShowCaption = True
        Me.vgcPlugValues.RecordWidth = 116
        Me.vgcPlugValues.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repCalcEdit})
        Me.vgcPlugValues.RowHeaderWidth = 154
        Me.vgcPlugValues.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowPlugUp, Me.rowCmoCosPlug, Me.rowPlugCostType, Me.rowCmoCostPlugLabUp, Me.rowCmoCostPlugLabTot, Me.rowCmoCostPlugEqpUp, Me.rowCmoCostPlugEqpTot, Me.rowCmoCostPlugMatUp, Me.rowCmoCostPlugMatTot, Me.rowCmoCostPlugSubUp, Me.rowCmoCostPlugSubTot, Me.rowCmoCostPlugOthUp, Me.rowCmoCostPlugOthTot})
        Me.vgcPlugValues.Size = New System.Drawing.Size(300, 254)
        Me.vgcPlugValues.TabIndex = 5
        '
        'repCalcEdit
        '
        Me.repCalcEdit.AutoHeight = False
        Me.repCalcEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repCalcEdit.DisplayFormat.FormatString = "c2"
        Me.repCalcEdit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.repCalcEdit.Name = "repCalcEdit"
        '
        'rowPlugUp
        '
        Me.rowPlugUp.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.rowPlugUp.AppearanceCell.Options.UseFont = True
        Me.rowPlugUp.Height = 22
        Me.rowPlugUp.Name = "rowPlugUp"
        Me.rowPlugUp.Properties.Caption = "Plug Unit Cost"
        Me.rowPlugUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowPlugUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowPlugUp.Properties.FieldName = "CmoPayCostPlugUp"
        Me.rowPlugUp.Properties.ReadOnly = True
        '
        'rowCmoCosPlug
        '
        Me.rowCmoCosPlug.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.rowCmoCosPlug.AppearanceCell.Options.UseFont = True
        Me.rowCmoCosPlug.Height = 22
        Me.rowCmoCosPlug.Name = "rowCmoCosPlug"
        Me.rowCmoCosPlug.Properties.AllowEdit = False
        Me.rowCmoCosPlug.Properties.Caption = "Plug Total Cost"
        Me.rowCmoCosPlug.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosPlug.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosPlug.Properties.FieldName = "CmoPayCostPlug"
        Me.rowCmoCosPlug.Properties.ReadOnly = True
        '
        'rowPlugCostType
        '
        Me.rowPlugCostType.Height = 22
        Me.rowPlugCostType.Name = "rowPlugCostType"
        Me.rowPlugCostType.Properties.AllowEdit = False
        Me.rowPlugCostType.Properties.Caption = "Plug Cost Types"
        '
        'rowCmoCostPlugLabUp
        '
        Me.rowCmoCostPlugLabUp.Height = 22
        Me.rowCmoCostPlugLabUp.Name = "rowCmoCostPlugLabUp"
        Me.rowCmoCostPlugLabUp.Properties.Caption = "Labor Unit"
        Me.rowCmoCostPlugLabUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugLabUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugLabUp.Properties.FieldName = "CmoPayCostPlugLabUp"
        Me.rowCmoCostPlugLabUp.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugLabUp.Tag = "10"
        '
        'rowCmoCostPlugLabTot
        '
        Me.rowCmoCostPlugLabTot.Height = 22
        Me.rowCmoCostPlugLabTot.Name = "rowCmoCostPlugLabTot"
        Me.rowCmoCostPlugLabTot.Properties.Caption = "Labor Total"
        Me.rowCmoCostPlugLabTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugLabTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugLabTot.Properties.FieldName = "CmoPayCostPlugLabTot"
        Me.rowCmoCostPlugLabTot.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugLabTot.Tag = "20"
        '
        'rowCmoCostPlugEqpUp
        '
        Me.rowCmoCostPlugEqpUp.Height = 22
        Me.rowCmoCostPlugEqpUp.Name = "rowCmoCostPlugEqpUp"
        Me.rowCmoCostPlugEqpUp.Properties.Caption = "Equip Unit"
        Me.rowCmoCostPlugEqpUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugEqpUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugEqpUp.Properties.FieldName = "CmoPayCostPlugEqpUp"
        Me.rowCmoCostPlugEqpUp.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugEqpUp.Tag = "10"
        '
        'rowCmoCostPlugEqpTot
        '
        Me.rowCmoCostPlugEqpTot.Height = 22
        Me.rowCmoCostPlugEqpTot.Name = "rowCmoCostPlugEqpTot"
        Me.rowCmoCostPlugEqpTot.Properties.Caption = "Equip Total"
        Me.rowCmoCostPlugEqpTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugEqpTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugEqpTot.Properties.FieldName = "CmoPayCostPlugEqpTot"
        Me.rowCmoCostPlugEqpTot.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugEqpTot.Tag = "20"
        '
        'rowCmoCostPlugMatUp
        '
        Me.rowCmoCostPlugMatUp.Height = 22
        Me.rowCmoCostPlugMatUp.Name = "rowCmoCostPlugMatUp"
        Me.rowCmoCostPlugMatUp.Properties.Caption = "Material Unit"
        Me.rowCmoCostPlugMatUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugMatUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugMatUp.Properties.FieldName = "CmoPayCostPlugMatUp"
        Me.rowCmoCostPlugMatUp.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugMatUp.Tag = "10"
        '
        'rowCmoCostPlugMatTot
        '
        Me.rowCmoCostPlugMatTot.Height = 22
        Me.rowCmoCostPlugMatTot.Name = "rowCmoCostPlugMatTot"
        Me.rowCmoCostPlugMatTot.Properties.Caption = "Material Total"
        Me.rowCmoCostPlugMatTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugMatTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugMatTot.Properties.FieldName = "CmoPayCostPlugMatTot"
        Me.rowCmoCostPlugMatTot.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugMatTot.Tag = "20"
        '
        'rowCmoCostPlugSubUp
        '
        Me.rowCmoCostPlugSubUp.Height = 22
        Me.rowCmoCostPlugSubUp.Name = "rowCmoCostPlugSubUp"
        Me.rowCmoCostPlugSubUp.Properties.Caption = "Subcontract Unit"
        Me.rowCmoCostPlugSubUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugSubUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugSubUp.Properties.FieldName = "CmoPayCostPlugSubUp"
        Me.rowCmoCostPlugSubUp.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugSubUp.Tag = "10"
        '
        'rowCmoCostPlugSubTot
        '
        Me.rowCmoCostPlugSubTot.Height = 22
        Me.rowCmoCostPlugSubTot.Name = "rowCmoCostPlugSubTot"
        Me.rowCmoCostPlugSubTot.Properties.Caption = "Subcontract Total"
        Me.rowCmoCostPlugSubTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugSubTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugSubTot.Properties.FieldName = "CmoPayCostPlugSubTot"
        Me.rowCmoCostPlugSubTot.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugSubTot.Tag = "20"
        '
        'rowCmoCostPlugOthUp
        '
        Me.rowCmoCostPlugOthUp.Height = 22
        Me.rowCmoCostPlugOthUp.Name = "rowCmoCostPlugOthUp"
        Me.rowCmoCostPlugOthUp.Properties.Caption = "Other Unit"
        Me.rowCmoCostPlugOthUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugOthUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugOthUp.Properties.FieldName = "CmoPayCostPlugOthUp"
        Me.rowCmoCostPlugOthUp.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugOthUp.Tag = "10"
        '
        'rowCmoCostPlugOthTot
        '
        Me.rowCmoCostPlugOthTot.Height = 22
        Me.rowCmoCostPlugOthTot.Name = "rowCmoCostPlugOthTot"
        Me.rowCmoCostPlugOthTot.Properties.Caption = "Other Total"
        Me.rowCmoCostPlugOthTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugOthTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugOthTot.Properties.FieldName = "CmoPayCostPlugOthTot"
        Me.rowCmoCostPlugOthTot.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugOthTot.Tag = "20"
        '
        'tnpWorkTaskDetails
        '
        Me.tnpWorkTaskDetails.Controls.Add(Me.tabResources)
        Me.tnpWorkTaskDetails.Controls.Add(Me.tabWorkTaskQuotes)
        Me.tnpWorkTaskDetails.Controls.Add(Me.tabTakeoff)
        Me.tnpWorkTaskDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tnpWorkTaskDetails.Location = New System.Drawing.Point(0, 0)
        Me.tnpWorkTaskDetails.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpWorkTaskDetails.Name = "tnpWorkTaskDetails"
        Me.tnpWorkTaskDetails.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.tabResources, Me.tabTakeoff, Me.tabWorkTaskQuotes})
        Me.tnpWorkTaskDetails.RegularSize = New System.Drawing.Size(2013, 447)
        Me.tnpWorkTaskDetails.SelectedPage = Me.tabResources
        Me.tnpWorkTaskDetails.Size = New System.Drawing.Size(2013, 447)
        Me.tnpWorkTaskDetails.TabIndex = 31
        Me.tnpWorkTaskDetails.Text = "Work Task Details"
        '
        'tabResources
        '
        Me.tabResources.Caption = "Resources"
        Me.tabResources.Controls.Add(Me.grcResource)
        Me.tabResources.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tabResources.Name = "tabResources"
        Me.tabResources.Size = New System.Drawing.Size(2013, 407)
        '
        'grcResource
        '
        Me.grcResource.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcResource.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcResource.Location = New System.Drawing.Point(0, 0)
        Me.grcResource.MainView = Me.dgvResource
        Me.grcResource.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcResource.MenuManager = Me.RibbonControl
        Me.grcResource.Name = "grcResource"
        Me.grcResource.Size = New System.Drawing.Size(2013, 407)
        Me.grcResource.TabIndex = 29
        Me.grcResource.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvResource})
        '
        'dgvResource
        '
        Me.dgvResource.AutoFillColumn = Me.colResourceNotes
        Me.dgvResource.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoResMaId, Me.colResourceSequence, Me.colResourceDesc, Me.colResourceType, Me.colResourceQty, Me.colResourceUm, Me.colResourceRate, Me.colResourceTotal, Me.colProductionBased, Me.colProductionQty, Me.colResourceNotes})
        Me.dgvResource.GridControl = Me.grcResource
        Me.dgvResource.Name = "dgvResource"
        Me.dgvResource.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvResource.OptionsView.ColumnAutoWidth = False
        Me.dgvResource.OptionsView.ShowViewCaption = True
        Me.dgvResource.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colResourceSequence, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colResourceDesc, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvResource.ViewCaption = "Work Task Resources"
        '
        'colResourceNotes
        '
        Me.colResourceNotes.Caption = "Notes"
        Me.colResourceNotes.FieldName = "CmoResMaNotes"
        Me.colResourceNotes.Name = "colResourceNotes"
        Me.colResourceNotes.Visible = True
        Me.colResourceNotes.VisibleIndex = 10
        Me.colResourceNotes.Width = 507
        '
        'colCmoResMaId
        '
        Me.colCmoResMaId.Caption = "Resource Id"
        Me.colCmoResMaId.FieldName = "CmoResMaId"
        Me.colCmoResMaId.Name = "colCmoResMaId"
        Me.colCmoResMaId.OptionsColumn.AllowEdit = False
        Me.colCmoResMaId.OptionsColumn.ReadOnly = True
        Me.colCmoResMaId.Visible = True
        Me.colCmoResMaId.VisibleIndex = 0
        Me.colCmoResMaId.Width = 125
        '
        'colResourceSequence
        '
        Me.colResourceSequence.Caption = "Sequence"
        Me.colResourceSequence.FieldName = "CmoResSequence"
        Me.colResourceSequence.Name = "colResourceSequence"
        Me.colResourceSequence.Visible = True
        Me.colResourceSequence.VisibleIndex = 1
        Me.colResourceSequence.Width = 100
        '
        'colResourceDesc
        '
        Me.colResourceDesc.Caption = "Description"
        Me.colResourceDesc.FieldName = "CmoResLiId"
        Me.colResourceDesc.Name = "colResourceDesc"
        Me.colResourceDesc.Visible = True
        Me.colResourceDesc.VisibleIndex = 2
        Me.colResourceDesc.Width = 300
        '
        'colResourceType
        '
        Me.colResourceType.Caption = "Type"
        Me.colResourceType.FieldName = "CmoResMaTy"
        Me.colResourceType.Name = "colResourceType"
        Me.colResourceType.OptionsColumn.ReadOnly = True
        Me.colResourceType.Visible = True
        Me.colResourceType.VisibleIndex = 3
        Me.colResourceType.Width = 150
        '
        'colResourceQty
        '
        Me.colResourceQty.Caption = "Qty"
        Me.colResourceQty.DisplayFormat.FormatString = "n4"
        Me.colResourceQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colResourceQty.FieldName = "CmoResQty"
        Me.colResourceQty.Name = "colResourceQty"
        Me.colResourceQty.Visible = True
        Me.colResourceQty.VisibleIndex = 4
        Me.colResourceQty.Width = 150
        '
        'colResourceUm
        '
        Me.colResourceUm.Caption = "UM"
        Me.colResourceUm.FieldName = "CmoResUm"
        Me.colResourceUm.Name = "colResourceUm"
        Me.colResourceUm.OptionsColumn.ReadOnly = True
        Me.colResourceUm.Visible = True
        Me.colResourceUm.VisibleIndex = 5
        '
        'colResourceRate
        '
        Me.colResourceRate.Caption = "Rate"
        Me.colResourceRate.DisplayFormat.FormatString = "c2"
        Me.colResourceRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colResourceRate.FieldName = "CmoResRate"
        Me.colResourceRate.Name = "colResourceRate"
        Me.colResourceRate.Visible = True
        Me.colResourceRate.VisibleIndex = 6
        Me.colResourceRate.Width = 150
        '
        'colResourceTotal
        '
        Me.colResourceTotal.Caption = "Total"
        Me.colResourceTotal.DisplayFormat.FormatString = "c2"
        Me.colResourceTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colResourceTotal.FieldName = "CmoResTotal"
        Me.colResourceTotal.Name = "colResourceTotal"
        Me.colResourceTotal.OptionsColumn.ReadOnly = True
        Me.colResourceTotal.Visible = True
        Me.colResourceTotal.VisibleIndex = 7
        Me.colResourceTotal.Width = 150
        '
        'colProductionBased
        '
        Me.colProductionBased.Caption = "Production Based"
        Me.colProductionBased.FieldName = "ProductionBased"
        Me.colProductionBased.Name = "colProductionBased"
        Me.colProductionBased.Visible = True
        Me.colProductionBased.VisibleIndex = 8
        Me.colProductionBased.Width = 125
        '
        'colProductionQty
        '
        Me.colProductionQty.Caption = "Production Qty"
        Me.colProductionQty.DisplayFormat.FormatString = "n2"
        Me.colProductionQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colProductionQty.FieldName = "CmoResManHr"
        Me.colProductionQty.Name = "colProductionQty"
        Me.colProductionQty.OptionsColumn.ReadOnly = True
        Me.colProductionQty.Visible = True
        Me.colProductionQty.VisibleIndex = 9
        Me.colProductionQty.Width = 150
        '
        'tabWorkTaskQuotes
        '
        Me.tabWorkTaskQuotes.Caption = "Work Task Quotes"
        Me.tabWorkTaskQuotes.Controls.Add(Me.grcCostItemQuotes)
        Me.tabWorkTaskQuotes.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tabWorkTaskQuotes.Name = "tabWorkTaskQuotes"
        Me.tabWorkTaskQuotes.Size = New System.Drawing.Size(1954, 279)
        '
        'grcCostItemQuotes
        '
        Me.grcCostItemQuotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcCostItemQuotes.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcCostItemQuotes.Location = New System.Drawing.Point(0, 0)
        Me.grcCostItemQuotes.MainView = Me.dgvCostItemQuotes
        Me.grcCostItemQuotes.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcCostItemQuotes.MenuManager = Me.RibbonControl
        Me.grcCostItemQuotes.Name = "grcCostItemQuotes"
        Me.grcCostItemQuotes.Size = New System.Drawing.Size(1954, 279)
        Me.grcCostItemQuotes.TabIndex = 5
        Me.grcCostItemQuotes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvCostItemQuotes, Me.GridView3})
        '
        'dgvCostItemQuotes
        '
        Me.dgvCostItemQuotes.GridControl = Me.grcCostItemQuotes
        Me.dgvCostItemQuotes.Name = "dgvCostItemQuotes"
        Me.dgvCostItemQuotes.OptionsDetail.EnableMasterViewMode = False
        Me.dgvCostItemQuotes.OptionsView.ShowGroupPanel = False
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.grcCostItemQuotes
        Me.GridView3.Name = "GridView3"
        '
        'tabTakeoff
        '
        Me.tabTakeoff.Caption = "Takeoff"
        Me.tabTakeoff.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tabTakeoff.Name = "tabTakeoff"
        Me.tabTakeoff.PageVisible = False
        Me.tabTakeoff.Size = New System.Drawing.Size(1954, 279)
        '
        'tabIssues
        '
        Me.tabIssues.Caption = "Issues"
        Me.tabIssues.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tabIssues.Name = "tabIssues"
        Me.tabIssues.PageVisible = False
        Me.tabIssues.Size = New System.Drawing.Size(1954, 590)
        '
        'tabCostData
        '
        Me.tabCostData.Caption = "Cost Data"
        Me.tabCostData.Controls.Add(Me.splCostData)
        Me.tabCostData.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tabCostData.Name = "tabCostData"
        Me.tabCostData.Size = New System.Drawing.Size(1954, 591)
        '
        'splCostData
        '
        Me.splCostData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splCostData.Horizontal = False
        Me.splCostData.Location = New System.Drawing.Point(0, 0)
        Me.splCostData.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.splCostData.Name = "splCostData"
        '
        'splCostData.Panel1
        '
        Me.splCostData.Panel1.Controls.Add(Me.vgcProduction)
        Me.splCostData.Panel1.Controls.Add(Me.vgcQuoteValues)
        Me.splCostData.Panel1.Text = "Panel1"
        '
        'splCostData.Panel2
        '
        Me.splCostData.Panel2.Text = "Panel2"
        Me.splCostData.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1
        Me.splCostData.Size = New System.Drawing.Size(1954, 591)
        Me.splCostData.SplitterPosition = 462
        Me.splCostData.TabIndex = 8
        '
        'vgcProduction
        '
        Me.vgcProduction.Caption = "Production Details"
        Me.vgcProduction.Dock = System.Windows.Forms.DockStyle.Right
        Me.vgcProduction.Location = New System.Drawing.Point(1091, 0)
        Me.vgcProduction.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.vgcProduction.MenuManager = Me.RibbonControl
        Me.vgcProduction.Name = "vgcProduction"
        Me.vgcProduction.OptionsView.MinRowAutoHeight = 12
        Me.vgcProduction.OptionsView.ShowCaption = True
        Me.vgcProduction.RecordWidth = 199
        Me.vgcProduction.RowHeaderWidth = 199
        Me.vgcProduction.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowHours, Me.rowQtyHr, Me.rowDay, Me.rowQtyDay, Me.rowManhour, Me.rowManhourQty, Me.rowQtyManhour, Me.rowShiftHours, Me.rowLaborCount, Me.rowEquipCount})
        Me.vgcProduction.Size = New System.Drawing.Size(438, 591)
        Me.vgcProduction.TabIndex = 4
        '
        'rowHours
        '
        Me.rowHours.Height = 22
        Me.rowHours.Name = "rowHours"
        Me.rowHours.Properties.AllowEdit = False
        Me.rowHours.Properties.Caption = "Hours"
        Me.rowHours.Properties.DisplayFormat.FormatString = "n4"
        Me.rowHours.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowHours.Properties.FieldName = "CmoCosMaHr"
        Me.rowHours.Visible = False
        '
        'rowQtyHr
        '
        Me.rowQtyHr.Height = 22
        Me.rowQtyHr.Name = "rowQtyHr"
        Me.rowQtyHr.Properties.AllowEdit = False
        Me.rowQtyHr.Properties.Caption = "Qty per Hour"
        Me.rowQtyHr.Properties.DisplayFormat.FormatString = "n4"
        Me.rowQtyHr.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowQtyHr.Properties.FieldName = "CmoCosQtyHr"
        Me.rowQtyHr.Visible = False
        '
        'rowDay
        '
        Me.rowDay.Height = 22
        Me.rowDay.Name = "rowDay"
        Me.rowDay.Properties.AllowEdit = False
        Me.rowDay.Properties.Caption = "Days"
        Me.rowDay.Properties.DisplayFormat.FormatString = "n4"
        Me.rowDay.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowDay.Properties.FieldName = "CmoCosDay"
        Me.rowDay.Visible = False
        '
        'rowQtyDay
        '
        Me.rowQtyDay.Height = 22
        Me.rowQtyDay.Name = "rowQtyDay"
        Me.rowQtyDay.Properties.AllowEdit = False
        Me.rowQtyDay.Properties.Caption = "Qty per Day"
        Me.rowQtyDay.Properties.DisplayFormat.FormatString = "n4"
        Me.rowQtyDay.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowQtyDay.Properties.FieldName = "CmoCosQtyDay"
        Me.rowQtyDay.Visible = False
        '
        'rowManhour
        '
        Me.rowManhour.Height = 22
        Me.rowManhour.Name = "rowManhour"
        Me.rowManhour.Properties.AllowEdit = False
        Me.rowManhour.Properties.Caption = "Manhours"
        Me.rowManhour.Properties.DisplayFormat.FormatString = "n4"
        Me.rowManhour.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowManhour.Properties.FieldName = "CmoPayCostLabHr"
        Me.rowManhour.Properties.ReadOnly = False
        '
        'rowManhourQty
        '
        Me.rowManhourQty.Height = 22
        Me.rowManhourQty.Name = "rowManhourQty"
        Me.rowManhourQty.Properties.AllowEdit = False
        Me.rowManhourQty.Properties.Caption = "Manhours per Qty"
        Me.rowManhourQty.Properties.DisplayFormat.FormatString = "n4"
        Me.rowManhourQty.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowManhourQty.Properties.FieldName = "ManhoursQty"
        Me.rowManhourQty.Properties.ReadOnly = False
        '
        'rowQtyManhour
        '
        Me.rowQtyManhour.Height = 22
        Me.rowQtyManhour.Name = "rowQtyManhour"
        Me.rowQtyManhour.Properties.AllowEdit = False
        Me.rowQtyManhour.Properties.Caption = "Qty per Manhours"
        Me.rowQtyManhour.Properties.DisplayFormat.FormatString = "n4"
        Me.rowQtyManhour.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowQtyManhour.Properties.FieldName = "QtyManhours"
        Me.rowQtyManhour.Properties.ReadOnly = False
        '
        'rowShiftHours
        '
        Me.rowShiftHours.Height = 22
        Me.rowShiftHours.Name = "rowShiftHours"
        Me.rowShiftHours.Properties.AllowEdit = False
        Me.rowShiftHours.Properties.Caption = "Shift Hours"
        Me.rowShiftHours.Properties.DisplayFormat.FormatString = "n2"
        Me.rowShiftHours.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowShiftHours.Properties.FieldName = "ShiftHours"
        Me.rowShiftHours.Visible = False
        '
        'rowLaborCount
        '
        Me.rowLaborCount.Height = 22
        Me.rowLaborCount.Name = "rowLaborCount"
        Me.rowLaborCount.Properties.AllowEdit = False
        Me.rowLaborCount.Properties.Caption = "Labor Count"
        Me.rowLaborCount.Properties.DisplayFormat.FormatString = "n2"
        Me.rowLaborCount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowLaborCount.Properties.FieldName = "CmoCosLabCount"
        Me.rowLaborCount.Properties.ReadOnly = True
        Me.rowLaborCount.Visible = False
        '
        'rowEquipCount
        '
        Me.rowEquipCount.Height = 22
        Me.rowEquipCount.Name = "rowEquipCount"
        Me.rowEquipCount.Properties.AllowEdit = False
        Me.rowEquipCount.Properties.Caption = "Equipment Count"
        Me.rowEquipCount.Properties.DisplayFormat.FormatString = "n2"
        Me.rowEquipCount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowEquipCount.Properties.FieldName = "CmoCosEqpCount"
        Me.rowEquipCount.Properties.ReadOnly = True
        Me.rowEquipCount.Visible = False
        '
        'vgcQuoteValues
        '
        Me.vgcQuoteValues.Caption = "Quote Values"
        Me.vgcQuoteValues.Dock = System.Windows.Forms.DockStyle.Right
        Me.vgcQuoteValues.Location = New System.Drawing.Point(1529, 0)
        Me.vgcQuoteValues.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.vgcQuoteValues.MenuManager = Me.RibbonControl
        Me.vgcQuoteValues.Name = "vgcQuoteValues"
        Me.vgcQuoteValues.OptionsView.MinRowAutoHeight = 12
        Me.vgcQuoteValues.OptionsView.ShowCaption = True
        Me.vgcQuoteValues.RecordWidth = 199
        Me.vgcQuoteValues.RowHeaderWidth = 199
        Me.vgcQuoteValues.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowCmoCosQuoteUp, Me.rowCmoCosQuote, Me.rowQuoteCostType, Me.rowCmoCostQuoteMatUp, Me.rowCmoCostQuoteMatTot, Me.rowCmoCostQuoteSubUp, Me.rowCmoCostQuoteSubTot, Me.rowAwardedVendor})
        Me.vgcQuoteValues.Size = New System.Drawing.Size(425, 591)
        Me.vgcQuoteValues.TabIndex = 6
        '
        'rowCmoCosQuoteUp
        '
        Me.rowCmoCosQuoteUp.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.rowCmoCosQuoteUp.AppearanceCell.Options.UseFont = True
        Me.rowCmoCosQuoteUp.Height = 22
        Me.rowCmoCosQuoteUp.Name = "rowCmoCosQuoteUp"
        Me.rowCmoCosQuoteUp.Properties.AllowEdit = False
        Me.rowCmoCosQuoteUp.Properties.Caption = "Quote Unit"
        Me.rowCmoCosQuoteUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosQuoteUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosQuoteUp.Properties.FieldName = "CmoPayCostQuoteUp"
        Me.rowCmoCosQuoteUp.Properties.ReadOnly = True
        '
        'rowCmoCosQuote
        '
        Me.rowCmoCosQuote.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.rowCmoCosQuote.AppearanceCell.Options.UseFont = True
        Me.rowCmoCosQuote.Height = 22
        Me.rowCmoCosQuote.Name = "rowCmoCosQuote"
        Me.rowCmoCosQuote.Properties.AllowEdit = False
        Me.rowCmoCosQuote.Properties.Caption = "Quote Total"
        Me.rowCmoCosQuote.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosQuote.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosQuote.Properties.FieldName = "CmoPayCostQuote"
        Me.rowCmoCosQuote.Properties.ReadOnly = True
        '
        'rowQuoteCostType
        '
        Me.rowQuoteCostType.Height = 22
        Me.rowQuoteCostType.Name = "rowQuoteCostType"
        Me.rowQuoteCostType.Properties.AllowEdit = False
        Me.rowQuoteCostType.Properties.Caption = "Quote Cost Types"
        '
        'rowCmoCostQuoteMatUp
        '
        Me.rowCmoCostQuoteMatUp.Height = 22
        Me.rowCmoCostQuoteMatUp.Name = "rowCmoCostQuoteMatUp"
        Me.rowCmoCostQuoteMatUp.Properties.AllowEdit = False
        Me.rowCmoCostQuoteMatUp.Properties.Caption = "Material Unit"
        Me.rowCmoCostQuoteMatUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostQuoteMatUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostQuoteMatUp.Properties.FieldName = "CmoPayCostQuoteMatUp"
        Me.rowCmoCostQuoteMatUp.Properties.ReadOnly = True
        Me.rowCmoCostQuoteMatUp.Tag = "10"
        '
        'rowCmoCostQuoteMatTot
        '
        Me.rowCmoCostQuoteMatTot.Height = 22
        Me.rowCmoCostQuoteMatTot.Name = "rowCmoCostQuoteMatTot"
        Me.rowCmoCostQuoteMatTot.Properties.AllowEdit = False
        Me.rowCmoCostQuoteMatTot.Properties.Caption = "Material Total"
        Me.rowCmoCostQuoteMatTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostQuoteMatTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostQuoteMatTot.Properties.FieldName = "CmoPayCostQuoteMatTot"
        Me.rowCmoCostQuoteMatTot.Properties.ReadOnly = True
        Me.rowCmoCostQuoteMatTot.Tag = "10"
        '
        'rowCmoCostQuoteSubUp
        '
        Me.rowCmoCostQuoteSubUp.Height = 22
        Me.rowCmoCostQuoteSubUp.Name = "rowCmoCostQuoteSubUp"
        Me.rowCmoCostQuoteSubUp.Properties.AllowEdit = False
        Me.rowCmoCostQuoteSubUp.Properties.Caption = "Subcontract Unit"
        Me.rowCmoCostQuoteSubUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostQuoteSubUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostQuoteSubUp.Properties.FieldName = "CmoPayCostQuoteSubUp"
        Me.rowCmoCostQuoteSubUp.Properties.ReadOnly = True
        Me.rowCmoCostQuoteSubUp.Tag = "10"
        '
        'rowCmoCostQuoteSubTot
        '
        Me.rowCmoCostQuoteSubTot.Height = 22
        Me.rowCmoCostQuoteSubTot.Name = "rowCmoCostQuoteSubTot"
        Me.rowCmoCostQuoteSubTot.Properties.AllowEdit = False
        Me.rowCmoCostQuoteSubTot.Properties.Caption = "Subcontract Total"
        Me.rowCmoCostQuoteSubTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostQuoteSubTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostQuoteSubTot.Properties.FieldName = "CmoPayCostQuoteSubTot"
        Me.rowCmoCostQuoteSubTot.Properties.ReadOnly = True
        Me.rowCmoCostQuoteSubTot.Tag = "10"
        '
        'rowAwardedVendor
        '
        Me.rowAwardedVendor.Height = 22
        Me.rowAwardedVendor.Name = "rowAwardedVendor"
        Me.rowAwardedVendor.Properties.AllowEdit = False
        Me.rowAwardedVendor.Properties.Caption = "Awarded Vendor"
        Me.rowAwardedVendor.Properties.FieldName = "AwardedVendor"
        '
        'tabScope
        '
        Me.tabScope.Caption = "Scope"
        Me.tabScope.Controls.Add(Me.grcScope)
        Me.tabScope.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tabScope.Name = "tabScope"
        Me.tabScope.Size = New System.Drawing.Size(1954, 530)
        '
        'grcScope
        '
        Me.grcScope.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcScope.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.grcScope.Location = New System.Drawing.Point(0, 0)
        Me.grcScope.MainView = Me.dgvScope
        Me.grcScope.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcScope.MenuManager = Me.RibbonControl
        Me.grcScope.Name = "grcScope"
        Me.grcScope.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit3})
        Me.grcScope.Size = New System.Drawing.Size(1954, 530)
        Me.grcScope.TabIndex = 0
        Me.grcScope.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvScope})
        '
        'dgvScope
        '
        Me.dgvScope.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colScope})
        Me.dgvScope.GridControl = Me.grcScope
        Me.dgvScope.Name = "dgvScope"
        Me.dgvScope.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvScope.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvScope.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvScope.OptionsCustomization.AllowColumnMoving = False
        Me.dgvScope.OptionsCustomization.AllowColumnResizing = False
        Me.dgvScope.OptionsCustomization.AllowFilter = False
        Me.dgvScope.OptionsCustomization.AllowGroup = False
        Me.dgvScope.OptionsCustomization.AllowQuickHideColumns = False
        Me.dgvScope.OptionsCustomization.AllowSort = False
        Me.dgvScope.OptionsFilter.AllowFilterEditor = False
        Me.dgvScope.OptionsFilter.AllowMRUFilterList = False
        Me.dgvScope.OptionsFind.AllowFindPanel = False
        Me.dgvScope.OptionsFind.ShowClearButton = False
        Me.dgvScope.OptionsFind.ShowCloseButton = False
        Me.dgvScope.OptionsFind.ShowFindButton = False
        Me.dgvScope.OptionsView.RowAutoHeight = True
        Me.dgvScope.OptionsView.ShowGroupPanel = False
        Me.dgvScope.RowHeight = 400
        '
        'colScope
        '
        Me.colScope.Caption = "Scope"
        Me.colScope.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.colScope.FieldName = "PayItemScope"
        Me.colScope.Name = "colScope"
        Me.colScope.Visible = True
        Me.colScope.VisibleIndex = 0
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.tnpPayItem)
        Me.XtraScrollableControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(0, 298)
        Me.XtraScrollableControl1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(2013, 751)
        Me.XtraScrollableControl1.TabIndex = 8
        '
        'frmEditPayItem
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(2013, 1071)
        Me.Controls.Add(Me.XtraScrollableControl1)
        Me.Controls.Add(Me.grcPayItemDetail)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.IconOptions.Image = CType(resources.GetObject("frmEditPayItem.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "frmEditPayItem"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Pay Item Edit"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcPayItemDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPayItemDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tnpPayItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tnpPayItem.ResumeLayout(False)
        Me.tabPayItemQuotes.ResumeLayout(False)
        CType(Me.grcPayItemQuotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPayItemQuotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDocuments.ResumeLayout(False)
        Me.tabDocuments.PerformLayout()
        CType(Me.grcDocPayItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDocPayItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabWorkTasks.ResumeLayout(False)
        CType(Me.splWorkTask.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splWorkTask.Panel1.ResumeLayout(False)
        CType(Me.splWorkTask.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splWorkTask.Panel2.ResumeLayout(False)
        CType(Me.splWorkTask, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splWorkTask.ResumeLayout(False)
        CType(Me.grcCostItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCostItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vgcResource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vgcPlugValues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repCalcEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tnpWorkTaskDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tnpWorkTaskDetails.ResumeLayout(False)
        Me.tabResources.ResumeLayout(False)
        CType(Me.grcResource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvResource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabWorkTaskQuotes.ResumeLayout(False)
        CType(Me.grcCostItemQuotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCostItemQuotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCostData.ResumeLayout(False)
        CType(Me.splCostData.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splCostData.Panel1.ResumeLayout(False)
        CType(Me.splCostData.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.splCostData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splCostData.ResumeLayout(False)
        CType(Me.vgcProduction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vgcQuoteValues, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabScope.ResumeLayout(False)
        CType(Me.grcScope, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvScope, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraScrollableControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
