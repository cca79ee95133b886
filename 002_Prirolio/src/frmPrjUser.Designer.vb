Partial Class frmPrjUser
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmPrjUser))
        RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        beiPrjLayout = New DevExpress.XtraBars.BarEditItem()
        RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        btnLayoutSave = New DevExpress.XtraBars.BarButtonItem()
        btnLayoutSaveNew = New DevExpress.XtraBars.BarButtonItem()
        btnSetMyDefault = New DevExpress.XtraBars.BarButtonItem()
        btnAutoFilterRow = New DevExpress.XtraBars.BarButtonItem()
        btnPrjAddNew = New DevExpress.XtraBars.BarButtonItem()
        btnAddToCal = New DevExpress.XtraBars.BarButtonItem()
        btnPrjDelete = New DevExpress.XtraBars.BarButtonItem()
        btnPrjAddBidders = New DevExpress.XtraBars.BarButtonItem()
        btnPrjClean = New DevExpress.XtraBars.BarButtonItem()
        btnPrjNewOldNumber = New DevExpress.XtraBars.BarButtonItem()
        btnRptPrjInfo = New DevExpress.XtraBars.BarButtonItem()
        btnRptEstSummary = New DevExpress.XtraBars.BarButtonItem()
        btnRptCurStatusLog = New DevExpress.XtraBars.BarButtonItem()
        btnPrjUserQatSave = New DevExpress.XtraBars.BarButtonItem()
        btnPrjRptLogs = New DevExpress.XtraBars.BarSubItem()
        btnPrjRptEstValDate = New DevExpress.XtraBars.BarButtonItem()
        btnPrjRptPriceBidDate = New DevExpress.XtraBars.BarButtonItem()
        btnPrjRptPriceStatus = New DevExpress.XtraBars.BarButtonItem()
        btnPrjRptBidResults = New DevExpress.XtraBars.BarButtonItem()
        btnPrjRptResourceSummary = New DevExpress.XtraBars.BarSubItem()
        btnPrjRptResMat = New DevExpress.XtraBars.BarButtonItem()
        btnLayoutReset = New DevExpress.XtraBars.BarButtonItem()
        btnUpdateStatus = New DevExpress.XtraBars.BarButtonItem()
        btnPrjLayoutGlobal = New DevExpress.XtraBars.BarButtonItem()
        btnUpdatePrjDirectory = New DevExpress.XtraBars.BarButtonItem()
        btnPrjBidResults = New DevExpress.XtraBars.BarButtonItem()
        btnPrjWorkOrders = New DevExpress.XtraBars.BarButtonItem()
        btnPrjCostModel = New DevExpress.XtraBars.BarButtonItem()
        btnPrintGrid = New DevExpress.XtraBars.BarButtonItem()
        btnDialogOK = New DevExpress.XtraBars.BarButtonItem()
        btnDialogCancel = New DevExpress.XtraBars.BarButtonItem()
        btnImportPayItems = New DevExpress.XtraBars.BarButtonItem()
        BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        btnOk = New DevExpress.XtraBars.BarButtonItem()
        btnCancel = New DevExpress.XtraBars.BarButtonItem()
        btnSetPrjDirectory = New DevExpress.XtraBars.BarButtonItem()
        btnRefreshLayoutPrj = New DevExpress.XtraBars.BarButtonItem()
        btnProposals = New DevExpress.XtraBars.BarButtonItem()
        btnPrjRefresh = New DevExpress.XtraBars.BarButtonItem()
        btnCostAccounts = New DevExpress.XtraBars.BarButtonItem()
        btnPayItemResources = New DevExpress.XtraBars.BarButtonItem()
        btnPrjImporData = New DevExpress.XtraBars.BarButtonItem()
        btnGetPrjFromFolders = New DevExpress.XtraBars.BarButtonItem()
        btnUpdateDirectory = New DevExpress.XtraBars.BarButtonItem()
        btnSetDefaulValue = New DevExpress.XtraBars.BarButtonItem()
        btnFillDown = New DevExpress.XtraBars.BarButtonItem()
        btnFindandReplace = New DevExpress.XtraBars.BarButtonItem()
        btnUpdateState = New DevExpress.XtraBars.BarButtonItem()
        btnResetLayout = New DevExpress.XtraBars.BarButtonItem()
        btnAddPlanRoomLink = New DevExpress.XtraBars.BarButtonItem()
        btnUpdateEstimator = New DevExpress.XtraBars.BarButtonItem()
        btnPrjManager = New DevExpress.XtraBars.BarButtonItem()
        bsiProjectTools = New DevExpress.XtraBars.BarSubItem()
        btnPasteCoordinates = New DevExpress.XtraBars.BarButtonItem()
        btnMap = New DevExpress.XtraBars.BarButtonItem()
        btnOpenProject = New DevExpress.XtraBars.BarButtonItem()
        btnProjectFolder = New DevExpress.XtraBars.BarButtonItem()
        btnMapLink = New DevExpress.XtraBars.BarButtonItem()
        btnPlanRoom = New DevExpress.XtraBars.BarButtonItem()
        btnScheduleResources = New DevExpress.XtraBars.BarButtonItem()
        BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        btnPrjTasks = New DevExpress.XtraBars.BarButtonItem()
        btnEditProject = New DevExpress.XtraBars.BarButtonItem()
        rpgPrjDialog = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrPrjDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        rpgProject = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrProjects = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrReports = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        rpgPrjAdmin = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrPrjAdminTools = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrLayouts = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrPrjLayouts = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        rpgZenroVanAdmin = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrProjectZenroVanAdmin = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        radGroupLayoutType = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        nbcProjects = New DevExpress.XtraNavBar.NavBarControl()
        XtraFolderBrowserDialog1 = New DevExpress.XtraEditors.XtraFolderBrowserDialog(components)
        BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        RepositoryItemRadioGroup2 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        pgrLayout = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        rpgLayouts = New DevExpress.XtraBars.Ribbon.RibbonPage()
        SidePanel1 = New DevExpress.XtraEditors.SidePanel()
        pnlPrjGrid = New DevExpress.XtraEditors.PanelControl()
        grcProjects = New DevExpress.XtraGrid.GridControl()
        dgvProjects = New DevExpress.XtraGrid.Views.Grid.GridView()
        colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjStPhId = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjTyId = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaBidDate = New DevExpress.XtraGrid.Columns.GridColumn()
        repDateTimeEdit = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        colPrjCostVersion = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaActCost = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaActCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaActCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaActCostLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaActCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaActCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaActCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaActEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaActMargin = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaActStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaBidDateOnly = New DevExpress.XtraGrid.Columns.GridColumn()
        repDateOnlyEdit = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        colPrjMaBidTime = New DevExpress.XtraGrid.Columns.GridColumn()
        repTimeEdit = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        colPrjMaBillingDetailReport = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaBillingDetailType = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaBond = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaChgPriceMTD = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaChgPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaTotBilledStoredMat = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaContBilled = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaContPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaContPriceOriginal = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaContract = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaContRem = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaDirCost = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaDirCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaDirCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaDirCostLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaDirCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaDirCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaDirCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaDur = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaDurTy = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaEstAssId = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaEstFee = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaEstId = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaEstMargin = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaEstVal = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaLender = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaLiqDam = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaLoc = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaLocCity = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaLocGoogle = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaLocParcel = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaLocState = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaLocZip = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaNo = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaOhCost = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaOwn = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaOwnNu = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaPlanRoomLink = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaPreBidDate = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaPreBidMan = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaPrjManId = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaRetDef = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaRetTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaSchEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaSchStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaSco = New DevExpress.XtraGrid.Columns.GridColumn()
        RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        colPrjMaTargetMarkup = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaTargetFee = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaTargetPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaTotCost = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjPayItemLockPw = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjPlStId = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjStateId = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaOhCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaOhCostLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaOhCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaOhCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaOhCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaOhCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaEstCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaEstCostLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaEstCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaEstCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaEstCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaEstCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaContractDate = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaAccId = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjPriority = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjSoftCost = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjBidLow = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjBidAvg = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjBidders = New DevExpress.XtraGrid.Columns.GridColumn()
        colItDirId = New DevExpress.XtraGrid.Columns.GridColumn()
        colAddenda = New DevExpress.XtraGrid.Columns.GridColumn()
        colMapBookId = New DevExpress.XtraGrid.Columns.GridColumn()
        colLocationCoordinates = New DevExpress.XtraGrid.Columns.GridColumn()
        RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        popProject = New DevExpress.XtraBars.PopupMenu(components)
        btnViewOnMap = New DevExpress.XtraBars.BarButtonItem()
        CType(RibbonControl1, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemLookUpEdit1, ComponentModel.ISupportInitialize).BeginInit()
        CType(radGroupLayoutType, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemDateEdit2, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemDateEdit2.CalendarTimeProperties, ComponentModel.ISupportInitialize).BeginInit()
        CType(nbcProjects, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemRadioGroup2, ComponentModel.ISupportInitialize).BeginInit()
        SidePanel1.SuspendLayout()
        CType(pnlPrjGrid, ComponentModel.ISupportInitialize).BeginInit()
        pnlPrjGrid.SuspendLayout()
        CType(grcProjects, ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvProjects, ComponentModel.ISupportInitialize).BeginInit()
        CType(repDateTimeEdit, ComponentModel.ISupportInitialize).BeginInit()
        CType(repDateTimeEdit.CalendarTimeProperties, ComponentModel.ISupportInitialize).BeginInit()
        CType(repDateOnlyEdit, ComponentModel.ISupportInitialize).BeginInit()
        CType(repDateOnlyEdit.CalendarTimeProperties, ComponentModel.ISupportInitialize).BeginInit()
        CType(repTimeEdit, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemMemoExEdit1, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemCheckEdit1, ComponentModel.ISupportInitialize).BeginInit()
        CType(popProject, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' RibbonControl1
        ' 
        RibbonControl1.AllowCustomization = True
        RibbonControl1.CaptionBarItemLinks.Add(beiPrjLayout)
        RibbonControl1.CaptionBarItemLinks.Add(btnLayoutSave)
        RibbonControl1.CaptionBarItemLinks.Add(btnLayoutSaveNew)
        RibbonControl1.CaptionBarItemLinks.Add(btnSetMyDefault)
        RibbonControl1.CaptionBarItemLinks.Add(btnAutoFilterRow)
        RibbonControl1.ExpandCollapseItem.Id = 0
        RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {beiPrjLayout, btnLayoutSave, btnLayoutSaveNew, btnSetMyDefault, btnAutoFilterRow, RibbonControl1.ExpandCollapseItem, btnPrjAddNew, btnAddToCal, btnPrjDelete, btnPrjAddBidders, btnPrjClean, btnPrjNewOldNumber, btnRptPrjInfo, btnRptEstSummary, btnRptCurStatusLog, btnPrjUserQatSave, btnPrjRptLogs, btnPrjRptEstValDate, btnPrjRptPriceBidDate, btnPrjRptPriceStatus, btnPrjRptBidResults, btnPrjRptResourceSummary, btnPrjRptResMat, btnLayoutReset, btnUpdateStatus, btnPrjLayoutGlobal, btnUpdatePrjDirectory, btnPrjBidResults, btnPrjWorkOrders, btnPrjCostModel, btnPrintGrid, btnDialogOK, btnDialogCancel, btnImportPayItems, BarSubItem1, btnOk, btnCancel, btnSetPrjDirectory, btnRefreshLayoutPrj, btnProposals, btnPrjRefresh, btnCostAccounts, btnPayItemResources, btnPrjImporData, btnGetPrjFromFolders, btnUpdateDirectory, btnSetDefaulValue, btnFillDown, btnFindandReplace, btnUpdateState, btnResetLayout, btnAddPlanRoomLink, btnUpdateEstimator, btnPrjManager, bsiProjectTools, btnMap, btnOpenProject, btnProjectFolder, btnMapLink, btnPlanRoom, btnScheduleResources, BarSubItem2, btnPrjTasks, btnEditProject, btnPasteCoordinates, btnViewOnMap})
        RibbonControl1.Location = New Point(0, 0)
        RibbonControl1.Margin = New Padding(2)
        RibbonControl1.MaxItemId = 125
        RibbonControl1.MdiMergeStyle = DevExpress.XtraBars.Ribbon.RibbonMdiMergeStyle.OnlyWhenMaximized
        RibbonControl1.Name = "RibbonControl1"
        RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {rpgPrjDialog, rpgProject, rpgPrjAdmin, pgrLayouts, rpgZenroVanAdmin})
        RibbonControl1.QuickToolbarItemLinks.Add(btnPrjUserQatSave)
        RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {RepositoryItemLookUpEdit1, radGroupLayoutType, RepositoryItemDateEdit2})
        RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.False
        RibbonControl1.Size = New Size(1388, 168)
        RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        ' 
        ' beiPrjLayout
        ' 
        beiPrjLayout.Caption = "Layout"
        beiPrjLayout.Edit = RepositoryItemLookUpEdit1
        beiPrjLayout.EditWidth = 200
        beiPrjLayout.Id = 30
        beiPrjLayout.Name = "beiPrjLayout"
        ' 
        ' RepositoryItemLookUpEdit1
        ' 
        RepositoryItemLookUpEdit1.AutoHeight = False
        RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        ' 
        ' btnLayoutSave
        ' 
        btnLayoutSave.Caption = "Save Layout"
        btnLayoutSave.Id = 25
        btnLayoutSave.ImageOptions.SvgImage = CType(resources.GetObject("btnLayoutSave.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnLayoutSave.Name = "btnLayoutSave"
        btnLayoutSave.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnLayoutSaveNew
        ' 
        btnLayoutSaveNew.Caption = "Save New Layout"
        btnLayoutSaveNew.Id = 26
        btnLayoutSaveNew.ImageOptions.SvgImage = CType(resources.GetObject("btnLayoutSaveNew.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnLayoutSaveNew.Name = "btnLayoutSaveNew"
        btnLayoutSaveNew.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnSetMyDefault
        ' 
        btnSetMyDefault.Caption = "Set My Default"
        btnSetMyDefault.Id = 83
        btnSetMyDefault.ImageOptions.SvgImage = CType(resources.GetObject("btnSetMyDefault.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnSetMyDefault.Name = "btnSetMyDefault"
        ' 
        ' btnAutoFilterRow
        ' 
        btnAutoFilterRow.Caption = "Auto Filter Row"
        btnAutoFilterRow.Id = 108
        btnAutoFilterRow.ImageOptions.SvgImage = CType(resources.GetObject("btnAutoFilterRow.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnAutoFilterRow.Name = "btnAutoFilterRow"
        ' 
        ' btnPrjAddNew
        ' 
        btnPrjAddNew.Caption = "Add New Project"
        btnPrjAddNew.Id = 4
        btnPrjAddNew.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjAddNew.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjAddNew.Name = "btnPrjAddNew"
        btnPrjAddNew.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        ' 
        ' btnAddToCal
        ' 
        btnAddToCal.Caption = "Add To Calendar"
        btnAddToCal.Id = 5
        btnAddToCal.ImageOptions.Image = CType(resources.GetObject("btnAddToCal.ImageOptions.Image"), Image)
        btnAddToCal.ImageOptions.LargeImage = CType(resources.GetObject("btnAddToCal.ImageOptions.LargeImage"), Image)
        btnAddToCal.Name = "btnAddToCal"
        ' 
        ' btnPrjDelete
        ' 
        btnPrjDelete.Caption = "Delete Project"
        btnPrjDelete.Id = 3
        btnPrjDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjDelete.Name = "btnPrjDelete"
        ' 
        ' btnPrjAddBidders
        ' 
        btnPrjAddBidders.Caption = "Add Bidders"
        btnPrjAddBidders.Id = 4
        btnPrjAddBidders.ImageOptions.Image = CType(resources.GetObject("btnPrjAddBidders.ImageOptions.Image"), Image)
        btnPrjAddBidders.ImageOptions.LargeImage = CType(resources.GetObject("btnPrjAddBidders.ImageOptions.LargeImage"), Image)
        btnPrjAddBidders.Name = "btnPrjAddBidders"
        btnPrjAddBidders.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        btnPrjAddBidders.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnPrjClean
        ' 
        btnPrjClean.Caption = "Clean"
        btnPrjClean.Id = 7
        btnPrjClean.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjClean.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjClean.Name = "btnPrjClean"
        btnPrjClean.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnPrjNewOldNumber
        ' 
        btnPrjNewOldNumber.Caption = "New Prj w/Old No."
        btnPrjNewOldNumber.Id = 8
        btnPrjNewOldNumber.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjNewOldNumber.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjNewOldNumber.Name = "btnPrjNewOldNumber"
        btnPrjNewOldNumber.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnRptPrjInfo
        ' 
        btnRptPrjInfo.Caption = "Prj Info"
        btnRptPrjInfo.Id = 11
        btnRptPrjInfo.ImageOptions.SvgImage = CType(resources.GetObject("btnRptPrjInfo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnRptPrjInfo.Name = "btnRptPrjInfo"
        ' 
        ' btnRptEstSummary
        ' 
        btnRptEstSummary.Caption = "Estimating Summary"
        btnRptEstSummary.Id = 12
        btnRptEstSummary.ImageOptions.SvgImage = CType(resources.GetObject("btnRptEstSummary.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnRptEstSummary.Name = "btnRptEstSummary"
        btnRptEstSummary.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnRptCurStatusLog
        ' 
        btnRptCurStatusLog.Caption = "Current Status"
        btnRptCurStatusLog.Id = 13
        btnRptCurStatusLog.ImageOptions.SvgImage = CType(resources.GetObject("btnRptCurStatusLog.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnRptCurStatusLog.Name = "btnRptCurStatusLog"
        btnRptCurStatusLog.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnPrjUserQatSave
        ' 
        btnPrjUserQatSave.Caption = "Save"
        btnPrjUserQatSave.Id = 14
        btnPrjUserQatSave.ImageOptions.Image = CType(resources.GetObject("btnPrjUserQatSave.ImageOptions.Image"), Image)
        btnPrjUserQatSave.ImageOptions.LargeImage = CType(resources.GetObject("btnPrjUserQatSave.ImageOptions.LargeImage"), Image)
        btnPrjUserQatSave.Name = "btnPrjUserQatSave"
        ' 
        ' btnPrjRptLogs
        ' 
        btnPrjRptLogs.Caption = "Project Logs"
        btnPrjRptLogs.Id = 18
        btnPrjRptLogs.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(btnPrjRptEstValDate), New DevExpress.XtraBars.LinkPersistInfo(btnPrjRptPriceBidDate), New DevExpress.XtraBars.LinkPersistInfo(btnPrjRptPriceStatus)})
        btnPrjRptLogs.Name = "btnPrjRptLogs"
        btnPrjRptLogs.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnPrjRptEstValDate
        ' 
        btnPrjRptEstValDate.Caption = "Est Value by Date"
        btnPrjRptEstValDate.Id = 19
        btnPrjRptEstValDate.Name = "btnPrjRptEstValDate"
        ' 
        ' btnPrjRptPriceBidDate
        ' 
        btnPrjRptPriceBidDate.Caption = "Price by Bid Date"
        btnPrjRptPriceBidDate.Id = 20
        btnPrjRptPriceBidDate.Name = "btnPrjRptPriceBidDate"
        ' 
        ' btnPrjRptPriceStatus
        ' 
        btnPrjRptPriceStatus.Caption = "Price by Status"
        btnPrjRptPriceStatus.Id = 21
        btnPrjRptPriceStatus.Name = "btnPrjRptPriceStatus"
        ' 
        ' btnPrjRptBidResults
        ' 
        btnPrjRptBidResults.Caption = "Bid Results"
        btnPrjRptBidResults.Id = 22
        btnPrjRptBidResults.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjRptBidResults.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjRptBidResults.Name = "btnPrjRptBidResults"
        btnPrjRptBidResults.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnPrjRptResourceSummary
        ' 
        btnPrjRptResourceSummary.Caption = "Resource Summaries"
        btnPrjRptResourceSummary.Id = 23
        btnPrjRptResourceSummary.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(btnPrjRptResMat)})
        btnPrjRptResourceSummary.Name = "btnPrjRptResourceSummary"
        btnPrjRptResourceSummary.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnPrjRptResMat
        ' 
        btnPrjRptResMat.Caption = "Materials"
        btnPrjRptResMat.Id = 24
        btnPrjRptResMat.Name = "btnPrjRptResMat"
        ' 
        ' btnLayoutReset
        ' 
        btnLayoutReset.Caption = "Reset"
        btnLayoutReset.Id = 28
        btnLayoutReset.ImageOptions.Image = CType(resources.GetObject("btnLayoutReset.ImageOptions.Image"), Image)
        btnLayoutReset.ImageOptions.LargeImage = CType(resources.GetObject("btnLayoutReset.ImageOptions.LargeImage"), Image)
        btnLayoutReset.Name = "btnLayoutReset"
        ' 
        ' btnUpdateStatus
        ' 
        btnUpdateStatus.Caption = "Update Status"
        btnUpdateStatus.Id = 29
        btnUpdateStatus.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnUpdateStatus.Name = "btnUpdateStatus"
        btnUpdateStatus.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnPrjLayoutGlobal
        ' 
        btnPrjLayoutGlobal.Caption = "Make Global"
        btnPrjLayoutGlobal.Id = 32
        btnPrjLayoutGlobal.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjLayoutGlobal.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjLayoutGlobal.Name = "btnPrjLayoutGlobal"
        ' 
        ' btnUpdatePrjDirectory
        ' 
        btnUpdatePrjDirectory.Caption = "Create/Update Prj Directory"
        btnUpdatePrjDirectory.Id = 42
        btnUpdatePrjDirectory.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdatePrjDirectory.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnUpdatePrjDirectory.Name = "btnUpdatePrjDirectory"
        btnUpdatePrjDirectory.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnPrjBidResults
        ' 
        btnPrjBidResults.Caption = "Bid Results"
        btnPrjBidResults.Id = 59
        btnPrjBidResults.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjBidResults.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjBidResults.Name = "btnPrjBidResults"
        ' 
        ' btnPrjWorkOrders
        ' 
        btnPrjWorkOrders.Caption = "Change Orders"
        btnPrjWorkOrders.Id = 60
        btnPrjWorkOrders.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjWorkOrders.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjWorkOrders.Name = "btnPrjWorkOrders"
        btnPrjWorkOrders.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        ' 
        ' btnPrjCostModel
        ' 
        btnPrjCostModel.Caption = "Cost Model"
        btnPrjCostModel.Id = 61
        btnPrjCostModel.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjCostModel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjCostModel.Name = "btnPrjCostModel"
        ' 
        ' btnPrintGrid
        ' 
        btnPrintGrid.Caption = "Print Grid"
        btnPrintGrid.Id = 63
        btnPrintGrid.ImageOptions.SvgImage = CType(resources.GetObject("btnPrintGrid.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrintGrid.Name = "btnPrintGrid"
        btnPrintGrid.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnDialogOK
        ' 
        btnDialogOK.Caption = "OK"
        btnDialogOK.Id = 64
        btnDialogOK.ImageOptions.SvgImage = CType(resources.GetObject("btnDialogOK.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDialogOK.Name = "btnDialogOK"
        ' 
        ' btnDialogCancel
        ' 
        btnDialogCancel.Caption = "Cancel"
        btnDialogCancel.Id = 65
        btnDialogCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnDialogCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDialogCancel.Name = "btnDialogCancel"
        ' 
        ' btnImportPayItems
        ' 
        btnImportPayItems.Caption = "Import Pay Items"
        btnImportPayItems.Id = 66
        btnImportPayItems.Name = "btnImportPayItems"
        ' 
        ' BarSubItem1
        ' 
        BarSubItem1.Caption = "Reports"
        BarSubItem1.Id = 70
        BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(btnPrintGrid)})
        BarSubItem1.Name = "BarSubItem1"
        ' 
        ' btnOk
        ' 
        btnOk.Caption = "OK"
        btnOk.Id = 73
        btnOk.ImageOptions.SvgImage = CType(resources.GetObject("btnOk.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnOk.Name = "btnOk"
        ' 
        ' btnCancel
        ' 
        btnCancel.Caption = "Cancel"
        btnCancel.Id = 74
        btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnCancel.Name = "btnCancel"
        ' 
        ' btnSetPrjDirectory
        ' 
        btnSetPrjDirectory.Caption = "Set Directory"
        btnSetPrjDirectory.Id = 77
        btnSetPrjDirectory.ImageOptions.SvgImage = CType(resources.GetObject("btnSetPrjDirectory.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnSetPrjDirectory.Name = "btnSetPrjDirectory"
        btnSetPrjDirectory.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnRefreshLayoutPrj
        ' 
        btnRefreshLayoutPrj.Caption = "Refresh"
        btnRefreshLayoutPrj.Id = 78
        btnRefreshLayoutPrj.ImageOptions.SvgImage = CType(resources.GetObject("btnRefreshLayoutPrj.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnRefreshLayoutPrj.Name = "btnRefreshLayoutPrj"
        ' 
        ' btnProposals
        ' 
        btnProposals.Caption = "Proposals"
        btnProposals.Id = 81
        btnProposals.ImageOptions.SvgImage = CType(resources.GetObject("btnProposals.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnProposals.Name = "btnProposals"
        btnProposals.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        ' 
        ' btnPrjRefresh
        ' 
        btnPrjRefresh.Caption = "Refresh"
        btnPrjRefresh.Id = 82
        btnPrjRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjRefresh.Name = "btnPrjRefresh"
        ' 
        ' btnCostAccounts
        ' 
        btnCostAccounts.Caption = "Cost Codes"
        btnCostAccounts.Id = 89
        btnCostAccounts.ImageOptions.SvgImage = CType(resources.GetObject("btnCostAccounts.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnCostAccounts.Name = "btnCostAccounts"
        btnCostAccounts.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        ' 
        ' btnPayItemResources
        ' 
        btnPayItemResources.Caption = "Pay Item Resources"
        btnPayItemResources.Id = 90
        btnPayItemResources.ImageOptions.SvgImage = CType(resources.GetObject("btnPayItemResources.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPayItemResources.Name = "btnPayItemResources"
        ' 
        ' btnPrjImporData
        ' 
        btnPrjImporData.Caption = "Prj Import Data"
        btnPrjImporData.Id = 93
        btnPrjImporData.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjImporData.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjImporData.Name = "btnPrjImporData"
        ' 
        ' btnGetPrjFromFolders
        ' 
        btnGetPrjFromFolders.Caption = "Get Prj from Folders"
        btnGetPrjFromFolders.Id = 94
        btnGetPrjFromFolders.ImageOptions.SvgImage = CType(resources.GetObject("btnGetPrjFromFolders.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnGetPrjFromFolders.Name = "btnGetPrjFromFolders"
        ' 
        ' btnUpdateDirectory
        ' 
        btnUpdateDirectory.Caption = "Update Directory"
        btnUpdateDirectory.Id = 95
        btnUpdateDirectory.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateDirectory.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnUpdateDirectory.Name = "btnUpdateDirectory"
        ' 
        ' btnSetDefaulValue
        ' 
        btnSetDefaulValue.Caption = "Set Default Value"
        btnSetDefaulValue.Id = 96
        btnSetDefaulValue.ImageOptions.SvgImage = CType(resources.GetObject("btnSetDefaulValue.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnSetDefaulValue.Name = "btnSetDefaulValue"
        ' 
        ' btnFillDown
        ' 
        btnFillDown.Caption = "Fill Down"
        btnFillDown.Id = 97
        btnFillDown.ImageOptions.SvgImage = CType(resources.GetObject("btnFillDown.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnFillDown.Name = "btnFillDown"
        btnFillDown.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnFindandReplace
        ' 
        btnFindandReplace.Caption = "Find and Replace"
        btnFindandReplace.Id = 99
        btnFindandReplace.ImageOptions.SvgImage = CType(resources.GetObject("btnFindandReplace.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnFindandReplace.Name = "btnFindandReplace"
        ' 
        ' btnUpdateState
        ' 
        btnUpdateState.Caption = "Update Project Stage"
        btnUpdateState.Id = 101
        btnUpdateState.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateState.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnUpdateState.Name = "btnUpdateState"
        btnUpdateState.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        btnUpdateState.Tag = "14"
        ' 
        ' btnResetLayout
        ' 
        btnResetLayout.Caption = "Reset Layout"
        btnResetLayout.Id = 102
        btnResetLayout.ImageOptions.SvgImage = CType(resources.GetObject("btnResetLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnResetLayout.Name = "btnResetLayout"
        ' 
        ' btnAddPlanRoomLink
        ' 
        btnAddPlanRoomLink.Caption = "Add Plan Room Link"
        btnAddPlanRoomLink.Id = 103
        btnAddPlanRoomLink.ImageOptions.SvgImage = CType(resources.GetObject("btnAddPlanRoomLink.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnAddPlanRoomLink.Name = "btnAddPlanRoomLink"
        btnAddPlanRoomLink.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnUpdateEstimator
        ' 
        btnUpdateEstimator.Caption = "Update Lead Estimator"
        btnUpdateEstimator.Id = 104
        btnUpdateEstimator.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateEstimator.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnUpdateEstimator.Name = "btnUpdateEstimator"
        btnUpdateEstimator.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnPrjManager
        ' 
        btnPrjManager.Caption = "Update Prj Manager"
        btnPrjManager.Id = 105
        btnPrjManager.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjManager.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjManager.Name = "btnPrjManager"
        btnPrjManager.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' bsiProjectTools
        ' 
        bsiProjectTools.Caption = "Project Tools"
        bsiProjectTools.Id = 106
        bsiProjectTools.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(btnPrjRefresh), New DevExpress.XtraBars.LinkPersistInfo(btnPrjNewOldNumber), New DevExpress.XtraBars.LinkPersistInfo(btnUpdateState), New DevExpress.XtraBars.LinkPersistInfo(btnUpdateStatus), New DevExpress.XtraBars.LinkPersistInfo(btnUpdateEstimator), New DevExpress.XtraBars.LinkPersistInfo(btnPrjManager), New DevExpress.XtraBars.LinkPersistInfo(btnFillDown), New DevExpress.XtraBars.LinkPersistInfo(btnPrjClean), New DevExpress.XtraBars.LinkPersistInfo(btnAddPlanRoomLink), New DevExpress.XtraBars.LinkPersistInfo(btnUpdatePrjDirectory), New DevExpress.XtraBars.LinkPersistInfo(btnSetPrjDirectory), New DevExpress.XtraBars.LinkPersistInfo(btnPasteCoordinates), New DevExpress.XtraBars.LinkPersistInfo(btnViewOnMap)})
        bsiProjectTools.Name = "bsiProjectTools"
        bsiProjectTools.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        ' 
        ' btnPasteCoordinates
        ' 
        btnPasteCoordinates.Caption = "Paste Coordinates"
        btnPasteCoordinates.Id = 123
        btnPasteCoordinates.ImageOptions.SvgImage = CType(resources.GetObject("btnPasteCoordinates.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPasteCoordinates.Name = "btnPasteCoordinates"
        ' 
        ' btnMap
        ' 
        btnMap.Caption = "Map Coordinates"
        btnMap.Id = 107
        btnMap.ImageOptions.SvgImage = CType(resources.GetObject("btnMap.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnMap.Name = "btnMap"
        btnMap.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnOpenProject
        ' 
        btnOpenProject.Caption = "Project Management"
        btnOpenProject.Id = 109
        btnOpenProject.ImageOptions.SvgImage = CType(resources.GetObject("btnOpenProject.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnOpenProject.Name = "btnOpenProject"
        ' 
        ' btnProjectFolder
        ' 
        btnProjectFolder.Caption = "Project Folder"
        btnProjectFolder.Id = 113
        btnProjectFolder.ImageOptions.SvgImage = CType(resources.GetObject("btnProjectFolder.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnProjectFolder.Name = "btnProjectFolder"
        ' 
        ' btnMapLink
        ' 
        btnMapLink.Caption = "Map Link"
        btnMapLink.Id = 114
        btnMapLink.ImageOptions.SvgImage = CType(resources.GetObject("btnMapLink.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnMapLink.Name = "btnMapLink"
        ' 
        ' btnPlanRoom
        ' 
        btnPlanRoom.Caption = "Plan Room"
        btnPlanRoom.Id = 115
        btnPlanRoom.ImageOptions.SvgImage = CType(resources.GetObject("btnPlanRoom.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPlanRoom.Name = "btnPlanRoom"
        ' 
        ' btnScheduleResources
        ' 
        btnScheduleResources.Caption = "Schedule Resources"
        btnScheduleResources.Id = 116
        btnScheduleResources.ImageOptions.SvgImage = CType(resources.GetObject("btnScheduleResources.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnScheduleResources.Name = "btnScheduleResources"
        btnScheduleResources.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' BarSubItem2
        ' 
        BarSubItem2.Caption = "Update"
        BarSubItem2.Id = 117
        BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(btnUpdateStatus), New DevExpress.XtraBars.LinkPersistInfo(btnUpdateState), New DevExpress.XtraBars.LinkPersistInfo(btnUpdateEstimator), New DevExpress.XtraBars.LinkPersistInfo(btnPrjManager)})
        BarSubItem2.Name = "BarSubItem2"
        ' 
        ' btnPrjTasks
        ' 
        btnPrjTasks.Caption = "Project Tasks"
        btnPrjTasks.Id = 121
        btnPrjTasks.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjTasks.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjTasks.Name = "btnPrjTasks"
        ' 
        ' btnEditProject
        ' 
        btnEditProject.Caption = "Edit Project"
        btnEditProject.Id = 122
        btnEditProject.ImageOptions.SvgImage = CType(resources.GetObject("btnEditProject.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnEditProject.Name = "btnEditProject"
        ' 
        ' rpgPrjDialog
        ' 
        rpgPrjDialog.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrPrjDialog})
        rpgPrjDialog.Name = "rpgPrjDialog"
        rpgPrjDialog.Tag = "0"
        rpgPrjDialog.Text = "Dialog"
        rpgPrjDialog.Visible = False
        ' 
        ' pgrPrjDialog
        ' 
        pgrPrjDialog.ItemLinks.Add(btnOk)
        pgrPrjDialog.ItemLinks.Add(btnCancel)
        pgrPrjDialog.Name = "pgrPrjDialog"
        pgrPrjDialog.Tag = "0"
        pgrPrjDialog.Text = "Dialog Buttons"
        ' 
        ' rpgProject
        ' 
        rpgProject.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrProjects, pgrReports})
        rpgProject.MergeOrder = 0
        rpgProject.Name = "rpgProject"
        rpgProject.Tag = "0"
        rpgProject.Text = "Home"
        ' 
        ' pgrProjects
        ' 
        pgrProjects.ItemLinks.Add(btnPrjAddNew)
        pgrProjects.ItemLinks.Add(btnEditProject)
        pgrProjects.ItemLinks.Add(btnPrjCostModel)
        pgrProjects.ItemLinks.Add(btnProposals)
        pgrProjects.ItemLinks.Add(btnPrjWorkOrders)
        pgrProjects.ItemLinks.Add(btnOpenProject)
        pgrProjects.ItemLinks.Add(btnPrjTasks)
        pgrProjects.ItemLinks.Add(btnCostAccounts)
        pgrProjects.ItemLinks.Add(btnScheduleResources)
        pgrProjects.ItemLinks.Add(btnProjectFolder)
        pgrProjects.ItemLinks.Add(btnPlanRoom)
        pgrProjects.ItemLinks.Add(btnMapLink)
        pgrProjects.ItemLinks.Add(btnPrjBidResults)
        pgrProjects.ItemLinks.Add(bsiProjectTools)
        pgrProjects.MergeOrder = 0
        pgrProjects.MergeType = DevExpress.XtraBars.BarMenuMerge.Replace
        pgrProjects.Name = "pgrProjects"
        pgrProjects.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        pgrProjects.Tag = "0"
        pgrProjects.Text = "Projects"
        ' 
        ' pgrReports
        ' 
        pgrReports.ItemLinks.Add(btnRptPrjInfo)
        pgrReports.ItemLinks.Add(btnRptEstSummary)
        pgrReports.ItemLinks.Add(btnRptCurStatusLog)
        pgrReports.ItemLinks.Add(btnPrjRptBidResults)
        pgrReports.ItemLinks.Add(btnPrintGrid)
        pgrReports.ItemLinks.Add(btnPayItemResources)
        pgrReports.ItemLinks.Add(btnPrjRptLogs)
        pgrReports.ItemLinks.Add(btnPrjRptResourceSummary)
        pgrReports.Name = "pgrReports"
        pgrReports.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Collapsed
        pgrReports.Text = "Reports"
        ' 
        ' rpgPrjAdmin
        ' 
        rpgPrjAdmin.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrPrjAdminTools})
        rpgPrjAdmin.Name = "rpgPrjAdmin"
        rpgPrjAdmin.Tag = "61"
        rpgPrjAdmin.Text = "Admin"
        ' 
        ' pgrPrjAdminTools
        ' 
        pgrPrjAdminTools.ItemLinks.Add(btnPrjDelete)
        pgrPrjAdminTools.ItemLinks.Add(btnMap)
        pgrPrjAdminTools.Name = "pgrPrjAdminTools"
        pgrPrjAdminTools.Tag = "61"
        pgrPrjAdminTools.Text = "Delete"
        ' 
        ' pgrLayouts
        ' 
        pgrLayouts.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrPrjLayouts})
        pgrLayouts.Name = "pgrLayouts"
        pgrLayouts.Tag = "0"
        pgrLayouts.Text = "Appearance"
        ' 
        ' pgrPrjLayouts
        ' 
        pgrPrjLayouts.ItemLinks.Add(beiPrjLayout)
        pgrPrjLayouts.ItemLinks.Add(btnLayoutSave)
        pgrPrjLayouts.ItemLinks.Add(btnLayoutSaveNew)
        pgrPrjLayouts.ItemLinks.Add(btnSetMyDefault)
        pgrPrjLayouts.ItemLinks.Add(btnPrjLayoutGlobal)
        pgrPrjLayouts.ItemLinks.Add(btnRefreshLayoutPrj)
        pgrPrjLayouts.ItemLinks.Add(btnSetDefaulValue)
        pgrPrjLayouts.ItemLinks.Add(btnResetLayout)
        pgrPrjLayouts.Name = "pgrPrjLayouts"
        pgrPrjLayouts.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Collapsed
        pgrPrjLayouts.Text = "Project Layouts"
        ' 
        ' rpgZenroVanAdmin
        ' 
        rpgZenroVanAdmin.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrProjectZenroVanAdmin})
        rpgZenroVanAdmin.Name = "rpgZenroVanAdmin"
        rpgZenroVanAdmin.Tag = "99"
        rpgZenroVanAdmin.Text = "Prirolio Admin"
        rpgZenroVanAdmin.Visible = False
        ' 
        ' pgrProjectZenroVanAdmin
        ' 
        pgrProjectZenroVanAdmin.ItemLinks.Add(btnPrjImporData)
        pgrProjectZenroVanAdmin.ItemLinks.Add(btnGetPrjFromFolders)
        pgrProjectZenroVanAdmin.ItemLinks.Add(btnUpdateDirectory)
        pgrProjectZenroVanAdmin.Name = "pgrProjectZenroVanAdmin"
        pgrProjectZenroVanAdmin.Text = "Projects"
        ' 
        ' radGroupLayoutType
        ' 
        radGroupLayoutType.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Status Layouts"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "User Layout")})
        radGroupLayoutType.ItemsLayout = DevExpress.XtraEditors.RadioGroupItemsLayout.Flow
        radGroupLayoutType.Name = "radGroupLayoutType"
        ' 
        ' RepositoryItemDateEdit2
        ' 
        RepositoryItemDateEdit2.AutoHeight = False
        RepositoryItemDateEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemDateEdit2.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemDateEdit2.Name = "RepositoryItemDateEdit2"
        ' 
        ' nbcProjects
        ' 
        nbcProjects.Dock = DockStyle.Fill
        nbcProjects.Location = New Point(0, 0)
        nbcProjects.Margin = New Padding(5, 4, 5, 4)
        nbcProjects.Name = "nbcProjects"
        nbcProjects.OptionsNavPane.ExpandedWidth = 211
        nbcProjects.OptionsNavPane.ShowExpandButton = False
        nbcProjects.OptionsNavPane.ShowOverflowButton = False
        nbcProjects.OptionsNavPane.ShowOverflowPanel = False
        nbcProjects.OptionsNavPane.ShowSplitter = False
        nbcProjects.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        nbcProjects.Size = New Size(211, 548)
        nbcProjects.StoreDefaultPaintStyleName = True
        nbcProjects.TabIndex = 0
        nbcProjects.Text = "NavBarControl1"
        ' 
        ' XtraFolderBrowserDialog1
        ' 
        XtraFolderBrowserDialog1.SelectedPath = "XtraFolderBrowserDialog1"
        ' 
        ' BarEditItem1
        ' 
        BarEditItem1.Edit = Nothing
        BarEditItem1.Name = "BarEditItem1"
        ' 
        ' RepositoryItemRadioGroup2
        ' 
        RepositoryItemRadioGroup2.Name = "RepositoryItemRadioGroup2"
        ' 
        ' pgrLayout
        ' 
        pgrLayout.Name = "pgrLayout"
        pgrLayout.Text = "Layouts"
        ' 
        ' rpgLayouts
        ' 
        rpgLayouts.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrLayout})
        rpgLayouts.Name = "rpgLayouts"
        rpgLayouts.Text = "Layouts"
        ' 
        ' SidePanel1
        ' 
        SidePanel1.Controls.Add(nbcProjects)
        SidePanel1.Dock = DockStyle.Left
        SidePanel1.Location = New Point(0, 168)
        SidePanel1.Margin = New Padding(4, 2, 4, 2)
        SidePanel1.Name = "SidePanel1"
        SidePanel1.Size = New Size(212, 548)
        SidePanel1.TabIndex = 9
        SidePanel1.Text = "SidePanel1"
        ' 
        ' pnlPrjGrid
        ' 
        pnlPrjGrid.Controls.Add(grcProjects)
        pnlPrjGrid.Dock = DockStyle.Fill
        pnlPrjGrid.Location = New Point(212, 168)
        pnlPrjGrid.Margin = New Padding(4, 2, 4, 2)
        pnlPrjGrid.Name = "pnlPrjGrid"
        pnlPrjGrid.Size = New Size(1176, 548)
        pnlPrjGrid.TabIndex = 11
        ' 
        ' grcProjects
        ' 
        grcProjects.DataMember = "prjma"
        grcProjects.Dock = DockStyle.Fill
        grcProjects.EmbeddedNavigator.Margin = New Padding(4)
        grcProjects.Location = New Point(2, 2)
        grcProjects.MainView = dgvProjects
        grcProjects.Margin = New Padding(4)
        grcProjects.Name = "grcProjects"
        grcProjects.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {repTimeEdit, repDateTimeEdit, RepositoryItemMemoExEdit1, RepositoryItemCheckEdit1, repDateOnlyEdit})
        grcProjects.Size = New Size(1172, 544)
        grcProjects.TabIndex = 13
        grcProjects.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvProjects})
        ' 
        ' dgvProjects
        ' 
        dgvProjects.Appearance.HeaderPanel.Font = New Font("Tahoma", 10F, FontStyle.Bold)
        dgvProjects.Appearance.HeaderPanel.Options.UseFont = True
        dgvProjects.Appearance.Row.Font = New Font("Tahoma", 10F)
        dgvProjects.Appearance.Row.Options.UseFont = True
        dgvProjects.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colPrjMaId, colPrjMaDe, colPrjStPhId, colPrjTyId, colPrjMaBidDate, colPrjCostVersion, colPrjMaActCost, colPrjMaActCostEqp, colPrjMaActCostLab, colPrjMaActCostLabHr, colPrjMaActCostMat, colPrjMaActCostOth, colPrjMaActCostSub, colPrjMaActEndDate, colPrjMaActMargin, colPrjMaActStartDate, colPrjMaBidDateOnly, colPrjMaBidTime, colPrjMaBillingDetailReport, colPrjMaBillingDetailType, colPrjMaBond, colPrjMaChgPriceMTD, colPrjMaChgPrice, colPrjMaTotBilledStoredMat, colPrjMaContBilled, colPrjMaContPrice, colPrjMaContPriceOriginal, colPrjMaContract, colPrjMaContRem, colPrjMaDirCost, colPrjMaDirCostEqp, colPrjMaDirCostLab, colPrjMaDirCostLabHr, colPrjMaDirCostMat, colPrjMaDirCostOth, colPrjMaDirCostSub, colPrjMaDur, colPrjMaDurTy, colPrjMaEstAssId, colPrjMaEstFee, colPrjMaEstId, colPrjMaEstMargin, colPrjMaEstVal, colPrjMaLender, colPrjMaLiqDam, colPrjMaLoc, colPrjMaLocCity, colPrjMaLocGoogle, colPrjMaLocParcel, colPrjMaLocState, colPrjMaLocZip, colPrjMaNo, colPrjMaOhCost, colPrjMaOwn, colPrjMaOwnNu, colPrjMaPlanRoomLink, colPrjMaPreBidDate, colPrjMaPreBidMan, colPrjMaPrjManId, colPrjMaRetDef, colPrjMaRetTotal, colPrjMaSchEndDate, colPrjMaSchStartDate, colPrjMaSco, colPrjMaTargetMarkup, colPrjMaTargetFee, colPrjMaTargetPrice, colPrjMaTotCost, colPrjPayItemLockPw, colPrjPlStId, colPrjStateId, colAlvariaCrBy, colAlvariaCrByDa, colAlvariaMoBy, colAlvariaMoByDa, colPrjMaOhCostLab, colPrjMaOhCostLabHr, colPrjMaOhCostMat, colPrjMaOhCostEqp, colPrjMaOhCostSub, colPrjMaOhCostOth, colPrjMaEstCostLab, colPrjMaEstCostLabHr, colPrjMaEstCostMat, colPrjMaEstCostEqp, colPrjMaEstCostSub, colPrjMaEstCostOth, colPrjMaContractDate, colPrjMaAccId, colPrjPriority, colPrjSoftCost, colPrjBidLow, colPrjBidAvg, colPrjBidders, colItDirId, colAddenda, colMapBookId, colLocationCoordinates})
        dgvProjects.CustomizationFormBounds = New Rectangle(1513, 324, 259, 364)
        dgvProjects.DetailHeight = 431
        dgvProjects.GridControl = grcProjects
        dgvProjects.Name = "dgvProjects"
        dgvProjects.OptionsBehavior.AutoExpandAllGroups = True
        dgvProjects.OptionsBehavior.KeepFocusedRowOnUpdate = False
        dgvProjects.OptionsBehavior.KeepGroupExpandedOnSorting = False
        dgvProjects.OptionsBehavior.SummariesIgnoreNullValues = True
        dgvProjects.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        dgvProjects.OptionsCustomization.CustomizationFormSnapMode = DevExpress.Utils.Controls.SnapMode.OuterBounds
        dgvProjects.OptionsCustomization.UseAdvancedCustomizationForm = DevExpress.Utils.DefaultBoolean.[True]
        dgvProjects.OptionsLayout.StoreFormatRules = True
        dgvProjects.OptionsMenu.ShowConditionalFormattingItem = True
        dgvProjects.OptionsMenu.ShowGroupSummaryEditorItem = True
        dgvProjects.OptionsSelection.MultiSelect = True
        dgvProjects.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        dgvProjects.OptionsView.ColumnAutoWidth = False
        dgvProjects.OptionsView.RowAutoHeight = True
        dgvProjects.OptionsView.ShowGroupPanel = False
        dgvProjects.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colPrjMaBidDate, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colPrjMaId, DevExpress.Data.ColumnSortOrder.Descending)})
        ' 
        ' colPrjMaId
        ' 
        colPrjMaId.AppearanceCell.Options.UseTextOptions = True
        colPrjMaId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaId.Caption = "Project No."
        colPrjMaId.FieldName = "PrjMaId"
        colPrjMaId.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        colPrjMaId.MinWidth = 23
        colPrjMaId.Name = "colPrjMaId"
        colPrjMaId.OptionsColumn.AllowEdit = False
        colPrjMaId.OptionsEditForm.CaptionLocation = DevExpress.XtraGrid.EditForm.EditFormColumnCaptionLocation.Near
        colPrjMaId.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        colPrjMaId.Visible = True
        colPrjMaId.VisibleIndex = 0
        ' 
        ' colPrjMaDe
        ' 
        colPrjMaDe.Caption = "Project Name"
        colPrjMaDe.FieldName = "PrjMaDe"
        colPrjMaDe.MinWidth = 23
        colPrjMaDe.Name = "colPrjMaDe"
        colPrjMaDe.OptionsEditForm.CaptionLocation = DevExpress.XtraGrid.EditForm.EditFormColumnCaptionLocation.Near
        colPrjMaDe.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        colPrjMaDe.Visible = True
        colPrjMaDe.VisibleIndex = 1
        colPrjMaDe.Width = 503
        ' 
        ' colPrjStPhId
        ' 
        colPrjStPhId.Caption = "Status"
        colPrjStPhId.FieldName = "PrjStPhId"
        colPrjStPhId.MinWidth = 23
        colPrjStPhId.Name = "colPrjStPhId"
        colPrjStPhId.OptionsEditForm.StartNewRow = True
        colPrjStPhId.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        colPrjStPhId.Width = 169
        ' 
        ' colPrjTyId
        ' 
        colPrjTyId.Caption = "Type"
        colPrjTyId.FieldName = "PrjTyId"
        colPrjTyId.MinWidth = 23
        colPrjTyId.Name = "colPrjTyId"
        colPrjTyId.Width = 91
        ' 
        ' colPrjMaBidDate
        ' 
        colPrjMaBidDate.AppearanceCell.Options.UseTextOptions = True
        colPrjMaBidDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaBidDate.Caption = "Bid Date - Time"
        colPrjMaBidDate.ColumnEdit = repDateTimeEdit
        colPrjMaBidDate.DisplayFormat.FormatString = "MM/d/yyyy hh:mm tt"
        colPrjMaBidDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        colPrjMaBidDate.FieldName = "PrjMaBidDate"
        colPrjMaBidDate.MinWidth = 23
        colPrjMaBidDate.Name = "colPrjMaBidDate"
        colPrjMaBidDate.Width = 213
        ' 
        ' repDateTimeEdit
        ' 
        repDateTimeEdit.AutoHeight = False
        repDateTimeEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        repDateTimeEdit.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        repDateTimeEdit.DisplayFormat.FormatString = "g"
        repDateTimeEdit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        repDateTimeEdit.MaskSettings.Set("mask", "g")
        repDateTimeEdit.Name = "repDateTimeEdit"
        ' 
        ' colPrjCostVersion
        ' 
        colPrjCostVersion.Caption = "Cost Version"
        colPrjCostVersion.FieldName = "PrjCostVersion"
        colPrjCostVersion.MinWidth = 23
        colPrjCostVersion.Name = "colPrjCostVersion"
        colPrjCostVersion.Tag = "11"
        colPrjCostVersion.Width = 87
        ' 
        ' colPrjMaActCost
        ' 
        colPrjMaActCost.AppearanceCell.Options.UseTextOptions = True
        colPrjMaActCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCost.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaActCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCost.Caption = "Actual Cost"
        colPrjMaActCost.DisplayFormat.FormatString = "c2"
        colPrjMaActCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaActCost.FieldName = "PrjMaActCost"
        colPrjMaActCost.MinWidth = 23
        colPrjMaActCost.Name = "colPrjMaActCost"
        colPrjMaActCost.OptionsColumn.AllowEdit = False
        colPrjMaActCost.Tag = "11"
        colPrjMaActCost.Width = 87
        ' 
        ' colPrjMaActCostEqp
        ' 
        colPrjMaActCostEqp.AppearanceCell.Options.UseTextOptions = True
        colPrjMaActCostEqp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostEqp.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaActCostEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostEqp.Caption = "Actual Cost Equip"
        colPrjMaActCostEqp.DisplayFormat.FormatString = "c2"
        colPrjMaActCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaActCostEqp.FieldName = "PrjMaActCostEqp"
        colPrjMaActCostEqp.MinWidth = 23
        colPrjMaActCostEqp.Name = "colPrjMaActCostEqp"
        colPrjMaActCostEqp.OptionsColumn.AllowEdit = False
        colPrjMaActCostEqp.Tag = "11"
        colPrjMaActCostEqp.Width = 87
        ' 
        ' colPrjMaActCostLab
        ' 
        colPrjMaActCostLab.AppearanceCell.Options.UseTextOptions = True
        colPrjMaActCostLab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostLab.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaActCostLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostLab.Caption = "Actual Cost Labor"
        colPrjMaActCostLab.DisplayFormat.FormatString = "c2"
        colPrjMaActCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaActCostLab.FieldName = "PrjMaActCostLab"
        colPrjMaActCostLab.MinWidth = 23
        colPrjMaActCostLab.Name = "colPrjMaActCostLab"
        colPrjMaActCostLab.OptionsColumn.AllowEdit = False
        colPrjMaActCostLab.Tag = "11"
        colPrjMaActCostLab.Width = 87
        ' 
        ' colPrjMaActCostLabHr
        ' 
        colPrjMaActCostLabHr.AppearanceCell.Options.UseTextOptions = True
        colPrjMaActCostLabHr.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostLabHr.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaActCostLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostLabHr.Caption = "Actual Man Hours"
        colPrjMaActCostLabHr.DisplayFormat.FormatString = "n2"
        colPrjMaActCostLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaActCostLabHr.FieldName = "PrjMaActCostLabHr"
        colPrjMaActCostLabHr.MinWidth = 23
        colPrjMaActCostLabHr.Name = "colPrjMaActCostLabHr"
        colPrjMaActCostLabHr.OptionsColumn.AllowEdit = False
        colPrjMaActCostLabHr.Tag = "11"
        colPrjMaActCostLabHr.Width = 87
        ' 
        ' colPrjMaActCostMat
        ' 
        colPrjMaActCostMat.AppearanceCell.Options.UseTextOptions = True
        colPrjMaActCostMat.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostMat.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaActCostMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostMat.Caption = "Actual Cost Materials"
        colPrjMaActCostMat.DisplayFormat.FormatString = "c2"
        colPrjMaActCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaActCostMat.FieldName = "PrjMaActCostMat"
        colPrjMaActCostMat.MinWidth = 23
        colPrjMaActCostMat.Name = "colPrjMaActCostMat"
        colPrjMaActCostMat.OptionsColumn.AllowEdit = False
        colPrjMaActCostMat.Tag = "11"
        colPrjMaActCostMat.Width = 87
        ' 
        ' colPrjMaActCostOth
        ' 
        colPrjMaActCostOth.AppearanceCell.Options.UseTextOptions = True
        colPrjMaActCostOth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostOth.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaActCostOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostOth.Caption = "Actual Cost Other"
        colPrjMaActCostOth.DisplayFormat.FormatString = "c2"
        colPrjMaActCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaActCostOth.FieldName = "PrjMaActCostOth"
        colPrjMaActCostOth.MinWidth = 23
        colPrjMaActCostOth.Name = "colPrjMaActCostOth"
        colPrjMaActCostOth.OptionsColumn.AllowEdit = False
        colPrjMaActCostOth.Tag = "11"
        colPrjMaActCostOth.Width = 87
        ' 
        ' colPrjMaActCostSub
        ' 
        colPrjMaActCostSub.AppearanceCell.Options.UseTextOptions = True
        colPrjMaActCostSub.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostSub.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaActCostSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostSub.Caption = "Actual Cost Subs"
        colPrjMaActCostSub.DisplayFormat.FormatString = "c2"
        colPrjMaActCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaActCostSub.FieldName = "PrjMaActCostSub"
        colPrjMaActCostSub.MinWidth = 23
        colPrjMaActCostSub.Name = "colPrjMaActCostSub"
        colPrjMaActCostSub.OptionsColumn.AllowEdit = False
        colPrjMaActCostSub.Tag = "11"
        colPrjMaActCostSub.Width = 87
        ' 
        ' colPrjMaActEndDate
        ' 
        colPrjMaActEndDate.Caption = "Actual Finsh Date"
        colPrjMaActEndDate.FieldName = "PrjMaActEndDate"
        colPrjMaActEndDate.MinWidth = 23
        colPrjMaActEndDate.Name = "colPrjMaActEndDate"
        colPrjMaActEndDate.Width = 87
        ' 
        ' colPrjMaActMargin
        ' 
        colPrjMaActMargin.Caption = "Actual Margin"
        colPrjMaActMargin.DisplayFormat.FormatString = "{0:p2}"
        colPrjMaActMargin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaActMargin.FieldName = "PrjMaActMargin"
        colPrjMaActMargin.MinWidth = 23
        colPrjMaActMargin.Name = "colPrjMaActMargin"
        colPrjMaActMargin.OptionsColumn.AllowEdit = False
        colPrjMaActMargin.Tag = "11"
        colPrjMaActMargin.Width = 87
        ' 
        ' colPrjMaActStartDate
        ' 
        colPrjMaActStartDate.Caption = "Actual Start Date"
        colPrjMaActStartDate.FieldName = "PrjMaActStartDate"
        colPrjMaActStartDate.MinWidth = 23
        colPrjMaActStartDate.Name = "colPrjMaActStartDate"
        colPrjMaActStartDate.Width = 87
        ' 
        ' colPrjMaBidDateOnly
        ' 
        colPrjMaBidDateOnly.AppearanceCell.Options.UseTextOptions = True
        colPrjMaBidDateOnly.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaBidDateOnly.Caption = "Bid Date"
        colPrjMaBidDateOnly.ColumnEdit = repDateOnlyEdit
        colPrjMaBidDateOnly.FieldName = "PrjMaBidDate"
        colPrjMaBidDateOnly.MinWidth = 23
        colPrjMaBidDateOnly.Name = "colPrjMaBidDateOnly"
        colPrjMaBidDateOnly.Width = 87
        ' 
        ' repDateOnlyEdit
        ' 
        repDateOnlyEdit.AutoHeight = False
        repDateOnlyEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        repDateOnlyEdit.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[False]
        repDateOnlyEdit.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        repDateOnlyEdit.Name = "repDateOnlyEdit"
        ' 
        ' colPrjMaBidTime
        ' 
        colPrjMaBidTime.AppearanceCell.Options.UseTextOptions = True
        colPrjMaBidTime.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaBidTime.Caption = "Bid Time"
        colPrjMaBidTime.ColumnEdit = repTimeEdit
        colPrjMaBidTime.DisplayFormat.FormatString = "hh:mm tt"
        colPrjMaBidTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        colPrjMaBidTime.FieldName = "PrjMaBidDate"
        colPrjMaBidTime.MinWidth = 23
        colPrjMaBidTime.Name = "colPrjMaBidTime"
        colPrjMaBidTime.Width = 87
        ' 
        ' repTimeEdit
        ' 
        repTimeEdit.AutoHeight = False
        repTimeEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        repTimeEdit.Name = "repTimeEdit"
        ' 
        ' colPrjMaBillingDetailReport
        ' 
        colPrjMaBillingDetailReport.Caption = "Billing Detail Report"
        colPrjMaBillingDetailReport.FieldName = "PrjMaBillingDetailReport"
        colPrjMaBillingDetailReport.MinWidth = 23
        colPrjMaBillingDetailReport.Name = "colPrjMaBillingDetailReport"
        colPrjMaBillingDetailReport.Tag = "11"
        colPrjMaBillingDetailReport.Width = 87
        ' 
        ' colPrjMaBillingDetailType
        ' 
        colPrjMaBillingDetailType.Caption = "Billing Detail Type"
        colPrjMaBillingDetailType.FieldName = "PrjMaBillingDetailType"
        colPrjMaBillingDetailType.MinWidth = 23
        colPrjMaBillingDetailType.Name = "colPrjMaBillingDetailType"
        colPrjMaBillingDetailType.Tag = "11"
        colPrjMaBillingDetailType.Width = 87
        ' 
        ' colPrjMaBond
        ' 
        colPrjMaBond.Caption = "Bonding Company"
        colPrjMaBond.FieldName = "PrjMaBond"
        colPrjMaBond.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        colPrjMaBond.MinWidth = 23
        colPrjMaBond.Name = "colPrjMaBond"
        colPrjMaBond.Width = 87
        ' 
        ' colPrjMaChgPriceMTD
        ' 
        colPrjMaChgPriceMTD.Caption = "Change Order Approved MTD"
        colPrjMaChgPriceMTD.DisplayFormat.FormatString = "c2"
        colPrjMaChgPriceMTD.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaChgPriceMTD.FieldName = "PrjMaChgPriceMTD"
        colPrjMaChgPriceMTD.Name = "colPrjMaChgPriceMTD"
        colPrjMaChgPriceMTD.OptionsColumn.AllowEdit = False
        colPrjMaChgPriceMTD.Tag = "11"
        ' 
        ' colPrjMaChgPrice
        ' 
        colPrjMaChgPrice.AppearanceCell.Options.UseTextOptions = True
        colPrjMaChgPrice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaChgPrice.Caption = "Change Order Total"
        colPrjMaChgPrice.DisplayFormat.FormatString = "c2"
        colPrjMaChgPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaChgPrice.FieldName = "PrjMaChgPrice"
        colPrjMaChgPrice.MinWidth = 23
        colPrjMaChgPrice.Name = "colPrjMaChgPrice"
        colPrjMaChgPrice.OptionsColumn.AllowEdit = False
        colPrjMaChgPrice.Tag = "11"
        colPrjMaChgPrice.Width = 87
        ' 
        ' colPrjMaTotBilledStoredMat
        ' 
        colPrjMaTotBilledStoredMat.Caption = "Stored Materials"
        colPrjMaTotBilledStoredMat.DisplayFormat.FormatString = "c2"
        colPrjMaTotBilledStoredMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaTotBilledStoredMat.FieldName = "PrjMaTotBilledStoredMat"
        colPrjMaTotBilledStoredMat.Name = "colPrjMaTotBilledStoredMat"
        colPrjMaTotBilledStoredMat.OptionsColumn.AllowEdit = False
        colPrjMaTotBilledStoredMat.Tag = "11"
        ' 
        ' colPrjMaContBilled
        ' 
        colPrjMaContBilled.AppearanceCell.Options.UseTextOptions = True
        colPrjMaContBilled.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaContBilled.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaContBilled.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaContBilled.Caption = "Contract Billed "
        colPrjMaContBilled.DisplayFormat.FormatString = "c2"
        colPrjMaContBilled.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaContBilled.FieldName = "PrjMaContBilled"
        colPrjMaContBilled.MinWidth = 23
        colPrjMaContBilled.Name = "colPrjMaContBilled"
        colPrjMaContBilled.OptionsColumn.AllowEdit = False
        colPrjMaContBilled.Tag = "11"
        colPrjMaContBilled.Width = 87
        ' 
        ' colPrjMaContPrice
        ' 
        colPrjMaContPrice.AppearanceCell.Options.UseTextOptions = True
        colPrjMaContPrice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaContPrice.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaContPrice.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaContPrice.Caption = "Total Contract Price"
        colPrjMaContPrice.DisplayFormat.FormatString = "c2"
        colPrjMaContPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaContPrice.FieldName = "PrjMaContPrice"
        colPrjMaContPrice.MinWidth = 23
        colPrjMaContPrice.Name = "colPrjMaContPrice"
        colPrjMaContPrice.OptionsColumn.AllowEdit = False
        colPrjMaContPrice.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PrjMaContPrice", "SUM={0:c2}")})
        colPrjMaContPrice.Tag = "11"
        colPrjMaContPrice.ToolTip = "Original Contract Price plus Approved Change Orders"
        colPrjMaContPrice.Width = 224
        ' 
        ' colPrjMaContPriceOriginal
        ' 
        colPrjMaContPriceOriginal.AppearanceCell.Options.UseTextOptions = True
        colPrjMaContPriceOriginal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaContPriceOriginal.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaContPriceOriginal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaContPriceOriginal.Caption = "Original Contract Price"
        colPrjMaContPriceOriginal.DisplayFormat.FormatString = "c2"
        colPrjMaContPriceOriginal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaContPriceOriginal.FieldName = "PrjMaContPriceOriginal"
        colPrjMaContPriceOriginal.MinWidth = 23
        colPrjMaContPriceOriginal.Name = "colPrjMaContPriceOriginal"
        colPrjMaContPriceOriginal.OptionsColumn.AllowEdit = False
        colPrjMaContPriceOriginal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PrjMaContPriceOriginal", "SUM={0:c2}")})
        colPrjMaContPriceOriginal.Tag = "11"
        colPrjMaContPriceOriginal.Width = 171
        ' 
        ' colPrjMaContract
        ' 
        colPrjMaContract.Caption = "Contract"
        colPrjMaContract.FieldName = "PrjMaContract"
        colPrjMaContract.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        colPrjMaContract.MinWidth = 23
        colPrjMaContract.Name = "colPrjMaContract"
        colPrjMaContract.Width = 87
        ' 
        ' colPrjMaContRem
        ' 
        colPrjMaContRem.AppearanceCell.Options.UseTextOptions = True
        colPrjMaContRem.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaContRem.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaContRem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaContRem.Caption = "Contract Remaining"
        colPrjMaContRem.DisplayFormat.FormatString = "c2"
        colPrjMaContRem.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaContRem.FieldName = "PrjMaContRem"
        colPrjMaContRem.MinWidth = 23
        colPrjMaContRem.Name = "colPrjMaContRem"
        colPrjMaContRem.Tag = "11"
        colPrjMaContRem.Width = 87
        ' 
        ' colPrjMaDirCost
        ' 
        colPrjMaDirCost.AppearanceCell.Options.UseTextOptions = True
        colPrjMaDirCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCost.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaDirCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCost.Caption = "Direct Cost"
        colPrjMaDirCost.DisplayFormat.FormatString = "c2"
        colPrjMaDirCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaDirCost.FieldName = "PrjMaDirCost"
        colPrjMaDirCost.MinWidth = 23
        colPrjMaDirCost.Name = "colPrjMaDirCost"
        colPrjMaDirCost.OptionsColumn.AllowEdit = False
        colPrjMaDirCost.Tag = "11"
        colPrjMaDirCost.Width = 133
        ' 
        ' colPrjMaDirCostEqp
        ' 
        colPrjMaDirCostEqp.AppearanceCell.Options.UseTextOptions = True
        colPrjMaDirCostEqp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostEqp.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaDirCostEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostEqp.Caption = "Direct Equipment Cost"
        colPrjMaDirCostEqp.DisplayFormat.FormatString = "c2"
        colPrjMaDirCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaDirCostEqp.FieldName = "PrjMaDirCostEqp"
        colPrjMaDirCostEqp.MinWidth = 23
        colPrjMaDirCostEqp.Name = "colPrjMaDirCostEqp"
        colPrjMaDirCostEqp.OptionsColumn.AllowEdit = False
        colPrjMaDirCostEqp.Tag = "11"
        colPrjMaDirCostEqp.Width = 87
        ' 
        ' colPrjMaDirCostLab
        ' 
        colPrjMaDirCostLab.AppearanceCell.Options.UseTextOptions = True
        colPrjMaDirCostLab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostLab.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaDirCostLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostLab.Caption = "Direct Labor Cost"
        colPrjMaDirCostLab.DisplayFormat.FormatString = "c2"
        colPrjMaDirCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaDirCostLab.FieldName = "PrjMaDirCostLab"
        colPrjMaDirCostLab.MinWidth = 23
        colPrjMaDirCostLab.Name = "colPrjMaDirCostLab"
        colPrjMaDirCostLab.OptionsColumn.AllowEdit = False
        colPrjMaDirCostLab.Tag = "11"
        colPrjMaDirCostLab.Width = 87
        ' 
        ' colPrjMaDirCostLabHr
        ' 
        colPrjMaDirCostLabHr.AppearanceCell.Options.UseTextOptions = True
        colPrjMaDirCostLabHr.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostLabHr.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaDirCostLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostLabHr.Caption = "Direct Man Hours"
        colPrjMaDirCostLabHr.DisplayFormat.FormatString = "n2"
        colPrjMaDirCostLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaDirCostLabHr.FieldName = "PrjMaDirCostLabHr"
        colPrjMaDirCostLabHr.MinWidth = 23
        colPrjMaDirCostLabHr.Name = "colPrjMaDirCostLabHr"
        colPrjMaDirCostLabHr.OptionsColumn.AllowEdit = False
        colPrjMaDirCostLabHr.Tag = "11"
        colPrjMaDirCostLabHr.Width = 87
        ' 
        ' colPrjMaDirCostMat
        ' 
        colPrjMaDirCostMat.AppearanceCell.Options.UseTextOptions = True
        colPrjMaDirCostMat.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostMat.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaDirCostMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostMat.Caption = "Direct Material Cost"
        colPrjMaDirCostMat.DisplayFormat.FormatString = "c2"
        colPrjMaDirCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaDirCostMat.FieldName = "PrjMaDirCostMat"
        colPrjMaDirCostMat.MinWidth = 23
        colPrjMaDirCostMat.Name = "colPrjMaDirCostMat"
        colPrjMaDirCostMat.OptionsColumn.AllowEdit = False
        colPrjMaDirCostMat.Tag = "11"
        colPrjMaDirCostMat.Width = 87
        ' 
        ' colPrjMaDirCostOth
        ' 
        colPrjMaDirCostOth.AppearanceCell.Options.UseTextOptions = True
        colPrjMaDirCostOth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostOth.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaDirCostOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostOth.Caption = "Direct Other Cost"
        colPrjMaDirCostOth.DisplayFormat.FormatString = "c2"
        colPrjMaDirCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaDirCostOth.FieldName = "PrjMaDirCostOth"
        colPrjMaDirCostOth.MinWidth = 23
        colPrjMaDirCostOth.Name = "colPrjMaDirCostOth"
        colPrjMaDirCostOth.OptionsColumn.AllowEdit = False
        colPrjMaDirCostOth.Tag = "11"
        colPrjMaDirCostOth.Width = 87
        ' 
        ' colPrjMaDirCostSub
        ' 
        colPrjMaDirCostSub.AppearanceCell.Options.UseTextOptions = True
        colPrjMaDirCostSub.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostSub.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaDirCostSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostSub.Caption = "Direct Sub Cost"
        colPrjMaDirCostSub.DisplayFormat.FormatString = "c2"
        colPrjMaDirCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaDirCostSub.FieldName = "PrjMaDirCostSub"
        colPrjMaDirCostSub.MinWidth = 23
        colPrjMaDirCostSub.Name = "colPrjMaDirCostSub"
        colPrjMaDirCostSub.OptionsColumn.AllowEdit = False
        colPrjMaDirCostSub.Tag = "11"
        colPrjMaDirCostSub.Width = 87
        ' 
        ' colPrjMaDur
        ' 
        colPrjMaDur.Caption = "Duration"
        colPrjMaDur.FieldName = "PrjMaDur"
        colPrjMaDur.MinWidth = 23
        colPrjMaDur.Name = "colPrjMaDur"
        colPrjMaDur.Width = 87
        ' 
        ' colPrjMaDurTy
        ' 
        colPrjMaDurTy.Caption = "Duration Type"
        colPrjMaDurTy.FieldName = "PrjMaDurTy"
        colPrjMaDurTy.MinWidth = 23
        colPrjMaDurTy.Name = "colPrjMaDurTy"
        colPrjMaDurTy.Width = 87
        ' 
        ' colPrjMaEstAssId
        ' 
        colPrjMaEstAssId.Caption = "Support Estimator"
        colPrjMaEstAssId.FieldName = "PrjMaEstAssId"
        colPrjMaEstAssId.MinWidth = 23
        colPrjMaEstAssId.Name = "colPrjMaEstAssId"
        colPrjMaEstAssId.Width = 87
        ' 
        ' colPrjMaEstFee
        ' 
        colPrjMaEstFee.Caption = "Estimated Fee"
        colPrjMaEstFee.DisplayFormat.FormatString = "c2"
        colPrjMaEstFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstFee.FieldName = "PrjMaEstFee"
        colPrjMaEstFee.MinWidth = 23
        colPrjMaEstFee.Name = "colPrjMaEstFee"
        colPrjMaEstFee.OptionsColumn.AllowEdit = False
        colPrjMaEstFee.Tag = "11"
        colPrjMaEstFee.Width = 131
        ' 
        ' colPrjMaEstId
        ' 
        colPrjMaEstId.Caption = "Lead Estimator"
        colPrjMaEstId.FieldName = "PrjMaEstId"
        colPrjMaEstId.MinWidth = 23
        colPrjMaEstId.Name = "colPrjMaEstId"
        colPrjMaEstId.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        colPrjMaEstId.Width = 87
        ' 
        ' colPrjMaEstMargin
        ' 
        colPrjMaEstMargin.Caption = "Estimated Margin"
        colPrjMaEstMargin.DisplayFormat.FormatString = "{0:p2}"
        colPrjMaEstMargin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstMargin.FieldName = "PrjMaEstMargin"
        colPrjMaEstMargin.MinWidth = 23
        colPrjMaEstMargin.Name = "colPrjMaEstMargin"
        colPrjMaEstMargin.OptionsColumn.AllowEdit = False
        colPrjMaEstMargin.OptionsColumn.ReadOnly = True
        colPrjMaEstMargin.Tag = "11"
        colPrjMaEstMargin.Width = 131
        ' 
        ' colPrjMaEstVal
        ' 
        colPrjMaEstVal.AppearanceCell.Options.UseTextOptions = True
        colPrjMaEstVal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaEstVal.Caption = "Estimated Value"
        colPrjMaEstVal.DisplayFormat.FormatString = "c2"
        colPrjMaEstVal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstVal.FieldName = "PrjMaEstVal"
        colPrjMaEstVal.MinWidth = 23
        colPrjMaEstVal.Name = "colPrjMaEstVal"
        colPrjMaEstVal.Width = 255
        ' 
        ' colPrjMaLender
        ' 
        colPrjMaLender.Caption = "Lender"
        colPrjMaLender.FieldName = "PrjMaLender"
        colPrjMaLender.MinWidth = 23
        colPrjMaLender.Name = "colPrjMaLender"
        colPrjMaLender.Width = 87
        ' 
        ' colPrjMaLiqDam
        ' 
        colPrjMaLiqDam.Caption = "Liquidated Damages"
        colPrjMaLiqDam.FieldName = "PrjMaLiqDam"
        colPrjMaLiqDam.MinWidth = 23
        colPrjMaLiqDam.Name = "colPrjMaLiqDam"
        colPrjMaLiqDam.Width = 87
        ' 
        ' colPrjMaLoc
        ' 
        colPrjMaLoc.Caption = "Location/Address"
        colPrjMaLoc.FieldName = "PrjMaLoc"
        colPrjMaLoc.MinWidth = 23
        colPrjMaLoc.Name = "colPrjMaLoc"
        colPrjMaLoc.OptionsEditForm.StartNewRow = True
        colPrjMaLoc.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        colPrjMaLoc.Width = 285
        ' 
        ' colPrjMaLocCity
        ' 
        colPrjMaLocCity.Caption = "City"
        colPrjMaLocCity.FieldName = "PrjMaLocCity"
        colPrjMaLocCity.MinWidth = 23
        colPrjMaLocCity.Name = "colPrjMaLocCity"
        colPrjMaLocCity.Width = 87
        ' 
        ' colPrjMaLocGoogle
        ' 
        colPrjMaLocGoogle.Caption = "Map Link"
        colPrjMaLocGoogle.FieldName = "PrjMaLocGoogle"
        colPrjMaLocGoogle.MinWidth = 23
        colPrjMaLocGoogle.Name = "colPrjMaLocGoogle"
        colPrjMaLocGoogle.Width = 87
        ' 
        ' colPrjMaLocParcel
        ' 
        colPrjMaLocParcel.Caption = "Parcel"
        colPrjMaLocParcel.FieldName = "PrjMaLocParcel"
        colPrjMaLocParcel.MinWidth = 23
        colPrjMaLocParcel.Name = "colPrjMaLocParcel"
        colPrjMaLocParcel.Width = 87
        ' 
        ' colPrjMaLocState
        ' 
        colPrjMaLocState.AppearanceCell.Options.UseTextOptions = True
        colPrjMaLocState.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaLocState.Caption = "State"
        colPrjMaLocState.FieldName = "PrjMaLocState"
        colPrjMaLocState.MinWidth = 23
        colPrjMaLocState.Name = "colPrjMaLocState"
        colPrjMaLocState.Width = 87
        ' 
        ' colPrjMaLocZip
        ' 
        colPrjMaLocZip.AppearanceCell.Options.UseTextOptions = True
        colPrjMaLocZip.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaLocZip.Caption = "Zip Code"
        colPrjMaLocZip.FieldName = "PrjMaLocZip"
        colPrjMaLocZip.MinWidth = 23
        colPrjMaLocZip.Name = "colPrjMaLocZip"
        colPrjMaLocZip.Width = 87
        ' 
        ' colPrjMaNo
        ' 
        colPrjMaNo.Caption = "Notes"
        colPrjMaNo.FieldName = "PrjMaNo"
        colPrjMaNo.MinWidth = 23
        colPrjMaNo.Name = "colPrjMaNo"
        colPrjMaNo.Width = 87
        ' 
        ' colPrjMaOhCost
        ' 
        colPrjMaOhCost.AppearanceCell.Options.UseTextOptions = True
        colPrjMaOhCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOhCost.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaOhCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOhCost.Caption = "OH Cost"
        colPrjMaOhCost.DisplayFormat.FormatString = "c2"
        colPrjMaOhCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaOhCost.FieldName = "PrjMaOhCost"
        colPrjMaOhCost.MinWidth = 23
        colPrjMaOhCost.Name = "colPrjMaOhCost"
        colPrjMaOhCost.OptionsColumn.AllowEdit = False
        colPrjMaOhCost.Tag = "11"
        colPrjMaOhCost.Width = 143
        ' 
        ' colPrjMaOwn
        ' 
        colPrjMaOwn.Caption = "Owner"
        colPrjMaOwn.FieldName = "PrjMaOwn"
        colPrjMaOwn.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        colPrjMaOwn.MinWidth = 23
        colPrjMaOwn.Name = "colPrjMaOwn"
        colPrjMaOwn.Width = 301
        ' 
        ' colPrjMaOwnNu
        ' 
        colPrjMaOwnNu.AppearanceCell.Options.UseTextOptions = True
        colPrjMaOwnNu.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOwnNu.Caption = "Owner Prj No."
        colPrjMaOwnNu.FieldName = "PrjMaOwnNu"
        colPrjMaOwnNu.MinWidth = 23
        colPrjMaOwnNu.Name = "colPrjMaOwnNu"
        colPrjMaOwnNu.Width = 265
        ' 
        ' colPrjMaPlanRoomLink
        ' 
        colPrjMaPlanRoomLink.Caption = "Plan Room Link"
        colPrjMaPlanRoomLink.FieldName = "PrjMaPlanRoomLink"
        colPrjMaPlanRoomLink.MinWidth = 23
        colPrjMaPlanRoomLink.Name = "colPrjMaPlanRoomLink"
        colPrjMaPlanRoomLink.Width = 87
        ' 
        ' colPrjMaPreBidDate
        ' 
        colPrjMaPreBidDate.Caption = "Pre-Bid Date-Time"
        colPrjMaPreBidDate.ColumnEdit = repDateTimeEdit
        colPrjMaPreBidDate.DisplayFormat.FormatString = "MM/d/yyyy hh:mm tt"
        colPrjMaPreBidDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        colPrjMaPreBidDate.FieldName = "PrjMaPreBidDate"
        colPrjMaPreBidDate.MinWidth = 23
        colPrjMaPreBidDate.Name = "colPrjMaPreBidDate"
        colPrjMaPreBidDate.Width = 87
        ' 
        ' colPrjMaPreBidMan
        ' 
        colPrjMaPreBidMan.Caption = "Pre-Bid Mandatory"
        colPrjMaPreBidMan.FieldName = "PrjMaPreBidMan"
        colPrjMaPreBidMan.MinWidth = 23
        colPrjMaPreBidMan.Name = "colPrjMaPreBidMan"
        colPrjMaPreBidMan.Width = 87
        ' 
        ' colPrjMaPrjManId
        ' 
        colPrjMaPrjManId.Caption = "Project Manager"
        colPrjMaPrjManId.FieldName = "PrjMaPrjManId"
        colPrjMaPrjManId.MinWidth = 23
        colPrjMaPrjManId.Name = "colPrjMaPrjManId"
        colPrjMaPrjManId.Width = 87
        ' 
        ' colPrjMaRetDef
        ' 
        colPrjMaRetDef.Caption = "Retention"
        colPrjMaRetDef.FieldName = "PrjMaRetDef"
        colPrjMaRetDef.MinWidth = 23
        colPrjMaRetDef.Name = "colPrjMaRetDef"
        colPrjMaRetDef.Width = 87
        ' 
        ' colPrjMaRetTotal
        ' 
        colPrjMaRetTotal.Caption = "Retention Amount"
        colPrjMaRetTotal.DisplayFormat.FormatString = "c2"
        colPrjMaRetTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaRetTotal.FieldName = "PrjMaRetTotal"
        colPrjMaRetTotal.MinWidth = 23
        colPrjMaRetTotal.Name = "colPrjMaRetTotal"
        colPrjMaRetTotal.Width = 87
        ' 
        ' colPrjMaSchEndDate
        ' 
        colPrjMaSchEndDate.Caption = "Sched Finish Date"
        colPrjMaSchEndDate.FieldName = "PrjMaSchEndDate"
        colPrjMaSchEndDate.MinWidth = 23
        colPrjMaSchEndDate.Name = "colPrjMaSchEndDate"
        colPrjMaSchEndDate.Width = 87
        ' 
        ' colPrjMaSchStartDate
        ' 
        colPrjMaSchStartDate.Caption = "Sched Start Date"
        colPrjMaSchStartDate.FieldName = "PrjMaSchStartDate"
        colPrjMaSchStartDate.MinWidth = 23
        colPrjMaSchStartDate.Name = "colPrjMaSchStartDate"
        colPrjMaSchStartDate.Width = 87
        ' 
        ' colPrjMaSco
        ' 
        colPrjMaSco.Caption = "Project Scope"
        colPrjMaSco.ColumnEdit = RepositoryItemMemoExEdit1
        colPrjMaSco.FieldName = "PrjMaSco"
        colPrjMaSco.MinWidth = 23
        colPrjMaSco.Name = "colPrjMaSco"
        colPrjMaSco.Width = 87
        ' 
        ' RepositoryItemMemoExEdit1
        ' 
        RepositoryItemMemoExEdit1.AutoHeight = False
        RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        ' 
        ' colPrjMaTargetMarkup
        ' 
        colPrjMaTargetMarkup.AppearanceCell.Options.UseTextOptions = True
        colPrjMaTargetMarkup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaTargetMarkup.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaTargetMarkup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaTargetMarkup.Caption = "Target Markup"
        colPrjMaTargetMarkup.DisplayFormat.FormatString = "{0:p0} "
        colPrjMaTargetMarkup.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaTargetMarkup.FieldName = "PrjMaTarget"
        colPrjMaTargetMarkup.MinWidth = 23
        colPrjMaTargetMarkup.Name = "colPrjMaTargetMarkup"
        colPrjMaTargetMarkup.OptionsColumn.ReadOnly = True
        colPrjMaTargetMarkup.Tag = "11"
        colPrjMaTargetMarkup.Width = 105
        ' 
        ' colPrjMaTargetFee
        ' 
        colPrjMaTargetFee.AppearanceCell.Options.UseTextOptions = True
        colPrjMaTargetFee.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaTargetFee.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaTargetFee.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaTargetFee.Caption = "Target Fee"
        colPrjMaTargetFee.DisplayFormat.FormatString = "c2"
        colPrjMaTargetFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaTargetFee.FieldName = "PrjMaTargetFee"
        colPrjMaTargetFee.MinWidth = 23
        colPrjMaTargetFee.Name = "colPrjMaTargetFee"
        colPrjMaTargetFee.OptionsColumn.ReadOnly = True
        colPrjMaTargetFee.Tag = "11"
        colPrjMaTargetFee.Width = 122
        ' 
        ' colPrjMaTargetPrice
        ' 
        colPrjMaTargetPrice.AppearanceCell.Options.UseTextOptions = True
        colPrjMaTargetPrice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaTargetPrice.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaTargetPrice.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaTargetPrice.Caption = "Target Price"
        colPrjMaTargetPrice.DisplayFormat.FormatString = "c2"
        colPrjMaTargetPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaTargetPrice.FieldName = "PrjMaTargetPrice"
        colPrjMaTargetPrice.MinWidth = 23
        colPrjMaTargetPrice.Name = "colPrjMaTargetPrice"
        colPrjMaTargetPrice.OptionsColumn.ReadOnly = True
        colPrjMaTargetPrice.Tag = "11"
        colPrjMaTargetPrice.Width = 128
        ' 
        ' colPrjMaTotCost
        ' 
        colPrjMaTotCost.AppearanceCell.Options.UseTextOptions = True
        colPrjMaTotCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaTotCost.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaTotCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaTotCost.Caption = "Estimated Total Cost"
        colPrjMaTotCost.DisplayFormat.FormatString = "c2"
        colPrjMaTotCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaTotCost.FieldName = "PrjMaTotCost"
        colPrjMaTotCost.MinWidth = 23
        colPrjMaTotCost.Name = "colPrjMaTotCost"
        colPrjMaTotCost.OptionsColumn.AllowEdit = False
        colPrjMaTotCost.Tag = "11"
        colPrjMaTotCost.Width = 164
        ' 
        ' colPrjPayItemLockPw
        ' 
        colPrjPayItemLockPw.Caption = "Pay Item Lock Password"
        colPrjPayItemLockPw.FieldName = "PrjPayItemLockPw"
        colPrjPayItemLockPw.MinWidth = 23
        colPrjPayItemLockPw.Name = "colPrjPayItemLockPw"
        colPrjPayItemLockPw.OptionsColumn.ReadOnly = True
        colPrjPayItemLockPw.Tag = "11"
        colPrjPayItemLockPw.Width = 87
        ' 
        ' colPrjPlStId
        ' 
        colPrjPlStId.Caption = "Plan Status"
        colPrjPlStId.FieldName = "PrjPlStId"
        colPrjPlStId.MinWidth = 23
        colPrjPlStId.Name = "colPrjPlStId"
        colPrjPlStId.Width = 87
        ' 
        ' colPrjStateId
        ' 
        colPrjStateId.Caption = "Project Stage"
        colPrjStateId.FieldName = "PrjStateId"
        colPrjStateId.MinWidth = 23
        colPrjStateId.Name = "colPrjStateId"
        colPrjStateId.Width = 87
        ' 
        ' colAlvariaCrBy
        ' 
        colAlvariaCrBy.Caption = "Created By"
        colAlvariaCrBy.FieldName = "AlvariaCrBy"
        colAlvariaCrBy.MinWidth = 23
        colAlvariaCrBy.Name = "colAlvariaCrBy"
        colAlvariaCrBy.Width = 87
        ' 
        ' colAlvariaCrByDa
        ' 
        colAlvariaCrByDa.Caption = "Created"
        colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        colAlvariaCrByDa.MinWidth = 23
        colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        colAlvariaCrByDa.Width = 87
        ' 
        ' colAlvariaMoBy
        ' 
        colAlvariaMoBy.Caption = "Modified By"
        colAlvariaMoBy.FieldName = "AlvariaMoBy"
        colAlvariaMoBy.MinWidth = 23
        colAlvariaMoBy.Name = "colAlvariaMoBy"
        colAlvariaMoBy.Width = 87
        ' 
        ' colAlvariaMoByDa
        ' 
        colAlvariaMoByDa.Caption = "Modified "
        colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        colAlvariaMoByDa.MinWidth = 23
        colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        colAlvariaMoByDa.Width = 87
        ' 
        ' colPrjMaOhCostLab
        ' 
        colPrjMaOhCostLab.AppearanceCell.Options.UseTextOptions = True
        colPrjMaOhCostLab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaOhCostLab.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaOhCostLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOhCostLab.Caption = "OH Labor"
        colPrjMaOhCostLab.DisplayFormat.FormatString = "c2"
        colPrjMaOhCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaOhCostLab.FieldName = "PrjMaOhCostLab"
        colPrjMaOhCostLab.Name = "colPrjMaOhCostLab"
        colPrjMaOhCostLab.OptionsColumn.AllowEdit = False
        colPrjMaOhCostLab.Tag = "11"
        ' 
        ' colPrjMaOhCostLabHr
        ' 
        colPrjMaOhCostLabHr.AppearanceCell.Options.UseTextOptions = True
        colPrjMaOhCostLabHr.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOhCostLabHr.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaOhCostLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOhCostLabHr.Caption = "OH Labor Hours"
        colPrjMaOhCostLabHr.DisplayFormat.FormatString = "n2"
        colPrjMaOhCostLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaOhCostLabHr.FieldName = "PrjMaOhCostLabHr"
        colPrjMaOhCostLabHr.Name = "colPrjMaOhCostLabHr"
        colPrjMaOhCostLabHr.OptionsColumn.AllowEdit = False
        colPrjMaOhCostLabHr.Tag = "11"
        ' 
        ' colPrjMaOhCostMat
        ' 
        colPrjMaOhCostMat.AppearanceCell.Options.UseTextOptions = True
        colPrjMaOhCostMat.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaOhCostMat.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaOhCostMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOhCostMat.Caption = "OH Materials"
        colPrjMaOhCostMat.DisplayFormat.FormatString = "c2"
        colPrjMaOhCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaOhCostMat.FieldName = "PrjMaOhCostMat"
        colPrjMaOhCostMat.Name = "colPrjMaOhCostMat"
        colPrjMaOhCostMat.OptionsColumn.AllowEdit = False
        colPrjMaOhCostMat.Tag = "11"
        ' 
        ' colPrjMaOhCostEqp
        ' 
        colPrjMaOhCostEqp.AppearanceCell.Options.UseTextOptions = True
        colPrjMaOhCostEqp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaOhCostEqp.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaOhCostEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOhCostEqp.Caption = "OH Equipment"
        colPrjMaOhCostEqp.DisplayFormat.FormatString = "c2"
        colPrjMaOhCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaOhCostEqp.FieldName = "PrjMaOhCostEqp"
        colPrjMaOhCostEqp.Name = "colPrjMaOhCostEqp"
        colPrjMaOhCostEqp.OptionsColumn.AllowEdit = False
        colPrjMaOhCostEqp.Tag = "11"
        ' 
        ' colPrjMaOhCostSub
        ' 
        colPrjMaOhCostSub.AppearanceCell.Options.UseTextOptions = True
        colPrjMaOhCostSub.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaOhCostSub.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaOhCostSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOhCostSub.Caption = "OH Subs"
        colPrjMaOhCostSub.DisplayFormat.FormatString = "c2"
        colPrjMaOhCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaOhCostSub.FieldName = "PrjMaOhCostSub"
        colPrjMaOhCostSub.Name = "colPrjMaOhCostSub"
        colPrjMaOhCostSub.OptionsColumn.AllowEdit = False
        colPrjMaOhCostSub.Tag = "11"
        ' 
        ' colPrjMaOhCostOth
        ' 
        colPrjMaOhCostOth.AppearanceCell.Options.UseTextOptions = True
        colPrjMaOhCostOth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaOhCostOth.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaOhCostOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOhCostOth.Caption = "OH Other"
        colPrjMaOhCostOth.DisplayFormat.FormatString = "c2"
        colPrjMaOhCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaOhCostOth.FieldName = "PrjMaOhCostOth"
        colPrjMaOhCostOth.Name = "colPrjMaOhCostOth"
        colPrjMaOhCostOth.OptionsColumn.AllowEdit = False
        colPrjMaOhCostOth.Tag = "11"
        ' 
        ' colPrjMaEstCostLab
        ' 
        colPrjMaEstCostLab.AppearanceCell.Options.UseTextOptions = True
        colPrjMaEstCostLab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaEstCostLab.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaEstCostLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaEstCostLab.Caption = "Est Labor"
        colPrjMaEstCostLab.DisplayFormat.FormatString = "c2"
        colPrjMaEstCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstCostLab.FieldName = "PrjMaEstCostLab"
        colPrjMaEstCostLab.Name = "colPrjMaEstCostLab"
        colPrjMaEstCostLab.OptionsColumn.AllowEdit = False
        colPrjMaEstCostLab.Tag = "11"
        ' 
        ' colPrjMaEstCostLabHr
        ' 
        colPrjMaEstCostLabHr.AppearanceCell.Options.UseTextOptions = True
        colPrjMaEstCostLabHr.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaEstCostLabHr.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaEstCostLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaEstCostLabHr.Caption = "Est Labor Hrs"
        colPrjMaEstCostLabHr.DisplayFormat.FormatString = "n2"
        colPrjMaEstCostLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstCostLabHr.FieldName = "PrjMaEstCostLabHr"
        colPrjMaEstCostLabHr.Name = "colPrjMaEstCostLabHr"
        colPrjMaEstCostLabHr.OptionsColumn.AllowEdit = False
        colPrjMaEstCostLabHr.Tag = "11"
        ' 
        ' colPrjMaEstCostMat
        ' 
        colPrjMaEstCostMat.AppearanceCell.Options.UseTextOptions = True
        colPrjMaEstCostMat.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaEstCostMat.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaEstCostMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaEstCostMat.Caption = "Est Materials"
        colPrjMaEstCostMat.DisplayFormat.FormatString = "c2"
        colPrjMaEstCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstCostMat.FieldName = "PrjMaEstCostMat"
        colPrjMaEstCostMat.Name = "colPrjMaEstCostMat"
        colPrjMaEstCostMat.OptionsColumn.AllowEdit = False
        colPrjMaEstCostMat.Tag = "11"
        ' 
        ' colPrjMaEstCostEqp
        ' 
        colPrjMaEstCostEqp.AppearanceCell.Options.UseTextOptions = True
        colPrjMaEstCostEqp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaEstCostEqp.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaEstCostEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaEstCostEqp.Caption = "Est Equipment"
        colPrjMaEstCostEqp.DisplayFormat.FormatString = "c2"
        colPrjMaEstCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstCostEqp.FieldName = "PrjMaEstCostEqp"
        colPrjMaEstCostEqp.Name = "colPrjMaEstCostEqp"
        colPrjMaEstCostEqp.OptionsColumn.AllowEdit = False
        colPrjMaEstCostEqp.Tag = "11"
        ' 
        ' colPrjMaEstCostSub
        ' 
        colPrjMaEstCostSub.AppearanceCell.Options.UseTextOptions = True
        colPrjMaEstCostSub.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaEstCostSub.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaEstCostSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaEstCostSub.Caption = "Est Subs"
        colPrjMaEstCostSub.DisplayFormat.FormatString = "c2"
        colPrjMaEstCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstCostSub.FieldName = "PrjMaEstCostSub"
        colPrjMaEstCostSub.Name = "colPrjMaEstCostSub"
        colPrjMaEstCostSub.OptionsColumn.AllowEdit = False
        colPrjMaEstCostSub.Tag = "11"
        ' 
        ' colPrjMaEstCostOth
        ' 
        colPrjMaEstCostOth.AppearanceCell.Options.UseTextOptions = True
        colPrjMaEstCostOth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaEstCostOth.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaEstCostOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaEstCostOth.Caption = "Est Other "
        colPrjMaEstCostOth.DisplayFormat.FormatString = "c2"
        colPrjMaEstCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstCostOth.FieldName = "PrjMaEstCostOth"
        colPrjMaEstCostOth.Name = "colPrjMaEstCostOth"
        colPrjMaEstCostOth.OptionsColumn.AllowEdit = False
        colPrjMaEstCostOth.Tag = "11"
        ' 
        ' colPrjMaContractDate
        ' 
        colPrjMaContractDate.Caption = "Contract Date"
        colPrjMaContractDate.FieldName = "PrjMaContractDate"
        colPrjMaContractDate.Name = "colPrjMaContractDate"
        ' 
        ' colPrjMaAccId
        ' 
        colPrjMaAccId.Caption = "Accounting Prj No."
        colPrjMaAccId.FieldName = "PrjMaAccId"
        colPrjMaAccId.MinWidth = 23
        colPrjMaAccId.Name = "colPrjMaAccId"
        colPrjMaAccId.Width = 87
        ' 
        ' colPrjPriority
        ' 
        colPrjPriority.Caption = "Priority"
        colPrjPriority.FieldName = "PrjPriority"
        colPrjPriority.Name = "colPrjPriority"
        ' 
        ' colPrjSoftCost
        ' 
        colPrjSoftCost.Caption = "Soft Cost"
        colPrjSoftCost.DisplayFormat.FormatString = "c2"
        colPrjSoftCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjSoftCost.FieldName = "PrjSoftCost"
        colPrjSoftCost.Name = "colPrjSoftCost"
        colPrjSoftCost.OptionsColumn.ReadOnly = True
        colPrjSoftCost.Tag = "11"
        ' 
        ' colPrjBidLow
        ' 
        colPrjBidLow.Caption = "Low Bid"
        colPrjBidLow.DisplayFormat.FormatString = "c2"
        colPrjBidLow.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjBidLow.FieldName = "PrjBidLow"
        colPrjBidLow.Name = "colPrjBidLow"
        ' 
        ' colPrjBidAvg
        ' 
        colPrjBidAvg.Caption = "Avg Bid"
        colPrjBidAvg.DisplayFormat.FormatString = "c2"
        colPrjBidAvg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjBidAvg.FieldName = "PrjBidAvg"
        colPrjBidAvg.Name = "colPrjBidAvg"
        ' 
        ' colPrjBidders
        ' 
        colPrjBidders.Caption = "No. of Bidders"
        colPrjBidders.DisplayFormat.FormatString = "n0"
        colPrjBidders.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjBidders.FieldName = "PrjBidders"
        colPrjBidders.Name = "colPrjBidders"
        ' 
        ' colItDirId
        ' 
        colItDirId.Caption = "Directory"
        colItDirId.FieldName = "ItDirId"
        colItDirId.Name = "colItDirId"
        colItDirId.OptionsColumn.ReadOnly = True
        ' 
        ' colAddenda
        ' 
        colAddenda.AppearanceCell.Options.UseTextOptions = True
        colAddenda.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colAddenda.AppearanceHeader.Options.UseTextOptions = True
        colAddenda.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colAddenda.Caption = "Addenda"
        colAddenda.FieldName = "Addenda"
        colAddenda.Name = "colAddenda"
        ' 
        ' colMapBookId
        ' 
        colMapBookId.Caption = "Map Book Id"
        colMapBookId.FieldName = "MapBookId"
        colMapBookId.Name = "colMapBookId"
        ' 
        ' colLocationCoordinates
        ' 
        colLocationCoordinates.Caption = "Location Coordinates"
        colLocationCoordinates.FieldName = "LocationCoordinates"
        colLocationCoordinates.Name = "colLocationCoordinates"
        colLocationCoordinates.OptionsColumn.ReadOnly = True
        ' 
        ' RepositoryItemCheckEdit1
        ' 
        RepositoryItemCheckEdit1.AutoHeight = False
        RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        RepositoryItemCheckEdit1.ValueUnchecked = True
        ' 
        ' popProject
        ' 
        popProject.ItemLinks.Add(btnPrjAddNew)
        popProject.ItemLinks.Add(btnPrjCostModel)
        popProject.ItemLinks.Add(btnOpenProject)
        popProject.ItemLinks.Add(btnProposals)
        popProject.ItemLinks.Add(btnProjectFolder)
        popProject.ItemLinks.Add(btnPlanRoom)
        popProject.ItemLinks.Add(btnMapLink)
        popProject.ItemLinks.Add(BarSubItem2)
        popProject.Name = "popProject"
        popProject.Ribbon = RibbonControl1
        ' 
        ' btnViewOnMap
        ' 
        btnViewOnMap.Caption = "View on Map"
        btnViewOnMap.Id = 124
        btnViewOnMap.ImageOptions.SvgImage = CType(resources.GetObject("btnViewOnMap.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnViewOnMap.Name = "btnViewOnMap"
        ' 
        ' frmPrjUser
        ' 
        Appearance.Options.UseFont = True
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1388, 716)
        Controls.Add(pnlPrjGrid)
        Controls.Add(SidePanel1)
        Controls.Add(RibbonControl1)
        IconOptions.Image = CType(resources.GetObject("frmPrjUser.IconOptions.Image"), Image)
        Margin = New Padding(2, 4, 2, 4)
        Name = "frmPrjUser"
        Ribbon = RibbonControl1
        Tag = "Projects"
        Text = "Projects"
        CType(RibbonControl1, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemLookUpEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(radGroupLayoutType, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemDateEdit2.CalendarTimeProperties, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemDateEdit2, ComponentModel.ISupportInitialize).EndInit()
        CType(nbcProjects, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemRadioGroup2, ComponentModel.ISupportInitialize).EndInit()
        SidePanel1.ResumeLayout(False)
        CType(pnlPrjGrid, ComponentModel.ISupportInitialize).EndInit()
        pnlPrjGrid.ResumeLayout(False)
        CType(grcProjects, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvProjects, ComponentModel.ISupportInitialize).EndInit()
        CType(repDateTimeEdit.CalendarTimeProperties, ComponentModel.ISupportInitialize).EndInit()
        CType(repDateTimeEdit, ComponentModel.ISupportInitialize).EndInit()
        CType(repDateOnlyEdit.CalendarTimeProperties, ComponentModel.ISupportInitialize).EndInit()
        CType(repDateOnlyEdit, ComponentModel.ISupportInitialize).EndInit()
        CType(repTimeEdit, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemMemoExEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemCheckEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(popProject, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

End Class
