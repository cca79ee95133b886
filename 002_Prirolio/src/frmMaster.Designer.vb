Partial Class frmMaster
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim WaitFormIconOptions1 As DevExpress.XtraSplashScreen.SplashScreenManager = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, Nothing, True, True)
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmMaster))
        dockManager = New DevExpress.XtraBars.Docking.DockManager(components)
        tabbedView = New DevExpress.XtraBars.Docking2010.Views.Tabbed.TabbedView(components)
        documentManager = New DevExpress.XtraBars.Docking2010.DocumentManager(components)
        RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        btnAddressBook = New DevExpress.XtraBars.BarButtonItem()
        btnProjects = New DevExpress.XtraBars.BarButtonItem()
        btnBluestake = New DevExpress.XtraBars.BarButtonItem()
        btnSubmittals = New DevExpress.XtraBars.BarButtonItem()
        btnWorkOrders = New DevExpress.XtraBars.BarButtonItem()
        btnInvoices = New DevExpress.XtraBars.BarButtonItem()
        btnTimeEntry = New DevExpress.XtraBars.BarButtonItem()
        lblVersion = New DevExpress.XtraBars.BarStaticItem()
        btnIssue = New DevExpress.XtraBars.BarButtonItem()
        btnReleaseNotes = New DevExpress.XtraBars.BarButtonItem()
        btnGridLayouts = New DevExpress.XtraBars.BarButtonItem()
        btnUsers = New DevExpress.XtraBars.BarButtonItem()
        btnMySettings = New DevExpress.XtraBars.BarButtonItem()
        btnCompanySettings = New DevExpress.XtraBars.BarButtonItem()
        btnPrjStatus = New DevExpress.XtraBars.BarButtonItem()
        btnPrjFolders = New DevExpress.XtraBars.BarButtonItem()
        btnPrjTypes = New DevExpress.XtraBars.BarButtonItem()
        btnPrjStages = New DevExpress.XtraBars.BarButtonItem()
        btnEntities = New DevExpress.XtraBars.BarButtonItem()
        btnResources = New DevExpress.XtraBars.BarButtonItem()
        btnJetBidResources = New DevExpress.XtraBars.BarButtonItem()
        btnCostItems = New DevExpress.XtraBars.BarButtonItem()
        btnWorkTaskGroups = New DevExpress.XtraBars.BarButtonItem()
        btnPhases = New DevExpress.XtraBars.BarButtonItem()
        btnUm = New DevExpress.XtraBars.BarButtonItem()
        btnJetBidPayItems = New DevExpress.XtraBars.BarButtonItem()
        btnDashboards = New DevExpress.XtraBars.BarButtonItem()
        btnReports = New DevExpress.XtraBars.BarButtonItem()
        btnExceptions = New DevExpress.XtraBars.BarButtonItem()
        btnTesting = New DevExpress.XtraBars.BarButtonItem()
        SkinRibbonGalleryBarItem1 = New DevExpress.XtraBars.SkinRibbonGalleryBarItem()
        SkinPaletteRibbonGalleryBarItem1 = New DevExpress.XtraBars.SkinPaletteRibbonGalleryBarItem()
        btnPrjContactCategories = New DevExpress.XtraBars.BarButtonItem()
        btnPrjSubmittalStatus = New DevExpress.XtraBars.BarButtonItem()
        btnRfiStatus = New DevExpress.XtraBars.BarButtonItem()
        btnTaskStatus = New DevExpress.XtraBars.BarButtonItem()
        btnTaskTypes = New DevExpress.XtraBars.BarButtonItem()
        btnRFI = New DevExpress.XtraBars.BarButtonItem()
        btnRfqRes = New DevExpress.XtraBars.BarButtonItem()
        btnTasks = New DevExpress.XtraBars.BarButtonItem()
        btnTimeSheetAdmin = New DevExpress.XtraBars.BarButtonItem()
        btnRfqCostItems = New DevExpress.XtraBars.BarButtonItem()
        btnPrjRoles = New DevExpress.XtraBars.BarButtonItem()
        btnBlustakeStatus = New DevExpress.XtraBars.BarButtonItem()
        btnForms = New DevExpress.XtraBars.BarButtonItem()
        btnEmployees = New DevExpress.XtraBars.BarButtonItem()
        btnAssets = New DevExpress.XtraBars.BarButtonItem()
        btnAssetTree = New DevExpress.XtraBars.BarButtonItem()
        btnWorkOrderStatus = New DevExpress.XtraBars.BarButtonItem()
        btnDocuments = New DevExpress.XtraBars.BarButtonItem()
        btnSqlUpdates = New DevExpress.XtraBars.BarButtonItem()
        btnClientSettings = New DevExpress.XtraBars.BarButtonItem()
        btnWeeklyScheduling = New DevExpress.XtraBars.BarButtonItem()
        btnCostItemTrades = New DevExpress.XtraBars.BarButtonItem()
        btnScopes = New DevExpress.XtraBars.BarButtonItem()
        btnScopeGroups = New DevExpress.XtraBars.BarButtonItem()
        SkinPaletteDropDownButtonItem1 = New DevExpress.XtraBars.SkinPaletteDropDownButtonItem()
        SkinDropDownButtonItem1 = New DevExpress.XtraBars.SkinDropDownButtonItem()
        SkinPaletteDropDownButtonItem2 = New DevExpress.XtraBars.SkinPaletteDropDownButtonItem()
        SkinRibbonGalleryBarItem2 = New DevExpress.XtraBars.SkinRibbonGalleryBarItem()
        SkinPaletteRibbonGalleryBarItem2 = New DevExpress.XtraBars.SkinPaletteRibbonGalleryBarItem()
        SkinDropDownButtonItem2 = New DevExpress.XtraBars.SkinDropDownButtonItem()
        SkinPaletteDropDownButtonItem3 = New DevExpress.XtraBars.SkinPaletteDropDownButtonItem()
        btnDataConnections = New DevExpress.XtraBars.BarButtonItem()
        SkinPaletteRibbonGalleryBarItem3 = New DevExpress.XtraBars.SkinPaletteRibbonGalleryBarItem()
        btnTestConnection = New DevExpress.XtraBars.BarButtonItem()
        btnPayItemHistory = New DevExpress.XtraBars.BarButtonItem()
        btnCostAccLib = New DevExpress.XtraBars.BarButtonItem()
        btnPriroLioScopeGroups = New DevExpress.XtraBars.BarButtonItem()
        btnPriroLioScopeLibrary = New DevExpress.XtraBars.BarButtonItem()
        btnPriroLioPayCostTrades = New DevExpress.XtraBars.BarButtonItem()
        btnColumnChooser = New DevExpress.XtraBars.BarButtonItem()
        btnShowGroupPanel = New DevExpress.XtraBars.BarButtonItem()
        btnHideGroupPanel = New DevExpress.XtraBars.BarButtonItem()
        btnClearSorting = New DevExpress.XtraBars.BarButtonItem()
        btnBestFit = New DevExpress.XtraBars.BarButtonItem()
        btnShowFindPanel = New DevExpress.XtraBars.BarButtonItem()
        btnHideFindPanel = New DevExpress.XtraBars.BarButtonItem()
        btnPrintGrid = New DevExpress.XtraBars.BarButtonItem()
        btnRefreshSystemData = New DevExpress.XtraBars.BarButtonItem()
        btnSageAssemblies = New DevExpress.XtraBars.BarButtonItem()
        btnShowAutoFilterRow = New DevExpress.XtraBars.BarButtonItem()
        btnPriroLioManuals = New DevExpress.XtraBars.BarButtonItem()
        btnMasterFormat = New DevExpress.XtraBars.BarButtonItem()
        btnSageItems = New DevExpress.XtraBars.BarButtonItem()
        mnuLayoutOptions = New DevExpress.XtraBars.BarSubItem()
        btnWrapHeaders = New DevExpress.XtraBars.BarButtonItem()
        btnDontWrapHeaders = New DevExpress.XtraBars.BarButtonItem()
        btnShowGroupColumns = New DevExpress.XtraBars.BarButtonItem()
        btnHideGroupColumns = New DevExpress.XtraBars.BarButtonItem()
        btnMultiCellSelect = New DevExpress.XtraBars.BarButtonItem()
        btnMultiSelectRow = New DevExpress.XtraBars.BarButtonItem()
        btnMultiSelectOn = New DevExpress.XtraBars.BarButtonItem()
        btnMultiSelectOff = New DevExpress.XtraBars.BarButtonItem()
        btnShowGroupByColumns = New DevExpress.XtraBars.BarButtonItem()
        btnFocusedRowOnSort = New DevExpress.XtraBars.BarButtonItem()
        btnZoomView = New DevExpress.XtraBars.BarButtonItem()
        btnStopWaitForm = New DevExpress.XtraBars.BarButtonItem()
        btnFuelLibrary = New DevExpress.XtraBars.BarButtonItem()
        btnExpenses = New DevExpress.XtraBars.BarButtonItem()
        btnHelp = New DevExpress.XtraBars.BarButtonItem()
        btnSupportTicket = New DevExpress.XtraBars.BarButtonItem()
        btnSoftCostLibrary = New DevExpress.XtraBars.BarButtonItem()
        btnMap = New DevExpress.XtraBars.BarButtonItem()
        btnPlanswift = New DevExpress.XtraBars.BarButtonItem()
        btnContacts = New DevExpress.XtraBars.BarButtonItem()
        lblUpdateLocation = New DevExpress.XtraBars.BarStaticItem()
        btnCostItemHistory = New DevExpress.XtraBars.BarButtonItem()
        btnUpdateLocation = New DevExpress.XtraBars.BarButtonItem()
        btnLogout = New DevExpress.XtraBars.BarButtonItem()
        btnSaveLayoutLocal = New DevExpress.XtraBars.BarButtonItem()
        btnPrirolioExceptions = New DevExpress.XtraBars.BarButtonItem()
        btnLocalExceptions = New DevExpress.XtraBars.BarButtonItem()
        btnClockout = New DevExpress.XtraBars.BarButtonItem()
        btnClockInTime = New DevExpress.XtraBars.BarEditItem()
        RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        btnClockIn = New DevExpress.XtraBars.BarButtonItem()
        txtClockInProject = New DevExpress.XtraBars.BarStaticItem()
        txtClockInAccount = New DevExpress.XtraBars.BarButtonItem()
        btnHome = New DevExpress.XtraBars.BarButtonItem()
        btnViewLogs = New DevExpress.XtraBars.BarButtonItem()
        btnOpenPdf = New DevExpress.XtraBars.BarButtonItem()
        btnSharePointUpload = New DevExpress.XtraBars.BarButtonItem()
        btnLoadLayout = New DevExpress.XtraBars.BarButtonItem()
        rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrJetBid = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrClockInInfo = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrEnterprise = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrAccounting = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrReports = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrDocuments = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        rpgLibraries = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrPayItems = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrOther = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrPriroLioGlobal = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        rpgAdmin = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrSettings = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrPrjDefaults = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrPrjMgmtDefaults = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrEmployees = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrIxverentions = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrGIS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        rpgPrirolioAdmin = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrDevelopment = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrClients = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrImport = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrSage = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        rpgAppearance = New DevExpress.XtraBars.Ribbon.RibbonPage()
        RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrLayoutAdmin = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrLayoutEditing = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        rpgHelp = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrHelp = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RepositoryItemHypertextLabel1 = New DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel()
        RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrTimeEntry = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(dockManager, ComponentModel.ISupportInitialize).BeginInit()
        CType(tabbedView, ComponentModel.ISupportInitialize).BeginInit()
        CType(documentManager, ComponentModel.ISupportInitialize).BeginInit()
        CType(RibbonControl1, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemDateEdit1, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemDateEdit1.CalendarTimeProperties, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemHypertextLabel1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' WaitFormIconOptions1
        ' 
        WaitFormIconOptions1.ClosingDelay = 500
        ' 
        ' dockManager
        ' 
        dockManager.Form = Me
        dockManager.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane"})
        ' 
        ' tabbedView
        ' 
        tabbedView.Appearance.Font = New Font("Tahoma", 10F)
        tabbedView.Appearance.Options.UseFont = True
        tabbedView.AppearancePage.Header.Font = New Font("Tahoma", 12F)
        tabbedView.AppearancePage.Header.Options.UseFont = True
        tabbedView.AppearancePage.Header.Options.UseTextOptions = True
        tabbedView.AppearancePage.HeaderActive.Font = New Font("Tahoma", 12F, FontStyle.Bold)
        tabbedView.AppearancePage.HeaderActive.Options.UseFont = True
        tabbedView.AppearancePage.HeaderHotTracked.Font = New Font("Tahoma", 12F, FontStyle.Italic)
        tabbedView.AppearancePage.HeaderHotTracked.Options.UseFont = True
        tabbedView.AppearancePage.HeaderSelected.Font = New Font("Tahoma", 12F, FontStyle.Bold)
        tabbedView.AppearancePage.HeaderSelected.Options.UseFont = True
        ' 
        ' documentManager
        ' 
        documentManager.MdiParent = Me
        documentManager.RibbonAndBarsMergeStyle = DevExpress.XtraBars.Docking2010.Views.RibbonAndBarsMergeStyle.Always
        documentManager.View = tabbedView
        documentManager.ViewCollection.AddRange(New DevExpress.XtraBars.Docking2010.Views.BaseView() {tabbedView})
        ' 
        ' RibbonPage2
        ' 
        RibbonPage2.Name = "RibbonPage2"
        RibbonPage2.Text = "RibbonPage2"
        ' 
        ' RibbonPage3
        ' 
        RibbonPage3.Name = "RibbonPage3"
        RibbonPage3.Text = "RibbonPage3"
        ' 
        ' RibbonPage4
        ' 
        RibbonPage4.Name = "RibbonPage4"
        RibbonPage4.Text = "RibbonPage4"
        ' 
        ' RibbonControl1
        ' 
        RibbonControl1.AllowCustomization = True
        RibbonControl1.ExpandCollapseItem.Id = 0
        RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {RibbonControl1.ExpandCollapseItem, btnAddressBook, btnProjects, btnBluestake, btnSubmittals, btnWorkOrders, btnInvoices, btnTimeEntry, lblVersion, btnIssue, btnReleaseNotes, btnGridLayouts, btnUsers, btnMySettings, btnCompanySettings, btnPrjStatus, btnPrjFolders, btnPrjTypes, btnPrjStages, btnEntities, btnResources, btnJetBidResources, btnCostItems, btnWorkTaskGroups, btnPhases, btnUm, btnJetBidPayItems, btnDashboards, btnReports, btnExceptions, btnTesting, SkinRibbonGalleryBarItem1, SkinPaletteRibbonGalleryBarItem1, btnPrjContactCategories, btnPrjSubmittalStatus, btnRfiStatus, btnTaskStatus, btnTaskTypes, btnRFI, btnRfqRes, btnTasks, btnTimeSheetAdmin, btnRfqCostItems, btnPrjRoles, btnBlustakeStatus, btnForms, btnEmployees, btnAssets, btnAssetTree, btnWorkOrderStatus, btnDocuments, btnSqlUpdates, btnClientSettings, btnWeeklyScheduling, btnCostItemTrades, btnScopes, btnScopeGroups, SkinPaletteDropDownButtonItem1, SkinDropDownButtonItem1, SkinPaletteDropDownButtonItem2, SkinRibbonGalleryBarItem2, SkinPaletteRibbonGalleryBarItem2, SkinDropDownButtonItem2, SkinPaletteDropDownButtonItem3, btnDataConnections, SkinPaletteRibbonGalleryBarItem3, btnTestConnection, btnPayItemHistory, btnCostAccLib, btnPriroLioScopeGroups, btnPriroLioScopeLibrary, btnPriroLioPayCostTrades, btnColumnChooser, btnShowGroupPanel, btnHideGroupPanel, btnClearSorting, btnBestFit, btnShowFindPanel, btnHideFindPanel, btnPrintGrid, btnRefreshSystemData, btnSageAssemblies, btnShowAutoFilterRow, btnPriroLioManuals, btnMasterFormat, btnSageItems, mnuLayoutOptions, btnWrapHeaders, btnDontWrapHeaders, btnStopWaitForm, btnFuelLibrary, btnShowGroupColumns, btnHideGroupColumns, btnExpenses, btnMultiCellSelect, btnMultiSelectRow, btnMultiSelectOn, btnMultiSelectOff, btnShowGroupByColumns, btnHelp, btnSupportTicket, btnSoftCostLibrary, btnMap, btnPlanswift, btnContacts, lblUpdateLocation, btnCostItemHistory, btnUpdateLocation, btnLogout, btnFocusedRowOnSort, btnZoomView, btnSaveLayoutLocal, btnPrirolioExceptions, btnLocalExceptions, btnClockout, btnClockInTime, btnClockIn, txtClockInProject, txtClockInAccount, btnHome, btnViewLogs, btnOpenPdf, btnSharePointUpload, btnLoadLayout})
        RibbonControl1.Location = New Point(0, 0)
        RibbonControl1.Margin = New Padding(4, 2, 4, 2)
        RibbonControl1.MaxItemId = 159
        RibbonControl1.MdiMergeStyle = DevExpress.XtraBars.Ribbon.RibbonMdiMergeStyle.Always
        RibbonControl1.Name = "RibbonControl1"
        RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {rpgHome, rpgLibraries, rpgAdmin, rpgPrirolioAdmin, rpgAppearance, rpgHelp})
        RibbonControl1.QuickToolbarItemLinks.Add(btnAddressBook)
        RibbonControl1.QuickToolbarItemLinks.Add(btnContacts)
        RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {RepositoryItemHypertextLabel1, RepositoryItemDateEdit1})
        RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.False
        RibbonControl1.Size = New Size(1642, 168)
        RibbonControl1.StatusBar = RibbonStatusBar1
        RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Above
        ' 
        ' btnAddressBook
        ' 
        btnAddressBook.Caption = "Address Book"
        btnAddressBook.Id = 2
        btnAddressBook.ImageOptions.SvgImage = CType(resources.GetObject("btnAddressBook.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnAddressBook.Name = "btnAddressBook"
        ' 
        ' btnProjects
        ' 
        btnProjects.Caption = "Projects"
        btnProjects.Id = 3
        btnProjects.ImageOptions.SvgImage = CType(resources.GetObject("btnProjects.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnProjects.Name = "btnProjects"
        btnProjects.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        btnProjects.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnBluestake
        ' 
        btnBluestake.Caption = "Dig Notices (811)"
        btnBluestake.Id = 5
        btnBluestake.ImageOptions.SvgImage = CType(resources.GetObject("btnBluestake.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnBluestake.Name = "btnBluestake"
        ' 
        ' btnSubmittals
        ' 
        btnSubmittals.Caption = "Submittals"
        btnSubmittals.Id = 6
        btnSubmittals.ImageOptions.SvgImage = CType(resources.GetObject("btnSubmittals.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnSubmittals.Name = "btnSubmittals"
        ' 
        ' btnWorkOrders
        ' 
        btnWorkOrders.Caption = "Change Orders"
        btnWorkOrders.Id = 7
        btnWorkOrders.ImageOptions.SvgImage = CType(resources.GetObject("btnWorkOrders.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnWorkOrders.Name = "btnWorkOrders"
        ' 
        ' btnInvoices
        ' 
        btnInvoices.Caption = "Invoices"
        btnInvoices.Id = 8
        btnInvoices.ImageOptions.SvgImage = CType(resources.GetObject("btnInvoices.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnInvoices.Name = "btnInvoices"
        ' 
        ' btnTimeEntry
        ' 
        btnTimeEntry.Caption = "My Timesheets"
        btnTimeEntry.Id = 9
        btnTimeEntry.ImageOptions.SvgImage = CType(resources.GetObject("btnTimeEntry.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnTimeEntry.Name = "btnTimeEntry"
        ' 
        ' lblVersion
        ' 
        lblVersion.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        lblVersion.Caption = "Version"
        lblVersion.Id = 10
        lblVersion.Name = "lblVersion"
        ' 
        ' btnIssue
        ' 
        btnIssue.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        btnIssue.Caption = "Issue-Idea"
        btnIssue.Id = 11
        btnIssue.ImageOptions.SvgImage = CType(resources.GetObject("btnIssue.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnIssue.Name = "btnIssue"
        btnIssue.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        ' 
        ' btnReleaseNotes
        ' 
        btnReleaseNotes.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        btnReleaseNotes.Caption = "Release Notes"
        btnReleaseNotes.Id = 12
        btnReleaseNotes.Name = "btnReleaseNotes"
        btnReleaseNotes.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnGridLayouts
        ' 
        btnGridLayouts.Caption = "Grid Layouts"
        btnGridLayouts.Id = 13
        btnGridLayouts.ImageOptions.SvgImage = CType(resources.GetObject("btnGridLayouts.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnGridLayouts.Name = "btnGridLayouts"
        ' 
        ' btnUsers
        ' 
        btnUsers.Caption = "Users"
        btnUsers.Id = 14
        btnUsers.ImageOptions.SvgImage = CType(resources.GetObject("btnUsers.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnUsers.Name = "btnUsers"
        ' 
        ' btnMySettings
        ' 
        btnMySettings.Caption = "My Settings"
        btnMySettings.Id = 15
        btnMySettings.ImageOptions.SvgImage = CType(resources.GetObject("btnMySettings.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnMySettings.Name = "btnMySettings"
        btnMySettings.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnCompanySettings
        ' 
        btnCompanySettings.Caption = "Company Settings"
        btnCompanySettings.Id = 16
        btnCompanySettings.ImageOptions.SvgImage = CType(resources.GetObject("btnCompanySettings.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnCompanySettings.Name = "btnCompanySettings"
        ' 
        ' btnPrjStatus
        ' 
        btnPrjStatus.Caption = "Project Status"
        btnPrjStatus.Id = 18
        btnPrjStatus.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjStatus.Name = "btnPrjStatus"
        ' 
        ' btnPrjFolders
        ' 
        btnPrjFolders.Caption = "Project Folders"
        btnPrjFolders.Id = 19
        btnPrjFolders.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjFolders.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjFolders.Name = "btnPrjFolders"
        ' 
        ' btnPrjTypes
        ' 
        btnPrjTypes.Caption = "Project Types"
        btnPrjTypes.Id = 20
        btnPrjTypes.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjTypes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjTypes.Name = "btnPrjTypes"
        ' 
        ' btnPrjStages
        ' 
        btnPrjStages.Caption = "Project Stages"
        btnPrjStages.Id = 25
        btnPrjStages.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjStages.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjStages.Name = "btnPrjStages"
        btnPrjStages.Tag = "14"
        ' 
        ' btnEntities
        ' 
        btnEntities.Caption = "Entities"
        btnEntities.Id = 26
        btnEntities.ImageOptions.SvgImage = CType(resources.GetObject("btnEntities.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnEntities.Name = "btnEntities"
        ' 
        ' btnResources
        ' 
        btnResources.Caption = "Resources"
        btnResources.Id = 28
        btnResources.ImageOptions.SvgImage = CType(resources.GetObject("btnResources.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnResources.Name = "btnResources"
        ' 
        ' btnJetBidResources
        ' 
        btnJetBidResources.Caption = "PriroLio Resource Library"
        btnJetBidResources.Id = 30
        btnJetBidResources.ImageOptions.SvgImage = CType(resources.GetObject("btnJetBidResources.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnJetBidResources.Name = "btnJetBidResources"
        btnJetBidResources.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnCostItems
        ' 
        btnCostItems.Caption = "Work Tasks"
        btnCostItems.Id = 31
        btnCostItems.ImageOptions.SvgImage = CType(resources.GetObject("btnCostItems.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnCostItems.Name = "btnCostItems"
        ' 
        ' btnWorkTaskGroups
        ' 
        btnWorkTaskGroups.Caption = "Work Task Groups"
        btnWorkTaskGroups.Id = 33
        btnWorkTaskGroups.ImageOptions.SvgImage = CType(resources.GetObject("btnWorkTaskGroups.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnWorkTaskGroups.Name = "btnWorkTaskGroups"
        ' 
        ' btnPhases
        ' 
        btnPhases.Caption = "Phases"
        btnPhases.Id = 35
        btnPhases.ImageOptions.SvgImage = CType(resources.GetObject("btnPhases.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPhases.Name = "btnPhases"
        ' 
        ' btnUm
        ' 
        btnUm.Caption = "Units of Measure"
        btnUm.Id = 36
        btnUm.ImageOptions.SvgImage = CType(resources.GetObject("btnUm.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnUm.Name = "btnUm"
        ' 
        ' btnJetBidPayItems
        ' 
        btnJetBidPayItems.Caption = "PriroLio Pay Item Library"
        btnJetBidPayItems.Id = 37
        btnJetBidPayItems.ImageOptions.SvgImage = CType(resources.GetObject("btnJetBidPayItems.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnJetBidPayItems.Name = "btnJetBidPayItems"
        btnJetBidPayItems.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnDashboards
        ' 
        btnDashboards.Caption = "Dashboards"
        btnDashboards.Id = 38
        btnDashboards.ImageOptions.SvgImage = CType(resources.GetObject("btnDashboards.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDashboards.Name = "btnDashboards"
        ' 
        ' btnReports
        ' 
        btnReports.Caption = "Reports"
        btnReports.Id = 39
        btnReports.ImageOptions.SvgImage = CType(resources.GetObject("btnReports.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnReports.Name = "btnReports"
        ' 
        ' btnExceptions
        ' 
        btnExceptions.Caption = "ALVARIA Exceptions"
        btnExceptions.Id = 42
        btnExceptions.ImageOptions.SvgImage = CType(resources.GetObject("btnExceptions.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnExceptions.Name = "btnExceptions"
        ' 
        ' btnTesting
        ' 
        btnTesting.Caption = "Testing"
        btnTesting.Id = 43
        btnTesting.ImageOptions.SvgImage = CType(resources.GetObject("btnTesting.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnTesting.Name = "btnTesting"
        ' 
        ' SkinRibbonGalleryBarItem1
        ' 
        SkinRibbonGalleryBarItem1.Caption = "SkinRibbonGalleryBarItem1"
        SkinRibbonGalleryBarItem1.Id = 44
        SkinRibbonGalleryBarItem1.Name = "SkinRibbonGalleryBarItem1"
        ' 
        ' SkinPaletteRibbonGalleryBarItem1
        ' 
        SkinPaletteRibbonGalleryBarItem1.Caption = "SkinPaletteRibbonGalleryBarItem1"
        SkinPaletteRibbonGalleryBarItem1.Id = 49
        SkinPaletteRibbonGalleryBarItem1.Name = "SkinPaletteRibbonGalleryBarItem1"
        ' 
        ' btnPrjContactCategories
        ' 
        btnPrjContactCategories.Caption = "Prj Contact Categories"
        btnPrjContactCategories.Id = 50
        btnPrjContactCategories.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjContactCategories.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjContactCategories.Name = "btnPrjContactCategories"
        btnPrjContactCategories.Tag = "11"
        ' 
        ' btnPrjSubmittalStatus
        ' 
        btnPrjSubmittalStatus.Caption = "Submittal Status"
        btnPrjSubmittalStatus.Id = 51
        btnPrjSubmittalStatus.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjSubmittalStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjSubmittalStatus.Name = "btnPrjSubmittalStatus"
        btnPrjSubmittalStatus.Tag = "6"
        ' 
        ' btnRfiStatus
        ' 
        btnRfiStatus.Caption = "RFI Status"
        btnRfiStatus.Id = 52
        btnRfiStatus.ImageOptions.SvgImage = CType(resources.GetObject("btnRfiStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnRfiStatus.Name = "btnRfiStatus"
        btnRfiStatus.Tag = "5"
        ' 
        ' btnTaskStatus
        ' 
        btnTaskStatus.Caption = "Task Status"
        btnTaskStatus.Id = 53
        btnTaskStatus.ImageOptions.SvgImage = CType(resources.GetObject("btnTaskStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnTaskStatus.Name = "btnTaskStatus"
        btnTaskStatus.Tag = "7"
        ' 
        ' btnTaskTypes
        ' 
        btnTaskTypes.Caption = "Task Types"
        btnTaskTypes.Id = 54
        btnTaskTypes.ImageOptions.SvgImage = CType(resources.GetObject("btnTaskTypes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnTaskTypes.Name = "btnTaskTypes"
        btnTaskTypes.Tag = "8"
        ' 
        ' btnRFI
        ' 
        btnRFI.Caption = "RFI"
        btnRFI.Id = 55
        btnRFI.ImageOptions.SvgImage = CType(resources.GetObject("btnRFI.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnRFI.Name = "btnRFI"
        ' 
        ' btnRfqRes
        ' 
        btnRfqRes.Caption = "Resource Quote History"
        btnRfqRes.Id = 56
        btnRfqRes.ImageOptions.SvgImage = CType(resources.GetObject("btnRfqRes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnRfqRes.Name = "btnRfqRes"
        ' 
        ' btnTasks
        ' 
        btnTasks.Caption = "Tasks"
        btnTasks.Id = 57
        btnTasks.ImageOptions.SvgImage = CType(resources.GetObject("btnTasks.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnTasks.Name = "btnTasks"
        ' 
        ' btnTimeSheetAdmin
        ' 
        btnTimeSheetAdmin.Caption = "Timesheet Admin"
        btnTimeSheetAdmin.Id = 58
        btnTimeSheetAdmin.ImageOptions.SvgImage = CType(resources.GetObject("btnTimeSheetAdmin.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnTimeSheetAdmin.Name = "btnTimeSheetAdmin"
        ' 
        ' btnRfqCostItems
        ' 
        btnRfqCostItems.Caption = "Quotes"
        btnRfqCostItems.Id = 59
        btnRfqCostItems.ImageOptions.SvgImage = CType(resources.GetObject("btnRfqCostItems.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnRfqCostItems.Name = "btnRfqCostItems"
        btnRfqCostItems.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnPrjRoles
        ' 
        btnPrjRoles.Caption = "Project Roles"
        btnPrjRoles.Id = 60
        btnPrjRoles.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjRoles.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrjRoles.Name = "btnPrjRoles"
        btnPrjRoles.Tag = "15"
        ' 
        ' btnBlustakeStatus
        ' 
        btnBlustakeStatus.Caption = "Bluestake Status"
        btnBlustakeStatus.Id = 61
        btnBlustakeStatus.ImageOptions.SvgImage = CType(resources.GetObject("btnBlustakeStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnBlustakeStatus.Name = "btnBlustakeStatus"
        btnBlustakeStatus.Tag = "17"
        ' 
        ' btnForms
        ' 
        btnForms.Caption = "Forms"
        btnForms.Id = 62
        btnForms.ImageOptions.SvgImage = CType(resources.GetObject("btnForms.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnForms.Name = "btnForms"
        ' 
        ' btnEmployees
        ' 
        btnEmployees.Caption = "Employees"
        btnEmployees.Id = 63
        btnEmployees.ImageOptions.SvgImage = CType(resources.GetObject("btnEmployees.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnEmployees.Name = "btnEmployees"
        ' 
        ' btnAssets
        ' 
        btnAssets.Caption = "Assets"
        btnAssets.Id = 64
        btnAssets.ImageOptions.SvgImage = CType(resources.GetObject("btnAssets.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnAssets.Name = "btnAssets"
        btnAssets.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnAssetTree
        ' 
        btnAssetTree.Caption = "Asset Tree"
        btnAssetTree.Id = 65
        btnAssetTree.ImageOptions.SvgImage = CType(resources.GetObject("btnAssetTree.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnAssetTree.Name = "btnAssetTree"
        ' 
        ' btnWorkOrderStatus
        ' 
        btnWorkOrderStatus.Caption = "Change Order Status"
        btnWorkOrderStatus.Id = 66
        btnWorkOrderStatus.ImageOptions.SvgImage = CType(resources.GetObject("btnWorkOrderStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnWorkOrderStatus.Name = "btnWorkOrderStatus"
        ' 
        ' btnDocuments
        ' 
        btnDocuments.Caption = "Documents"
        btnDocuments.Id = 67
        btnDocuments.ImageOptions.SvgImage = CType(resources.GetObject("btnDocuments.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDocuments.Name = "btnDocuments"
        ' 
        ' btnSqlUpdates
        ' 
        btnSqlUpdates.Caption = "SQL Updates"
        btnSqlUpdates.Id = 69
        btnSqlUpdates.ImageOptions.SvgImage = CType(resources.GetObject("btnSqlUpdates.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnSqlUpdates.Name = "btnSqlUpdates"
        ' 
        ' btnClientSettings
        ' 
        btnClientSettings.Caption = "Client Settings"
        btnClientSettings.Id = 70
        btnClientSettings.ImageOptions.SvgImage = CType(resources.GetObject("btnClientSettings.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnClientSettings.Name = "btnClientSettings"
        ' 
        ' btnWeeklyScheduling
        ' 
        btnWeeklyScheduling.Caption = "Weekly Scheduling"
        btnWeeklyScheduling.Id = 71
        btnWeeklyScheduling.ImageOptions.SvgImage = CType(resources.GetObject("btnWeeklyScheduling.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnWeeklyScheduling.Name = "btnWeeklyScheduling"
        btnWeeklyScheduling.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnCostItemTrades
        ' 
        btnCostItemTrades.Caption = "Trades"
        btnCostItemTrades.Id = 72
        btnCostItemTrades.ImageOptions.SvgImage = CType(resources.GetObject("btnCostItemTrades.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnCostItemTrades.Name = "btnCostItemTrades"
        ' 
        ' btnScopes
        ' 
        btnScopes.Caption = "Scopes"
        btnScopes.Id = 73
        btnScopes.ImageOptions.SvgImage = CType(resources.GetObject("btnScopes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnScopes.Name = "btnScopes"
        ' 
        ' btnScopeGroups
        ' 
        btnScopeGroups.Caption = "Scope Groups"
        btnScopeGroups.Id = 74
        btnScopeGroups.ImageOptions.SvgImage = CType(resources.GetObject("btnScopeGroups.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnScopeGroups.Name = "btnScopeGroups"
        btnScopeGroups.Tag = "4"
        ' 
        ' SkinPaletteDropDownButtonItem1
        ' 
        SkinPaletteDropDownButtonItem1.ActAsDropDown = True
        SkinPaletteDropDownButtonItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        SkinPaletteDropDownButtonItem1.Id = 75
        SkinPaletteDropDownButtonItem1.Name = "SkinPaletteDropDownButtonItem1"
        ' 
        ' SkinDropDownButtonItem1
        ' 
        SkinDropDownButtonItem1.Id = 76
        SkinDropDownButtonItem1.Name = "SkinDropDownButtonItem1"
        ' 
        ' SkinPaletteDropDownButtonItem2
        ' 
        SkinPaletteDropDownButtonItem2.ActAsDropDown = True
        SkinPaletteDropDownButtonItem2.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        SkinPaletteDropDownButtonItem2.Id = 77
        SkinPaletteDropDownButtonItem2.Name = "SkinPaletteDropDownButtonItem2"
        ' 
        ' SkinRibbonGalleryBarItem2
        ' 
        SkinRibbonGalleryBarItem2.Caption = "SkinRibbonGalleryBarItem2"
        SkinRibbonGalleryBarItem2.Id = 79
        SkinRibbonGalleryBarItem2.Name = "SkinRibbonGalleryBarItem2"
        ' 
        ' SkinPaletteRibbonGalleryBarItem2
        ' 
        SkinPaletteRibbonGalleryBarItem2.Caption = "SkinPaletteRibbonGalleryBarItem2"
        SkinPaletteRibbonGalleryBarItem2.Id = 80
        SkinPaletteRibbonGalleryBarItem2.Name = "SkinPaletteRibbonGalleryBarItem2"
        ' 
        ' SkinDropDownButtonItem2
        ' 
        SkinDropDownButtonItem2.Id = 81
        SkinDropDownButtonItem2.Name = "SkinDropDownButtonItem2"
        ' 
        ' SkinPaletteDropDownButtonItem3
        ' 
        SkinPaletteDropDownButtonItem3.ActAsDropDown = True
        SkinPaletteDropDownButtonItem3.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        SkinPaletteDropDownButtonItem3.Id = 82
        SkinPaletteDropDownButtonItem3.Name = "SkinPaletteDropDownButtonItem3"
        ' 
        ' btnDataConnections
        ' 
        btnDataConnections.Caption = "Data Connections"
        btnDataConnections.Id = 85
        btnDataConnections.ImageOptions.SvgImage = CType(resources.GetObject("btnDataConnections.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDataConnections.Name = "btnDataConnections"
        ' 
        ' SkinPaletteRibbonGalleryBarItem3
        ' 
        SkinPaletteRibbonGalleryBarItem3.Caption = "SkinPaletteRibbonGalleryBarItem3"
        SkinPaletteRibbonGalleryBarItem3.Id = 86
        SkinPaletteRibbonGalleryBarItem3.Name = "SkinPaletteRibbonGalleryBarItem3"
        ' 
        ' btnTestConnection
        ' 
        btnTestConnection.Caption = "Test Connection"
        btnTestConnection.Id = 87
        btnTestConnection.ImageOptions.SvgImage = CType(resources.GetObject("btnTestConnection.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnTestConnection.Name = "btnTestConnection"
        ' 
        ' btnPayItemHistory
        ' 
        btnPayItemHistory.Caption = "Pay Item History"
        btnPayItemHistory.Id = 88
        btnPayItemHistory.ImageOptions.SvgImage = CType(resources.GetObject("btnPayItemHistory.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPayItemHistory.Name = "btnPayItemHistory"
        ' 
        ' btnCostAccLib
        ' 
        btnCostAccLib.Caption = "Cost Codes"
        btnCostAccLib.Id = 89
        btnCostAccLib.ImageOptions.SvgImage = CType(resources.GetObject("btnCostAccLib.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnCostAccLib.Name = "btnCostAccLib"
        ' 
        ' btnPriroLioScopeGroups
        ' 
        btnPriroLioScopeGroups.Caption = "PriroLio Scope Group Library"
        btnPriroLioScopeGroups.Enabled = False
        btnPriroLioScopeGroups.Id = 90
        btnPriroLioScopeGroups.ImageOptions.SvgImage = CType(resources.GetObject("btnPriroLioScopeGroups.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPriroLioScopeGroups.Name = "btnPriroLioScopeGroups"
        btnPriroLioScopeGroups.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnPriroLioScopeLibrary
        ' 
        btnPriroLioScopeLibrary.Caption = "Scope Library"
        btnPriroLioScopeLibrary.Enabled = False
        btnPriroLioScopeLibrary.Id = 91
        btnPriroLioScopeLibrary.ImageOptions.SvgImage = CType(resources.GetObject("btnPriroLioScopeLibrary.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPriroLioScopeLibrary.Name = "btnPriroLioScopeLibrary"
        btnPriroLioScopeLibrary.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnPriroLioPayCostTrades
        ' 
        btnPriroLioPayCostTrades.Caption = "PriroLio Pay-Cost Trade Library"
        btnPriroLioPayCostTrades.Enabled = False
        btnPriroLioPayCostTrades.Id = 92
        btnPriroLioPayCostTrades.ImageOptions.SvgImage = CType(resources.GetObject("btnPriroLioPayCostTrades.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPriroLioPayCostTrades.Name = "btnPriroLioPayCostTrades"
        btnPriroLioPayCostTrades.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnColumnChooser
        ' 
        btnColumnChooser.Caption = "Column Chooser"
        btnColumnChooser.Id = 93
        btnColumnChooser.ImageOptions.SvgImage = CType(resources.GetObject("btnColumnChooser.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnColumnChooser.Name = "btnColumnChooser"
        btnColumnChooser.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnShowGroupPanel
        ' 
        btnShowGroupPanel.Caption = "Show Group Panel"
        btnShowGroupPanel.Id = 94
        btnShowGroupPanel.ImageOptions.SvgImage = CType(resources.GetObject("btnShowGroupPanel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnShowGroupPanel.Name = "btnShowGroupPanel"
        btnShowGroupPanel.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnHideGroupPanel
        ' 
        btnHideGroupPanel.Caption = "Hide Group Panel"
        btnHideGroupPanel.Id = 95
        btnHideGroupPanel.ImageOptions.SvgImage = CType(resources.GetObject("btnHideGroupPanel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnHideGroupPanel.Name = "btnHideGroupPanel"
        btnHideGroupPanel.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnClearSorting
        ' 
        btnClearSorting.Caption = "Clear All Sorting"
        btnClearSorting.Id = 96
        btnClearSorting.ImageOptions.SvgImage = CType(resources.GetObject("btnClearSorting.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnClearSorting.Name = "btnClearSorting"
        btnClearSorting.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnBestFit
        ' 
        btnBestFit.Caption = "Best Fit"
        btnBestFit.Id = 97
        btnBestFit.ImageOptions.SvgImage = CType(resources.GetObject("btnBestFit.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnBestFit.Name = "btnBestFit"
        btnBestFit.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnShowFindPanel
        ' 
        btnShowFindPanel.Caption = "Show Find Panel"
        btnShowFindPanel.Id = 98
        btnShowFindPanel.ImageOptions.SvgImage = CType(resources.GetObject("btnShowFindPanel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnShowFindPanel.Name = "btnShowFindPanel"
        btnShowFindPanel.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnHideFindPanel
        ' 
        btnHideFindPanel.Caption = "Hide Find Panel"
        btnHideFindPanel.Id = 99
        btnHideFindPanel.ImageOptions.SvgImage = CType(resources.GetObject("btnHideFindPanel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnHideFindPanel.Name = "btnHideFindPanel"
        btnHideFindPanel.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnPrintGrid
        ' 
        btnPrintGrid.Caption = "Print Grid"
        btnPrintGrid.Id = 100
        btnPrintGrid.ImageOptions.SvgImage = CType(resources.GetObject("btnPrintGrid.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrintGrid.Name = "btnPrintGrid"
        ' 
        ' btnRefreshSystemData
        ' 
        btnRefreshSystemData.Caption = "Refresh System Data"
        btnRefreshSystemData.Id = 101
        btnRefreshSystemData.ImageOptions.SvgImage = CType(resources.GetObject("btnRefreshSystemData.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnRefreshSystemData.Name = "btnRefreshSystemData"
        ' 
        ' btnSageAssemblies
        ' 
        btnSageAssemblies.Caption = "Sage Assemblies"
        btnSageAssemblies.Id = 102
        btnSageAssemblies.Name = "btnSageAssemblies"
        ' 
        ' btnShowAutoFilterRow
        ' 
        btnShowAutoFilterRow.Caption = "Show Auto Filter Row"
        btnShowAutoFilterRow.Id = 103
        btnShowAutoFilterRow.ImageOptions.SvgImage = CType(resources.GetObject("btnShowAutoFilterRow.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnShowAutoFilterRow.Name = "btnShowAutoFilterRow"
        btnShowAutoFilterRow.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnPriroLioManuals
        ' 
        btnPriroLioManuals.Caption = "Prirolio Knowledgebase"
        btnPriroLioManuals.Id = 104
        btnPriroLioManuals.ImageOptions.SvgImage = CType(resources.GetObject("btnPriroLioManuals.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPriroLioManuals.Name = "btnPriroLioManuals"
        ' 
        ' btnMasterFormat
        ' 
        btnMasterFormat.Caption = "Master Format"
        btnMasterFormat.Id = 105
        btnMasterFormat.ImageOptions.SvgImage = CType(resources.GetObject("btnMasterFormat.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnMasterFormat.Name = "btnMasterFormat"
        ' 
        ' btnSageItems
        ' 
        btnSageItems.Caption = "Sage Items"
        btnSageItems.Id = 106
        btnSageItems.Name = "btnSageItems"
        ' 
        ' mnuLayoutOptions
        ' 
        mnuLayoutOptions.Caption = "Layout Options"
        mnuLayoutOptions.Id = 108
        mnuLayoutOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(btnWrapHeaders), New DevExpress.XtraBars.LinkPersistInfo(btnDontWrapHeaders), New DevExpress.XtraBars.LinkPersistInfo(btnShowGroupColumns), New DevExpress.XtraBars.LinkPersistInfo(btnHideGroupColumns), New DevExpress.XtraBars.LinkPersistInfo(btnMultiCellSelect), New DevExpress.XtraBars.LinkPersistInfo(btnMultiSelectRow), New DevExpress.XtraBars.LinkPersistInfo(btnMultiSelectOn), New DevExpress.XtraBars.LinkPersistInfo(btnMultiSelectOff), New DevExpress.XtraBars.LinkPersistInfo(btnShowGroupByColumns), New DevExpress.XtraBars.LinkPersistInfo(btnFocusedRowOnSort), New DevExpress.XtraBars.LinkPersistInfo(btnZoomView)})
        mnuLayoutOptions.Name = "mnuLayoutOptions"
        ' 
        ' btnWrapHeaders
        ' 
        btnWrapHeaders.Caption = "Wrap Headers"
        btnWrapHeaders.Id = 109
        btnWrapHeaders.Name = "btnWrapHeaders"
        ' 
        ' btnDontWrapHeaders
        ' 
        btnDontWrapHeaders.Caption = "Don't Wrap Headers"
        btnDontWrapHeaders.Id = 110
        btnDontWrapHeaders.Name = "btnDontWrapHeaders"
        ' 
        ' btnShowGroupColumns
        ' 
        btnShowGroupColumns.Caption = "Show Group Columns"
        btnShowGroupColumns.Id = 113
        btnShowGroupColumns.ImageOptions.SvgImage = CType(resources.GetObject("btnShowGroupColumns.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnShowGroupColumns.Name = "btnShowGroupColumns"
        btnShowGroupColumns.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnHideGroupColumns
        ' 
        btnHideGroupColumns.Caption = "Hide Group Columns"
        btnHideGroupColumns.Id = 114
        btnHideGroupColumns.ImageOptions.SvgImage = CType(resources.GetObject("btnHideGroupColumns.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnHideGroupColumns.Name = "btnHideGroupColumns"
        btnHideGroupColumns.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnMultiCellSelect
        ' 
        btnMultiCellSelect.Caption = "Multi-Cell Select"
        btnMultiCellSelect.Id = 116
        btnMultiCellSelect.Name = "btnMultiCellSelect"
        ' 
        ' btnMultiSelectRow
        ' 
        btnMultiSelectRow.Caption = "Multi-Row Select"
        btnMultiSelectRow.Id = 117
        btnMultiSelectRow.Name = "btnMultiSelectRow"
        ' 
        ' btnMultiSelectOn
        ' 
        btnMultiSelectOn.Caption = "Multi-Select On"
        btnMultiSelectOn.Id = 118
        btnMultiSelectOn.Name = "btnMultiSelectOn"
        ' 
        ' btnMultiSelectOff
        ' 
        btnMultiSelectOff.Caption = "Multi-Select Off"
        btnMultiSelectOff.Id = 119
        btnMultiSelectOff.Name = "btnMultiSelectOff"
        ' 
        ' btnShowGroupByColumns
        ' 
        btnShowGroupByColumns.Caption = "Show Group By Columns"
        btnShowGroupByColumns.Id = 120
        btnShowGroupByColumns.Name = "btnShowGroupByColumns"
        ' 
        ' btnFocusedRowOnSort
        ' 
        btnFocusedRowOnSort.Caption = "Focused Row on Sort"
        btnFocusedRowOnSort.Id = 134
        btnFocusedRowOnSort.Name = "btnFocusedRowOnSort"
        ' 
        ' btnZoomView
        ' 
        btnZoomView.Caption = "Zoom View"
        btnZoomView.Id = 135
        btnZoomView.Name = "btnZoomView"
        ' 
        ' btnStopWaitForm
        ' 
        btnStopWaitForm.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        btnStopWaitForm.Caption = "Stop Wait Form"
        btnStopWaitForm.Hint = "Clear Waitform"
        btnStopWaitForm.Id = 111
        btnStopWaitForm.ImageOptions.SvgImage = CType(resources.GetObject("btnStopWaitForm.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnStopWaitForm.Name = "btnStopWaitForm"
        btnStopWaitForm.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        ' 
        ' btnFuelLibrary
        ' 
        btnFuelLibrary.Caption = "Fuel Library"
        btnFuelLibrary.Id = 112
        btnFuelLibrary.ImageOptions.SvgImage = CType(resources.GetObject("btnFuelLibrary.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnFuelLibrary.Name = "btnFuelLibrary"
        ' 
        ' btnExpenses
        ' 
        btnExpenses.Caption = "Expenses"
        btnExpenses.Id = 115
        btnExpenses.ImageOptions.SvgImage = CType(resources.GetObject("btnExpenses.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnExpenses.Name = "btnExpenses"
        ' 
        ' btnHelp
        ' 
        btnHelp.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        btnHelp.Caption = "Help"
        btnHelp.Hint = "Help Documentation"
        btnHelp.Id = 121
        btnHelp.ImageOptions.SvgImage = CType(resources.GetObject("btnHelp.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnHelp.Name = "btnHelp"
        btnHelp.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        ' 
        ' btnSupportTicket
        ' 
        btnSupportTicket.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        btnSupportTicket.Caption = "Support Ticket"
        btnSupportTicket.Hint = "Support Ticket"
        btnSupportTicket.Id = 123
        btnSupportTicket.ImageOptions.SvgImage = CType(resources.GetObject("btnSupportTicket.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnSupportTicket.Name = "btnSupportTicket"
        ' 
        ' btnSoftCostLibrary
        ' 
        btnSoftCostLibrary.Caption = "Soft Costs"
        btnSoftCostLibrary.Id = 124
        btnSoftCostLibrary.ImageOptions.SvgImage = CType(resources.GetObject("btnSoftCostLibrary.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnSoftCostLibrary.Name = "btnSoftCostLibrary"
        ' 
        ' btnMap
        ' 
        btnMap.Caption = "Map"
        btnMap.Id = 126
        btnMap.ImageOptions.SvgImage = CType(resources.GetObject("btnMap.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnMap.Name = "btnMap"
        btnMap.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnPlanswift
        ' 
        btnPlanswift.Caption = "Extract PS Template"
        btnPlanswift.Id = 127
        btnPlanswift.ImageOptions.Image = CType(resources.GetObject("btnPlanswift.ImageOptions.Image"), Image)
        btnPlanswift.Name = "btnPlanswift"
        btnPlanswift.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        btnPlanswift.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnContacts
        ' 
        btnContacts.Caption = "Contacts"
        btnContacts.Id = 128
        btnContacts.ImageOptions.SvgImage = CType(resources.GetObject("btnContacts.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnContacts.Name = "btnContacts"
        ' 
        ' lblUpdateLocation
        ' 
        lblUpdateLocation.Caption = "Update Location"
        lblUpdateLocation.Id = 130
        lblUpdateLocation.Name = "lblUpdateLocation"
        lblUpdateLocation.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnCostItemHistory
        ' 
        btnCostItemHistory.Caption = "Work Task History"
        btnCostItemHistory.Id = 131
        btnCostItemHistory.ImageOptions.SvgImage = CType(resources.GetObject("btnCostItemHistory.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnCostItemHistory.Name = "btnCostItemHistory"
        ' 
        ' btnUpdateLocation
        ' 
        btnUpdateLocation.Caption = "Update Location"
        btnUpdateLocation.Id = 132
        btnUpdateLocation.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateLocation.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnUpdateLocation.Name = "btnUpdateLocation"
        ' 
        ' btnLogout
        ' 
        btnLogout.Caption = "Logout"
        btnLogout.Id = 133
        btnLogout.ImageOptions.SvgImage = CType(resources.GetObject("btnLogout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnLogout.Name = "btnLogout"
        btnLogout.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' btnSaveLayoutLocal
        ' 
        btnSaveLayoutLocal.Caption = "Save Layout Locally"
        btnSaveLayoutLocal.Id = 136
        btnSaveLayoutLocal.ImageOptions.SvgImage = CType(resources.GetObject("btnSaveLayoutLocal.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnSaveLayoutLocal.Name = "btnSaveLayoutLocal"
        ' 
        ' btnPrirolioExceptions
        ' 
        btnPrirolioExceptions.Caption = "Prirolio Exceptions"
        btnPrirolioExceptions.Id = 139
        btnPrirolioExceptions.ImageOptions.SvgImage = CType(resources.GetObject("btnPrirolioExceptions.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnPrirolioExceptions.Name = "btnPrirolioExceptions"
        ' 
        ' btnLocalExceptions
        ' 
        btnLocalExceptions.Caption = "Exceptions"
        btnLocalExceptions.Id = 140
        btnLocalExceptions.ImageOptions.SvgImage = CType(resources.GetObject("btnLocalExceptions.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnLocalExceptions.Name = "btnLocalExceptions"
        ' 
        ' btnClockout
        ' 
        btnClockout.Caption = "Clock Out"
        btnClockout.Id = 142
        btnClockout.ImageOptions.SvgImage = CType(resources.GetObject("btnClockout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnClockout.MergeOrder = 10
        btnClockout.Name = "btnClockout"
        btnClockout.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnClockInTime
        ' 
        btnClockInTime.CanOpenEdit = False
        btnClockInTime.Caption = "Clocked In:"
        btnClockInTime.Edit = RepositoryItemDateEdit1
        btnClockInTime.EditWidth = 150
        btnClockInTime.Id = 143
        btnClockInTime.Name = "btnClockInTime"
        btnClockInTime.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ' 
        ' RepositoryItemDateEdit1
        ' 
        RepositoryItemDateEdit1.AllowDropDownWhenReadOnly = DevExpress.Utils.DefaultBoolean.False
        RepositoryItemDateEdit1.AutoHeight = False
        RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemDateEdit1.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemDateEdit1.DisplayFormat.FormatString = "t"
        RepositoryItemDateEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        RepositoryItemDateEdit1.EditFormat.FormatString = "t"
        RepositoryItemDateEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        RepositoryItemDateEdit1.MaskSettings.Set("mask", "t")
        RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        ' 
        ' btnClockIn
        ' 
        btnClockIn.Caption = "Clock In"
        btnClockIn.Id = 144
        btnClockIn.ImageOptions.SvgImage = CType(resources.GetObject("btnClockIn.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnClockIn.Name = "btnClockIn"
        ' 
        ' txtClockInProject
        ' 
        txtClockInProject.Caption = "Project"
        txtClockInProject.Id = 145
        txtClockInProject.ItemAppearance.Normal.Font = New Font("Tahoma", 9.75F, FontStyle.Bold)
        txtClockInProject.ItemAppearance.Normal.Options.UseFont = True
        txtClockInProject.Name = "txtClockInProject"
        ' 
        ' txtClockInAccount
        ' 
        txtClockInAccount.Caption = "Account"
        txtClockInAccount.Id = 146
        txtClockInAccount.ItemAppearance.Normal.Font = New Font("Tahoma", 9.75F, FontStyle.Bold)
        txtClockInAccount.ItemAppearance.Normal.Options.UseFont = True
        txtClockInAccount.Name = "txtClockInAccount"
        ' 
        ' btnHome
        ' 
        btnHome.Caption = "Home"
        btnHome.Id = 150
        btnHome.ImageOptions.SvgImage = CType(resources.GetObject("btnHome.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnHome.Name = "btnHome"
        btnHome.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        ' 
        ' btnViewLogs
        ' 
        btnViewLogs.Caption = "View Logs"
        btnViewLogs.Id = 151
        btnViewLogs.ImageOptions.SvgImage = CType(resources.GetObject("btnViewLogs.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnViewLogs.Name = "btnViewLogs"
        ' 
        ' btnOpenPdf
        ' 
        btnOpenPdf.Caption = "Open PDF"
        btnOpenPdf.Id = 152
        btnOpenPdf.ImageOptions.SvgImage = CType(resources.GetObject("btnOpenPdf.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnOpenPdf.Name = "btnOpenPdf"
        ' 
        ' btnSharePointUpload
        ' 
        btnSharePointUpload.Caption = "SharePoint Upload"
        btnSharePointUpload.Id = 156
        btnSharePointUpload.Name = "btnSharePointUpload"
        btnSharePointUpload.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnLoadLayout
        ' 
        btnLoadLayout.Caption = "Load Local Layout"
        btnLoadLayout.Id = 158
        btnLoadLayout.ImageOptions.SvgImage = CType(resources.GetObject("btnLoadLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnLoadLayout.Name = "btnLoadLayout"
        ' 
        ' rpgHome
        ' 
        rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrJetBid, pgrClockInInfo, RibbonPageGroup1, pgrEnterprise, pgrAccounting, pgrReports, pgrDocuments})
        rpgHome.MergeOrder = 0
        rpgHome.Name = "rpgHome"
        rpgHome.Text = "Home"
        ' 
        ' pgrJetBid
        ' 
        pgrJetBid.ItemLinks.Add(btnHome)
        pgrJetBid.ItemLinks.Add(btnProjects)
        pgrJetBid.MergeOrder = 0
        pgrJetBid.Name = "pgrJetBid"
        pgrJetBid.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Collapsed
        pgrJetBid.Tag = "0"
        pgrJetBid.Text = "Home"
        ' 
        ' pgrClockInInfo
        ' 
        pgrClockInInfo.ItemLinks.Add(txtClockInProject)
        pgrClockInInfo.ItemLinks.Add(txtClockInAccount)
        pgrClockInInfo.ItemLinks.Add(btnClockInTime)
        pgrClockInInfo.Name = "pgrClockInInfo"
        pgrClockInInfo.Text = "Clock In Info"
        pgrClockInInfo.Visible = False
        ' 
        ' RibbonPageGroup1
        ' 
        RibbonPageGroup1.ItemLinks.Add(btnAddressBook)
        RibbonPageGroup1.ItemLinks.Add(btnContacts)
        RibbonPageGroup1.Name = "RibbonPageGroup1"
        RibbonPageGroup1.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        RibbonPageGroup1.Text = "Address Book"
        ' 
        ' pgrEnterprise
        ' 
        pgrEnterprise.ItemLinks.Add(btnTasks)
        pgrEnterprise.ItemLinks.Add(btnWorkOrders)
        pgrEnterprise.ItemLinks.Add(btnBluestake)
        pgrEnterprise.ItemLinks.Add(btnSubmittals)
        pgrEnterprise.ItemLinks.Add(btnRFI)
        pgrEnterprise.ItemLinks.Add(btnWeeklyScheduling)
        pgrEnterprise.ItemLinks.Add(btnAssetTree)
        pgrEnterprise.Name = "pgrEnterprise"
        pgrEnterprise.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        pgrEnterprise.Tag = "28"
        pgrEnterprise.Text = "Enterprise"
        ' 
        ' pgrAccounting
        ' 
        pgrAccounting.ItemLinks.Add(btnInvoices)
        pgrAccounting.ItemLinks.Add(btnExpenses)
        pgrAccounting.ItemLinks.Add(btnTimeSheetAdmin)
        pgrAccounting.Name = "pgrAccounting"
        pgrAccounting.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        pgrAccounting.Tag = "0"
        pgrAccounting.Text = "Accounting"
        ' 
        ' pgrReports
        ' 
        pgrReports.ItemLinks.Add(btnDashboards)
        pgrReports.ItemLinks.Add(btnReports)
        pgrReports.ItemLinks.Add(btnPrintGrid)
        pgrReports.Name = "pgrReports"
        pgrReports.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        pgrReports.Text = "Reports"
        ' 
        ' pgrDocuments
        ' 
        pgrDocuments.ItemLinks.Add(btnOpenPdf)
        pgrDocuments.ItemLinks.Add(btnDocuments)
        pgrDocuments.MergeOrder = 1000
        pgrDocuments.Name = "pgrDocuments"
        pgrDocuments.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        pgrDocuments.Text = "Documents"
        ' 
        ' rpgLibraries
        ' 
        rpgLibraries.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrPayItems, pgrOther, RibbonPageGroup2, pgrPriroLioGlobal})
        rpgLibraries.Name = "rpgLibraries"
        rpgLibraries.Tag = "32"
        rpgLibraries.Text = "Cost DB"
        ' 
        ' pgrPayItems
        ' 
        pgrPayItems.ItemLinks.Add(btnWorkTaskGroups)
        pgrPayItems.ItemLinks.Add(btnCostItems)
        pgrPayItems.ItemLinks.Add(btnResources)
        pgrPayItems.ItemLinks.Add(btnCostAccLib)
        pgrPayItems.ItemLinks.Add(btnSoftCostLibrary)
        pgrPayItems.ItemLinks.Add(btnCostItemTrades)
        pgrPayItems.ItemLinks.Add(btnScopes)
        pgrPayItems.ItemLinks.Add(btnScopeGroups)
        pgrPayItems.Name = "pgrPayItems"
        pgrPayItems.Text = "Cost Model Libraries"
        ' 
        ' pgrOther
        ' 
        pgrOther.ItemLinks.Add(btnPhases)
        pgrOther.ItemLinks.Add(btnUm)
        pgrOther.ItemLinks.Add(btnFuelLibrary)
        pgrOther.ItemLinks.Add(btnPlanswift)
        pgrOther.ItemLinks.Add(btnMasterFormat)
        pgrOther.Name = "pgrOther"
        pgrOther.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        pgrOther.Text = "Other"
        ' 
        ' RibbonPageGroup2
        ' 
        RibbonPageGroup2.ItemLinks.Add(btnPayItemHistory)
        RibbonPageGroup2.ItemLinks.Add(btnCostItemHistory)
        RibbonPageGroup2.ItemLinks.Add(btnRfqRes)
        RibbonPageGroup2.ItemLinks.Add(btnRfqCostItems)
        RibbonPageGroup2.Name = "RibbonPageGroup2"
        RibbonPageGroup2.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        RibbonPageGroup2.Text = "Historical Data"
        ' 
        ' pgrPriroLioGlobal
        ' 
        pgrPriroLioGlobal.ItemLinks.Add(btnPriroLioManuals)
        pgrPriroLioGlobal.ItemLinks.Add(btnJetBidPayItems)
        pgrPriroLioGlobal.ItemLinks.Add(btnJetBidResources)
        pgrPriroLioGlobal.ItemLinks.Add(btnPriroLioScopeGroups)
        pgrPriroLioGlobal.ItemLinks.Add(btnPriroLioScopeLibrary)
        pgrPriroLioGlobal.ItemLinks.Add(btnPriroLioPayCostTrades)
        pgrPriroLioGlobal.Name = "pgrPriroLioGlobal"
        pgrPriroLioGlobal.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        pgrPriroLioGlobal.Text = "PriroLio Global Libraries"
        pgrPriroLioGlobal.Visible = False
        ' 
        ' rpgAdmin
        ' 
        rpgAdmin.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrSettings, pgrPrjDefaults, pgrPrjMgmtDefaults, pgrEmployees, pgrIxverentions, pgrGIS})
        rpgAdmin.Name = "rpgAdmin"
        rpgAdmin.Tag = "1"
        rpgAdmin.Text = "Admin"
        ' 
        ' pgrSettings
        ' 
        pgrSettings.ItemLinks.Add(btnUsers)
        pgrSettings.ItemLinks.Add(btnCompanySettings)
        pgrSettings.ItemLinks.Add(btnLocalExceptions)
        pgrSettings.Name = "pgrSettings"
        pgrSettings.Tag = "3"
        pgrSettings.Text = "Settings"
        ' 
        ' pgrPrjDefaults
        ' 
        pgrPrjDefaults.ItemLinks.Add(btnPrjStatus)
        pgrPrjDefaults.ItemLinks.Add(btnWorkOrderStatus)
        pgrPrjDefaults.ItemLinks.Add(btnPrjFolders)
        pgrPrjDefaults.ItemLinks.Add(btnPrjTypes)
        pgrPrjDefaults.ItemLinks.Add(btnPrjStages)
        pgrPrjDefaults.ItemLinks.Add(btnPrjContactCategories)
        pgrPrjDefaults.ItemLinks.Add(btnPrjRoles)
        pgrPrjDefaults.ItemLinks.Add(btnTaskStatus)
        pgrPrjDefaults.ItemLinks.Add(btnTaskTypes)
        pgrPrjDefaults.Name = "pgrPrjDefaults"
        pgrPrjDefaults.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        pgrPrjDefaults.Tag = "0"
        pgrPrjDefaults.Text = "Project Defaults"
        ' 
        ' pgrPrjMgmtDefaults
        ' 
        pgrPrjMgmtDefaults.ItemLinks.Add(btnPrjSubmittalStatus)
        pgrPrjMgmtDefaults.ItemLinks.Add(btnRfiStatus)
        pgrPrjMgmtDefaults.ItemLinks.Add(btnBlustakeStatus)
        pgrPrjMgmtDefaults.Name = "pgrPrjMgmtDefaults"
        pgrPrjMgmtDefaults.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        pgrPrjMgmtDefaults.Tag = "28"
        pgrPrjMgmtDefaults.Text = "Project Mgmt Defaults"
        ' 
        ' pgrEmployees
        ' 
        pgrEmployees.ItemLinks.Add(btnEmployees)
        pgrEmployees.Name = "pgrEmployees"
        pgrEmployees.Tag = "39"
        pgrEmployees.Text = "Employees"
        pgrEmployees.Visible = False
        ' 
        ' pgrIxverentions
        ' 
        pgrIxverentions.ItemLinks.Add(btnDataConnections)
        pgrIxverentions.ItemLinks.Add(btnSharePointUpload)
        pgrIxverentions.Name = "pgrIxverentions"
        pgrIxverentions.Text = "Ixverentions"
        ' 
        ' pgrGIS
        ' 
        pgrGIS.ItemLinks.Add(btnMap)
        pgrGIS.Name = "pgrGIS"
        pgrGIS.Text = "GIS"
        ' 
        ' rpgPrirolioAdmin
        ' 
        rpgPrirolioAdmin.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrDevelopment, pgrClients, pgrImport, pgrSage})
        rpgPrirolioAdmin.Name = "rpgPrirolioAdmin"
        rpgPrirolioAdmin.Tag = "2"
        rpgPrirolioAdmin.Text = "Prirolio Admin"
        rpgPrirolioAdmin.Visible = False
        ' 
        ' pgrDevelopment
        ' 
        pgrDevelopment.ItemLinks.Add(btnEntities)
        pgrDevelopment.ItemLinks.Add(btnPrirolioExceptions)
        pgrDevelopment.ItemLinks.Add(btnExceptions)
        pgrDevelopment.ItemLinks.Add(btnTesting)
        pgrDevelopment.ItemLinks.Add(btnForms)
        pgrDevelopment.ItemLinks.Add(btnSqlUpdates)
        pgrDevelopment.ItemLinks.Add(btnTestConnection)
        pgrDevelopment.ItemLinks.Add(btnDataConnections)
        pgrDevelopment.ItemLinks.Add(btnUpdateLocation)
        pgrDevelopment.Name = "pgrDevelopment"
        pgrDevelopment.Text = "Development"
        ' 
        ' pgrClients
        ' 
        pgrClients.ItemLinks.Add(btnClientSettings)
        pgrClients.Name = "pgrClients"
        pgrClients.Text = "Clients"
        ' 
        ' pgrImport
        ' 
        pgrImport.Name = "pgrImport"
        pgrImport.Text = "Import"
        ' 
        ' pgrSage
        ' 
        pgrSage.ItemLinks.Add(btnSageAssemblies)
        pgrSage.ItemLinks.Add(btnSageItems)
        pgrSage.Name = "pgrSage"
        pgrSage.Text = "Sage"
        ' 
        ' rpgAppearance
        ' 
        rpgAppearance.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroup4, pgrLayoutAdmin, pgrLayoutEditing})
        rpgAppearance.Name = "rpgAppearance"
        rpgAppearance.Tag = "0"
        rpgAppearance.Text = "Appearance"
        ' 
        ' RibbonPageGroup4
        ' 
        RibbonPageGroup4.ItemLinks.Add(SkinDropDownButtonItem2)
        RibbonPageGroup4.ItemLinks.Add(SkinPaletteDropDownButtonItem3)
        RibbonPageGroup4.Name = "RibbonPageGroup4"
        RibbonPageGroup4.Text = "Skin Lists"
        ' 
        ' pgrLayoutAdmin
        ' 
        pgrLayoutAdmin.ItemLinks.Add(btnGridLayouts)
        pgrLayoutAdmin.ItemLinks.Add(btnSaveLayoutLocal)
        pgrLayoutAdmin.ItemLinks.Add(btnLoadLayout)
        pgrLayoutAdmin.Name = "pgrLayoutAdmin"
        pgrLayoutAdmin.Text = "Layout Admin"
        ' 
        ' pgrLayoutEditing
        ' 
        pgrLayoutEditing.ItemLinks.Add(btnColumnChooser)
        pgrLayoutEditing.ItemLinks.Add(btnShowGroupPanel)
        pgrLayoutEditing.ItemLinks.Add(btnHideGroupPanel)
        pgrLayoutEditing.ItemLinks.Add(btnClearSorting)
        pgrLayoutEditing.ItemLinks.Add(btnShowFindPanel)
        pgrLayoutEditing.ItemLinks.Add(btnShowAutoFilterRow)
        pgrLayoutEditing.ItemLinks.Add(btnBestFit)
        pgrLayoutEditing.ItemLinks.Add(mnuLayoutOptions)
        pgrLayoutEditing.Name = "pgrLayoutEditing"
        pgrLayoutEditing.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        pgrLayoutEditing.Text = "Layout Editing"
        ' 
        ' rpgHelp
        ' 
        rpgHelp.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrHelp})
        rpgHelp.Name = "rpgHelp"
        rpgHelp.Text = "Help"
        ' 
        ' pgrHelp
        ' 
        pgrHelp.ItemLinks.Add(btnRefreshSystemData)
        pgrHelp.ItemLinks.Add(btnSupportTicket)
        pgrHelp.ItemLinks.Add(btnPriroLioManuals)
        pgrHelp.ItemLinks.Add(btnViewLogs)
        pgrHelp.ItemLinks.Add(btnReleaseNotes)
        pgrHelp.ItemLinks.Add(lblUpdateLocation)
        pgrHelp.Name = "pgrHelp"
        pgrHelp.Text = "Help"
        ' 
        ' RepositoryItemHypertextLabel1
        ' 
        RepositoryItemHypertextLabel1.Name = "RepositoryItemHypertextLabel1"
        ' 
        ' RibbonStatusBar1
        ' 
        RibbonStatusBar1.ItemLinks.Add(btnIssue)
        RibbonStatusBar1.ItemLinks.Add(btnReleaseNotes)
        RibbonStatusBar1.ItemLinks.Add(lblVersion)
        RibbonStatusBar1.ItemLinks.Add(btnStopWaitForm)
        RibbonStatusBar1.ItemLinks.Add(btnMySettings)
        RibbonStatusBar1.ItemLinks.Add(btnLogout)
        RibbonStatusBar1.ItemLinks.Add(btnHelp)
        RibbonStatusBar1.Location = New Point(0, 939)
        RibbonStatusBar1.Margin = New Padding(4, 2, 4, 2)
        RibbonStatusBar1.Name = "RibbonStatusBar1"
        RibbonStatusBar1.Ribbon = RibbonControl1
        RibbonStatusBar1.Size = New Size(1642, 22)
        ' 
        ' RibbonPage5
        ' 
        RibbonPage5.Name = "RibbonPage5"
        RibbonPage5.Text = "RibbonPage5"
        ' 
        ' pgrTimeEntry
        ' 
        pgrTimeEntry.Name = "pgrTimeEntry"
        pgrTimeEntry.Text = "Time Entry"
        ' 
        ' frmMaster
        ' 
        AllowFormGlass = DevExpress.Utils.DefaultBoolean.True
        Appearance.Options.UseFont = True
        AutoScaleDimensions = New SizeF(96F, 96F)
        AutoScaleMode = AutoScaleMode.Dpi
        ClientSize = New Size(1642, 961)
        Controls.Add(RibbonControl1)
        Controls.Add(RibbonStatusBar1)
        IconOptions.Image = CType(resources.GetObject("frmMaster.IconOptions.Image"), Image)
        IsMdiContainer = True
        Margin = New Padding(4)
        Name = "frmMaster"
        Ribbon = RibbonControl1
        StatusBar = RibbonStatusBar1
        Text = "Prirolio"
        CType(dockManager, ComponentModel.ISupportInitialize).EndInit()
        CType(tabbedView, ComponentModel.ISupportInitialize).EndInit()
        CType(documentManager, ComponentModel.ISupportInitialize).EndInit()
        CType(RibbonControl1, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemDateEdit1.CalendarTimeProperties, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemDateEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemHypertextLabel1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

End Class
