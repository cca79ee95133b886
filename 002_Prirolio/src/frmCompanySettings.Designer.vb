<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompanySettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompanySettings))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnCreateNewClient = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddUserToInstance = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOKDialog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancelDialog = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrPrirolio = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcCompany = New DevExpress.XtraGrid.GridControl()
        Me.dgvCompany = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAlvariaMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCompanyName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCompanyAbb = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaDBVersion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaDBDataVersion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaDataServer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaDBName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaDBPort = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaLicenseExp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaFtpDef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaDirDef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaRptSendType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaDirRemote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaPrjStPhDef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaPrjTyDef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaPrjLocStateDef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaWhseDef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaTdeCodePrefixLength = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaImageHdr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaImageHdrFile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaImageHdrBlob = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaWaterMark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colAlvariaMaWaterMarkFile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaWaterMarkTrans = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaLastPrjNu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaDefWoStart = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaSmtpHost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaSmtpPort = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaSmtpCpanel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaSmtpSsl = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaGoogleApps = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaContacts = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaContactsLogin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaContactsPw = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaPrjLibDef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaDefLeadEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaDefLeadEmailPw = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaDefLeadPrj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaTdeCoSel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaWindowsLogin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaWindowsDomain = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaEmailDomain = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaPS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaJba = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaBuildWo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGoogleSecret = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCostOH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaDefPrjBillingReport = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaDefPrjTarget = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaPrjMask = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaResourceCodeStyle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProposalScopes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateOverheadPayItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDefaultProposalReport = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMaImageHdrRpt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tnpInstance = New DevExpress.XtraBars.Navigation.TabPane()
        Me.tabLegacy = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tabAttributes = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcAttributeSettings = New DevExpress.XtraGrid.GridControl()
        Me.dgvAttributeSettings = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSettingId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSettingValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSettingType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSettingNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSettingModule = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSettingDataType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repoDate = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.repoBoolean = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.tabProjectSettings = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcProjectSettings = New DevExpress.XtraGrid.GridControl()
        Me.dgvProjectSettings = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSetting_Project = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSettingValue_Project = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSettingType_Project = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSettingNotes_Project = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSettingCategory_Project = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tnpInstance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tnpInstance.SuspendLayout()
        Me.tabLegacy.SuspendLayout()
        Me.tabAttributes.SuspendLayout()
        CType(Me.grcAttributeSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAttributeSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repoDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repoDate.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repoBoolean, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabProjectSettings.SuspendLayout()
        CType(Me.grcProjectSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvProjectSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        '
        '
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnCreateNewClient, Me.btnAddUserToInstance, Me.btnOKDialog, Me.btnCancelDialog})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonControl.MaxItemId = 8
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(1924, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnCreateNewClient
        '
        Me.btnCreateNewClient.Caption = "Create New Client"
        Me.btnCreateNewClient.Id = 1
        Me.btnCreateNewClient.ImageOptions.SvgImage = CType(resources.GetObject("btnCreateNewClient.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCreateNewClient.Name = "btnCreateNewClient"
        '
        'btnAddUserToInstance
        '
        Me.btnAddUserToInstance.Caption = "Add User To Instance"
        Me.btnAddUserToInstance.Id = 3
        Me.btnAddUserToInstance.ImageOptions.SvgImage = CType(resources.GetObject("btnAddUserToInstance.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddUserToInstance.Name = "btnAddUserToInstance"
        '
        'btnOKDialog
        '
        Me.btnOKDialog.Caption = "OK"
        Me.btnOKDialog.Id = 4
        Me.btnOKDialog.ImageOptions.SvgImage = CType(resources.GetObject("btnOKDialog.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOKDialog.Name = "btnOKDialog"
        '
        'btnCancelDialog
        '
        Me.btnCancelDialog.Caption = "Cancel"
        Me.btnCancelDialog.Id = 5
        Me.btnCancelDialog.ImageOptions.SvgImage = CType(resources.GetObject("btnCancelDialog.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancelDialog.Name = "btnCancelDialog"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog, Me.RibbonPageGroup1, Me.pgrPrirolio})
        Me.RibbonPage1.MergeOrder = 0
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Home"
        '
        'pgrDialog
        '
        Me.pgrDialog.ItemLinks.Add(Me.btnOKDialog)
        Me.pgrDialog.ItemLinks.Add(Me.btnCancelDialog)
        Me.pgrDialog.MergeOrder = 0
        Me.pgrDialog.Name = "pgrDialog"
        Me.pgrDialog.Text = "Dialog"
        Me.pgrDialog.Visible = False
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Admin"
        '
        'pgrPrirolio
        '
        Me.pgrPrirolio.ItemLinks.Add(Me.btnCreateNewClient)
        Me.pgrPrirolio.ItemLinks.Add(Me.btnAddUserToInstance)
        Me.pgrPrirolio.MergeOrder = 0
        Me.pgrPrirolio.Name = "pgrPrirolio"
        Me.pgrPrirolio.Text = "Prirolio"
        Me.pgrPrirolio.Visible = False
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 965)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1924, 22)
        '
        'grcCompany
        '
        Me.grcCompany.DataMember = "seima"
        Me.grcCompany.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.grcCompany.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcCompany.Location = New System.Drawing.Point(0, 0)
        Me.grcCompany.MainView = Me.dgvCompany
        Me.grcCompany.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcCompany.Name = "grcCompany"
        Me.grcCompany.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grcCompany.Size = New System.Drawing.Size(1924, 698)
        Me.grcCompany.TabIndex = 2
        Me.grcCompany.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvCompany})
        '
        'dgvCompany
        '
        Me.dgvCompany.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAlvariaMaId, Me.colAlvariaCompanyName, Me.colAlvariaCompanyAbb, Me.colAlvariaDBVersion, Me.colAlvariaDBDataVersion, Me.colAlvariaMaDataServer, Me.colAlvariaMaDBName, Me.colAlvariaMaDBPort, Me.colAlvariaMaLicenseExp, Me.colAlvariaMaFtpDef, Me.colAlvariaMaDirDef, Me.colAlvariaMaRptSendType, Me.colAlvariaMaDirRemote, Me.colAlvariaMaPrjStPhDef, Me.colAlvariaMaPrjTyDef, Me.colAlvariaMaPrjLocStateDef, Me.colAlvariaMaWhseDef, Me.colAlvariaMaTdeCodePrefixLength, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa, Me.colAlvariaMaImageHdr, Me.colAlvariaMaImageHdrFile, Me.colAlvariaMaImageHdrBlob, Me.colAlvariaMaWaterMark, Me.colAlvariaMaWaterMarkFile, Me.colAlvariaMaWaterMarkTrans, Me.colAlvariaMaLastPrjNu, Me.colAlvariaMaDefWoStart, Me.colAlvariaMaSmtpHost, Me.colAlvariaMaSmtpPort, Me.colAlvariaMaSmtpCpanel, Me.colAlvariaMaSmtpSsl, Me.colAlvariaMaGoogleApps, Me.colAlvariaMaContacts, Me.colAlvariaMaContactsLogin, Me.colAlvariaMaContactsPw, Me.colAlvariaMaPrjLibDef, Me.colAlvariaMaDefLeadEmail, Me.colAlvariaMaDefLeadEmailPw, Me.colAlvariaMaDefLeadPrj, Me.colAlvariaMaTdeCoSel, Me.colAlvariaWindowsLogin, Me.colAlvariaWindowsDomain, Me.colAlvariaEmailDomain, Me.colAlvariaPS, Me.colAlvariaJba, Me.colAlvariaBuildWo, Me.colGoogleSecret, Me.colAlvariaCostOH, Me.colAlvariaMaDefPrjBillingReport, Me.colAlvariaDefPrjTarget, Me.colAlvariaPrjMask, Me.colAlvariaResourceCodeStyle, Me.colProposalScopes, Me.colCreateOverheadPayItem, Me.colDefaultProposalReport, Me.colAlvariaMaImageHdrRpt})
        Me.dgvCompany.DetailHeight = 284
        Me.dgvCompany.GridControl = Me.grcCompany
        Me.dgvCompany.Name = "dgvCompany"
        Me.dgvCompany.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvCompany.OptionsView.ColumnAutoWidth = False
        Me.dgvCompany.OptionsView.ShowGroupPanel = False
        Me.dgvCompany.OptionsView.ShowViewCaption = True
        Me.dgvCompany.ViewCaption = "Company Settings"
        '
        'colAlvariaMaId
        '
        Me.colAlvariaMaId.Caption = "Company ID"
        Me.colAlvariaMaId.FieldName = "AlvariaMaId"
        Me.colAlvariaMaId.MinWidth = 17
        Me.colAlvariaMaId.Name = "colAlvariaMaId"
        Me.colAlvariaMaId.Width = 64
        '
        'colAlvariaCompanyName
        '
        Me.colAlvariaCompanyName.Caption = "Company Name"
        Me.colAlvariaCompanyName.FieldName = "AlvariaCompanyName"
        Me.colAlvariaCompanyName.MinWidth = 17
        Me.colAlvariaCompanyName.Name = "colAlvariaCompanyName"
        Me.colAlvariaCompanyName.Visible = True
        Me.colAlvariaCompanyName.VisibleIndex = 0
        Me.colAlvariaCompanyName.Width = 227
        '
        'colAlvariaCompanyAbb
        '
        Me.colAlvariaCompanyAbb.Caption = "Abbreviation"
        Me.colAlvariaCompanyAbb.FieldName = "AlvariaCompanyAbb"
        Me.colAlvariaCompanyAbb.MinWidth = 17
        Me.colAlvariaCompanyAbb.Name = "colAlvariaCompanyAbb"
        Me.colAlvariaCompanyAbb.Width = 64
        '
        'colAlvariaDBVersion
        '
        Me.colAlvariaDBVersion.Caption = "DB Version"
        Me.colAlvariaDBVersion.FieldName = "AlvariaDBVersion"
        Me.colAlvariaDBVersion.MinWidth = 17
        Me.colAlvariaDBVersion.Name = "colAlvariaDBVersion"
        Me.colAlvariaDBVersion.Width = 64
        '
        'colAlvariaDBDataVersion
        '
        Me.colAlvariaDBDataVersion.Caption = "DB Data Version"
        Me.colAlvariaDBDataVersion.FieldName = "AlvariaDBDataVersion"
        Me.colAlvariaDBDataVersion.MinWidth = 17
        Me.colAlvariaDBDataVersion.Name = "colAlvariaDBDataVersion"
        Me.colAlvariaDBDataVersion.Width = 64
        '
        'colAlvariaMaDataServer
        '
        Me.colAlvariaMaDataServer.Caption = "DB Server"
        Me.colAlvariaMaDataServer.FieldName = "AlvariaMaDataServer"
        Me.colAlvariaMaDataServer.MinWidth = 17
        Me.colAlvariaMaDataServer.Name = "colAlvariaMaDataServer"
        Me.colAlvariaMaDataServer.Visible = True
        Me.colAlvariaMaDataServer.VisibleIndex = 1
        Me.colAlvariaMaDataServer.Width = 166
        '
        'colAlvariaMaDBName
        '
        Me.colAlvariaMaDBName.Caption = "DB Name"
        Me.colAlvariaMaDBName.FieldName = "AlvariaMaDBName"
        Me.colAlvariaMaDBName.MinWidth = 17
        Me.colAlvariaMaDBName.Name = "colAlvariaMaDBName"
        Me.colAlvariaMaDBName.Visible = True
        Me.colAlvariaMaDBName.VisibleIndex = 2
        Me.colAlvariaMaDBName.Width = 122
        '
        'colAlvariaMaDBPort
        '
        Me.colAlvariaMaDBPort.Caption = "DB Port"
        Me.colAlvariaMaDBPort.FieldName = "AlvariaMaDBPort"
        Me.colAlvariaMaDBPort.MinWidth = 17
        Me.colAlvariaMaDBPort.Name = "colAlvariaMaDBPort"
        Me.colAlvariaMaDBPort.Visible = True
        Me.colAlvariaMaDBPort.VisibleIndex = 3
        Me.colAlvariaMaDBPort.Width = 64
        '
        'colAlvariaMaLicenseExp
        '
        Me.colAlvariaMaLicenseExp.Caption = "License Expiration"
        Me.colAlvariaMaLicenseExp.FieldName = "AlvariaMaLicenseExp"
        Me.colAlvariaMaLicenseExp.MinWidth = 17
        Me.colAlvariaMaLicenseExp.Name = "colAlvariaMaLicenseExp"
        Me.colAlvariaMaLicenseExp.Visible = True
        Me.colAlvariaMaLicenseExp.VisibleIndex = 4
        Me.colAlvariaMaLicenseExp.Width = 111
        '
        'colAlvariaMaFtpDef
        '
        Me.colAlvariaMaFtpDef.Caption = "FTP Site"
        Me.colAlvariaMaFtpDef.FieldName = "AlvariaMaFtpDef"
        Me.colAlvariaMaFtpDef.MinWidth = 17
        Me.colAlvariaMaFtpDef.Name = "colAlvariaMaFtpDef"
        Me.colAlvariaMaFtpDef.Width = 64
        '
        'colAlvariaMaDirDef
        '
        Me.colAlvariaMaDirDef.Caption = "Default Directory"
        Me.colAlvariaMaDirDef.FieldName = "AlvariaMaDirDef"
        Me.colAlvariaMaDirDef.MinWidth = 17
        Me.colAlvariaMaDirDef.Name = "colAlvariaMaDirDef"
        Me.colAlvariaMaDirDef.Visible = True
        Me.colAlvariaMaDirDef.VisibleIndex = 6
        Me.colAlvariaMaDirDef.Width = 163
        '
        'colAlvariaMaRptSendType
        '
        Me.colAlvariaMaRptSendType.Caption = "RFQ Send Type"
        Me.colAlvariaMaRptSendType.FieldName = "AlvariaMaRptSendType"
        Me.colAlvariaMaRptSendType.MinWidth = 17
        Me.colAlvariaMaRptSendType.Name = "colAlvariaMaRptSendType"
        Me.colAlvariaMaRptSendType.Width = 64
        '
        'colAlvariaMaDirRemote
        '
        Me.colAlvariaMaDirRemote.Caption = "Remote Directory"
        Me.colAlvariaMaDirRemote.FieldName = "AlvariaMaDirRemote"
        Me.colAlvariaMaDirRemote.MinWidth = 17
        Me.colAlvariaMaDirRemote.Name = "colAlvariaMaDirRemote"
        Me.colAlvariaMaDirRemote.Width = 64
        '
        'colAlvariaMaPrjStPhDef
        '
        Me.colAlvariaMaPrjStPhDef.Caption = "Default Status"
        Me.colAlvariaMaPrjStPhDef.FieldName = "AlvariaMaPrjStPhDef"
        Me.colAlvariaMaPrjStPhDef.MinWidth = 17
        Me.colAlvariaMaPrjStPhDef.Name = "colAlvariaMaPrjStPhDef"
        Me.colAlvariaMaPrjStPhDef.Width = 64
        '
        'colAlvariaMaPrjTyDef
        '
        Me.colAlvariaMaPrjTyDef.Caption = "Default Type"
        Me.colAlvariaMaPrjTyDef.FieldName = "AlvariaMaPrjTyDef"
        Me.colAlvariaMaPrjTyDef.MinWidth = 17
        Me.colAlvariaMaPrjTyDef.Name = "colAlvariaMaPrjTyDef"
        Me.colAlvariaMaPrjTyDef.Width = 64
        '
        'colAlvariaMaPrjLocStateDef
        '
        Me.colAlvariaMaPrjLocStateDef.Caption = "Default State(Location)"
        Me.colAlvariaMaPrjLocStateDef.FieldName = "AlvariaMaPrjLocStateDef"
        Me.colAlvariaMaPrjLocStateDef.MinWidth = 17
        Me.colAlvariaMaPrjLocStateDef.Name = "colAlvariaMaPrjLocStateDef"
        Me.colAlvariaMaPrjLocStateDef.Width = 64
        '
        'colAlvariaMaWhseDef
        '
        Me.colAlvariaMaWhseDef.Caption = "Default Warehouse"
        Me.colAlvariaMaWhseDef.FieldName = "AlvariaMaWhseDef"
        Me.colAlvariaMaWhseDef.MinWidth = 17
        Me.colAlvariaMaWhseDef.Name = "colAlvariaMaWhseDef"
        Me.colAlvariaMaWhseDef.Width = 64
        '
        'colAlvariaMaTdeCodePrefixLength
        '
        Me.colAlvariaMaTdeCodePrefixLength.Caption = "Trade Code Pre-Fix Length"
        Me.colAlvariaMaTdeCodePrefixLength.FieldName = "AlvariaMaTdeCodePrefixLength"
        Me.colAlvariaMaTdeCodePrefixLength.MinWidth = 17
        Me.colAlvariaMaTdeCodePrefixLength.Name = "colAlvariaMaTdeCodePrefixLength"
        Me.colAlvariaMaTdeCodePrefixLength.Width = 64
        '
        'colAlvariaCrBy
        '
        Me.colAlvariaCrBy.Caption = "Created By"
        Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy.MinWidth = 17
        Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
        Me.colAlvariaCrBy.Width = 64
        '
        'colAlvariaCrByDa
        '
        Me.colAlvariaCrByDa.Caption = "Created"
        Me.colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa.MinWidth = 17
        Me.colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        Me.colAlvariaCrByDa.Width = 64
        '
        'colAlvariaMoBy
        '
        Me.colAlvariaMoBy.Caption = "Modified By"
        Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy.MinWidth = 17
        Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
        Me.colAlvariaMoBy.Width = 64
        '
        'colAlvariaMoByDa
        '
        Me.colAlvariaMoByDa.Caption = "Modified"
        Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa.MinWidth = 17
        Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        Me.colAlvariaMoByDa.Width = 64
        '
        'colAlvariaMaImageHdr
        '
        Me.colAlvariaMaImageHdr.Caption = "Header Image Orientation"
        Me.colAlvariaMaImageHdr.FieldName = "AlvariaMaImageHdr"
        Me.colAlvariaMaImageHdr.MinWidth = 17
        Me.colAlvariaMaImageHdr.Name = "colAlvariaMaImageHdr"
        Me.colAlvariaMaImageHdr.Visible = True
        Me.colAlvariaMaImageHdr.VisibleIndex = 8
        Me.colAlvariaMaImageHdr.Width = 180
        '
        'colAlvariaMaImageHdrFile
        '
        Me.colAlvariaMaImageHdrFile.Caption = "Header Image File Location"
        Me.colAlvariaMaImageHdrFile.FieldName = "AlvariaMaImageHdrFile"
        Me.colAlvariaMaImageHdrFile.MinWidth = 17
        Me.colAlvariaMaImageHdrFile.Name = "colAlvariaMaImageHdrFile"
        Me.colAlvariaMaImageHdrFile.Width = 64
        '
        'colAlvariaMaImageHdrBlob
        '
        Me.colAlvariaMaImageHdrBlob.Caption = "Header Image"
        Me.colAlvariaMaImageHdrBlob.FieldName = "AlvariaMaImageHdrBlob"
        Me.colAlvariaMaImageHdrBlob.MinWidth = 17
        Me.colAlvariaMaImageHdrBlob.Name = "colAlvariaMaImageHdrBlob"
        Me.colAlvariaMaImageHdrBlob.Visible = True
        Me.colAlvariaMaImageHdrBlob.VisibleIndex = 7
        Me.colAlvariaMaImageHdrBlob.Width = 148
        '
        'colAlvariaMaWaterMark
        '
        Me.colAlvariaMaWaterMark.Caption = "Watermark"
        Me.colAlvariaMaWaterMark.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colAlvariaMaWaterMark.FieldName = "AlvariaMaWaterMark"
        Me.colAlvariaMaWaterMark.MinWidth = 17
        Me.colAlvariaMaWaterMark.Name = "colAlvariaMaWaterMark"
        Me.colAlvariaMaWaterMark.Width = 64
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        '
        'colAlvariaMaWaterMarkFile
        '
        Me.colAlvariaMaWaterMarkFile.Caption = "Watermark File Location"
        Me.colAlvariaMaWaterMarkFile.FieldName = "AlvariaMaWaterMarkFile"
        Me.colAlvariaMaWaterMarkFile.MinWidth = 17
        Me.colAlvariaMaWaterMarkFile.Name = "colAlvariaMaWaterMarkFile"
        Me.colAlvariaMaWaterMarkFile.Width = 64
        '
        'colAlvariaMaWaterMarkTrans
        '
        Me.colAlvariaMaWaterMarkTrans.Caption = "Watermark Transparency"
        Me.colAlvariaMaWaterMarkTrans.FieldName = "AlvariaMaWaterMarkTrans"
        Me.colAlvariaMaWaterMarkTrans.MinWidth = 17
        Me.colAlvariaMaWaterMarkTrans.Name = "colAlvariaMaWaterMarkTrans"
        Me.colAlvariaMaWaterMarkTrans.Width = 64
        '
        'colAlvariaMaLastPrjNu
        '
        Me.colAlvariaMaLastPrjNu.Caption = "Last Prj No."
        Me.colAlvariaMaLastPrjNu.FieldName = "AlvariaMaLastPrjNu"
        Me.colAlvariaMaLastPrjNu.MinWidth = 17
        Me.colAlvariaMaLastPrjNu.Name = "colAlvariaMaLastPrjNu"
        Me.colAlvariaMaLastPrjNu.Width = 64
        '
        'colAlvariaMaDefWoStart
        '
        Me.colAlvariaMaDefWoStart.Caption = "Default Starting WO No."
        Me.colAlvariaMaDefWoStart.FieldName = "AlvariaMaDefWoStart"
        Me.colAlvariaMaDefWoStart.MinWidth = 17
        Me.colAlvariaMaDefWoStart.Name = "colAlvariaMaDefWoStart"
        Me.colAlvariaMaDefWoStart.Width = 64
        '
        'colAlvariaMaSmtpHost
        '
        Me.colAlvariaMaSmtpHost.Caption = "SMTP Host"
        Me.colAlvariaMaSmtpHost.FieldName = "AlvariaMaSmtpHost"
        Me.colAlvariaMaSmtpHost.MinWidth = 17
        Me.colAlvariaMaSmtpHost.Name = "colAlvariaMaSmtpHost"
        Me.colAlvariaMaSmtpHost.Width = 64
        '
        'colAlvariaMaSmtpPort
        '
        Me.colAlvariaMaSmtpPort.Caption = "SMTP Port"
        Me.colAlvariaMaSmtpPort.FieldName = "AlvariaMaSmtpPort"
        Me.colAlvariaMaSmtpPort.MinWidth = 17
        Me.colAlvariaMaSmtpPort.Name = "colAlvariaMaSmtpPort"
        Me.colAlvariaMaSmtpPort.Width = 64
        '
        'colAlvariaMaSmtpCpanel
        '
        Me.colAlvariaMaSmtpCpanel.Caption = "SMTP Cpanel"
        Me.colAlvariaMaSmtpCpanel.FieldName = "AlvariaMaSmtpCpanel"
        Me.colAlvariaMaSmtpCpanel.MinWidth = 17
        Me.colAlvariaMaSmtpCpanel.Name = "colAlvariaMaSmtpCpanel"
        Me.colAlvariaMaSmtpCpanel.Width = 64
        '
        'colAlvariaMaSmtpSsl
        '
        Me.colAlvariaMaSmtpSsl.Caption = "SMTP SSL"
        Me.colAlvariaMaSmtpSsl.FieldName = "AlvariaMaSmtpSsl"
        Me.colAlvariaMaSmtpSsl.MinWidth = 17
        Me.colAlvariaMaSmtpSsl.Name = "colAlvariaMaSmtpSsl"
        Me.colAlvariaMaSmtpSsl.Width = 64
        '
        'colAlvariaMaGoogleApps
        '
        Me.colAlvariaMaGoogleApps.Caption = "Google Apps"
        Me.colAlvariaMaGoogleApps.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colAlvariaMaGoogleApps.FieldName = "AlvariaMaGoogleApps"
        Me.colAlvariaMaGoogleApps.MinWidth = 17
        Me.colAlvariaMaGoogleApps.Name = "colAlvariaMaGoogleApps"
        Me.colAlvariaMaGoogleApps.Visible = True
        Me.colAlvariaMaGoogleApps.VisibleIndex = 9
        Me.colAlvariaMaGoogleApps.Width = 90
        '
        'colAlvariaMaContacts
        '
        Me.colAlvariaMaContacts.Caption = "Contacts"
        Me.colAlvariaMaContacts.FieldName = "AlvariaMaContacts"
        Me.colAlvariaMaContacts.MinWidth = 17
        Me.colAlvariaMaContacts.Name = "colAlvariaMaContacts"
        Me.colAlvariaMaContacts.Width = 64
        '
        'colAlvariaMaContactsLogin
        '
        Me.colAlvariaMaContactsLogin.Caption = "Contacts Login"
        Me.colAlvariaMaContactsLogin.FieldName = "AlvariaMaContactsLogin"
        Me.colAlvariaMaContactsLogin.MinWidth = 17
        Me.colAlvariaMaContactsLogin.Name = "colAlvariaMaContactsLogin"
        Me.colAlvariaMaContactsLogin.Width = 64
        '
        'colAlvariaMaContactsPw
        '
        Me.colAlvariaMaContactsPw.Caption = "Contacts Password"
        Me.colAlvariaMaContactsPw.FieldName = "AlvariaMaContactsPw"
        Me.colAlvariaMaContactsPw.MinWidth = 17
        Me.colAlvariaMaContactsPw.Name = "colAlvariaMaContactsPw"
        Me.colAlvariaMaContactsPw.Width = 64
        '
        'colAlvariaMaPrjLibDef
        '
        Me.colAlvariaMaPrjLibDef.Caption = "Default Estimating Library"
        Me.colAlvariaMaPrjLibDef.FieldName = "AlvariaMaPrjLibDef"
        Me.colAlvariaMaPrjLibDef.MinWidth = 17
        Me.colAlvariaMaPrjLibDef.Name = "colAlvariaMaPrjLibDef"
        Me.colAlvariaMaPrjLibDef.Visible = True
        Me.colAlvariaMaPrjLibDef.VisibleIndex = 10
        Me.colAlvariaMaPrjLibDef.Width = 177
        '
        'colAlvariaMaDefLeadEmail
        '
        Me.colAlvariaMaDefLeadEmail.Caption = "Default Lead Email"
        Me.colAlvariaMaDefLeadEmail.FieldName = "AlvariaMaDefLeadEmail"
        Me.colAlvariaMaDefLeadEmail.MinWidth = 17
        Me.colAlvariaMaDefLeadEmail.Name = "colAlvariaMaDefLeadEmail"
        Me.colAlvariaMaDefLeadEmail.Width = 64
        '
        'colAlvariaMaDefLeadEmailPw
        '
        Me.colAlvariaMaDefLeadEmailPw.Caption = "Default Lead Email Password"
        Me.colAlvariaMaDefLeadEmailPw.FieldName = "AlvariaMaDefLeadEmailPw"
        Me.colAlvariaMaDefLeadEmailPw.MinWidth = 17
        Me.colAlvariaMaDefLeadEmailPw.Name = "colAlvariaMaDefLeadEmailPw"
        Me.colAlvariaMaDefLeadEmailPw.Width = 64
        '
        'colAlvariaMaDefLeadPrj
        '
        Me.colAlvariaMaDefLeadPrj.Caption = "Default Lead Project"
        Me.colAlvariaMaDefLeadPrj.FieldName = "AlvariaMaDefLeadPrj"
        Me.colAlvariaMaDefLeadPrj.MinWidth = 17
        Me.colAlvariaMaDefLeadPrj.Name = "colAlvariaMaDefLeadPrj"
        Me.colAlvariaMaDefLeadPrj.Width = 64
        '
        'colAlvariaMaTdeCoSel
        '
        Me.colAlvariaMaTdeCoSel.Caption = "Trade Code Column"
        Me.colAlvariaMaTdeCoSel.FieldName = "AlvariaMaTdeCoSel"
        Me.colAlvariaMaTdeCoSel.MinWidth = 17
        Me.colAlvariaMaTdeCoSel.Name = "colAlvariaMaTdeCoSel"
        Me.colAlvariaMaTdeCoSel.Width = 64
        '
        'colAlvariaWindowsLogin
        '
        Me.colAlvariaWindowsLogin.Caption = "Windows Login"
        Me.colAlvariaWindowsLogin.FieldName = "AlvariaWindowsLogin"
        Me.colAlvariaWindowsLogin.MinWidth = 17
        Me.colAlvariaWindowsLogin.Name = "colAlvariaWindowsLogin"
        Me.colAlvariaWindowsLogin.Width = 64
        '
        'colAlvariaWindowsDomain
        '
        Me.colAlvariaWindowsDomain.Caption = "Windows Domain"
        Me.colAlvariaWindowsDomain.FieldName = "AlvariaWindowsDomain"
        Me.colAlvariaWindowsDomain.MinWidth = 17
        Me.colAlvariaWindowsDomain.Name = "colAlvariaWindowsDomain"
        Me.colAlvariaWindowsDomain.Width = 64
        '
        'colAlvariaEmailDomain
        '
        Me.colAlvariaEmailDomain.Caption = "Email Domain"
        Me.colAlvariaEmailDomain.FieldName = "AlvariaEmailDomain"
        Me.colAlvariaEmailDomain.MinWidth = 17
        Me.colAlvariaEmailDomain.Name = "colAlvariaEmailDomain"
        Me.colAlvariaEmailDomain.Width = 64
        '
        'colAlvariaPS
        '
        Me.colAlvariaPS.Caption = "Planswift"
        Me.colAlvariaPS.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colAlvariaPS.FieldName = "AlvariaPS"
        Me.colAlvariaPS.MinWidth = 17
        Me.colAlvariaPS.Name = "colAlvariaPS"
        Me.colAlvariaPS.Visible = True
        Me.colAlvariaPS.VisibleIndex = 11
        Me.colAlvariaPS.Width = 64
        '
        'colAlvariaJba
        '
        Me.colAlvariaJba.Caption = "JetBid Analytics"
        Me.colAlvariaJba.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colAlvariaJba.FieldName = "AlvariaJba"
        Me.colAlvariaJba.MinWidth = 17
        Me.colAlvariaJba.Name = "colAlvariaJba"
        Me.colAlvariaJba.Width = 64
        '
        'colAlvariaBuildWo
        '
        Me.colAlvariaBuildWo.Caption = "Current Build WO"
        Me.colAlvariaBuildWo.FieldName = "AlvariaBuildWo"
        Me.colAlvariaBuildWo.MinWidth = 17
        Me.colAlvariaBuildWo.Name = "colAlvariaBuildWo"
        Me.colAlvariaBuildWo.Width = 64
        '
        'colGoogleSecret
        '
        Me.colGoogleSecret.Caption = "Google Secret"
        Me.colGoogleSecret.FieldName = "GoogleSecret"
        Me.colGoogleSecret.MinWidth = 17
        Me.colGoogleSecret.Name = "colGoogleSecret"
        Me.colGoogleSecret.Width = 64
        '
        'colAlvariaCostOH
        '
        Me.colAlvariaCostOH.Caption = "Create Cost Model OH old"
        Me.colAlvariaCostOH.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colAlvariaCostOH.FieldName = "AlvariaCostOH"
        Me.colAlvariaCostOH.MinWidth = 17
        Me.colAlvariaCostOH.Name = "colAlvariaCostOH"
        Me.colAlvariaCostOH.Visible = True
        Me.colAlvariaCostOH.VisibleIndex = 12
        Me.colAlvariaCostOH.Width = 64
        '
        'colAlvariaMaDefPrjBillingReport
        '
        Me.colAlvariaMaDefPrjBillingReport.Caption = "Default Billing Report"
        Me.colAlvariaMaDefPrjBillingReport.FieldName = "AlvariaMaDefPrjBillingReport"
        Me.colAlvariaMaDefPrjBillingReport.MinWidth = 17
        Me.colAlvariaMaDefPrjBillingReport.Name = "colAlvariaMaDefPrjBillingReport"
        Me.colAlvariaMaDefPrjBillingReport.Width = 64
        '
        'colAlvariaDefPrjTarget
        '
        Me.colAlvariaDefPrjTarget.Caption = "Target Markup"
        Me.colAlvariaDefPrjTarget.FieldName = "AlvariaDefPrjTarget"
        Me.colAlvariaDefPrjTarget.Name = "colAlvariaDefPrjTarget"
        Me.colAlvariaDefPrjTarget.Visible = True
        Me.colAlvariaDefPrjTarget.VisibleIndex = 13
        '
        'colAlvariaPrjMask
        '
        Me.colAlvariaPrjMask.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaPrjMask.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAlvariaPrjMask.Caption = "Project Number Mask"
        Me.colAlvariaPrjMask.FieldName = "AlvariaPrjMask"
        Me.colAlvariaPrjMask.Name = "colAlvariaPrjMask"
        Me.colAlvariaPrjMask.Visible = True
        Me.colAlvariaPrjMask.VisibleIndex = 5
        Me.colAlvariaPrjMask.Width = 143
        '
        'colAlvariaResourceCodeStyle
        '
        Me.colAlvariaResourceCodeStyle.Caption = "Resource Code Style"
        Me.colAlvariaResourceCodeStyle.FieldName = "AlvariaResourceCodeStyle"
        Me.colAlvariaResourceCodeStyle.Name = "colAlvariaResourceCodeStyle"
        Me.colAlvariaResourceCodeStyle.Visible = True
        Me.colAlvariaResourceCodeStyle.VisibleIndex = 14
        '
        'colProposalScopes
        '
        Me.colProposalScopes.Caption = "Proposal Scopes"
        Me.colProposalScopes.FieldName = "ProposalScopes"
        Me.colProposalScopes.Name = "colProposalScopes"
        Me.colProposalScopes.ToolTip = "1 For both, 3 for Scopes only"
        Me.colProposalScopes.Visible = True
        Me.colProposalScopes.VisibleIndex = 15
        '
        'colCreateOverheadPayItem
        '
        Me.colCreateOverheadPayItem.Caption = "Create Overhead Pay Item"
        Me.colCreateOverheadPayItem.FieldName = "CreateOverheadPayItem"
        Me.colCreateOverheadPayItem.Name = "colCreateOverheadPayItem"
        Me.colCreateOverheadPayItem.Visible = True
        Me.colCreateOverheadPayItem.VisibleIndex = 16
        '
        'colDefaultProposalReport
        '
        Me.colDefaultProposalReport.Caption = "Default Proposal Report"
        Me.colDefaultProposalReport.FieldName = "DefaultProposalReport"
        Me.colDefaultProposalReport.Name = "colDefaultProposalReport"
        Me.colDefaultProposalReport.Visible = True
        Me.colDefaultProposalReport.VisibleIndex = 17
        '
        'colAlvariaMaImageHdrRpt
        '
        Me.colAlvariaMaImageHdrRpt.Caption = "Custom Header Report"
        Me.colAlvariaMaImageHdrRpt.FieldName = "AlvariaMaImageHdrRpt"
        Me.colAlvariaMaImageHdrRpt.Name = "colAlvariaMaImageHdrRpt"
        Me.colAlvariaMaImageHdrRpt.Visible = True
        Me.colAlvariaMaImageHdrRpt.VisibleIndex = 18
        '
        'tnpInstance
        '
        Me.tnpInstance.Controls.Add(Me.tabLegacy)
        Me.tnpInstance.Controls.Add(Me.tabAttributes)
        Me.tnpInstance.Controls.Add(Me.tabProjectSettings)
        Me.tnpInstance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tnpInstance.Location = New System.Drawing.Point(0, 168)
        Me.tnpInstance.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpInstance.Name = "tnpInstance"
        Me.tnpInstance.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.tabLegacy, Me.tabAttributes, Me.tabProjectSettings})
        Me.tnpInstance.RegularSize = New System.Drawing.Size(1924, 797)
        Me.tnpInstance.SelectedPage = Me.tabAttributes
        Me.tnpInstance.Size = New System.Drawing.Size(1924, 797)
        Me.tnpInstance.TabIndex = 5
        Me.tnpInstance.Text = "Instance Settings"
        '
        'tabLegacy
        '
        Me.tabLegacy.Caption = "Legacy Settings"
        Me.tabLegacy.Controls.Add(Me.grcCompany)
        Me.tabLegacy.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tabLegacy.Name = "tabLegacy"
        Me.tabLegacy.PageVisible = False
        Me.tabLegacy.Size = New System.Drawing.Size(1924, 698)
        '
        'tabAttributes
        '
        Me.tabAttributes.Caption = "Attribute Settings"
        Me.tabAttributes.Controls.Add(Me.grcAttributeSettings)
        Me.tabAttributes.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tabAttributes.Name = "tabAttributes"
        Me.tabAttributes.Size = New System.Drawing.Size(1924, 757)
        '
        'grcAttributeSettings
        '
        Me.grcAttributeSettings.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.grcAttributeSettings.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcAttributeSettings.Location = New System.Drawing.Point(0, 0)
        Me.grcAttributeSettings.MainView = Me.dgvAttributeSettings
        Me.grcAttributeSettings.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcAttributeSettings.MenuManager = Me.RibbonControl
        Me.grcAttributeSettings.Name = "grcAttributeSettings"
        Me.grcAttributeSettings.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repoDate, Me.repoBoolean})
        Me.grcAttributeSettings.Size = New System.Drawing.Size(1924, 757)
        Me.grcAttributeSettings.TabIndex = 0
        Me.grcAttributeSettings.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvAttributeSettings})
        '
        'dgvAttributeSettings
        '
        Me.dgvAttributeSettings.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSettingId, Me.colSettingValue, Me.colSettingType, Me.colSettingNote, Me.colSettingModule, Me.colSettingDataType})
        Me.dgvAttributeSettings.GridControl = Me.grcAttributeSettings
        Me.dgvAttributeSettings.GroupCount = 1
        Me.dgvAttributeSettings.Name = "dgvAttributeSettings"
        Me.dgvAttributeSettings.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvAttributeSettings.OptionsView.ColumnAutoWidth = False
        Me.dgvAttributeSettings.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSettingModule, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSettingId, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colSettingId
        '
        Me.colSettingId.Caption = "Setting"
        Me.colSettingId.FieldName = "SettingId"
        Me.colSettingId.Name = "colSettingId"
        Me.colSettingId.OptionsColumn.ReadOnly = True
        Me.colSettingId.Visible = True
        Me.colSettingId.VisibleIndex = 0
        Me.colSettingId.Width = 194
        '
        'colSettingValue
        '
        Me.colSettingValue.Caption = "Setting Value"
        Me.colSettingValue.FieldName = "SettingValue"
        Me.colSettingValue.Name = "colSettingValue"
        Me.colSettingValue.Visible = True
        Me.colSettingValue.VisibleIndex = 1
        Me.colSettingValue.Width = 251
        '
        'colSettingType
        '
        Me.colSettingType.Caption = "Setting Type"
        Me.colSettingType.Name = "colSettingType"
        Me.colSettingType.OptionsColumn.ReadOnly = True
        '
        'colSettingNote
        '
        Me.colSettingNote.Caption = "Setting Notes"
        Me.colSettingNote.FieldName = "SettingNote"
        Me.colSettingNote.Name = "colSettingNote"
        Me.colSettingNote.Visible = True
        Me.colSettingNote.VisibleIndex = 2
        Me.colSettingNote.Width = 644
        '
        'colSettingModule
        '
        Me.colSettingModule.Caption = "Setting Module"
        Me.colSettingModule.FieldName = "SettingModule"
        Me.colSettingModule.Name = "colSettingModule"
        Me.colSettingModule.OptionsColumn.ReadOnly = True
        Me.colSettingModule.Visible = True
        Me.colSettingModule.VisibleIndex = 3
        Me.colSettingModule.Width = 184
        '
        'colSettingDataType
        '
        Me.colSettingDataType.Caption = "Data Type"
        Me.colSettingDataType.FieldName = "SettingDataType"
        Me.colSettingDataType.Name = "colSettingDataType"
        Me.colSettingDataType.OptionsColumn.AllowShowHide = False
        Me.colSettingDataType.OptionsColumn.ReadOnly = True
        '
        'repoDate
        '
        Me.repoDate.AutoHeight = False
        Me.repoDate.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repoDate.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repoDate.Name = "repoDate"
        '
        'repoBoolean
        '
        Me.repoBoolean.AutoHeight = False
        Me.repoBoolean.Name = "repoBoolean"
        Me.repoBoolean.ValueChecked = "1"
        Me.repoBoolean.ValueUnchecked = "0"
        '
        'tabProjectSettings
        '
        Me.tabProjectSettings.Caption = "Project Settings"
        Me.tabProjectSettings.Controls.Add(Me.grcProjectSettings)
        Me.tabProjectSettings.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tabProjectSettings.Name = "tabProjectSettings"
        Me.tabProjectSettings.Size = New System.Drawing.Size(1924, 738)
        '
        'grcProjectSettings
        '
        Me.grcProjectSettings.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.grcProjectSettings.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcProjectSettings.Location = New System.Drawing.Point(0, 0)
        Me.grcProjectSettings.MainView = Me.dgvProjectSettings
        Me.grcProjectSettings.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcProjectSettings.MenuManager = Me.RibbonControl
        Me.grcProjectSettings.Name = "grcProjectSettings"
        Me.grcProjectSettings.Size = New System.Drawing.Size(1924, 738)
        Me.grcProjectSettings.TabIndex = 1
        Me.grcProjectSettings.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvProjectSettings})
        '
        'dgvProjectSettings
        '
        Me.dgvProjectSettings.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colSetting_Project, Me.colSettingValue_Project, Me.colSettingType_Project, Me.colSettingNotes_Project, Me.colSettingCategory_Project})
        Me.dgvProjectSettings.GridControl = Me.grcProjectSettings
        Me.dgvProjectSettings.GroupCount = 1
        Me.dgvProjectSettings.Name = "dgvProjectSettings"
        Me.dgvProjectSettings.OptionsFind.AlwaysVisible = True
        Me.dgvProjectSettings.OptionsView.ColumnAutoWidth = False
        Me.dgvProjectSettings.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvProjectSettings.OptionsView.ShowGroupedColumns = True
        Me.dgvProjectSettings.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSettingCategory_Project, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSetting_Project, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 0
        '
        'colSetting_Project
        '
        Me.colSetting_Project.Caption = "Setting"
        Me.colSetting_Project.FieldName = "SettingId"
        Me.colSetting_Project.Name = "colSetting_Project"
        Me.colSetting_Project.Visible = True
        Me.colSetting_Project.VisibleIndex = 1
        Me.colSetting_Project.Width = 194
        '
        'colSettingValue_Project
        '
        Me.colSettingValue_Project.Caption = "Setting Value"
        Me.colSettingValue_Project.FieldName = "SettingValue"
        Me.colSettingValue_Project.Name = "colSettingValue_Project"
        Me.colSettingValue_Project.Visible = True
        Me.colSettingValue_Project.VisibleIndex = 2
        Me.colSettingValue_Project.Width = 251
        '
        'colSettingType_Project
        '
        Me.colSettingType_Project.Caption = "Setting Type"
        Me.colSettingType_Project.Name = "colSettingType_Project"
        Me.colSettingType_Project.OptionsColumn.ReadOnly = True
        '
        'colSettingNotes_Project
        '
        Me.colSettingNotes_Project.Caption = "Setting Notes"
        Me.colSettingNotes_Project.FieldName = "SettingNote"
        Me.colSettingNotes_Project.Name = "colSettingNotes_Project"
        Me.colSettingNotes_Project.Visible = True
        Me.colSettingNotes_Project.VisibleIndex = 4
        Me.colSettingNotes_Project.Width = 644
        '
        'colSettingCategory_Project
        '
        Me.colSettingCategory_Project.Caption = "Setting Category"
        Me.colSettingCategory_Project.FieldName = "SettingModule"
        Me.colSettingCategory_Project.Name = "colSettingCategory_Project"
        Me.colSettingCategory_Project.Visible = True
        Me.colSettingCategory_Project.VisibleIndex = 3
        Me.colSettingCategory_Project.Width = 184
        '
        'frmCompanySettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1924, 987)
        Me.Controls.Add(Me.tnpInstance)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmCompanySettings.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "frmCompanySettings"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmCompanySettings"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tnpInstance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tnpInstance.ResumeLayout(False)
        Me.tabLegacy.ResumeLayout(False)
        Me.tabAttributes.ResumeLayout(False)
        CType(Me.grcAttributeSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAttributeSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repoDate.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repoDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repoBoolean, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabProjectSettings.ResumeLayout(False)
        CType(Me.grcProjectSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvProjectSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcCompany As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvCompany As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAlvariaMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCompanyName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCompanyAbb As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaDBVersion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaDBDataVersion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaDataServer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaDBName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaDBPort As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaLicenseExp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaFtpDef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaDirDef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaRptSendType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaDirRemote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaPrjStPhDef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaPrjTyDef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaPrjLocStateDef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaWhseDef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaTdeCodePrefixLength As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaImageHdr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colAlvariaMaImageHdrFile As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaImageHdrBlob As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaWaterMark As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaWaterMarkFile As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaWaterMarkTrans As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaLastPrjNu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaDefWoStart As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaSmtpHost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaSmtpPort As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaSmtpCpanel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaSmtpSsl As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaGoogleApps As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaContacts As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaContactsLogin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaContactsPw As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaPrjLibDef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaDefLeadEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaDefLeadEmailPw As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaDefLeadPrj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaTdeCoSel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaWindowsLogin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaWindowsDomain As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaEmailDomain As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaPS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaJba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaBuildWo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGoogleSecret As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCostOH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaDefPrjBillingReport As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCreateNewClient As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrPrirolio As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colAlvariaDefPrjTarget As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaPrjMask As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaResourceCodeStyle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProposalScopes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreateOverheadPayItem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAddUserToInstance As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colDefaultProposalReport As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMaImageHdrRpt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnOKDialog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancelDialog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents tnpInstance As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents tabLegacy As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tabAttributes As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents grcAttributeSettings As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvAttributeSettings As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSettingId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingNote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingModule As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tabProjectSettings As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents grcProjectSettings As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvProjectSettings As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSetting_Project As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingValue_Project As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingType_Project As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingNotes_Project As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingCategory_Project As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingDataType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents repoDate As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents repoBoolean As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
