<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserLocalSettings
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
        components = New ComponentModel.Container()
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmUserLocalSettings))
        RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        vgcLocalUserSettings = New DevExpress.XtraVerticalGrid.VGridControl()
        txtPw = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        rowUserId = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowAdmin = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowLayoutPrirolioHome = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowLayoutCostModel = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowLayoutTask = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowActiveSkinName = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowActiveSvgPalletteName = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowDashboardId = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowCostItemCostSource = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowPayItemCostSource = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowUserDirectory = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowCostModelTemplate = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowLoadProjectStatus = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowNewProjectStatus = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowCostModelUnit = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowPayItemIncrement = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowLayoutChangeOrder = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowProposalUnitPrice = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowProposalHideTotals = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowProposalSendHtml = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowProposalEmailStatement = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowContactId = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowOverheadItem = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowEmailApplication = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowSmtpUserName = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowSmtpPw = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowResourceId = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        rowTimeTracking = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(components)
        ribUsers = New DevExpress.XtraBars.Ribbon.RibbonControl()
        btnUserDirectory = New DevExpress.XtraBars.BarButtonItem()
        btnChangePassword = New DevExpress.XtraBars.BarButtonItem()
        btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        beiLayout = New DevExpress.XtraBars.BarEditItem()
        btnSetDefInstance = New DevExpress.XtraBars.BarButtonItem()
        btnFindReplace = New DevExpress.XtraBars.BarButtonItem()
        RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrUserSettings = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        npgLegacySettings = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        npgSettingsUser = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        grcAttributeSettings = New DevExpress.XtraGrid.GridControl()
        dgvAttributeSettings = New DevExpress.XtraGrid.Views.Grid.GridView()
        colSettingId = New DevExpress.XtraGrid.Columns.GridColumn()
        colSettingValue = New DevExpress.XtraGrid.Columns.GridColumn()
        colSettingType = New DevExpress.XtraGrid.Columns.GridColumn()
        colSettingNote = New DevExpress.XtraGrid.Columns.GridColumn()
        colSettingModule = New DevExpress.XtraGrid.Columns.GridColumn()
        colSettingDataType = New DevExpress.XtraGrid.Columns.GridColumn()
        repoBoolean = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        repoDate = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        btnSetProjectFolderTemplate = New DevExpress.XtraBars.BarButtonItem()
        CType(vgcLocalUserSettings, ComponentModel.ISupportInitialize).BeginInit()
        CType(txtPw, ComponentModel.ISupportInitialize).BeginInit()
        CType(ribUsers, ComponentModel.ISupportInitialize).BeginInit()
        CType(TabPane1, ComponentModel.ISupportInitialize).BeginInit()
        TabPane1.SuspendLayout()
        npgLegacySettings.SuspendLayout()
        npgSettingsUser.SuspendLayout()
        CType(grcAttributeSettings, ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvAttributeSettings, ComponentModel.ISupportInitialize).BeginInit()
        CType(repoBoolean, ComponentModel.ISupportInitialize).BeginInit()
        CType(repoDate, ComponentModel.ISupportInitialize).BeginInit()
        CType(repoDate.CalendarTimeProperties, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        ' 
        ' RibbonStatusBar
        ' 
        RibbonStatusBar.Location = New Point(0, 901)
        RibbonStatusBar.Margin = New Padding(4, 2, 4, 2)
        RibbonStatusBar.Name = "RibbonStatusBar"
        RibbonStatusBar.Size = New Size(1164, 20)
        ' 
        ' vgcLocalUserSettings
        ' 
        vgcLocalUserSettings.Dock = DockStyle.Fill
        vgcLocalUserSettings.LayoutStyle = DevExpress.XtraVerticalGrid.LayoutViewStyle.SingleRecordView
        vgcLocalUserSettings.Location = New Point(0, 0)
        vgcLocalUserSettings.Margin = New Padding(4, 2, 4, 2)
        vgcLocalUserSettings.Name = "vgcLocalUserSettings"
        vgcLocalUserSettings.OptionsView.MinRowAutoHeight = 12
        vgcLocalUserSettings.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {txtPw})
        vgcLocalUserSettings.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {rowUserId, rowAdmin, rowLayoutPrirolioHome, rowLayoutCostModel, rowLayoutTask, rowActiveSkinName, rowActiveSvgPalletteName, rowDashboardId, rowCostItemCostSource, rowPayItemCostSource, rowUserDirectory, rowCostModelTemplate, rowLoadProjectStatus, rowNewProjectStatus, rowCostModelUnit, rowPayItemIncrement, rowLayoutChangeOrder, rowProposalUnitPrice, rowProposalHideTotals, rowProposalSendHtml, rowProposalEmailStatement, rowContactId, rowOverheadItem, rowEmailApplication, rowSmtpUserName, rowSmtpPw, rowResourceId, rowTimeTracking})
        vgcLocalUserSettings.Size = New Size(1164, 690)
        vgcLocalUserSettings.TabIndex = 2
        ' 
        ' txtPw
        ' 
        txtPw.AutoHeight = False
        txtPw.Name = "txtPw"
        txtPw.PasswordChar = "*"c
        ' 
        ' rowUserId
        ' 
        rowUserId.Name = "rowUserId"
        rowUserId.Properties.Caption = "User Id"
        rowUserId.Properties.FieldName = "UserId"
        ' 
        ' rowAdmin
        ' 
        rowAdmin.Name = "rowAdmin"
        rowAdmin.Properties.Caption = "Admin"
        rowAdmin.Properties.FieldName = "Admin"
        ' 
        ' rowLayoutPrirolioHome
        ' 
        rowLayoutPrirolioHome.Name = "rowLayoutPrirolioHome"
        rowLayoutPrirolioHome.Properties.Caption = "Layout Prirolio Home"
        rowLayoutPrirolioHome.Properties.FieldName = "LayoutPrirolioHome"
        ' 
        ' rowLayoutCostModel
        ' 
        rowLayoutCostModel.Name = "rowLayoutCostModel"
        rowLayoutCostModel.Properties.Caption = "Layout Cost Model"
        rowLayoutCostModel.Properties.FieldName = "LayoutCostModel"
        ' 
        ' rowLayoutTask
        ' 
        rowLayoutTask.Name = "rowLayoutTask"
        rowLayoutTask.Properties.Caption = "Layout Task"
        rowLayoutTask.Properties.FieldName = "LayoutTask"
        ' 
        ' rowActiveSkinName
        ' 
        rowActiveSkinName.Name = "rowActiveSkinName"
        rowActiveSkinName.Properties.Caption = "Active Skin Name"
        rowActiveSkinName.Properties.FieldName = "ActiveSkinName"
        rowActiveSkinName.Properties.ReadOnly = True
        ' 
        ' rowActiveSvgPalletteName
        ' 
        rowActiveSvgPalletteName.Name = "rowActiveSvgPalletteName"
        rowActiveSvgPalletteName.Properties.Caption = "Active Svg Pallette Name"
        rowActiveSvgPalletteName.Properties.FieldName = "ActiveSvgPalletteName"
        rowActiveSvgPalletteName.Properties.ReadOnly = True
        ' 
        ' rowDashboardId
        ' 
        rowDashboardId.Name = "rowDashboardId"
        rowDashboardId.Properties.Caption = "Dashboard Id"
        rowDashboardId.Properties.FieldName = "DashboardId"
        ' 
        ' rowCostItemCostSource
        ' 
        rowCostItemCostSource.Name = "rowCostItemCostSource"
        rowCostItemCostSource.Properties.Caption = "Work Item Cost Source"
        rowCostItemCostSource.Properties.FieldName = "CostItemCostSource"
        ' 
        ' rowPayItemCostSource
        ' 
        rowPayItemCostSource.Name = "rowPayItemCostSource"
        rowPayItemCostSource.Properties.Caption = "Pay Item Cost Source"
        rowPayItemCostSource.Properties.FieldName = "PayItemCostSource"
        ' 
        ' rowUserDirectory
        ' 
        rowUserDirectory.Name = "rowUserDirectory"
        rowUserDirectory.Properties.Caption = "User Directory"
        rowUserDirectory.Properties.FieldName = "UserDirectory"
        ' 
        ' rowCostModelTemplate
        ' 
        rowCostModelTemplate.Name = "rowCostModelTemplate"
        rowCostModelTemplate.Properties.Caption = "Cost Model Template"
        rowCostModelTemplate.Properties.FieldName = "CostModelTemplate"
        ' 
        ' rowLoadProjectStatus
        ' 
        rowLoadProjectStatus.Name = "rowLoadProjectStatus"
        rowLoadProjectStatus.Properties.Caption = "Load Project Status"
        rowLoadProjectStatus.Properties.FieldName = "LoadProjectStatus"
        ' 
        ' rowNewProjectStatus
        ' 
        rowNewProjectStatus.Name = "rowNewProjectStatus"
        rowNewProjectStatus.Properties.Caption = "New Project Status"
        rowNewProjectStatus.Properties.FieldName = "NewProjectStatus"
        ' 
        ' rowCostModelUnit
        ' 
        rowCostModelUnit.Name = "rowCostModelUnit"
        rowCostModelUnit.Properties.Caption = "Cost Model Unit"
        rowCostModelUnit.Properties.FieldName = "CostModelUnit"
        ' 
        ' rowPayItemIncrement
        ' 
        rowPayItemIncrement.Name = "rowPayItemIncrement"
        rowPayItemIncrement.Properties.Caption = "Pay Item Increment"
        rowPayItemIncrement.Properties.FieldName = "PayItemIncrement"
        ' 
        ' rowLayoutChangeOrder
        ' 
        rowLayoutChangeOrder.Name = "rowLayoutChangeOrder"
        rowLayoutChangeOrder.Properties.Caption = "Layout Change Order"
        rowLayoutChangeOrder.Properties.FieldName = "LayoutChangeOrder"
        ' 
        ' rowProposalUnitPrice
        ' 
        rowProposalUnitPrice.Name = "rowProposalUnitPrice"
        rowProposalUnitPrice.Properties.Caption = "Proposal Unit Price"
        rowProposalUnitPrice.Properties.FieldName = "ProposalUnitPrice"
        ' 
        ' rowProposalHideTotals
        ' 
        rowProposalHideTotals.Name = "rowProposalHideTotals"
        rowProposalHideTotals.Properties.Caption = "Proposal Hide Totals"
        rowProposalHideTotals.Properties.FieldName = "ProposalHideTotals"
        ' 
        ' rowProposalSendHtml
        ' 
        rowProposalSendHtml.Name = "rowProposalSendHtml"
        rowProposalSendHtml.Properties.Caption = "Proposal Send as HTML"
        rowProposalSendHtml.Properties.FieldName = "ProposalSendHtml"
        ' 
        ' rowProposalEmailStatement
        ' 
        rowProposalEmailStatement.Name = "rowProposalEmailStatement"
        rowProposalEmailStatement.Properties.Caption = "Proposal Email Statement"
        rowProposalEmailStatement.Properties.FieldName = "ProposalEmailStatement"
        ' 
        ' rowContactId
        ' 
        rowContactId.Name = "rowContactId"
        rowContactId.Properties.Caption = "Contact Id"
        rowContactId.Properties.FieldName = "ContactId"
        ' 
        ' rowOverheadItem
        ' 
        rowOverheadItem.Name = "rowOverheadItem"
        rowOverheadItem.Properties.Caption = "Overhead Item"
        rowOverheadItem.Properties.FieldName = "OverheadItem"
        ' 
        ' rowEmailApplication
        ' 
        rowEmailApplication.Name = "rowEmailApplication"
        rowEmailApplication.Properties.Caption = "Email Application"
        rowEmailApplication.Properties.FieldName = "EmailApplication"
        ' 
        ' rowSmtpUserName
        ' 
        rowSmtpUserName.Name = "rowSmtpUserName"
        rowSmtpUserName.Properties.Caption = "Smtp User Name"
        rowSmtpUserName.Properties.FieldName = "SmtpUserName"
        ' 
        ' rowSmtpPw
        ' 
        rowSmtpPw.Name = "rowSmtpPw"
        rowSmtpPw.Properties.Caption = "Smtp Pw"
        rowSmtpPw.Properties.FieldName = "SmtpPw"
        rowSmtpPw.Properties.RowEdit = txtPw
        ' 
        ' rowResourceId
        ' 
        rowResourceId.Name = "rowResourceId"
        rowResourceId.Properties.Caption = "Resource"
        rowResourceId.Properties.FieldName = "ResourceId"
        ' 
        ' rowTimeTracking
        ' 
        rowTimeTracking.Name = "rowTimeTracking"
        rowTimeTracking.Properties.Caption = "Time Tracking"
        rowTimeTracking.Properties.FieldName = "TimeTracking"
        ' 
        ' SqlDataSource1
        ' 
        SqlDataSource1.ConnectionName = "db.example_prirolio_xaf_dev_Connection"
        SqlDataSource1.Name = "SqlDataSource1"
        CustomSqlQuery1.Name = "Query"
        CustomSqlQuery1.Sql = "SELECT * FROM usersettings"
        SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
        SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        ' 
        ' ribUsers
        ' 
        ribUsers.ExpandCollapseItem.Id = 0
        ribUsers.Items.AddRange(New DevExpress.XtraBars.BarItem() {ribUsers.ExpandCollapseItem, btnUserDirectory, btnChangePassword, btnRefresh, beiLayout, btnSetDefInstance, btnFindReplace, btnSetProjectFolderTemplate})
        ribUsers.Location = New Point(0, 0)
        ribUsers.Margin = New Padding(4)
        ribUsers.MaxItemId = 16
        ribUsers.Name = "ribUsers"
        ribUsers.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {RibbonPage1})
        ribUsers.Size = New Size(1164, 168)
        ' 
        ' btnUserDirectory
        ' 
        btnUserDirectory.Caption = "Set User Directory"
        btnUserDirectory.Id = 1
        btnUserDirectory.ImageOptions.Image = CType(resources.GetObject("btnUserDirectory.ImageOptions.Image"), Image)
        btnUserDirectory.ImageOptions.LargeImage = CType(resources.GetObject("btnUserDirectory.ImageOptions.LargeImage"), Image)
        btnUserDirectory.Name = "btnUserDirectory"
        ' 
        ' btnChangePassword
        ' 
        btnChangePassword.Caption = "Change Password"
        btnChangePassword.Id = 2
        btnChangePassword.ImageOptions.SvgImage = CType(resources.GetObject("btnChangePassword.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnChangePassword.Name = "btnChangePassword"
        ' 
        ' btnRefresh
        ' 
        btnRefresh.Caption = "Refresh"
        btnRefresh.Id = 5
        btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnRefresh.Name = "btnRefresh"
        ' 
        ' beiLayout
        ' 
        beiLayout.Caption = "Layouts"
        beiLayout.Edit = Nothing
        beiLayout.EditWidth = 200
        beiLayout.Id = 7
        beiLayout.Name = "beiLayout"
        ' 
        ' btnSetDefInstance
        ' 
        btnSetDefInstance.Caption = "Set Default Instance"
        btnSetDefInstance.Id = 10
        btnSetDefInstance.ImageOptions.SvgImage = CType(resources.GetObject("btnSetDefInstance.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnSetDefInstance.Name = "btnSetDefInstance"
        ' 
        ' btnFindReplace
        ' 
        btnFindReplace.Caption = "Find and Replace"
        btnFindReplace.Id = 12
        btnFindReplace.ImageOptions.SvgImage = CType(resources.GetObject("btnFindReplace.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnFindReplace.Name = "btnFindReplace"
        btnFindReplace.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' RibbonPage1
        ' 
        RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrUserSettings})
        RibbonPage1.MergeOrder = 0
        RibbonPage1.Name = "RibbonPage1"
        RibbonPage1.Text = "Home"
        ' 
        ' pgrUserSettings
        ' 
        pgrUserSettings.ItemLinks.Add(btnUserDirectory)
        pgrUserSettings.ItemLinks.Add(btnSetProjectFolderTemplate)
        pgrUserSettings.ItemLinks.Add(btnChangePassword)
        pgrUserSettings.ItemLinks.Add(btnRefresh)
        pgrUserSettings.ItemLinks.Add(btnSetDefInstance)
        pgrUserSettings.ItemLinks.Add(btnFindReplace)
        pgrUserSettings.MergeOrder = 0
        pgrUserSettings.Name = "pgrUserSettings"
        pgrUserSettings.Text = "User Settings"
        ' 
        ' TabPane1
        ' 
        TabPane1.Controls.Add(npgLegacySettings)
        TabPane1.Controls.Add(npgSettingsUser)
        TabPane1.Dock = DockStyle.Fill
        TabPane1.Location = New Point(0, 168)
        TabPane1.Margin = New Padding(4, 2, 4, 2)
        TabPane1.Name = "TabPane1"
        TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {npgSettingsUser, npgLegacySettings})
        TabPane1.RegularSize = New Size(1164, 733)
        TabPane1.SelectedPage = npgSettingsUser
        TabPane1.Size = New Size(1164, 733)
        TabPane1.TabIndex = 5
        TabPane1.Text = "TabPane1"
        ' 
        ' npgLegacySettings
        ' 
        npgLegacySettings.Caption = "Legacy Settings"
        npgLegacySettings.Controls.Add(vgcLocalUserSettings)
        npgLegacySettings.Margin = New Padding(4, 2, 4, 2)
        npgLegacySettings.Name = "npgLegacySettings"
        npgLegacySettings.Size = New Size(1164, 690)
        ' 
        ' npgSettingsUser
        ' 
        npgSettingsUser.Caption = "User Settings"
        npgSettingsUser.Controls.Add(grcAttributeSettings)
        npgSettingsUser.Margin = New Padding(4, 2, 4, 2)
        npgSettingsUser.Name = "npgSettingsUser"
        npgSettingsUser.Size = New Size(1164, 693)
        ' 
        ' grcAttributeSettings
        ' 
        grcAttributeSettings.Dock = DockStyle.Fill
        grcAttributeSettings.EmbeddedNavigator.Margin = New Padding(4, 2, 4, 2)
        grcAttributeSettings.Location = New Point(0, 0)
        grcAttributeSettings.MainView = dgvAttributeSettings
        grcAttributeSettings.Margin = New Padding(4, 2, 4, 2)
        grcAttributeSettings.Name = "grcAttributeSettings"
        grcAttributeSettings.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {repoBoolean, repoDate})
        grcAttributeSettings.Size = New Size(1164, 693)
        grcAttributeSettings.TabIndex = 1
        grcAttributeSettings.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvAttributeSettings})
        ' 
        ' dgvAttributeSettings
        ' 
        dgvAttributeSettings.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colSettingId, colSettingValue, colSettingType, colSettingNote, colSettingModule, colSettingDataType})
        dgvAttributeSettings.GridControl = grcAttributeSettings
        dgvAttributeSettings.GroupCount = 1
        dgvAttributeSettings.Name = "dgvAttributeSettings"
        dgvAttributeSettings.OptionsBehavior.AutoExpandAllGroups = True
        dgvAttributeSettings.OptionsView.ColumnAutoWidth = False
        dgvAttributeSettings.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colSettingModule, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colSettingId, DevExpress.Data.ColumnSortOrder.Ascending)})
        ' 
        ' colSettingId
        ' 
        colSettingId.Caption = "Setting"
        colSettingId.FieldName = "SettingId"
        colSettingId.Name = "colSettingId"
        colSettingId.OptionsColumn.ReadOnly = True
        colSettingId.Visible = True
        colSettingId.VisibleIndex = 0
        colSettingId.Width = 194
        ' 
        ' colSettingValue
        ' 
        colSettingValue.Caption = "Setting Value"
        colSettingValue.FieldName = "SettingValue"
        colSettingValue.Name = "colSettingValue"
        colSettingValue.Visible = True
        colSettingValue.VisibleIndex = 1
        colSettingValue.Width = 251
        ' 
        ' colSettingType
        ' 
        colSettingType.Caption = "Setting Type"
        colSettingType.Name = "colSettingType"
        colSettingType.OptionsColumn.ReadOnly = True
        ' 
        ' colSettingNote
        ' 
        colSettingNote.Caption = "Setting Notes"
        colSettingNote.FieldName = "SettingNote"
        colSettingNote.Name = "colSettingNote"
        colSettingNote.Visible = True
        colSettingNote.VisibleIndex = 2
        colSettingNote.Width = 644
        ' 
        ' colSettingModule
        ' 
        colSettingModule.Caption = "Setting Module"
        colSettingModule.FieldName = "SettingModule"
        colSettingModule.Name = "colSettingModule"
        colSettingModule.OptionsColumn.ReadOnly = True
        colSettingModule.Visible = True
        colSettingModule.VisibleIndex = 3
        colSettingModule.Width = 184
        ' 
        ' colSettingDataType
        ' 
        colSettingDataType.Caption = "Data Type"
        colSettingDataType.FieldName = "SettingDataType"
        colSettingDataType.Name = "colSettingDataType"
        colSettingDataType.OptionsColumn.AllowEdit = False
        colSettingDataType.OptionsColumn.AllowShowHide = False
        colSettingDataType.OptionsColumn.ReadOnly = True
        ' 
        ' repoBoolean
        ' 
        repoBoolean.AutoHeight = False
        repoBoolean.Name = "repoBoolean"
        repoBoolean.ValueChecked = "1"
        repoBoolean.ValueUnchecked = "0"
        ' 
        ' repoDate
        ' 
        repoDate.AutoHeight = False
        repoDate.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        repoDate.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        repoDate.Name = "repoDate"
        ' 
        ' btnSetProjectFolderTemplate
        ' 
        btnSetProjectFolderTemplate.Caption = "Set Project Folder Template"
        btnSetProjectFolderTemplate.Id = 15
        btnSetProjectFolderTemplate.ImageOptions.SvgImage = CType(resources.GetObject("btnSetProjectFolderTemplate.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnSetProjectFolderTemplate.Name = "btnSetProjectFolderTemplate"
        ' 
        ' frmUserLocalSettings
        ' 
        Appearance.Options.UseFont = True
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1164, 921)
        Controls.Add(TabPane1)
        Controls.Add(ribUsers)
        Controls.Add(RibbonStatusBar)
        IconOptions.Image = CType(resources.GetObject("frmUserLocalSettings.IconOptions.Image"), Image)
        Margin = New Padding(4, 2, 4, 2)
        Name = "frmUserLocalSettings"
        Ribbon = ribUsers
        StatusBar = RibbonStatusBar
        Text = "frmUserLocalSettings"
        CType(vgcLocalUserSettings, ComponentModel.ISupportInitialize).EndInit()
        CType(txtPw, ComponentModel.ISupportInitialize).EndInit()
        CType(ribUsers, ComponentModel.ISupportInitialize).EndInit()
        CType(TabPane1, ComponentModel.ISupportInitialize).EndInit()
        TabPane1.ResumeLayout(False)
        npgLegacySettings.ResumeLayout(False)
        npgSettingsUser.ResumeLayout(False)
        CType(grcAttributeSettings, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvAttributeSettings, ComponentModel.ISupportInitialize).EndInit()
        CType(repoBoolean, ComponentModel.ISupportInitialize).EndInit()
        CType(repoDate.CalendarTimeProperties, ComponentModel.ISupportInitialize).EndInit()
        CType(repoDate, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents vgcLocalUserSettings As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents rowUserId As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAdmin As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowLayoutPrirolioHome As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowLayoutCostModel As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowActiveSkinName As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowActiveSvgPalletteName As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDashboardId As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCostItemCostSource As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowPayItemCostSource As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowUserDirectory As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCostModelTemplate As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowLoadProjectStatus As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowNewProjectStatus As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCostModelUnit As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowPayItemIncrement As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowLayoutChangeOrder As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowLayoutTask As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowProposalUnitPrice As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowProposalHideTotals As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowProposalEmailStatement As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowContactId As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowOverheadItem As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmailApplication As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowSmtpUserName As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowSmtpPw As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents ribUsers As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnUserDirectory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnChangePassword As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents beiLayout As DevExpress.XtraBars.BarEditItem
    Friend WithEvents btnSetDefInstance As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFindReplace As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrUserSettings As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents txtPw As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents rowProposalSendHtml As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowResourceId As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowTimeTracking As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents npgLegacySettings As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents npgSettingsUser As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents grcAttributeSettings As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvAttributeSettings As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSettingId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingNote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingModule As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents repoBoolean As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents repoDate As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents colSettingDataType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSetProjectFolderTemplate As DevExpress.XtraBars.BarButtonItem
End Class
