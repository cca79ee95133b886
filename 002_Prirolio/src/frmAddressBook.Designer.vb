Partial Class frmAddressBook
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim gridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim gridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim gridLevelNode3 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim gridLevelNode4 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim gridLevelNode5 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim gridLevelNode6 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim gridLevelNode7 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmAddressBook))
        Me.dgvContacts = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAddCnFn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnLn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnEm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnPhMob = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnPhDirect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddEmpId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnInAct = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colAlvariaUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoCnId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcAddressBook = New DevExpress.XtraGrid.GridControl()
        Me.dgvLicense = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAddCoLiAgency = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoLiNu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoLiDaEx = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoLiDaOb = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoLiWeb = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoLiShow = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgvAddBookTrades = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAddCoId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoTdeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_Tde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_Tde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_Tde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_Tde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tlcTradeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgvAddCoPrjOwn = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAddPrjOwn_PrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddPrjOwn_PrjMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddPrjOwn_PrjStPhId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddPrjOwn_PrjMaContPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddPrjOwn_PrjMaBidDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddPrjOwn_PrjMaEstId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgvAddCoPrjPro = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAddPrjPro_PrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddPrjPro_PrjMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddPrjPro_PrjStPhId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddPrjPro_PrjMaContPriceOriginal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddPrjPro_PrjMaBidDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgvLocations = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colLocationName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationFax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationZipCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationWebsite = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationWebsiteLogin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationWebsitePw = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationCreatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationCreated = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationModifiedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationModifiedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationShippingName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationShippingAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationShippingAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationShippingCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationshippingState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationShippingZipCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationCustomerSince = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationDiscountPercent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationDiscountDays = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationDiscountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationAccountCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationInactive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgvResources = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgvCompany = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAddCoNm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoPh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoFa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoAdd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoCi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoSt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoZi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoAbb = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoNu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoTy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoWeb = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoWebLog = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoWebPw = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipPostalCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCustomerSince = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscountPercent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscountDays = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountingId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompanyNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInactive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationCoordinates = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnEmailContact = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRptContactList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefreshAddBook = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefreshBidDist = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreateInstance = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtnOk = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreateNewClient = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddUserToInstance = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddLocation = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMapLink = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPasteCoordinates = New DevExpress.XtraBars.BarButtonItem()
        Me.btnShowLocations = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGetCoordinates = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgAddressBook = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.prgContacts = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrAlvaria = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrLocation = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrPrirolioAdmin = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rpgNewClientSetup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.popAddressBook = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.dgvContacts, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcAddressBook, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvLicense, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAddBookTrades, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAddCoPrjOwn, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAddCoPrjPro, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvLocations, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvResources, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCompany, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popAddressBook, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvContacts
        '
        Me.dgvContacts.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAddCnFn, Me.colAddCnLn, Me.colAddCnEm, Me.colAddCnPhMob, Me.colAddCnPhDirect, Me.colAddCnNo, Me.colAddEmpId, Me.colAddCnInAct, Me.colAlvariaUser, Me.colAddCoCnId, Me.colResourceId, Me.colResource})
        Me.dgvContacts.DetailHeight = 431
        Me.dgvContacts.GridControl = Me.grcAddressBook
        Me.dgvContacts.Name = "dgvContacts"
        Me.dgvContacts.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvContacts.OptionsSelection.MultiSelect = True
        Me.dgvContacts.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvContacts.OptionsView.ShowDetailButtons = False
        Me.dgvContacts.OptionsView.ShowGroupPanel = False
        Me.dgvContacts.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAddCnFn, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvContacts.ViewCaption = "Contacts"
        '
        'colAddCnFn
        '
        Me.colAddCnFn.Caption = "First Name"
        Me.colAddCnFn.FieldName = "AddCnFn"
        Me.colAddCnFn.MinWidth = 23
        Me.colAddCnFn.Name = "colAddCnFn"
        Me.colAddCnFn.Visible = True
        Me.colAddCnFn.VisibleIndex = 0
        Me.colAddCnFn.Width = 269
        '
        'colAddCnLn
        '
        Me.colAddCnLn.Caption = "Last Name"
        Me.colAddCnLn.FieldName = "AddCnLn"
        Me.colAddCnLn.MinWidth = 23
        Me.colAddCnLn.Name = "colAddCnLn"
        Me.colAddCnLn.Visible = True
        Me.colAddCnLn.VisibleIndex = 1
        Me.colAddCnLn.Width = 269
        '
        'colAddCnEm
        '
        Me.colAddCnEm.Caption = "Email"
        Me.colAddCnEm.FieldName = "AddCnEm"
        Me.colAddCnEm.MinWidth = 23
        Me.colAddCnEm.Name = "colAddCnEm"
        Me.colAddCnEm.Visible = True
        Me.colAddCnEm.VisibleIndex = 2
        Me.colAddCnEm.Width = 388
        '
        'colAddCnPhMob
        '
        Me.colAddCnPhMob.Caption = "Mobile Phone"
        Me.colAddCnPhMob.DisplayFormat.FormatString = "(###) ###-####"
        Me.colAddCnPhMob.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAddCnPhMob.FieldName = "AddCnPhMob"
        Me.colAddCnPhMob.MinWidth = 23
        Me.colAddCnPhMob.Name = "colAddCnPhMob"
        Me.colAddCnPhMob.Visible = True
        Me.colAddCnPhMob.VisibleIndex = 3
        Me.colAddCnPhMob.Width = 128
        '
        'colAddCnPhDirect
        '
        Me.colAddCnPhDirect.Caption = "Direct Line"
        Me.colAddCnPhDirect.DisplayFormat.FormatString = "(###) ###-####"
        Me.colAddCnPhDirect.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAddCnPhDirect.FieldName = "AddCnPhDirect"
        Me.colAddCnPhDirect.MinWidth = 23
        Me.colAddCnPhDirect.Name = "colAddCnPhDirect"
        Me.colAddCnPhDirect.Visible = True
        Me.colAddCnPhDirect.VisibleIndex = 4
        Me.colAddCnPhDirect.Width = 101
        '
        'colAddCnNo
        '
        Me.colAddCnNo.Caption = "Notes"
        Me.colAddCnNo.FieldName = "AddCnNo"
        Me.colAddCnNo.MinWidth = 23
        Me.colAddCnNo.Name = "colAddCnNo"
        Me.colAddCnNo.Visible = True
        Me.colAddCnNo.VisibleIndex = 5
        Me.colAddCnNo.Width = 590
        '
        'colAddEmpId
        '
        Me.colAddEmpId.Caption = "Employee Number"
        Me.colAddEmpId.FieldName = "AddEmpId"
        Me.colAddEmpId.MinWidth = 23
        Me.colAddEmpId.Name = "colAddEmpId"
        Me.colAddEmpId.OptionsColumn.AllowShowHide = False
        Me.colAddEmpId.Width = 145
        '
        'colAddCnInAct
        '
        Me.colAddCnInAct.Caption = "In-Active"
        Me.colAddCnInAct.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colAddCnInAct.FieldName = "AddCnInAct"
        Me.colAddCnInAct.Name = "colAddCnInAct"
        Me.colAddCnInAct.OptionsColumn.AllowShowHide = False
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
        '
        'colAlvariaUser
        '
        Me.colAlvariaUser.Caption = "User"
        Me.colAlvariaUser.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colAlvariaUser.FieldName = "AlvariaUser"
        Me.colAlvariaUser.Name = "colAlvariaUser"
        Me.colAlvariaUser.OptionsColumn.AllowShowHide = False
        '
        'colAddCoCnId
        '
        Me.colAddCoCnId.Caption = "Contact Id"
        Me.colAddCoCnId.FieldName = "AddCoCnId"
        Me.colAddCoCnId.Name = "colAddCoCnId"
        Me.colAddCoCnId.OptionsColumn.ReadOnly = True
        '
        'colResourceId
        '
        Me.colResourceId.Caption = "Resource"
        Me.colResourceId.FieldName = "ResourceId"
        Me.colResourceId.Name = "colResourceId"
        '
        'colResource
        '
        Me.colResource.Caption = "Resource Tracking"
        Me.colResource.FieldName = "ResourceTracking"
        Me.colResource.Name = "colResource"
        '
        'grcAddressBook
        '
        Me.grcAddressBook.DataMember = "addcoma"
        Me.grcAddressBook.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcAddressBook.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        gridLevelNode1.LevelTemplate = Me.dgvContacts
        gridLevelNode1.RelationName = "addcomaaddcocn"
        gridLevelNode2.LevelTemplate = Me.dgvLicense
        gridLevelNode2.RelationName = "addcomaaddcoli"
        gridLevelNode3.LevelTemplate = Me.dgvAddBookTrades
        gridLevelNode3.RelationName = "addcomaaddcotde"
        gridLevelNode4.LevelTemplate = Me.dgvAddCoPrjOwn
        gridLevelNode4.RelationName = "addcoprjown"
        gridLevelNode5.LevelTemplate = Me.dgvAddCoPrjPro
        gridLevelNode5.RelationName = "addcoprjpro"
        gridLevelNode6.LevelTemplate = Me.dgvLocations
        gridLevelNode6.RelationName = "locations"
        gridLevelNode7.LevelTemplate = Me.dgvResources
        gridLevelNode7.RelationName = "resources"
        Me.grcAddressBook.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {gridLevelNode1, gridLevelNode2, gridLevelNode3, gridLevelNode4, gridLevelNode5, gridLevelNode6, gridLevelNode7})
        Me.grcAddressBook.Location = New System.Drawing.Point(0, 168)
        Me.grcAddressBook.MainView = Me.dgvCompany
        Me.grcAddressBook.Margin = New System.Windows.Forms.Padding(4)
        Me.grcAddressBook.MenuManager = Me.RibbonControl
        Me.grcAddressBook.Name = "grcAddressBook"
        Me.grcAddressBook.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grcAddressBook.Size = New System.Drawing.Size(1100, 422)
        Me.grcAddressBook.TabIndex = 2
        Me.grcAddressBook.Tag = "Address Book"
        Me.grcAddressBook.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvLicense, Me.dgvAddBookTrades, Me.dgvAddCoPrjOwn, Me.dgvAddCoPrjPro, Me.dgvLocations, Me.dgvResources, Me.dgvCompany, Me.dgvContacts})
        '
        'dgvLicense
        '
        Me.dgvLicense.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAddCoLiAgency, Me.colAddCoLiNu, Me.colAddCoLiDaEx, Me.colAddCoLiDaOb, Me.colAddCoLiWeb, Me.colAddCoLiShow, Me.colAlvariaCrBy1, Me.colAlvariaCrByDa1, Me.colAlvariaMoBy1, Me.colAlvariaMoByDa1})
        Me.dgvLicense.DetailHeight = 431
        Me.dgvLicense.GridControl = Me.grcAddressBook
        Me.dgvLicense.Name = "dgvLicense"
        Me.dgvLicense.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvLicense.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvLicense.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvLicense.OptionsView.ShowDetailButtons = False
        Me.dgvLicense.OptionsView.ShowGroupPanel = False
        Me.dgvLicense.ViewCaption = "License Info"
        '
        'colAddCoLiAgency
        '
        Me.colAddCoLiAgency.Caption = "Agency"
        Me.colAddCoLiAgency.FieldName = "AddCoId"
        Me.colAddCoLiAgency.Name = "colAddCoLiAgency"
        Me.colAddCoLiAgency.Visible = True
        Me.colAddCoLiAgency.VisibleIndex = 0
        Me.colAddCoLiAgency.Width = 476
        '
        'colAddCoLiNu
        '
        Me.colAddCoLiNu.Caption = "License Number"
        Me.colAddCoLiNu.FieldName = "AddCoLiNu"
        Me.colAddCoLiNu.MinWidth = 23
        Me.colAddCoLiNu.Name = "colAddCoLiNu"
        Me.colAddCoLiNu.Visible = True
        Me.colAddCoLiNu.VisibleIndex = 1
        Me.colAddCoLiNu.Width = 156
        '
        'colAddCoLiDaEx
        '
        Me.colAddCoLiDaEx.Caption = "Expiration"
        Me.colAddCoLiDaEx.FieldName = "AddCoLiDaEx"
        Me.colAddCoLiDaEx.MinWidth = 23
        Me.colAddCoLiDaEx.Name = "colAddCoLiDaEx"
        Me.colAddCoLiDaEx.Visible = True
        Me.colAddCoLiDaEx.VisibleIndex = 2
        Me.colAddCoLiDaEx.Width = 120
        '
        'colAddCoLiDaOb
        '
        Me.colAddCoLiDaOb.Caption = "Obtained"
        Me.colAddCoLiDaOb.FieldName = "AddCoLiDaOb"
        Me.colAddCoLiDaOb.MinWidth = 23
        Me.colAddCoLiDaOb.Name = "colAddCoLiDaOb"
        Me.colAddCoLiDaOb.Visible = True
        Me.colAddCoLiDaOb.VisibleIndex = 3
        Me.colAddCoLiDaOb.Width = 83
        '
        'colAddCoLiWeb
        '
        Me.colAddCoLiWeb.Caption = "License Web Link"
        Me.colAddCoLiWeb.FieldName = "AddCoLiWeb"
        Me.colAddCoLiWeb.MinWidth = 23
        Me.colAddCoLiWeb.Name = "colAddCoLiWeb"
        Me.colAddCoLiWeb.Visible = True
        Me.colAddCoLiWeb.VisibleIndex = 5
        Me.colAddCoLiWeb.Width = 636
        '
        'colAddCoLiShow
        '
        Me.colAddCoLiShow.Caption = "Show on Proposal"
        Me.colAddCoLiShow.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colAddCoLiShow.FieldName = "AddCoLiShow"
        Me.colAddCoLiShow.MinWidth = 23
        Me.colAddCoLiShow.Name = "colAddCoLiShow"
        Me.colAddCoLiShow.Visible = True
        Me.colAddCoLiShow.VisibleIndex = 4
        Me.colAddCoLiShow.Width = 108
        '
        'colAlvariaCrBy1
        '
        Me.colAlvariaCrBy1.Caption = "Created By"
        Me.colAlvariaCrBy1.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy1.MinWidth = 23
        Me.colAlvariaCrBy1.Name = "colAlvariaCrBy1"
        Me.colAlvariaCrBy1.Width = 87
        '
        'colAlvariaCrByDa1
        '
        Me.colAlvariaCrByDa1.Caption = "Created"
        Me.colAlvariaCrByDa1.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa1.MinWidth = 23
        Me.colAlvariaCrByDa1.Name = "colAlvariaCrByDa1"
        Me.colAlvariaCrByDa1.Width = 87
        '
        'colAlvariaMoBy1
        '
        Me.colAlvariaMoBy1.Caption = "Modified By"
        Me.colAlvariaMoBy1.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy1.MinWidth = 23
        Me.colAlvariaMoBy1.Name = "colAlvariaMoBy1"
        Me.colAlvariaMoBy1.Width = 87
        '
        'colAlvariaMoByDa1
        '
        Me.colAlvariaMoByDa1.Caption = "Modified"
        Me.colAlvariaMoByDa1.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa1.MinWidth = 23
        Me.colAlvariaMoByDa1.Name = "colAlvariaMoByDa1"
        Me.colAlvariaMoByDa1.Width = 87
        '
        'dgvAddBookTrades
        '
        Me.dgvAddBookTrades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAddCoId, Me.colAddCoTdeId, Me.colAlvariaCrBy_Tde, Me.colAlvariaCrByDa_Tde, Me.colAlvariaMoBy_Tde, Me.colAlvariaMoByDa_Tde, Me.tlcTradeId})
        Me.dgvAddBookTrades.DetailHeight = 431
        Me.dgvAddBookTrades.GridControl = Me.grcAddressBook
        Me.dgvAddBookTrades.Name = "dgvAddBookTrades"
        Me.dgvAddBookTrades.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvAddBookTrades.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvAddBookTrades.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvAddBookTrades.OptionsView.ShowDetailButtons = False
        Me.dgvAddBookTrades.OptionsView.ShowGroupPanel = False
        Me.dgvAddBookTrades.ViewCaption = "Trades"
        '
        'colAddCoId
        '
        Me.colAddCoId.FieldName = "AddCoId"
        Me.colAddCoId.Name = "colAddCoId"
        '
        'colAddCoTdeId
        '
        Me.colAddCoTdeId.FieldName = "AddCoTdeId"
        Me.colAddCoTdeId.Name = "colAddCoTdeId"
        '
        'colAlvariaCrBy_Tde
        '
        Me.colAlvariaCrBy_Tde.Caption = "Created By"
        Me.colAlvariaCrBy_Tde.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_Tde.Name = "colAlvariaCrBy_Tde"
        '
        'colAlvariaCrByDa_Tde
        '
        Me.colAlvariaCrByDa_Tde.Caption = "Created"
        Me.colAlvariaCrByDa_Tde.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_Tde.Name = "colAlvariaCrByDa_Tde"
        '
        'colAlvariaMoBy_Tde
        '
        Me.colAlvariaMoBy_Tde.Caption = "Modified By"
        Me.colAlvariaMoBy_Tde.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Tde.Name = "colAlvariaMoBy_Tde"
        '
        'colAlvariaMoByDa_Tde
        '
        Me.colAlvariaMoByDa_Tde.Caption = "Modified"
        Me.colAlvariaMoByDa_Tde.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_Tde.Name = "colAlvariaMoByDa_Tde"
        '
        'tlcTradeId
        '
        Me.tlcTradeId.Caption = "Trade"
        Me.tlcTradeId.FieldName = "TdeId"
        Me.tlcTradeId.Name = "tlcTradeId"
        Me.tlcTradeId.Visible = True
        Me.tlcTradeId.VisibleIndex = 0
        '
        'dgvAddCoPrjOwn
        '
        Me.dgvAddCoPrjOwn.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAddPrjOwn_PrjMaId, Me.colAddPrjOwn_PrjMaDe, Me.colAddPrjOwn_PrjStPhId, Me.colAddPrjOwn_PrjMaContPrice, Me.colAddPrjOwn_PrjMaBidDate, Me.colAddPrjOwn_PrjMaEstId})
        Me.dgvAddCoPrjOwn.GridControl = Me.grcAddressBook
        Me.dgvAddCoPrjOwn.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PrjMaContPrice", Me.colAddPrjOwn_PrjMaContPrice, "{0:c2}")})
        Me.dgvAddCoPrjOwn.Name = "dgvAddCoPrjOwn"
        Me.dgvAddCoPrjOwn.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.dgvAddCoPrjOwn.OptionsSelection.MultiSelect = True
        Me.dgvAddCoPrjOwn.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.dgvAddCoPrjOwn.OptionsView.ColumnAutoWidth = False
        Me.dgvAddCoPrjOwn.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.dgvAddCoPrjOwn.OptionsView.ShowFooter = True
        Me.dgvAddCoPrjOwn.OptionsView.ShowGroupPanel = False
        Me.dgvAddCoPrjOwn.ViewCaption = "Projects"
        '
        'colAddPrjOwn_PrjMaId
        '
        Me.colAddPrjOwn_PrjMaId.Caption = "Project"
        Me.colAddPrjOwn_PrjMaId.FieldName = "PrjMaId"
        Me.colAddPrjOwn_PrjMaId.Name = "colAddPrjOwn_PrjMaId"
        Me.colAddPrjOwn_PrjMaId.OptionsColumn.AllowEdit = False
        Me.colAddPrjOwn_PrjMaId.Visible = True
        Me.colAddPrjOwn_PrjMaId.VisibleIndex = 0
        Me.colAddPrjOwn_PrjMaId.Width = 105
        '
        'colAddPrjOwn_PrjMaDe
        '
        Me.colAddPrjOwn_PrjMaDe.Caption = "Description"
        Me.colAddPrjOwn_PrjMaDe.FieldName = "PrjMaDe"
        Me.colAddPrjOwn_PrjMaDe.Name = "colAddPrjOwn_PrjMaDe"
        Me.colAddPrjOwn_PrjMaDe.OptionsColumn.AllowEdit = False
        Me.colAddPrjOwn_PrjMaDe.Visible = True
        Me.colAddPrjOwn_PrjMaDe.VisibleIndex = 1
        Me.colAddPrjOwn_PrjMaDe.Width = 332
        '
        'colAddPrjOwn_PrjStPhId
        '
        Me.colAddPrjOwn_PrjStPhId.Caption = "Status"
        Me.colAddPrjOwn_PrjStPhId.FieldName = "PrjStPhId"
        Me.colAddPrjOwn_PrjStPhId.Name = "colAddPrjOwn_PrjStPhId"
        Me.colAddPrjOwn_PrjStPhId.Visible = True
        Me.colAddPrjOwn_PrjStPhId.VisibleIndex = 2
        Me.colAddPrjOwn_PrjStPhId.Width = 134
        '
        'colAddPrjOwn_PrjMaContPrice
        '
        Me.colAddPrjOwn_PrjMaContPrice.Caption = "Project Amount"
        Me.colAddPrjOwn_PrjMaContPrice.DisplayFormat.FormatString = "c2"
        Me.colAddPrjOwn_PrjMaContPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAddPrjOwn_PrjMaContPrice.FieldName = "PrjMaContPrice"
        Me.colAddPrjOwn_PrjMaContPrice.Name = "colAddPrjOwn_PrjMaContPrice"
        Me.colAddPrjOwn_PrjMaContPrice.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PrjMaContPrice", "{0:c2}")})
        Me.colAddPrjOwn_PrjMaContPrice.Visible = True
        Me.colAddPrjOwn_PrjMaContPrice.VisibleIndex = 3
        Me.colAddPrjOwn_PrjMaContPrice.Width = 171
        '
        'colAddPrjOwn_PrjMaBidDate
        '
        Me.colAddPrjOwn_PrjMaBidDate.Caption = "Bid Date"
        Me.colAddPrjOwn_PrjMaBidDate.FieldName = "PrjMaBidDate"
        Me.colAddPrjOwn_PrjMaBidDate.Name = "colAddPrjOwn_PrjMaBidDate"
        Me.colAddPrjOwn_PrjMaBidDate.Visible = True
        Me.colAddPrjOwn_PrjMaBidDate.VisibleIndex = 4
        Me.colAddPrjOwn_PrjMaBidDate.Width = 132
        '
        'colAddPrjOwn_PrjMaEstId
        '
        Me.colAddPrjOwn_PrjMaEstId.Caption = "Estimator"
        Me.colAddPrjOwn_PrjMaEstId.FieldName = "PrjMaEstId"
        Me.colAddPrjOwn_PrjMaEstId.Name = "colAddPrjOwn_PrjMaEstId"
        Me.colAddPrjOwn_PrjMaEstId.Visible = True
        Me.colAddPrjOwn_PrjMaEstId.VisibleIndex = 5
        Me.colAddPrjOwn_PrjMaEstId.Width = 190
        '
        'dgvAddCoPrjPro
        '
        Me.dgvAddCoPrjPro.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAddPrjPro_PrjMaId, Me.colAddPrjPro_PrjMaDe, Me.colAddPrjPro_PrjStPhId, Me.colAddPrjPro_PrjMaContPriceOriginal, Me.colAddPrjPro_PrjMaBidDate})
        Me.dgvAddCoPrjPro.GridControl = Me.grcAddressBook
        Me.dgvAddCoPrjPro.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PrjMaContPriceOriginal", Me.colAddPrjPro_PrjMaContPriceOriginal, "{0:c2}")})
        Me.dgvAddCoPrjPro.Name = "dgvAddCoPrjPro"
        Me.dgvAddCoPrjPro.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.dgvAddCoPrjPro.OptionsSelection.MultiSelect = True
        Me.dgvAddCoPrjPro.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.dgvAddCoPrjPro.OptionsView.ColumnAutoWidth = False
        Me.dgvAddCoPrjPro.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.dgvAddCoPrjPro.OptionsView.ShowFooter = True
        Me.dgvAddCoPrjPro.OptionsView.ShowGroupPanel = False
        Me.dgvAddCoPrjPro.ViewCaption = "Proposals"
        '
        'colAddPrjPro_PrjMaId
        '
        Me.colAddPrjPro_PrjMaId.Caption = "Project"
        Me.colAddPrjPro_PrjMaId.FieldName = "PrjMaId"
        Me.colAddPrjPro_PrjMaId.Name = "colAddPrjPro_PrjMaId"
        Me.colAddPrjPro_PrjMaId.Visible = True
        Me.colAddPrjPro_PrjMaId.VisibleIndex = 0
        Me.colAddPrjPro_PrjMaId.Width = 110
        '
        'colAddPrjPro_PrjMaDe
        '
        Me.colAddPrjPro_PrjMaDe.Caption = "Description"
        Me.colAddPrjPro_PrjMaDe.FieldName = "PrjMaDe"
        Me.colAddPrjPro_PrjMaDe.Name = "colAddPrjPro_PrjMaDe"
        Me.colAddPrjPro_PrjMaDe.Visible = True
        Me.colAddPrjPro_PrjMaDe.VisibleIndex = 1
        Me.colAddPrjPro_PrjMaDe.Width = 289
        '
        'colAddPrjPro_PrjStPhId
        '
        Me.colAddPrjPro_PrjStPhId.Caption = "Status"
        Me.colAddPrjPro_PrjStPhId.FieldName = "PrjStPhId"
        Me.colAddPrjPro_PrjStPhId.Name = "colAddPrjPro_PrjStPhId"
        Me.colAddPrjPro_PrjStPhId.Visible = True
        Me.colAddPrjPro_PrjStPhId.VisibleIndex = 3
        Me.colAddPrjPro_PrjStPhId.Width = 131
        '
        'colAddPrjPro_PrjMaContPriceOriginal
        '
        Me.colAddPrjPro_PrjMaContPriceOriginal.Caption = "Amount"
        Me.colAddPrjPro_PrjMaContPriceOriginal.DisplayFormat.FormatString = "c2"
        Me.colAddPrjPro_PrjMaContPriceOriginal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAddPrjPro_PrjMaContPriceOriginal.FieldName = "PrjMaContPriceOriginal"
        Me.colAddPrjPro_PrjMaContPriceOriginal.Name = "colAddPrjPro_PrjMaContPriceOriginal"
        Me.colAddPrjPro_PrjMaContPriceOriginal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PrjMaContPriceOriginal", "{0:c2}")})
        Me.colAddPrjPro_PrjMaContPriceOriginal.Visible = True
        Me.colAddPrjPro_PrjMaContPriceOriginal.VisibleIndex = 2
        Me.colAddPrjPro_PrjMaContPriceOriginal.Width = 162
        '
        'colAddPrjPro_PrjMaBidDate
        '
        Me.colAddPrjPro_PrjMaBidDate.Caption = "Bid Date"
        Me.colAddPrjPro_PrjMaBidDate.FieldName = "PrjMaBidDate"
        Me.colAddPrjPro_PrjMaBidDate.Name = "colAddPrjPro_PrjMaBidDate"
        Me.colAddPrjPro_PrjMaBidDate.Visible = True
        Me.colAddPrjPro_PrjMaBidDate.VisibleIndex = 4
        Me.colAddPrjPro_PrjMaBidDate.Width = 150
        '
        'dgvLocations
        '
        Me.dgvLocations.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colLocationName, Me.colLocationPhone, Me.colLocationFax, Me.colLocationAddress, Me.colLocationCity, Me.colLocationState, Me.colLocationZipCode, Me.colLocationCode, Me.colLocationId, Me.colLocationType, Me.colLocationWebsite, Me.colLocationWebsiteLogin, Me.colLocationWebsitePw, Me.colLocationCreatedBy, Me.colLocationCreated, Me.colLocationModifiedBy, Me.colLocationModifiedDate, Me.colLocationShippingName, Me.colLocationShippingAddress, Me.colLocationShippingAddress2, Me.colLocationShippingCity, Me.colLocationshippingState, Me.colLocationShippingZipCode, Me.colLocationCustomerSince, Me.colLocationDiscountPercent, Me.colLocationDiscountDays, Me.colLocationDiscountID, Me.colLocationNotes, Me.colLocationAccountCode, Me.colLocationInactive})
        Me.dgvLocations.DetailHeight = 431
        Me.dgvLocations.GridControl = Me.grcAddressBook
        Me.dgvLocations.Name = "dgvLocations"
        Me.dgvLocations.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvLocations.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvLocations.OptionsBehavior.ReadOnly = True
        Me.dgvLocations.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvLocations.OptionsSelection.MultiSelect = True
        Me.dgvLocations.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.dgvLocations.OptionsView.ShowAutoFilterRow = True
        Me.dgvLocations.OptionsView.ShowDetailButtons = False
        Me.dgvLocations.OptionsView.ShowGroupPanel = False
        Me.dgvLocations.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colLocationName, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvLocations.ViewCaption = "Locations"
        '
        'colLocationName
        '
        Me.colLocationName.Caption = "Location"
        Me.colLocationName.FieldName = "AddCoNm"
        Me.colLocationName.MinWidth = 23
        Me.colLocationName.Name = "colLocationName"
        Me.colLocationName.Visible = True
        Me.colLocationName.VisibleIndex = 0
        Me.colLocationName.Width = 350
        '
        'colLocationPhone
        '
        Me.colLocationPhone.AppearanceCell.Options.UseTextOptions = True
        Me.colLocationPhone.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLocationPhone.Caption = "Phone"
        Me.colLocationPhone.DisplayFormat.FormatString = "(###) ###-####"
        Me.colLocationPhone.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colLocationPhone.FieldName = "AddCoPh"
        Me.colLocationPhone.MinWidth = 23
        Me.colLocationPhone.Name = "colLocationPhone"
        Me.colLocationPhone.Visible = True
        Me.colLocationPhone.VisibleIndex = 1
        Me.colLocationPhone.Width = 125
        '
        'colLocationFax
        '
        Me.colLocationFax.AppearanceCell.Options.UseTextOptions = True
        Me.colLocationFax.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLocationFax.Caption = "Fax"
        Me.colLocationFax.DisplayFormat.FormatString = "(###) ###-####"
        Me.colLocationFax.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colLocationFax.FieldName = "AddCoFa"
        Me.colLocationFax.MinWidth = 23
        Me.colLocationFax.Name = "colLocationFax"
        Me.colLocationFax.Width = 113
        '
        'colLocationAddress
        '
        Me.colLocationAddress.Caption = "Address"
        Me.colLocationAddress.FieldName = "AddCoAdd"
        Me.colLocationAddress.MinWidth = 23
        Me.colLocationAddress.Name = "colLocationAddress"
        Me.colLocationAddress.Visible = True
        Me.colLocationAddress.VisibleIndex = 2
        Me.colLocationAddress.Width = 418
        '
        'colLocationCity
        '
        Me.colLocationCity.Caption = "City"
        Me.colLocationCity.FieldName = "AddCoCi"
        Me.colLocationCity.MinWidth = 23
        Me.colLocationCity.Name = "colLocationCity"
        Me.colLocationCity.Visible = True
        Me.colLocationCity.VisibleIndex = 3
        Me.colLocationCity.Width = 195
        '
        'colLocationState
        '
        Me.colLocationState.Caption = "State"
        Me.colLocationState.FieldName = "AddCoSt"
        Me.colLocationState.MinWidth = 23
        Me.colLocationState.Name = "colLocationState"
        Me.colLocationState.Visible = True
        Me.colLocationState.VisibleIndex = 4
        Me.colLocationState.Width = 57
        '
        'colLocationZipCode
        '
        Me.colLocationZipCode.AppearanceCell.Options.UseTextOptions = True
        Me.colLocationZipCode.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLocationZipCode.Caption = "Zip Code"
        Me.colLocationZipCode.FieldName = "AddCoZi"
        Me.colLocationZipCode.MinWidth = 23
        Me.colLocationZipCode.Name = "colLocationZipCode"
        Me.colLocationZipCode.Visible = True
        Me.colLocationZipCode.VisibleIndex = 5
        Me.colLocationZipCode.Width = 112
        '
        'colLocationCode
        '
        Me.colLocationCode.AppearanceCell.Options.UseTextOptions = True
        Me.colLocationCode.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colLocationCode.Caption = "Abbreviation"
        Me.colLocationCode.FieldName = "AddCoAbb"
        Me.colLocationCode.MinWidth = 23
        Me.colLocationCode.Name = "colLocationCode"
        Me.colLocationCode.Visible = True
        Me.colLocationCode.VisibleIndex = 6
        Me.colLocationCode.Width = 170
        '
        'colLocationId
        '
        Me.colLocationId.Caption = "Company Id"
        Me.colLocationId.FieldName = "AddCoNu"
        Me.colLocationId.MinWidth = 23
        Me.colLocationId.Name = "colLocationId"
        Me.colLocationId.OptionsColumn.ReadOnly = True
        Me.colLocationId.Width = 87
        '
        'colLocationType
        '
        Me.colLocationType.Caption = "Type"
        Me.colLocationType.FieldName = "AddCoTy"
        Me.colLocationType.MinWidth = 23
        Me.colLocationType.Name = "colLocationType"
        Me.colLocationType.Width = 87
        '
        'colLocationWebsite
        '
        Me.colLocationWebsite.Caption = "Website"
        Me.colLocationWebsite.FieldName = "AddCoWeb"
        Me.colLocationWebsite.MinWidth = 23
        Me.colLocationWebsite.Name = "colLocationWebsite"
        Me.colLocationWebsite.Width = 352
        '
        'colLocationWebsiteLogin
        '
        Me.colLocationWebsiteLogin.Caption = "Website Login"
        Me.colLocationWebsiteLogin.FieldName = "AddCoWebLog"
        Me.colLocationWebsiteLogin.MinWidth = 23
        Me.colLocationWebsiteLogin.Name = "colLocationWebsiteLogin"
        Me.colLocationWebsiteLogin.Width = 87
        '
        'colLocationWebsitePw
        '
        Me.colLocationWebsitePw.Caption = "Website Password"
        Me.colLocationWebsitePw.FieldName = "AddCoWebPw"
        Me.colLocationWebsitePw.MinWidth = 23
        Me.colLocationWebsitePw.Name = "colLocationWebsitePw"
        Me.colLocationWebsitePw.Width = 87
        '
        'colLocationCreatedBy
        '
        Me.colLocationCreatedBy.Caption = "Created By"
        Me.colLocationCreatedBy.FieldName = "AlvariaCrBy"
        Me.colLocationCreatedBy.MinWidth = 23
        Me.colLocationCreatedBy.Name = "colLocationCreatedBy"
        Me.colLocationCreatedBy.Width = 87
        '
        'colLocationCreated
        '
        Me.colLocationCreated.Caption = "Created"
        Me.colLocationCreated.FieldName = "AlvariaCrByDa"
        Me.colLocationCreated.MinWidth = 23
        Me.colLocationCreated.Name = "colLocationCreated"
        Me.colLocationCreated.Width = 87
        '
        'colLocationModifiedBy
        '
        Me.colLocationModifiedBy.Caption = "Modified By"
        Me.colLocationModifiedBy.FieldName = "AlvariaMoBy"
        Me.colLocationModifiedBy.MinWidth = 23
        Me.colLocationModifiedBy.Name = "colLocationModifiedBy"
        Me.colLocationModifiedBy.Width = 87
        '
        'colLocationModifiedDate
        '
        Me.colLocationModifiedDate.Caption = "Modified Date"
        Me.colLocationModifiedDate.FieldName = "AlvariaMoByDa"
        Me.colLocationModifiedDate.MinWidth = 23
        Me.colLocationModifiedDate.Name = "colLocationModifiedDate"
        Me.colLocationModifiedDate.Width = 87
        '
        'colLocationShippingName
        '
        Me.colLocationShippingName.Caption = "Shipping Name"
        Me.colLocationShippingName.FieldName = "ShipName"
        Me.colLocationShippingName.Name = "colLocationShippingName"
        '
        'colLocationShippingAddress
        '
        Me.colLocationShippingAddress.Caption = "Shipping Address"
        Me.colLocationShippingAddress.FieldName = "ShipAddress1"
        Me.colLocationShippingAddress.Name = "colLocationShippingAddress"
        '
        'colLocationShippingAddress2
        '
        Me.colLocationShippingAddress2.Caption = "Shipping Address 2"
        Me.colLocationShippingAddress2.FieldName = "ShipAddress2"
        Me.colLocationShippingAddress2.Name = "colLocationShippingAddress2"
        '
        'colLocationShippingCity
        '
        Me.colLocationShippingCity.Caption = "Shipping City"
        Me.colLocationShippingCity.FieldName = "ShippingCity"
        Me.colLocationShippingCity.Name = "colLocationShippingCity"
        '
        'colLocationshippingState
        '
        Me.colLocationshippingState.Caption = "Shipping State"
        Me.colLocationshippingState.FieldName = "ShipState"
        Me.colLocationshippingState.Name = "colLocationshippingState"
        '
        'colLocationShippingZipCode
        '
        Me.colLocationShippingZipCode.Caption = "Shipping Postal Code"
        Me.colLocationShippingZipCode.FieldName = "ShipPostalCode"
        Me.colLocationShippingZipCode.Name = "colLocationShippingZipCode"
        '
        'colLocationCustomerSince
        '
        Me.colLocationCustomerSince.Caption = "Customer Since"
        Me.colLocationCustomerSince.DisplayFormat.FormatString = "d"
        Me.colLocationCustomerSince.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colLocationCustomerSince.FieldName = "CustomerSince"
        Me.colLocationCustomerSince.Name = "colLocationCustomerSince"
        '
        'colLocationDiscountPercent
        '
        Me.colLocationDiscountPercent.Caption = "Discount Percent"
        Me.colLocationDiscountPercent.DisplayFormat.FormatString = "p"
        Me.colLocationDiscountPercent.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colLocationDiscountPercent.FieldName = "DiscountPercent"
        Me.colLocationDiscountPercent.Name = "colLocationDiscountPercent"
        '
        'colLocationDiscountDays
        '
        Me.colLocationDiscountDays.Caption = "Discount Days"
        Me.colLocationDiscountDays.FieldName = "DiscountDays"
        Me.colLocationDiscountDays.Name = "colLocationDiscountDays"
        '
        'colLocationDiscountID
        '
        Me.colLocationDiscountID.Caption = "Accounting Id"
        Me.colLocationDiscountID.FieldName = "AccountingId"
        Me.colLocationDiscountID.Name = "colLocationDiscountID"
        '
        'colLocationNotes
        '
        Me.colLocationNotes.Caption = "Location Notes"
        Me.colLocationNotes.FieldName = "CompanyNotes"
        Me.colLocationNotes.Name = "colLocationNotes"
        '
        'colLocationAccountCode
        '
        Me.colLocationAccountCode.Caption = "Vendor Code"
        Me.colLocationAccountCode.FieldName = "VendorCode"
        Me.colLocationAccountCode.Name = "colLocationAccountCode"
        '
        'colLocationInactive
        '
        Me.colLocationInactive.Caption = "Inactive"
        Me.colLocationInactive.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colLocationInactive.FieldName = "Inactive"
        Me.colLocationInactive.Name = "colLocationInactive"
        '
        'dgvResources
        '
        Me.dgvResources.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colLocation, Me.colResourceName, Me.colResourceRate, Me.colResUm})
        Me.dgvResources.GridControl = Me.grcAddressBook
        Me.dgvResources.Name = "dgvResources"
        Me.dgvResources.OptionsBehavior.ReadOnly = True
        Me.dgvResources.OptionsFind.AlwaysVisible = True
        Me.dgvResources.OptionsView.ColumnAutoWidth = False
        Me.dgvResources.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colResourceName, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvResources.ViewCaption = "Resources"
        '
        'colLocation
        '
        Me.colLocation.Caption = "Location"
        Me.colLocation.FieldName = "AddCoNm"
        Me.colLocation.Name = "colLocation"
        Me.colLocation.Width = 199
        '
        'colResourceName
        '
        Me.colResourceName.Caption = "Resource"
        Me.colResourceName.FieldName = "CmoResLiDe"
        Me.colResourceName.Name = "colResourceName"
        Me.colResourceName.Visible = True
        Me.colResourceName.VisibleIndex = 0
        Me.colResourceName.Width = 400
        '
        'colResourceRate
        '
        Me.colResourceRate.Caption = "Resource Rate"
        Me.colResourceRate.DisplayFormat.FormatString = "c2"
        Me.colResourceRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colResourceRate.FieldName = "CmoResLiBr"
        Me.colResourceRate.Name = "colResourceRate"
        Me.colResourceRate.Visible = True
        Me.colResourceRate.VisibleIndex = 1
        Me.colResourceRate.Width = 125
        '
        'colResUm
        '
        Me.colResUm.Caption = "UM"
        Me.colResUm.FieldName = "CmoResLiUm"
        Me.colResUm.Name = "colResUm"
        Me.colResUm.Visible = True
        Me.colResUm.VisibleIndex = 2
        '
        'dgvCompany
        '
        Me.dgvCompany.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAddCoNm, Me.colAddCoPh, Me.colAddCoFa, Me.colAddCoAdd, Me.colAddCoCi, Me.colAddCoSt, Me.colAddCoZi, Me.colAddCoAbb, Me.colAddCoNu, Me.colAddCoTy, Me.colAddCoWeb, Me.colAddCoWebLog, Me.colAddCoWebPw, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa, Me.colShipName, Me.colShipAddress1, Me.colShipAddress2, Me.colShipCity, Me.colShipState, Me.colShipPostalCode, Me.colCustomerSince, Me.colDiscountPercent, Me.colDiscountDays, Me.colAccountingId, Me.colCompanyNotes, Me.colVendorCode, Me.colInactive, Me.colParentId, Me.colLocationCoordinates})
        Me.dgvCompany.DetailHeight = 431
        Me.dgvCompany.GridControl = Me.grcAddressBook
        Me.dgvCompany.Name = "dgvCompany"
        Me.dgvCompany.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvCompany.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvCompany.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvCompany.OptionsFind.AlwaysVisible = True
        Me.dgvCompany.OptionsSelection.MultiSelect = True
        Me.dgvCompany.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.dgvCompany.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvCompany.OptionsView.ShowAutoFilterRow = True
        Me.dgvCompany.OptionsView.ShowDetailButtons = False
        Me.dgvCompany.OptionsView.ShowGroupPanel = False
        Me.dgvCompany.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAddCoNm, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colAddCoNm
        '
        Me.colAddCoNm.Caption = "Company"
        Me.colAddCoNm.FieldName = "AddCoNm"
        Me.colAddCoNm.MinWidth = 23
        Me.colAddCoNm.Name = "colAddCoNm"
        Me.colAddCoNm.Visible = True
        Me.colAddCoNm.VisibleIndex = 0
        Me.colAddCoNm.Width = 350
        '
        'colAddCoPh
        '
        Me.colAddCoPh.AppearanceCell.Options.UseTextOptions = True
        Me.colAddCoPh.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAddCoPh.Caption = "Phone"
        Me.colAddCoPh.DisplayFormat.FormatString = "(###) ###-####"
        Me.colAddCoPh.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAddCoPh.FieldName = "AddCoPh"
        Me.colAddCoPh.MinWidth = 23
        Me.colAddCoPh.Name = "colAddCoPh"
        Me.colAddCoPh.Visible = True
        Me.colAddCoPh.VisibleIndex = 1
        Me.colAddCoPh.Width = 125
        '
        'colAddCoFa
        '
        Me.colAddCoFa.AppearanceCell.Options.UseTextOptions = True
        Me.colAddCoFa.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAddCoFa.Caption = "Fax"
        Me.colAddCoFa.DisplayFormat.FormatString = "(###) ###-####"
        Me.colAddCoFa.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAddCoFa.FieldName = "AddCoFa"
        Me.colAddCoFa.MinWidth = 23
        Me.colAddCoFa.Name = "colAddCoFa"
        Me.colAddCoFa.Visible = True
        Me.colAddCoFa.VisibleIndex = 2
        Me.colAddCoFa.Width = 113
        '
        'colAddCoAdd
        '
        Me.colAddCoAdd.Caption = "Address"
        Me.colAddCoAdd.FieldName = "AddCoAdd"
        Me.colAddCoAdd.MinWidth = 23
        Me.colAddCoAdd.Name = "colAddCoAdd"
        Me.colAddCoAdd.Visible = True
        Me.colAddCoAdd.VisibleIndex = 3
        Me.colAddCoAdd.Width = 418
        '
        'colAddCoCi
        '
        Me.colAddCoCi.Caption = "City"
        Me.colAddCoCi.FieldName = "AddCoCi"
        Me.colAddCoCi.MinWidth = 23
        Me.colAddCoCi.Name = "colAddCoCi"
        Me.colAddCoCi.Visible = True
        Me.colAddCoCi.VisibleIndex = 4
        Me.colAddCoCi.Width = 195
        '
        'colAddCoSt
        '
        Me.colAddCoSt.Caption = "State"
        Me.colAddCoSt.FieldName = "AddCoSt"
        Me.colAddCoSt.MinWidth = 23
        Me.colAddCoSt.Name = "colAddCoSt"
        Me.colAddCoSt.Visible = True
        Me.colAddCoSt.VisibleIndex = 5
        Me.colAddCoSt.Width = 57
        '
        'colAddCoZi
        '
        Me.colAddCoZi.AppearanceCell.Options.UseTextOptions = True
        Me.colAddCoZi.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAddCoZi.Caption = "Zip Code"
        Me.colAddCoZi.FieldName = "AddCoZi"
        Me.colAddCoZi.MinWidth = 23
        Me.colAddCoZi.Name = "colAddCoZi"
        Me.colAddCoZi.Visible = True
        Me.colAddCoZi.VisibleIndex = 6
        Me.colAddCoZi.Width = 112
        '
        'colAddCoAbb
        '
        Me.colAddCoAbb.AppearanceCell.Options.UseTextOptions = True
        Me.colAddCoAbb.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAddCoAbb.Caption = "Abbreviation"
        Me.colAddCoAbb.FieldName = "AddCoAbb"
        Me.colAddCoAbb.MinWidth = 23
        Me.colAddCoAbb.Name = "colAddCoAbb"
        Me.colAddCoAbb.Visible = True
        Me.colAddCoAbb.VisibleIndex = 8
        Me.colAddCoAbb.Width = 170
        '
        'colAddCoNu
        '
        Me.colAddCoNu.Caption = "Company Id"
        Me.colAddCoNu.FieldName = "AddCoNu"
        Me.colAddCoNu.MinWidth = 23
        Me.colAddCoNu.Name = "colAddCoNu"
        Me.colAddCoNu.OptionsColumn.ReadOnly = True
        Me.colAddCoNu.Width = 87
        '
        'colAddCoTy
        '
        Me.colAddCoTy.Caption = "Type"
        Me.colAddCoTy.FieldName = "AddCoTy"
        Me.colAddCoTy.MinWidth = 23
        Me.colAddCoTy.Name = "colAddCoTy"
        Me.colAddCoTy.Width = 87
        '
        'colAddCoWeb
        '
        Me.colAddCoWeb.Caption = "Website"
        Me.colAddCoWeb.FieldName = "AddCoWeb"
        Me.colAddCoWeb.MinWidth = 23
        Me.colAddCoWeb.Name = "colAddCoWeb"
        Me.colAddCoWeb.Visible = True
        Me.colAddCoWeb.VisibleIndex = 7
        Me.colAddCoWeb.Width = 352
        '
        'colAddCoWebLog
        '
        Me.colAddCoWebLog.Caption = "Website Login"
        Me.colAddCoWebLog.FieldName = "AddCoWebLog"
        Me.colAddCoWebLog.MinWidth = 23
        Me.colAddCoWebLog.Name = "colAddCoWebLog"
        Me.colAddCoWebLog.Width = 87
        '
        'colAddCoWebPw
        '
        Me.colAddCoWebPw.Caption = "Website Password"
        Me.colAddCoWebPw.FieldName = "AddCoWebPw"
        Me.colAddCoWebPw.MinWidth = 23
        Me.colAddCoWebPw.Name = "colAddCoWebPw"
        Me.colAddCoWebPw.Width = 87
        '
        'colAlvariaCrBy
        '
        Me.colAlvariaCrBy.Caption = "Created By"
        Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy.MinWidth = 23
        Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
        Me.colAlvariaCrBy.Width = 87
        '
        'colAlvariaCrByDa
        '
        Me.colAlvariaCrByDa.Caption = "Created"
        Me.colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa.MinWidth = 23
        Me.colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        Me.colAlvariaCrByDa.Width = 87
        '
        'colAlvariaMoBy
        '
        Me.colAlvariaMoBy.Caption = "Modified By"
        Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy.MinWidth = 23
        Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
        Me.colAlvariaMoBy.Width = 87
        '
        'colAlvariaMoByDa
        '
        Me.colAlvariaMoByDa.Caption = "Modified Date"
        Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa.MinWidth = 23
        Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        Me.colAlvariaMoByDa.Width = 87
        '
        'colShipName
        '
        Me.colShipName.Caption = "Shipping Name"
        Me.colShipName.FieldName = "ShipName"
        Me.colShipName.Name = "colShipName"
        '
        'colShipAddress1
        '
        Me.colShipAddress1.Caption = "Shipping Address"
        Me.colShipAddress1.FieldName = "ShipAddress1"
        Me.colShipAddress1.Name = "colShipAddress1"
        '
        'colShipAddress2
        '
        Me.colShipAddress2.Caption = "Shipping Address 2"
        Me.colShipAddress2.FieldName = "ShipAddress2"
        Me.colShipAddress2.Name = "colShipAddress2"
        '
        'colShipCity
        '
        Me.colShipCity.Caption = "Shipping City"
        Me.colShipCity.FieldName = "ShippingCity"
        Me.colShipCity.Name = "colShipCity"
        '
        'colShipState
        '
        Me.colShipState.Caption = "Shipping State"
        Me.colShipState.FieldName = "ShipState"
        Me.colShipState.Name = "colShipState"
        '
        'colShipPostalCode
        '
        Me.colShipPostalCode.Caption = "Shipping Postal Code"
        Me.colShipPostalCode.FieldName = "ShipPostalCode"
        Me.colShipPostalCode.Name = "colShipPostalCode"
        '
        'colCustomerSince
        '
        Me.colCustomerSince.Caption = "Customer Since"
        Me.colCustomerSince.DisplayFormat.FormatString = "d"
        Me.colCustomerSince.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colCustomerSince.FieldName = "CustomerSince"
        Me.colCustomerSince.Name = "colCustomerSince"
        '
        'colDiscountPercent
        '
        Me.colDiscountPercent.Caption = "Discount Percent"
        Me.colDiscountPercent.DisplayFormat.FormatString = "p"
        Me.colDiscountPercent.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDiscountPercent.FieldName = "DiscountPercent"
        Me.colDiscountPercent.Name = "colDiscountPercent"
        '
        'colDiscountDays
        '
        Me.colDiscountDays.Caption = "Discount Days"
        Me.colDiscountDays.FieldName = "DiscountDays"
        Me.colDiscountDays.Name = "colDiscountDays"
        '
        'colAccountingId
        '
        Me.colAccountingId.Caption = "Accounting Id"
        Me.colAccountingId.FieldName = "AccountingId"
        Me.colAccountingId.Name = "colAccountingId"
        '
        'colCompanyNotes
        '
        Me.colCompanyNotes.Caption = "Company Notes"
        Me.colCompanyNotes.FieldName = "CompanyNotes"
        Me.colCompanyNotes.Name = "colCompanyNotes"
        '
        'colVendorCode
        '
        Me.colVendorCode.Caption = "Vendor Code"
        Me.colVendorCode.FieldName = "VendorCode"
        Me.colVendorCode.Name = "colVendorCode"
        '
        'colInactive
        '
        Me.colInactive.Caption = "Inactive"
        Me.colInactive.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colInactive.FieldName = "Inactive"
        Me.colInactive.Name = "colInactive"
        '
        'colParentId
        '
        Me.colParentId.Caption = "Parent Company"
        Me.colParentId.FieldName = "ParentId"
        Me.colParentId.Name = "colParentId"
        Me.colParentId.OptionsColumn.ReadOnly = True
        '
        'colLocationCoordinates
        '
        Me.colLocationCoordinates.Caption = "Location Coordinates"
        Me.colLocationCoordinates.FieldName = "LocationCoordinates"
        Me.colLocationCoordinates.Name = "colLocationCoordinates"
        Me.colLocationCoordinates.OptionsColumn.ReadOnly = True
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnEmailContact, Me.btnRptContactList, Me.btnRefreshAddBook, Me.btnRefreshBidDist, Me.btnDelete, Me.btnCreateInstance, Me.rbtnOk, Me.rbtnCancel, Me.btnCreateNewClient, Me.btnAddUserToInstance, Me.btnAddLocation, Me.btnMapLink, Me.btnPasteCoordinates, Me.btnShowLocations, Me.btnGetCoordinates})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(4)
        Me.RibbonControl.MaxItemId = 19
        Me.RibbonControl.MdiMergeStyle = DevExpress.XtraBars.Ribbon.RibbonMdiMergeStyle.OnlyWhenMaximized
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgAddressBook, Me.pgrPrirolioAdmin})
        Me.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.ShowOnMultiplePages
        Me.RibbonControl.Size = New System.Drawing.Size(1100, 168)
        Me.RibbonControl.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnEmailContact
        '
        Me.btnEmailContact.Caption = "Email Contact"
        Me.btnEmailContact.Id = 1
        Me.btnEmailContact.ImageOptions.Image = CType(resources.GetObject("btnEmailContact.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEmailContact.ImageOptions.LargeImage = CType(resources.GetObject("btnEmailContact.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnEmailContact.Name = "btnEmailContact"
        Me.btnEmailContact.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnRptContactList
        '
        Me.btnRptContactList.Caption = "Company Contact List"
        Me.btnRptContactList.Id = 2
        Me.btnRptContactList.ImageOptions.Image = CType(resources.GetObject("btnRptContactList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRptContactList.ImageOptions.LargeImage = CType(resources.GetObject("btnRptContactList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRptContactList.Name = "btnRptContactList"
        Me.btnRptContactList.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnRefreshAddBook
        '
        Me.btnRefreshAddBook.Caption = "Refresh"
        Me.btnRefreshAddBook.Id = 6
        Me.btnRefreshAddBook.ImageOptions.SvgImage = CType(resources.GetObject("btnRefreshAddBook.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefreshAddBook.Name = "btnRefreshAddBook"
        '
        'btnRefreshBidDist
        '
        Me.btnRefreshBidDist.Caption = "Refresh Bid Distribution"
        Me.btnRefreshBidDist.Id = 7
        Me.btnRefreshBidDist.ImageOptions.SvgImage = CType(resources.GetObject("btnRefreshBidDist.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefreshBidDist.Name = "btnRefreshBidDist"
        Me.btnRefreshBidDist.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 8
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'btnCreateInstance
        '
        Me.btnCreateInstance.Caption = "Create Instance"
        Me.btnCreateInstance.Id = 9
        Me.btnCreateInstance.ImageOptions.SvgImage = CType(resources.GetObject("btnCreateInstance.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCreateInstance.Name = "btnCreateInstance"
        Me.btnCreateInstance.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'rbtnOk
        '
        Me.rbtnOk.Caption = "OK"
        Me.rbtnOk.Id = 10
        Me.rbtnOk.ImageOptions.SvgImage = CType(resources.GetObject("rbtnOk.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.rbtnOk.Name = "rbtnOk"
        '
        'rbtnCancel
        '
        Me.rbtnCancel.Caption = "Cancel"
        Me.rbtnCancel.Id = 11
        Me.rbtnCancel.ImageOptions.SvgImage = CType(resources.GetObject("rbtnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.rbtnCancel.Name = "rbtnCancel"
        '
        'btnCreateNewClient
        '
        Me.btnCreateNewClient.Caption = "Create New Client"
        Me.btnCreateNewClient.Id = 12
        Me.btnCreateNewClient.Name = "btnCreateNewClient"
        '
        'btnAddUserToInstance
        '
        Me.btnAddUserToInstance.Caption = "Add User to Instance"
        Me.btnAddUserToInstance.Id = 13
        Me.btnAddUserToInstance.Name = "btnAddUserToInstance"
        '
        'btnAddLocation
        '
        Me.btnAddLocation.Caption = "Add Location"
        Me.btnAddLocation.Id = 14
        Me.btnAddLocation.ImageOptions.SvgImage = CType(resources.GetObject("btnAddLocation.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddLocation.Name = "btnAddLocation"
        '
        'btnMapLink
        '
        Me.btnMapLink.Caption = "Map Link"
        Me.btnMapLink.Id = 15
        Me.btnMapLink.ImageOptions.SvgImage = CType(resources.GetObject("btnMapLink.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnMapLink.Name = "btnMapLink"
        '
        'btnPasteCoordinates
        '
        Me.btnPasteCoordinates.Caption = "Paste Coordinates"
        Me.btnPasteCoordinates.Id = 16
        Me.btnPasteCoordinates.ImageOptions.SvgImage = CType(resources.GetObject("btnPasteCoordinates.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPasteCoordinates.Name = "btnPasteCoordinates"
        '
        'btnShowLocations
        '
        Me.btnShowLocations.Caption = "Show Locations"
        Me.btnShowLocations.Id = 17
        Me.btnShowLocations.ImageOptions.SvgImage = CType(resources.GetObject("btnShowLocations.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnShowLocations.Name = "btnShowLocations"
        Me.btnShowLocations.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnGetCoordinates
        '
        Me.btnGetCoordinates.Caption = "Get Coordinates"
        Me.btnGetCoordinates.Id = 18
        Me.btnGetCoordinates.ImageOptions.SvgImage = CType(resources.GetObject("btnGetCoordinates.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnGetCoordinates.Name = "btnGetCoordinates"
        '
        'rpgAddressBook
        '
        Me.rpgAddressBook.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog, Me.prgContacts, Me.pgrLocation})
        Me.rpgAddressBook.MergeOrder = 0
        Me.rpgAddressBook.Name = "rpgAddressBook"
        Me.rpgAddressBook.Text = "Home"
        '
        'pgrDialog
        '
        Me.pgrDialog.ItemLinks.Add(Me.rbtnOk)
        Me.pgrDialog.ItemLinks.Add(Me.rbtnCancel)
        Me.pgrDialog.MergeOrder = 0
        Me.pgrDialog.Name = "pgrDialog"
        Me.pgrDialog.Text = "Dialog Buttons"
        Me.pgrDialog.Visible = False
        '
        'prgContacts
        '
        Me.prgContacts.ItemLinks.Add(Me.btnEmailContact)
        Me.prgContacts.ItemLinks.Add(Me.btnRptContactList)
        Me.prgContacts.ItemLinks.Add(Me.btnRefreshAddBook)
        Me.prgContacts.ItemLinks.Add(Me.btnDelete)
        Me.prgContacts.ItemLinks.Add(Me.btnRefreshBidDist)
        Me.prgContacts.ItemLinks.Add(Me.btnAddLocation)
        Me.prgContacts.MergeOrder = 0
        Me.prgContacts.MergeType = DevExpress.XtraBars.BarMenuMerge.MergeItems
        Me.prgContacts.Name = "prgContacts"
        Me.prgContacts.Text = "Contacts"
        '
        'pgrAlvaria
        '
        Me.pgrAlvaria.ItemLinks.Add(Me.btnCreateInstance)
        Me.pgrAlvaria.MergeOrder = 0
        Me.pgrAlvaria.MergeType = DevExpress.XtraBars.BarMenuMerge.MergeItems
        Me.pgrAlvaria.Name = "pgrAlvaria"
        Me.pgrAlvaria.Text = "Instance"
        Me.pgrAlvaria.Visible = False
        '
        'pgrLocation
        '
        Me.pgrLocation.ItemLinks.Add(Me.btnMapLink)
        Me.pgrLocation.ItemLinks.Add(Me.btnShowLocations)
        Me.pgrLocation.ItemLinks.Add(Me.btnPasteCoordinates)
        Me.pgrLocation.ItemLinks.Add(Me.btnGetCoordinates)
        Me.pgrLocation.Name = "pgrLocation"
        Me.pgrLocation.Text = "Location"
        '
        'pgrPrirolioAdmin
        '
        Me.pgrPrirolioAdmin.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgNewClientSetup, Me.pgrAlvaria})
        Me.pgrPrirolioAdmin.Name = "pgrPrirolioAdmin"
        Me.pgrPrirolioAdmin.Text = "Prirolio Admin"
        Me.pgrPrirolioAdmin.Visible = False
        '
        'rpgNewClientSetup
        '
        Me.rpgNewClientSetup.ItemLinks.Add(Me.btnCreateNewClient)
        Me.rpgNewClientSetup.ItemLinks.Add(Me.btnAddUserToInstance)
        Me.rpgNewClientSetup.Name = "rpgNewClientSetup"
        Me.rpgNewClientSetup.Text = "New Client Setup"
        '
        'popAddressBook
        '
        Me.popAddressBook.ItemLinks.Add(Me.btnDelete)
        Me.popAddressBook.ItemLinks.Add(Me.btnRefreshAddBook)
        Me.popAddressBook.ItemLinks.Add(Me.btnEmailContact)
        Me.popAddressBook.Name = "popAddressBook"
        Me.popAddressBook.Ribbon = Me.RibbonControl
        '
        'frmAddressBook
        '
        Me.Appearance.ForeColor = System.Drawing.Color.White
        Me.Appearance.Options.UseFont = True
        Me.Appearance.Options.UseForeColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 590)
        Me.Controls.Add(Me.grcAddressBook)
        Me.Controls.Add(Me.RibbonControl)
        Me.IconOptions.Image = CType(resources.GetObject("frmAddressBook.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmAddressBook"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "Address Book"
        Me.Text = "Address Book"
        CType(Me.dgvContacts, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcAddressBook, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvLicense, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAddBookTrades, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAddCoPrjOwn, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAddCoPrjPro, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvLocations, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvResources, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCompany, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popAddressBook, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
