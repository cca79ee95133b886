<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditProject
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
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmEditProject))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnAddProposals = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSave = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSaveAndClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDeleteProposal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSaveAndOpenCostModel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPasteCoordinates = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgProjectEdit = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tpgProjectInfo = New DevExpress.XtraTab.XtraTabPage()
        Me.tpgProposals = New DevExpress.XtraTab.XtraTabPage()
        Me.grcProposals = New DevExpress.XtraGrid.GridControl()
        Me.dgvProposalsEditProject = New DevExpress.XtraGrid.Views.Grid.GridView()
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
        Me.tpgProjectSettings = New DevExpress.XtraTab.XtraTabPage()
        Me.grcProjectSettings = New DevExpress.XtraGrid.GridControl()
        Me.dgvProjectSettings = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSettingId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSettingName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSettingValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSettingType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSettingNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHelpNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSettingModule = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSettingDataType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repoDate = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.repoBoolean = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        CType(Me.RibbonControl, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tpgProposals.SuspendLayout()
        CType(Me.grcProposals, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvProposalsEditProject, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tedCurrency, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tedPercentage, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, ComponentModel.ISupportInitialize).BeginInit()
        Me.tpgProjectSettings.SuspendLayout()
        CType(Me.grcProjectSettings, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvProjectSettings, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repoDate, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repoDate.CalendarTimeProperties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repoBoolean, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnAddProposals, Me.btnSave, Me.btnSaveAndClose, Me.btnCancel, Me.btnDeleteProposal, Me.btnSaveAndOpenCostModel, Me.btnPasteCoordinates})
        Me.RibbonControl.Location = New Point(0, 0)
        Me.RibbonControl.Margin = New Padding(4, 2, 4, 2)
        Me.RibbonControl.MaxItemId = 9
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgProjectEdit})
        Me.RibbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl.Size = New Size(1234, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnAddProposals
        '
        Me.btnAddProposals.Caption = "Add Proposals"
        Me.btnAddProposals.Id = 1
        Me.btnAddProposals.ImageOptions.SvgImage = CType(resources.GetObject("btnAddProposals.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddProposals.Name = "btnAddProposals"
        '
        'btnSave
        '
        Me.btnSave.Caption = "Save"
        Me.btnSave.Id = 2
        Me.btnSave.ImageOptions.SvgImage = CType(resources.GetObject("btnSave.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSave.Name = "btnSave"
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Caption = "Save and Close"
        Me.btnSaveAndClose.Id = 3
        Me.btnSaveAndClose.ImageOptions.SvgImage = CType(resources.GetObject("btnSaveAndClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        '
        'btnCancel
        '
        Me.btnCancel.Caption = "Cancel"
        Me.btnCancel.Id = 4
        Me.btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancel.Name = "btnCancel"
        '
        'btnDeleteProposal
        '
        Me.btnDeleteProposal.Caption = "Delete Proposal"
        Me.btnDeleteProposal.Id = 6
        Me.btnDeleteProposal.ImageOptions.SvgImage = CType(resources.GetObject("btnDeleteProposal.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDeleteProposal.Name = "btnDeleteProposal"
        '
        'btnSaveAndOpenCostModel
        '
        Me.btnSaveAndOpenCostModel.Caption = "Save and Open Cost Model"
        Me.btnSaveAndOpenCostModel.Id = 7
        Me.btnSaveAndOpenCostModel.ImageOptions.SvgImage = CType(resources.GetObject("btnSaveAndOpenCostModel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSaveAndOpenCostModel.Name = "btnSaveAndOpenCostModel"
        '
        'btnPasteCoordinates
        '
        Me.btnPasteCoordinates.Caption = "Paste Coordinates"
        Me.btnPasteCoordinates.Id = 8
        Me.btnPasteCoordinates.ImageOptions.SvgImage = CType(resources.GetObject("btnPasteCoordinates.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPasteCoordinates.Name = "btnPasteCoordinates"
        '
        'rpgProjectEdit
        '
        Me.rpgProjectEdit.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.rpgProjectEdit.Name = "rpgProjectEdit"
        Me.rpgProjectEdit.Text = "Project Edit"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSave)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSaveAndClose)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSaveAndOpenCostModel)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPasteCoordinates)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCancel)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnAddProposals)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnDeleteProposal)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Project"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New Point(0, 815)
        Me.RibbonStatusBar.Margin = New Padding(4, 2, 4, 2)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New Size(1234, 24)
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = DockStyle.Fill
        Me.XtraTabControl1.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.XtraTabControl1.Location = New Point(0, 168)
        Me.XtraTabControl1.Margin = New Padding(4, 2, 4, 2)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tpgProjectInfo
        Me.XtraTabControl1.Size = New Size(1234, 647)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpgProjectInfo, Me.tpgProposals, Me.tpgProjectSettings})
        '
        'tpgProjectInfo
        '
        Me.tpgProjectInfo.Margin = New Padding(4, 2, 4, 2)
        Me.tpgProjectInfo.Name = "tpgProjectInfo"
        Me.tpgProjectInfo.Size = New Size(1208, 645)
        Me.tpgProjectInfo.Text = "Project Info"
        '
        'tpgProposals
        '
        Me.tpgProposals.Controls.Add(Me.grcProposals)
        Me.tpgProposals.Margin = New Padding(4, 2, 4, 2)
        Me.tpgProposals.Name = "tpgProposals"
        Me.tpgProposals.Size = New Size(1208, 613)
        Me.tpgProposals.Text = "Proposals"
        '
        'grcProposals
        '
        Me.grcProposals.DataMember = "prjprocn"
        Me.grcProposals.Dock = DockStyle.Fill
        Me.grcProposals.EmbeddedNavigator.Margin = New Padding(4, 2, 4, 2)
        Me.grcProposals.Location = New Point(0, 0)
        Me.grcProposals.MainView = Me.dgvProposalsEditProject
        Me.grcProposals.Margin = New Padding(4, 2, 4, 2)
        Me.grcProposals.Name = "grcProposals"
        Me.grcProposals.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.tedCurrency, Me.tedPercentage})
        Me.grcProposals.Size = New Size(1204, 646)
        Me.grcProposals.TabIndex = 10
        Me.grcProposals.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvProposalsEditProject})
        '
        'dgvProposalsEditProject
        '
        Me.dgvProposalsEditProject.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPrjProCnId, Me.colAddCoCnId, Me.colPrjProCnNo, Me.colAlvariaCrByProposal, Me.colAlvariaCrByDaProposal, Me.colAlvariaMoByProposal, Me.colAlvariaMoByDaProposal, Me.colPrjMaId1, Me.colprjProDe, Me.colprjProDa, Me.colprjProSubBy, Me.colPrjProStId, Me.colTotalPrice, Me.colTotalCost, Me.colPrjProRevNotes, Me.colPrjProUnitPrices, Me.colPrjProHideTotals, Me.colPrjProCostPrices, Me.colProposalExpiration, Me.colAllPayItems, Me.colMargin})
        Me.dgvProposalsEditProject.GridControl = Me.grcProposals
        Me.dgvProposalsEditProject.LevelIndent = 0
        Me.dgvProposalsEditProject.Name = "dgvProposalsEditProject"
        Me.dgvProposalsEditProject.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvProposalsEditProject.OptionsSelection.MultiSelect = True
        Me.dgvProposalsEditProject.OptionsView.ColumnAutoWidth = False
        Me.dgvProposalsEditProject.OptionsView.RowAutoHeight = True
        Me.dgvProposalsEditProject.OptionsView.ShowDetailButtons = False
        Me.dgvProposalsEditProject.OptionsView.ShowGroupPanel = False
        Me.dgvProposalsEditProject.PreviewIndent = 0
        Me.dgvProposalsEditProject.ViewCaption = "Proposals"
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
        Me.colAddCoCnId.Name = "colAddCoCnId"
        Me.colAddCoCnId.Visible = True
        Me.colAddCoCnId.VisibleIndex = 1
        Me.colAddCoCnId.Width = 268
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
        Me.colprjProDe.Name = "colprjProDe"
        Me.colprjProDe.Visible = True
        Me.colprjProDe.VisibleIndex = 0
        Me.colprjProDe.Width = 268
        '
        'colprjProDa
        '
        Me.colprjProDa.AppearanceCell.Options.UseTextOptions = True
        Me.colprjProDa.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colprjProDa.Caption = "Date"
        Me.colprjProDa.FieldName = "prjProDa"
        Me.colprjProDa.Name = "colprjProDa"
        Me.colprjProDa.Visible = True
        Me.colprjProDa.VisibleIndex = 2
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
        Me.colprjProSubBy.VisibleIndex = 4
        Me.colprjProSubBy.Width = 227
        '
        'colPrjProStId
        '
        Me.colPrjProStId.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjProStId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjProStId.Caption = "Status"
        Me.colPrjProStId.FieldName = "PrjProStId"
        Me.colPrjProStId.Name = "colPrjProStId"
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
        Me.colTotalPrice.VisibleIndex = 5
        Me.colTotalPrice.Width = 175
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
        Me.colTotalCost.Width = 175
        '
        'colPrjProRevNotes
        '
        Me.colPrjProRevNotes.Caption = "Notes"
        Me.colPrjProRevNotes.FieldName = "PrjProRevNotes"
        Me.colPrjProRevNotes.Name = "colPrjProRevNotes"
        Me.colPrjProRevNotes.Visible = True
        Me.colPrjProRevNotes.VisibleIndex = 6
        Me.colPrjProRevNotes.Width = 584
        '
        'colPrjProUnitPrices
        '
        Me.colPrjProUnitPrices.Caption = "Hide Unit Prices"
        Me.colPrjProUnitPrices.FieldName = "PrjProUnitPrices"
        Me.colPrjProUnitPrices.Name = "colPrjProUnitPrices"
        Me.colPrjProUnitPrices.Width = 106
        '
        'colPrjProHideTotals
        '
        Me.colPrjProHideTotals.Caption = "Hide Total"
        Me.colPrjProHideTotals.FieldName = "PrjProHideTotals"
        Me.colPrjProHideTotals.Name = "colPrjProHideTotals"
        Me.colPrjProHideTotals.Width = 128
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
        Me.colProposalExpiration.VisibleIndex = 3
        Me.colProposalExpiration.Width = 155
        '
        'colAllPayItems
        '
        Me.colAllPayItems.Caption = "All Pay Items"
        Me.colAllPayItems.FieldName = "AllPayItems"
        Me.colAllPayItems.Name = "colAllPayItems"
        Me.colAllPayItems.Width = 106
        '
        'colMargin
        '
        Me.colMargin.Caption = "Margin"
        Me.colMargin.ColumnEdit = Me.tedPercentage
        Me.colMargin.FieldName = "Margin"
        Me.colMargin.Name = "colMargin"
        Me.colMargin.Width = 125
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
        'tpgProjectSettings
        '
        Me.tpgProjectSettings.Controls.Add(Me.grcProjectSettings)
        Me.tpgProjectSettings.Margin = New Padding(4, 2, 4, 2)
        Me.tpgProjectSettings.Name = "tpgProjectSettings"
        Me.tpgProjectSettings.Size = New Size(1208, 645)
        Me.tpgProjectSettings.Text = "Project Settings"
        '
        'grcProjectSettings
        '
        Me.grcProjectSettings.Dock = DockStyle.Fill
        Me.grcProjectSettings.EmbeddedNavigator.Margin = New Padding(4, 2, 4, 2)
        Me.grcProjectSettings.Location = New Point(0, 0)
        Me.grcProjectSettings.MainView = Me.dgvProjectSettings
        Me.grcProjectSettings.Margin = New Padding(4, 2, 4, 2)
        Me.grcProjectSettings.MenuManager = Me.RibbonControl
        Me.grcProjectSettings.Name = "grcProjectSettings"
        Me.grcProjectSettings.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repoDate, Me.repoBoolean})
        Me.grcProjectSettings.Size = New Size(1208, 645)
        Me.grcProjectSettings.TabIndex = 0
        Me.grcProjectSettings.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvProjectSettings})
        '
        'dgvProjectSettings
        '
        Me.dgvProjectSettings.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSettingId, Me.colSettingName, Me.colSettingValue, Me.colSettingType, Me.colSettingNote, Me.colHelpNote, Me.colSettingModule, Me.colSettingDataType})
        Me.dgvProjectSettings.GridControl = Me.grcProjectSettings
        Me.dgvProjectSettings.GroupCount = 1
        Me.dgvProjectSettings.Name = "dgvProjectSettings"
        Me.dgvProjectSettings.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvProjectSettings.OptionsView.ColumnAutoWidth = False
        Me.dgvProjectSettings.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSettingModule, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSettingId, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colSettingId
        '
        Me.colSettingId.Caption = "Setting"
        Me.colSettingId.FieldName = "SettingId"
        Me.colSettingId.Name = "colSettingId"
        Me.colSettingId.OptionsColumn.ReadOnly = True
        Me.colSettingId.Width = 194
        '
        'colSettingName
        '
        Me.colSettingName.Caption = "Setting"
        Me.colSettingName.FieldName = "SettingName"
        Me.colSettingName.Name = "colSettingName"
        Me.colSettingName.OptionsColumn.ReadOnly = True
        Me.colSettingName.Visible = True
        Me.colSettingName.VisibleIndex = 0
        Me.colSettingName.Width = 188
        '
        'colSettingValue
        '
        Me.colSettingValue.Caption = "Setting Value"
        Me.colSettingValue.FieldName = "SettingValue"
        Me.colSettingValue.Name = "colSettingValue"
        Me.colSettingValue.Visible = True
        Me.colSettingValue.VisibleIndex = 1
        Me.colSettingValue.Width = 301
        '
        'colSettingType
        '
        Me.colSettingType.Caption = "Setting Type"
        Me.colSettingType.Name = "colSettingType"
        Me.colSettingType.OptionsColumn.ReadOnly = True
        '
        'colSettingNote
        '
        Me.colSettingNote.Caption = "Setting Note"
        Me.colSettingNote.FieldName = "SettingNote"
        Me.colSettingNote.Name = "colSettingNote"
        Me.colSettingNote.Visible = True
        Me.colSettingNote.VisibleIndex = 2
        Me.colSettingNote.Width = 367
        '
        'colHelpNote
        '
        Me.colHelpNote.Caption = "Setting Note"
        Me.colHelpNote.Name = "colHelpNote"
        Me.colHelpNote.OptionsColumn.ReadOnly = True
        Me.colHelpNote.Width = 285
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
        Me.colSettingDataType.OptionsColumn.AllowEdit = False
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
        '
        'frmEditProject
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(1234, 839)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Font = New Font("Tahoma", 9.75!)
        Me.IconOptions.Image = CType(resources.GetObject("frmEditProject.IconOptions.Image"), Image)
        Me.Margin = New Padding(4, 2, 4, 2)
        Me.Name = "frmEditProject"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Edit Project"
        CType(Me.RibbonControl, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tpgProposals.ResumeLayout(False)
        CType(Me.grcProposals, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvProposalsEditProject, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tedCurrency, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tedPercentage, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, ComponentModel.ISupportInitialize).EndInit()
        Me.tpgProjectSettings.ResumeLayout(False)
        CType(Me.grcProjectSettings, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvProjectSettings, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repoDate.CalendarTimeProperties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repoDate, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repoBoolean, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgProjectEdit As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents btnAddProposals As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSaveAndClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tpgProjectInfo As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpgProposals As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grcProposals As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvProposalsEditProject As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPrjProCnId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoCnId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjProCnNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByProposal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDaProposal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByProposal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDaProposal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprjProDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprjProDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprjProSubBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjProStId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tedCurrency As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colTotalCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjProRevNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjProUnitPrices As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjProHideTotals As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjProCostPrices As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProposalExpiration As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAllPayItems As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMargin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tedPercentage As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnDeleteProposal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSaveAndOpenCostModel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPasteCoordinates As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tpgProjectSettings As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grcProjectSettings As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvProjectSettings As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSettingId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingNote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHelpNote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingModule As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSettingDataType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents repoDate As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents repoBoolean As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
End Class
