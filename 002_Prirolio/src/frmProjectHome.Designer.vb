<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProjectHome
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProjectHome))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnCostModel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddContacts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrProject = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.tnpContacts = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tnpRfi = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tnpSubmittals = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tnpScopes = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tnpPhases = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tnpDashboard = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.dbvProjectHome = New DevExpress.DashboardWin.DashboardViewer(Me.components)
        Me.tnpProjectDetails = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.grcProjectCostSummary = New DevExpress.XtraGrid.GridControl()
        Me.dgvProjectCostSummary = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPrjMaContPriceOriginal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaDirCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaEstFee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaEstMargin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaOhCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaTargetMarkup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colPrjMaTargetFee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaTargetPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaTotCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjSoftCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcProjectDetails = New DevExpress.XtraGrid.GridControl()
        Me.dgvProjectDetails = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjStPhId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaContBilled = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaContPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaContract = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaEstId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaOwn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaOwnNu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaPrjManId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTimeEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.tnpDirectory = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tnpLinks = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tnpDocuments = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tnpDigNotices = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tnpBilling = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tnpCredentials = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.tnpDashboard.SuspendLayout()
        CType(Me.dbvProjectHome, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tnpProjectDetails.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcProjectCostSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvProjectCostSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcProjectDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvProjectDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnCostModel, Me.btnAddContacts, Me.btnRefresh})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonControl.MaxItemId = 4
        Me.RibbonControl.MdiMergeStyle = DevExpress.XtraBars.Ribbon.RibbonMdiMergeStyle.Always
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl.Size = New System.Drawing.Size(2261, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnCostModel
        '
        Me.btnCostModel.Caption = "Cost Model"
        Me.btnCostModel.Id = 1
        Me.btnCostModel.ImageOptions.SvgImage = CType(resources.GetObject("btnCostModel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCostModel.Name = "btnCostModel"
        '
        'btnAddContacts
        '
        Me.btnAddContacts.Caption = "Add Contacts"
        Me.btnAddContacts.Id = 2
        Me.btnAddContacts.Name = "btnAddContacts"
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.Id = 3
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Name = "btnRefresh"
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrProject})
        Me.rpgHome.MergeOrder = 0
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'pgrProject
        '
        Me.pgrProject.ItemLinks.Add(Me.btnCostModel)
        Me.pgrProject.ItemLinks.Add(Me.btnRefresh)
        Me.pgrProject.MergeOrder = 0
        Me.pgrProject.Name = "pgrProject"
        Me.pgrProject.Text = "Project"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 1145)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(2261, 22)
        '
        'TabPane1
        '
        Me.TabPane1.AppearanceButton.Hovered.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TabPane1.AppearanceButton.Hovered.Options.UseFont = True
        Me.TabPane1.AppearanceButton.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TabPane1.AppearanceButton.Normal.Options.UseFont = True
        Me.TabPane1.AppearanceButton.Pressed.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TabPane1.AppearanceButton.Pressed.Options.UseFont = True
        Me.TabPane1.Controls.Add(Me.tnpContacts)
        Me.TabPane1.Controls.Add(Me.tnpRfi)
        Me.TabPane1.Controls.Add(Me.tnpSubmittals)
        Me.TabPane1.Controls.Add(Me.tnpScopes)
        Me.TabPane1.Controls.Add(Me.tnpPhases)
        Me.TabPane1.Controls.Add(Me.tnpDashboard)
        Me.TabPane1.Controls.Add(Me.tnpProjectDetails)
        Me.TabPane1.Controls.Add(Me.tnpDirectory)
        Me.TabPane1.Controls.Add(Me.tnpLinks)
        Me.TabPane1.Controls.Add(Me.tnpDocuments)
        Me.TabPane1.Controls.Add(Me.tnpDigNotices)
        Me.TabPane1.Controls.Add(Me.tnpBilling)
        Me.TabPane1.Controls.Add(Me.tnpCredentials)
        Me.TabPane1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPane1.Location = New System.Drawing.Point(0, 168)
        Me.TabPane1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.PageProperties.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.TabPane1.PageProperties.AppearanceCaption.Options.UseFont = True
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.tnpDashboard, Me.tnpProjectDetails, Me.tnpContacts, Me.tnpScopes, Me.tnpPhases, Me.tnpRfi, Me.tnpSubmittals, Me.tnpLinks, Me.tnpDirectory, Me.tnpDocuments, Me.tnpDigNotices, Me.tnpBilling, Me.tnpCredentials})
        Me.TabPane1.RegularSize = New System.Drawing.Size(2261, 977)
        Me.TabPane1.SelectedPage = Me.tnpDashboard
        Me.TabPane1.Size = New System.Drawing.Size(2261, 977)
        Me.TabPane1.TabIndex = 2
        Me.TabPane1.Text = "Home"
        '
        'tnpContacts
        '
        Me.tnpContacts.Caption = "Contacts"
        Me.tnpContacts.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpContacts.Name = "tnpContacts"
        Me.tnpContacts.Size = New System.Drawing.Size(2261, 934)
        Me.tnpContacts.ToolTip = "Contacts"
        '
        'tnpRfi
        '
        Me.tnpRfi.Caption = "RFI"
        Me.tnpRfi.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpRfi.Name = "tnpRfi"
        Me.tnpRfi.Size = New System.Drawing.Size(2261, 934)
        Me.tnpRfi.ToolTip = "RFI's"
        '
        'tnpSubmittals
        '
        Me.tnpSubmittals.Caption = "Submittals"
        Me.tnpSubmittals.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpSubmittals.Name = "tnpSubmittals"
        Me.tnpSubmittals.Size = New System.Drawing.Size(2261, 934)
        Me.tnpSubmittals.ToolTip = "Submittals"
        '
        'tnpScopes
        '
        Me.tnpScopes.Caption = "Scopes"
        Me.tnpScopes.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpScopes.Name = "tnpScopes"
        Me.tnpScopes.PageVisible = False
        Me.tnpScopes.Size = New System.Drawing.Size(2261, 919)
        Me.tnpScopes.ToolTip = "Scopes"
        '
        'tnpPhases
        '
        Me.tnpPhases.Caption = "Phases"
        Me.tnpPhases.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpPhases.Name = "tnpPhases"
        Me.tnpPhases.PageVisible = False
        Me.tnpPhases.Size = New System.Drawing.Size(2261, 919)
        Me.tnpPhases.ToolTip = "Phases"
        '
        'tnpDashboard
        '
        Me.tnpDashboard.Appearance.Options.UseFont = True
        Me.tnpDashboard.Appearance.Options.UseTextOptions = True
        Me.tnpDashboard.Caption = "Dashboard"
        Me.tnpDashboard.Controls.Add(Me.dbvProjectHome)
        Me.tnpDashboard.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.tnpDashboard.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpDashboard.Name = "tnpDashboard"
        Me.tnpDashboard.Size = New System.Drawing.Size(2261, 934)
        Me.tnpDashboard.ToolTip = "Home"
        '
        'dbvProjectHome
        '
        Me.dbvProjectHome.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.dbvProjectHome.Appearance.Options.UseBackColor = True
        Me.dbvProjectHome.AsyncMode = True
        Me.dbvProjectHome.DashboardSource = ""
        Me.dbvProjectHome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dbvProjectHome.Location = New System.Drawing.Point(0, 0)
        Me.dbvProjectHome.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.dbvProjectHome.Name = "dbvProjectHome"
        Me.dbvProjectHome.Size = New System.Drawing.Size(2261, 934)
        Me.dbvProjectHome.TabIndex = 0
        '
        'tnpProjectDetails
        '
        Me.tnpProjectDetails.Caption = "Project Details"
        Me.tnpProjectDetails.Controls.Add(Me.PanelControl1)
        Me.tnpProjectDetails.Controls.Add(Me.grcProjectCostSummary)
        Me.tnpProjectDetails.Controls.Add(Me.grcProjectDetails)
        Me.tnpProjectDetails.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpProjectDetails.Name = "tnpProjectDetails"
        Me.tnpProjectDetails.Size = New System.Drawing.Size(2261, 934)
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 252)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(2261, 682)
        Me.PanelControl1.TabIndex = 35
        '
        'grcProjectCostSummary
        '
        Me.grcProjectCostSummary.Dock = System.Windows.Forms.DockStyle.Top
        Me.grcProjectCostSummary.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcProjectCostSummary.Location = New System.Drawing.Point(0, 126)
        Me.grcProjectCostSummary.MainView = Me.dgvProjectCostSummary
        Me.grcProjectCostSummary.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcProjectCostSummary.MenuManager = Me.RibbonControl
        Me.grcProjectCostSummary.Name = "grcProjectCostSummary"
        Me.grcProjectCostSummary.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit2})
        Me.grcProjectCostSummary.Size = New System.Drawing.Size(2261, 126)
        Me.grcProjectCostSummary.TabIndex = 32
        Me.grcProjectCostSummary.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvProjectCostSummary})
        '
        'dgvProjectCostSummary
        '
        Me.dgvProjectCostSummary.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.dgvProjectCostSummary.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvProjectCostSummary.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dgvProjectCostSummary.Appearance.Row.Options.UseFont = True
        Me.dgvProjectCostSummary.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPrjMaContPriceOriginal, Me.colPrjMaDirCost, Me.colPrjMaEstFee, Me.colPrjMaEstMargin, Me.colPrjMaOhCost, Me.colPrjMaTargetMarkup, Me.colPrjMaTargetFee, Me.colPrjMaTargetPrice, Me.colPrjMaTotCost, Me.colPrjSoftCost})
        Me.dgvProjectCostSummary.DetailHeight = 431
        Me.dgvProjectCostSummary.GridControl = Me.grcProjectCostSummary
        Me.dgvProjectCostSummary.Name = "dgvProjectCostSummary"
        Me.dgvProjectCostSummary.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvProjectCostSummary.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvProjectCostSummary.OptionsBehavior.KeepGroupExpandedOnSorting = False
        Me.dgvProjectCostSummary.OptionsBehavior.SummariesIgnoreNullValues = True
        Me.dgvProjectCostSummary.OptionsCustomization.AllowColumnMoving = False
        Me.dgvProjectCostSummary.OptionsCustomization.AllowColumnResizing = False
        Me.dgvProjectCostSummary.OptionsCustomization.AllowFilter = False
        Me.dgvProjectCostSummary.OptionsCustomization.AllowGroup = False
        Me.dgvProjectCostSummary.OptionsCustomization.AllowQuickHideColumns = False
        Me.dgvProjectCostSummary.OptionsCustomization.AllowSort = False
        Me.dgvProjectCostSummary.OptionsMenu.EnableColumnMenu = False
        Me.dgvProjectCostSummary.OptionsMenu.EnableGroupPanelMenu = False
        Me.dgvProjectCostSummary.OptionsMenu.ShowAutoFilterRowItem = False
        Me.dgvProjectCostSummary.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.dgvProjectCostSummary.OptionsSelection.MultiSelect = True
        Me.dgvProjectCostSummary.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.dgvProjectCostSummary.OptionsView.RowAutoHeight = True
        Me.dgvProjectCostSummary.OptionsView.ShowGroupPanel = False
        Me.dgvProjectCostSummary.OptionsView.ShowViewCaption = True
        Me.dgvProjectCostSummary.ViewCaption = "Cost Summary"
        '
        'colPrjMaContPriceOriginal
        '
        Me.colPrjMaContPriceOriginal.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaContPriceOriginal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaContPriceOriginal.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaContPriceOriginal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaContPriceOriginal.Caption = "Total Price"
        Me.colPrjMaContPriceOriginal.DisplayFormat.FormatString = "c2"
        Me.colPrjMaContPriceOriginal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaContPriceOriginal.FieldName = "PrjMaContPriceOriginal"
        Me.colPrjMaContPriceOriginal.MinWidth = 23
        Me.colPrjMaContPriceOriginal.Name = "colPrjMaContPriceOriginal"
        Me.colPrjMaContPriceOriginal.OptionsColumn.AllowEdit = False
        Me.colPrjMaContPriceOriginal.OptionsColumn.ReadOnly = True
        Me.colPrjMaContPriceOriginal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PrjMaContPriceOriginal", "SUM={0:c2}")})
        Me.colPrjMaContPriceOriginal.Tag = "11"
        Me.colPrjMaContPriceOriginal.Visible = True
        Me.colPrjMaContPriceOriginal.VisibleIndex = 0
        Me.colPrjMaContPriceOriginal.Width = 199
        '
        'colPrjMaDirCost
        '
        Me.colPrjMaDirCost.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaDirCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaDirCost.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaDirCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaDirCost.Caption = "Direct Cost"
        Me.colPrjMaDirCost.DisplayFormat.FormatString = "c2"
        Me.colPrjMaDirCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaDirCost.FieldName = "PrjMaDirCost"
        Me.colPrjMaDirCost.MinWidth = 23
        Me.colPrjMaDirCost.Name = "colPrjMaDirCost"
        Me.colPrjMaDirCost.OptionsColumn.AllowEdit = False
        Me.colPrjMaDirCost.OptionsColumn.ReadOnly = True
        Me.colPrjMaDirCost.Tag = "11"
        Me.colPrjMaDirCost.Visible = True
        Me.colPrjMaDirCost.VisibleIndex = 7
        Me.colPrjMaDirCost.Width = 199
        '
        'colPrjMaEstFee
        '
        Me.colPrjMaEstFee.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaEstFee.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaEstFee.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaEstFee.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaEstFee.Caption = "Estimated Fee"
        Me.colPrjMaEstFee.DisplayFormat.FormatString = "c2"
        Me.colPrjMaEstFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaEstFee.FieldName = "PrjMaEstFee"
        Me.colPrjMaEstFee.MinWidth = 23
        Me.colPrjMaEstFee.Name = "colPrjMaEstFee"
        Me.colPrjMaEstFee.OptionsColumn.AllowEdit = False
        Me.colPrjMaEstFee.OptionsColumn.ReadOnly = True
        Me.colPrjMaEstFee.Tag = "11"
        Me.colPrjMaEstFee.Visible = True
        Me.colPrjMaEstFee.VisibleIndex = 2
        Me.colPrjMaEstFee.Width = 199
        '
        'colPrjMaEstMargin
        '
        Me.colPrjMaEstMargin.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaEstMargin.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaEstMargin.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaEstMargin.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaEstMargin.Caption = "Estimated Margin"
        Me.colPrjMaEstMargin.DisplayFormat.FormatString = "{0:p2} "
        Me.colPrjMaEstMargin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaEstMargin.FieldName = "PrjMaEstMargin"
        Me.colPrjMaEstMargin.MinWidth = 23
        Me.colPrjMaEstMargin.Name = "colPrjMaEstMargin"
        Me.colPrjMaEstMargin.OptionsColumn.AllowEdit = False
        Me.colPrjMaEstMargin.OptionsColumn.ReadOnly = True
        Me.colPrjMaEstMargin.Tag = "11"
        Me.colPrjMaEstMargin.Visible = True
        Me.colPrjMaEstMargin.VisibleIndex = 4
        Me.colPrjMaEstMargin.Width = 199
        '
        'colPrjMaOhCost
        '
        Me.colPrjMaOhCost.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaOhCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaOhCost.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaOhCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaOhCost.Caption = "OH Cost"
        Me.colPrjMaOhCost.DisplayFormat.FormatString = "c2"
        Me.colPrjMaOhCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaOhCost.FieldName = "PrjMaOhCost"
        Me.colPrjMaOhCost.MinWidth = 23
        Me.colPrjMaOhCost.Name = "colPrjMaOhCost"
        Me.colPrjMaOhCost.OptionsColumn.AllowEdit = False
        Me.colPrjMaOhCost.OptionsColumn.ReadOnly = True
        Me.colPrjMaOhCost.Tag = "11"
        Me.colPrjMaOhCost.Visible = True
        Me.colPrjMaOhCost.VisibleIndex = 8
        Me.colPrjMaOhCost.Width = 199
        '
        'colPrjMaTargetMarkup
        '
        Me.colPrjMaTargetMarkup.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colPrjMaTargetMarkup.AppearanceCell.Options.UseFont = True
        Me.colPrjMaTargetMarkup.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaTargetMarkup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaTargetMarkup.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaTargetMarkup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaTargetMarkup.Caption = "Target Markup"
        Me.colPrjMaTargetMarkup.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.colPrjMaTargetMarkup.DisplayFormat.FormatString = "{0:p2} "
        Me.colPrjMaTargetMarkup.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaTargetMarkup.FieldName = "PrjMaTarget"
        Me.colPrjMaTargetMarkup.MinWidth = 23
        Me.colPrjMaTargetMarkup.Name = "colPrjMaTargetMarkup"
        Me.colPrjMaTargetMarkup.OptionsColumn.ReadOnly = True
        Me.colPrjMaTargetMarkup.Tag = "11"
        Me.colPrjMaTargetMarkup.Visible = True
        Me.colPrjMaTargetMarkup.VisibleIndex = 5
        Me.colPrjMaTargetMarkup.Width = 199
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.RepositoryItemTextEdit2.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.RepositoryItemTextEdit2.MaskSettings.Set("mask", "p2")
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'colPrjMaTargetFee
        '
        Me.colPrjMaTargetFee.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colPrjMaTargetFee.AppearanceCell.Options.UseFont = True
        Me.colPrjMaTargetFee.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaTargetFee.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaTargetFee.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaTargetFee.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaTargetFee.Caption = "Target Fee"
        Me.colPrjMaTargetFee.DisplayFormat.FormatString = "c2"
        Me.colPrjMaTargetFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaTargetFee.FieldName = "PrjMaTargetFee"
        Me.colPrjMaTargetFee.MinWidth = 23
        Me.colPrjMaTargetFee.Name = "colPrjMaTargetFee"
        Me.colPrjMaTargetFee.OptionsColumn.ReadOnly = True
        Me.colPrjMaTargetFee.Tag = "11"
        Me.colPrjMaTargetFee.Visible = True
        Me.colPrjMaTargetFee.VisibleIndex = 3
        Me.colPrjMaTargetFee.Width = 199
        '
        'colPrjMaTargetPrice
        '
        Me.colPrjMaTargetPrice.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colPrjMaTargetPrice.AppearanceCell.Options.UseFont = True
        Me.colPrjMaTargetPrice.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaTargetPrice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaTargetPrice.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaTargetPrice.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaTargetPrice.Caption = "Target Price"
        Me.colPrjMaTargetPrice.DisplayFormat.FormatString = "c2"
        Me.colPrjMaTargetPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaTargetPrice.FieldName = "PrjMaTargetPrice"
        Me.colPrjMaTargetPrice.MinWidth = 23
        Me.colPrjMaTargetPrice.Name = "colPrjMaTargetPrice"
        Me.colPrjMaTargetPrice.OptionsColumn.ReadOnly = True
        Me.colPrjMaTargetPrice.Tag = "11"
        Me.colPrjMaTargetPrice.Visible = True
        Me.colPrjMaTargetPrice.VisibleIndex = 1
        Me.colPrjMaTargetPrice.Width = 199
        '
        'colPrjMaTotCost
        '
        Me.colPrjMaTotCost.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaTotCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaTotCost.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaTotCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaTotCost.Caption = "Estimated Total Cost"
        Me.colPrjMaTotCost.DisplayFormat.FormatString = "c2"
        Me.colPrjMaTotCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaTotCost.FieldName = "PrjMaTotCost"
        Me.colPrjMaTotCost.MinWidth = 23
        Me.colPrjMaTotCost.Name = "colPrjMaTotCost"
        Me.colPrjMaTotCost.OptionsColumn.AllowEdit = False
        Me.colPrjMaTotCost.OptionsColumn.ReadOnly = True
        Me.colPrjMaTotCost.Tag = "11"
        Me.colPrjMaTotCost.Visible = True
        Me.colPrjMaTotCost.VisibleIndex = 6
        Me.colPrjMaTotCost.Width = 199
        '
        'colPrjSoftCost
        '
        Me.colPrjSoftCost.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjSoftCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjSoftCost.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjSoftCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjSoftCost.Caption = "Soft Cost"
        Me.colPrjSoftCost.DisplayFormat.FormatString = "c2"
        Me.colPrjSoftCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjSoftCost.FieldName = "PrjSoftCost"
        Me.colPrjSoftCost.Name = "colPrjSoftCost"
        Me.colPrjSoftCost.OptionsColumn.AllowEdit = False
        Me.colPrjSoftCost.OptionsColumn.ReadOnly = True
        Me.colPrjSoftCost.Tag = "11"
        Me.colPrjSoftCost.Visible = True
        Me.colPrjSoftCost.VisibleIndex = 9
        Me.colPrjSoftCost.Width = 199
        '
        'grcProjectDetails
        '
        Me.grcProjectDetails.DataMember = "prjma"
        Me.grcProjectDetails.Dock = System.Windows.Forms.DockStyle.Top
        Me.grcProjectDetails.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcProjectDetails.Location = New System.Drawing.Point(0, 0)
        Me.grcProjectDetails.MainView = Me.dgvProjectDetails
        Me.grcProjectDetails.Margin = New System.Windows.Forms.Padding(4)
        Me.grcProjectDetails.Name = "grcProjectDetails"
        Me.grcProjectDetails.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTimeEdit1, Me.RepositoryItemDateEdit1, Me.RepositoryItemMemoExEdit1, Me.RepositoryItemCheckEdit1})
        Me.grcProjectDetails.Size = New System.Drawing.Size(2261, 126)
        Me.grcProjectDetails.TabIndex = 13
        Me.grcProjectDetails.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvProjectDetails})
        '
        'dgvProjectDetails
        '
        Me.dgvProjectDetails.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.dgvProjectDetails.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvProjectDetails.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.dgvProjectDetails.Appearance.Row.Options.UseFont = True
        Me.dgvProjectDetails.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPrjMaId, Me.colPrjMaDe, Me.colPrjStPhId, Me.colPrjMaContBilled, Me.colPrjMaContPrice, Me.colPrjMaContract, Me.colPrjMaEstId, Me.colPrjMaOwn, Me.colPrjMaOwnNu, Me.colPrjMaPrjManId})
        Me.dgvProjectDetails.CustomizationFormBounds = New System.Drawing.Rectangle(1513, 324, 259, 364)
        Me.dgvProjectDetails.DetailHeight = 431
        Me.dgvProjectDetails.GridControl = Me.grcProjectDetails
        Me.dgvProjectDetails.Name = "dgvProjectDetails"
        Me.dgvProjectDetails.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvProjectDetails.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvProjectDetails.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvProjectDetails.OptionsBehavior.KeepFocusedRowOnUpdate = False
        Me.dgvProjectDetails.OptionsBehavior.KeepGroupExpandedOnSorting = False
        Me.dgvProjectDetails.OptionsBehavior.SummariesIgnoreNullValues = True
        Me.dgvProjectDetails.OptionsCustomization.AllowColumnMoving = False
        Me.dgvProjectDetails.OptionsCustomization.AllowColumnResizing = False
        Me.dgvProjectDetails.OptionsCustomization.AllowQuickHideColumns = False
        Me.dgvProjectDetails.OptionsCustomization.AllowSort = False
        Me.dgvProjectDetails.OptionsLayout.StoreFormatRules = True
        Me.dgvProjectDetails.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvProjectDetails.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.dgvProjectDetails.OptionsSelection.MultiSelect = True
        Me.dgvProjectDetails.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.dgvProjectDetails.OptionsView.ColumnAutoWidth = False
        Me.dgvProjectDetails.OptionsView.RowAutoHeight = True
        Me.dgvProjectDetails.OptionsView.ShowGroupPanel = False
        Me.dgvProjectDetails.OptionsView.ShowViewCaption = True
        Me.dgvProjectDetails.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPrjMaId, DevExpress.Data.ColumnSortOrder.Descending)})
        Me.dgvProjectDetails.ViewCaption = "Project Details"
        '
        'colPrjMaId
        '
        Me.colPrjMaId.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaId.Caption = "Project No."
        Me.colPrjMaId.FieldName = "PrjMaId"
        Me.colPrjMaId.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colPrjMaId.MinWidth = 23
        Me.colPrjMaId.Name = "colPrjMaId"
        Me.colPrjMaId.OptionsColumn.AllowEdit = False
        Me.colPrjMaId.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.colPrjMaId.Visible = True
        Me.colPrjMaId.VisibleIndex = 0
        Me.colPrjMaId.Width = 143
        '
        'colPrjMaDe
        '
        Me.colPrjMaDe.Caption = "Project Name"
        Me.colPrjMaDe.FieldName = "PrjMaDe"
        Me.colPrjMaDe.MinWidth = 23
        Me.colPrjMaDe.Name = "colPrjMaDe"
        Me.colPrjMaDe.Visible = True
        Me.colPrjMaDe.VisibleIndex = 1
        Me.colPrjMaDe.Width = 317
        '
        'colPrjStPhId
        '
        Me.colPrjStPhId.Caption = "Status"
        Me.colPrjStPhId.FieldName = "PrjStPhId"
        Me.colPrjStPhId.MinWidth = 23
        Me.colPrjStPhId.Name = "colPrjStPhId"
        Me.colPrjStPhId.Visible = True
        Me.colPrjStPhId.VisibleIndex = 2
        Me.colPrjStPhId.Width = 169
        '
        'colPrjMaContBilled
        '
        Me.colPrjMaContBilled.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaContBilled.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaContBilled.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaContBilled.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaContBilled.Caption = "Contract Billed "
        Me.colPrjMaContBilled.DisplayFormat.FormatString = "c2"
        Me.colPrjMaContBilled.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaContBilled.FieldName = "PrjMaContBilled"
        Me.colPrjMaContBilled.MinWidth = 23
        Me.colPrjMaContBilled.Name = "colPrjMaContBilled"
        Me.colPrjMaContBilled.OptionsColumn.AllowEdit = False
        Me.colPrjMaContBilled.Tag = "11"
        Me.colPrjMaContBilled.Visible = True
        Me.colPrjMaContBilled.VisibleIndex = 4
        Me.colPrjMaContBilled.Width = 194
        '
        'colPrjMaContPrice
        '
        Me.colPrjMaContPrice.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaContPrice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPrjMaContPrice.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaContPrice.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaContPrice.Caption = "Total Contract Price"
        Me.colPrjMaContPrice.DisplayFormat.FormatString = "c2"
        Me.colPrjMaContPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaContPrice.FieldName = "PrjMaContPrice"
        Me.colPrjMaContPrice.MinWidth = 23
        Me.colPrjMaContPrice.Name = "colPrjMaContPrice"
        Me.colPrjMaContPrice.OptionsColumn.AllowEdit = False
        Me.colPrjMaContPrice.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PrjMaContPrice", "SUM={0:c2}")})
        Me.colPrjMaContPrice.Tag = "11"
        Me.colPrjMaContPrice.ToolTip = "Original Contract Price plus Approved Change Orders"
        Me.colPrjMaContPrice.Visible = True
        Me.colPrjMaContPrice.VisibleIndex = 3
        Me.colPrjMaContPrice.Width = 224
        '
        'colPrjMaContract
        '
        Me.colPrjMaContract.Caption = "Contract"
        Me.colPrjMaContract.FieldName = "PrjMaContract"
        Me.colPrjMaContract.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colPrjMaContract.MinWidth = 23
        Me.colPrjMaContract.Name = "colPrjMaContract"
        Me.colPrjMaContract.Visible = True
        Me.colPrjMaContract.VisibleIndex = 5
        Me.colPrjMaContract.Width = 133
        '
        'colPrjMaEstId
        '
        Me.colPrjMaEstId.Caption = "Lead Estimator"
        Me.colPrjMaEstId.FieldName = "PrjMaEstId"
        Me.colPrjMaEstId.MinWidth = 23
        Me.colPrjMaEstId.Name = "colPrjMaEstId"
        Me.colPrjMaEstId.Visible = True
        Me.colPrjMaEstId.VisibleIndex = 6
        Me.colPrjMaEstId.Width = 155
        '
        'colPrjMaOwn
        '
        Me.colPrjMaOwn.Caption = "Owner"
        Me.colPrjMaOwn.FieldName = "PrjMaOwn"
        Me.colPrjMaOwn.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colPrjMaOwn.MinWidth = 23
        Me.colPrjMaOwn.Name = "colPrjMaOwn"
        Me.colPrjMaOwn.Visible = True
        Me.colPrjMaOwn.VisibleIndex = 8
        Me.colPrjMaOwn.Width = 232
        '
        'colPrjMaOwnNu
        '
        Me.colPrjMaOwnNu.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaOwnNu.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaOwnNu.Caption = "Owner Prj No."
        Me.colPrjMaOwnNu.FieldName = "PrjMaOwnNu"
        Me.colPrjMaOwnNu.MinWidth = 23
        Me.colPrjMaOwnNu.Name = "colPrjMaOwnNu"
        Me.colPrjMaOwnNu.Visible = True
        Me.colPrjMaOwnNu.VisibleIndex = 9
        Me.colPrjMaOwnNu.Width = 265
        '
        'colPrjMaPrjManId
        '
        Me.colPrjMaPrjManId.Caption = "Project Manager"
        Me.colPrjMaPrjManId.FieldName = "PrjMaPrjManId"
        Me.colPrjMaPrjManId.MinWidth = 23
        Me.colPrjMaPrjManId.Name = "colPrjMaPrjManId"
        Me.colPrjMaPrjManId.Visible = True
        Me.colPrjMaPrjManId.VisibleIndex = 7
        Me.colPrjMaPrjManId.Width = 170
        '
        'RepositoryItemTimeEdit1
        '
        Me.RepositoryItemTimeEdit1.AutoHeight = False
        Me.RepositoryItemTimeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit1.Name = "RepositoryItemTimeEdit1"
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = True
        '
        'tnpDirectory
        '
        Me.tnpDirectory.Caption = "Directory"
        Me.tnpDirectory.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpDirectory.Name = "tnpDirectory"
        Me.tnpDirectory.PageVisible = False
        Me.tnpDirectory.Size = New System.Drawing.Size(2261, 934)
        Me.tnpDirectory.ToolTip = "Directory"
        '
        'tnpLinks
        '
        Me.tnpLinks.Caption = "Links"
        Me.tnpLinks.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpLinks.Name = "tnpLinks"
        Me.tnpLinks.PageVisible = False
        Me.tnpLinks.Size = New System.Drawing.Size(2261, 919)
        Me.tnpLinks.ToolTip = "Links"
        '
        'tnpDocuments
        '
        Me.tnpDocuments.Caption = "Documents"
        Me.tnpDocuments.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpDocuments.Name = "tnpDocuments"
        Me.tnpDocuments.PageVisible = False
        Me.tnpDocuments.Size = New System.Drawing.Size(2261, 919)
        '
        'tnpDigNotices
        '
        Me.tnpDigNotices.Caption = "Dig Notices"
        Me.tnpDigNotices.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpDigNotices.Name = "tnpDigNotices"
        Me.tnpDigNotices.Size = New System.Drawing.Size(2261, 934)
        Me.tnpDigNotices.ToolTip = "Dig Notices (811)"
        '
        'tnpBilling
        '
        Me.tnpBilling.Caption = "Billings"
        Me.tnpBilling.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpBilling.Name = "tnpBilling"
        Me.tnpBilling.Size = New System.Drawing.Size(2261, 934)
        Me.tnpBilling.ToolTip = "Billing"
        '
        'tnpCredentials
        '
        Me.tnpCredentials.Caption = "Credentials"
        Me.tnpCredentials.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpCredentials.Name = "tnpCredentials"
        Me.tnpCredentials.Size = New System.Drawing.Size(2261, 934)
        Me.tnpCredentials.ToolTip = "Credentials"
        '
        'frmProjectHome
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(2261, 1167)
        Me.Controls.Add(Me.TabPane1)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmProjectHome.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "frmProjectHome"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmProjectHome"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.tnpDashboard.ResumeLayout(False)
        CType(Me.dbvProjectHome, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tnpProjectDetails.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcProjectCostSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvProjectCostSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcProjectDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvProjectDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrProject As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents tnpContacts As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tnpRfi As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tnpSubmittals As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tnpScopes As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents btnCostModel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tnpPhases As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents btnAddContacts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tnpDashboard As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents dbvProjectHome As DevExpress.DashboardWin.DashboardViewer
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tnpProjectDetails As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tnpLinks As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tnpDirectory As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tnpDocuments As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tnpDigNotices As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tnpBilling As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents grcProjectDetails As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvProjectDetails As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPrjMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjStPhId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaContBilled As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaContPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaContract As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOwn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOwnNu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaPrjManId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTimeEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents grcProjectCostSummary As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvProjectCostSummary As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPrjMaContPriceOriginal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDirCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstFee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstMargin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOhCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaTargetMarkup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colPrjMaTargetFee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaTargetPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaTotCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjSoftCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tnpCredentials As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl

End Class
