<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class diaWorkTaskGroupTakeoff
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaWorkTaskGroupTakeoff))
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnShowAllPayItems = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnAddToProject = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExpand = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCollapseAll = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClearFilter = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTakeoffInPlanswift = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSelectTrade = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRoutes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnShowOnMap = New DevExpress.XtraBars.BarButtonItem()
        Me.beiTakeoffQty = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemCalcEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateSelectedQty = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgDialog = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrTakeoff = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrQuantity = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrLocation = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcImportTemplate = New DevExpress.XtraGrid.GridControl()
        Me.dgvTakeoffTemplate = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTdeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colCmoPayLibId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtQty = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colTakeoffQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDistance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteDuration = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaterialCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtCurrency = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ToolbarFormManager1 = New DevExpress.XtraBars.ToolbarForm.ToolbarFormManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.ToolbarFormManager2 = New DevExpress.XtraBars.ToolbarForm.ToolbarFormManager(Me.components)
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcImportTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTakeoffTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolbarFormManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolbarFormManager2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnShowAllPayItems, Me.BarStaticItem1, Me.btnAddToProject, Me.btnExpand, Me.btnCollapseAll, Me.btnClearFilter, Me.btnCancel, Me.btnTakeoffInPlanswift, Me.btnSelectTrade, Me.btnRoutes, Me.btnShowOnMap, Me.beiTakeoffQty, Me.BarButtonItem1, Me.btnUpdateSelectedQty})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonControl.MaxItemId = 20
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgDialog})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemCalcEdit2})
        Me.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl.ShowQatLocationSelector = False
        Me.RibbonControl.ShowToolbarCustomizeItem = False
        Me.RibbonControl.Size = New System.Drawing.Size(1044, 157)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonControl.Toolbar.ShowCustomizeItem = False
        '
        'btnShowAllPayItems
        '
        Me.btnShowAllPayItems.Caption = "Show All"
        Me.btnShowAllPayItems.Id = 3
        Me.btnShowAllPayItems.ImageOptions.SvgImage = CType(resources.GetObject("btnShowAllPayItems.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnShowAllPayItems.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))
        Me.btnShowAllPayItems.Name = "btnShowAllPayItems"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "*Ctrl+Insert Accepts Takeoff"
        Me.BarStaticItem1.Id = 5
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnAddToProject
        '
        Me.btnAddToProject.Caption = "Add to Project"
        Me.btnAddToProject.Id = 6
        Me.btnAddToProject.ImageOptions.SvgImage = CType(resources.GetObject("btnAddToProject.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddToProject.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys))
        Me.btnAddToProject.Name = "btnAddToProject"
        '
        'btnExpand
        '
        Me.btnExpand.Caption = "Expand All"
        Me.btnExpand.Id = 8
        Me.btnExpand.ImageOptions.SvgImage = CType(resources.GetObject("btnExpand.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnExpand.Name = "btnExpand"
        '
        'btnCollapseAll
        '
        Me.btnCollapseAll.Caption = "Collapse All"
        Me.btnCollapseAll.Id = 9
        Me.btnCollapseAll.ImageOptions.SvgImage = CType(resources.GetObject("btnCollapseAll.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCollapseAll.Name = "btnCollapseAll"
        '
        'btnClearFilter
        '
        Me.btnClearFilter.Caption = "Clear Filter"
        Me.btnClearFilter.Id = 10
        Me.btnClearFilter.ImageOptions.SvgImage = CType(resources.GetObject("btnClearFilter.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnClearFilter.Name = "btnClearFilter"
        '
        'btnCancel
        '
        Me.btnCancel.Caption = "Cancel"
        Me.btnCancel.Id = 11
        Me.btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancel.Name = "btnCancel"
        '
        'btnTakeoffInPlanswift
        '
        Me.btnTakeoffInPlanswift.Caption = "Takeoff in Planswift"
        Me.btnTakeoffInPlanswift.Id = 12
        Me.btnTakeoffInPlanswift.ImageOptions.Image = CType(resources.GetObject("btnTakeoffInPlanswift.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTakeoffInPlanswift.Name = "btnTakeoffInPlanswift"
        Me.btnTakeoffInPlanswift.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnSelectTrade
        '
        Me.btnSelectTrade.Caption = "Select Trade"
        Me.btnSelectTrade.Id = 13
        Me.btnSelectTrade.ImageOptions.SvgImage = CType(resources.GetObject("btnSelectTrade.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSelectTrade.Name = "btnSelectTrade"
        '
        'btnRoutes
        '
        Me.btnRoutes.Caption = "Calc Routes"
        Me.btnRoutes.Id = 14
        Me.btnRoutes.ImageOptions.SvgImage = CType(resources.GetObject("btnRoutes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRoutes.Name = "btnRoutes"
        '
        'btnShowOnMap
        '
        Me.btnShowOnMap.Caption = "Show Routes"
        Me.btnShowOnMap.Id = 15
        Me.btnShowOnMap.ImageOptions.SvgImage = CType(resources.GetObject("btnShowOnMap.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnShowOnMap.Name = "btnShowOnMap"
        '
        'beiTakeoffQty
        '
        Me.beiTakeoffQty.Caption = "Takeoff Qty"
        Me.beiTakeoffQty.Edit = Me.RepositoryItemCalcEdit2
        Me.beiTakeoffQty.EditHeight = 40
        Me.beiTakeoffQty.EditValue = "0"
        Me.beiTakeoffQty.EditWidth = 100
        Me.beiTakeoffQty.Id = 17
        Me.beiTakeoffQty.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.beiTakeoffQty.ItemAppearance.Disabled.Options.UseFont = True
        Me.beiTakeoffQty.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.beiTakeoffQty.ItemAppearance.Hovered.Options.UseFont = True
        Me.beiTakeoffQty.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.beiTakeoffQty.ItemAppearance.Normal.Options.UseFont = True
        Me.beiTakeoffQty.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.beiTakeoffQty.ItemAppearance.Pressed.Options.UseFont = True
        Me.beiTakeoffQty.Name = "beiTakeoffQty"
        '
        'RepositoryItemCalcEdit2
        '
        Me.RepositoryItemCalcEdit2.AutoHeight = False
        Me.RepositoryItemCalcEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit2.Name = "RepositoryItemCalcEdit2"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 18
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btnUpdateSelectedQty
        '
        Me.btnUpdateSelectedQty.Caption = "Update Qty"
        Me.btnUpdateSelectedQty.Id = 19
        Me.btnUpdateSelectedQty.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateSelectedQty.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateSelectedQty.Name = "btnUpdateSelectedQty"
        Me.btnUpdateSelectedQty.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'rpgDialog
        '
        Me.rpgDialog.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrTakeoff, Me.pgrQuantity, Me.pgrLocation})
        Me.rpgDialog.Name = "rpgDialog"
        Me.rpgDialog.Text = "Home"
        '
        'pgrTakeoff
        '
        Me.pgrTakeoff.ItemLinks.Add(Me.btnAddToProject)
        Me.pgrTakeoff.ItemLinks.Add(Me.btnCancel)
        Me.pgrTakeoff.ItemLinks.Add(Me.btnSelectTrade)
        Me.pgrTakeoff.ItemLinks.Add(Me.btnTakeoffInPlanswift)
        Me.pgrTakeoff.ItemLinks.Add(Me.btnShowAllPayItems)
        Me.pgrTakeoff.ItemLinks.Add(Me.btnExpand)
        Me.pgrTakeoff.ItemLinks.Add(Me.btnCollapseAll)
        Me.pgrTakeoff.ItemLinks.Add(Me.btnClearFilter)
        Me.pgrTakeoff.Name = "pgrTakeoff"
        Me.pgrTakeoff.Text = "Pay Item Takeoff"
        '
        'pgrQuantity
        '
        Me.pgrQuantity.ItemLinks.Add(Me.beiTakeoffQty)
        Me.pgrQuantity.ItemLinks.Add(Me.btnUpdateSelectedQty)
        Me.pgrQuantity.Name = "pgrQuantity"
        Me.pgrQuantity.Text = "Quantity"
        '
        'pgrLocation
        '
        Me.pgrLocation.ItemLinks.Add(Me.btnRoutes)
        Me.pgrLocation.ItemLinks.Add(Me.btnShowOnMap)
        Me.pgrLocation.Name = "pgrLocation"
        Me.pgrLocation.Text = "Location"
        Me.pgrLocation.Visible = False
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemTextEdit1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.RepositoryItemTextEdit1.Appearance.Options.UseFont = True
        Me.RepositoryItemTextEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.EditFormat.FormatString = "n2"
        Me.RepositoryItemTextEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        Me.RepositoryItemTextEdit1.NullValuePrompt = "0"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 913)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1044, 24)
        '
        'grcImportTemplate
        '
        Me.grcImportTemplate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcImportTemplate.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcImportTemplate.Location = New System.Drawing.Point(0, 157)
        Me.grcImportTemplate.MainView = Me.dgvTakeoffTemplate
        Me.grcImportTemplate.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcImportTemplate.MenuManager = Me.RibbonControl
        Me.grcImportTemplate.Name = "grcImportTemplate"
        Me.grcImportTemplate.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit1, Me.RepositoryItemMemoEdit1, Me.txtQty, Me.txtCurrency})
        Me.grcImportTemplate.Size = New System.Drawing.Size(1044, 756)
        Me.grcImportTemplate.TabIndex = 3
        Me.grcImportTemplate.UseEmbeddedNavigator = True
        Me.grcImportTemplate.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvTakeoffTemplate})
        '
        'dgvTakeoffTemplate
        '
        Me.dgvTakeoffTemplate.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.dgvTakeoffTemplate.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvTakeoffTemplate.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dgvTakeoffTemplate.Appearance.Row.Options.UseFont = True
        Me.dgvTakeoffTemplate.AutoFillColumn = Me.colTdeId
        Me.dgvTakeoffTemplate.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colTdeId, Me.colCmoPayLibId, Me.colTakeoffQuantity, Me.colUm, Me.colDistance, Me.colRouteDuration, Me.colMaterialCost})
        Me.dgvTakeoffTemplate.DetailHeight = 1500
        GridFormatRule2.Name = "Format0"
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue2.Expression = "[CmoPayUp] <= 0"
        FormatConditionRuleValue2.PredefinedName = "Red Bold Text"
        GridFormatRule2.Rule = FormatConditionRuleValue2
        Me.dgvTakeoffTemplate.FormatRules.Add(GridFormatRule2)
        Me.dgvTakeoffTemplate.GridControl = Me.grcImportTemplate
        Me.dgvTakeoffTemplate.Name = "dgvTakeoffTemplate"
        Me.dgvTakeoffTemplate.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvTakeoffTemplate.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvTakeoffTemplate.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvTakeoffTemplate.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvTakeoffTemplate.OptionsDetail.AutoZoomDetail = True
        Me.dgvTakeoffTemplate.OptionsEditForm.EditFormColumnCount = 2
        Me.dgvTakeoffTemplate.OptionsEditForm.PopupEditFormWidth = 600
        Me.dgvTakeoffTemplate.OptionsFind.AlwaysVisible = True
        Me.dgvTakeoffTemplate.OptionsLayout.Columns.AddNewColumns = False
        Me.dgvTakeoffTemplate.OptionsLayout.Columns.RemoveOldColumns = False
        Me.dgvTakeoffTemplate.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvTakeoffTemplate.OptionsMenu.ShowFooterItem = True
        Me.dgvTakeoffTemplate.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.dgvTakeoffTemplate.OptionsSelection.MultiSelect = True
        Me.dgvTakeoffTemplate.OptionsView.ColumnAutoWidth = False
        Me.dgvTakeoffTemplate.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvTakeoffTemplate.OptionsView.RowAutoHeight = True
        Me.dgvTakeoffTemplate.OptionsView.ShowAutoFilterRow = True
        Me.dgvTakeoffTemplate.OptionsView.ShowDetailButtons = False
        Me.dgvTakeoffTemplate.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.None
        Me.dgvTakeoffTemplate.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoPayLibId, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvTakeoffTemplate.ViewCaption = "Pay Item Takeoff"
        '
        'colTdeId
        '
        Me.colTdeId.AppearanceHeader.Options.UseTextOptions = True
        Me.colTdeId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTdeId.Caption = "Trade"
        Me.colTdeId.FieldName = "TradeId"
        Me.colTdeId.MinWidth = 23
        Me.colTdeId.Name = "colTdeId"
        Me.colTdeId.OptionsColumn.AllowEdit = False
        Me.colTdeId.OptionsColumn.ReadOnly = True
        Me.colTdeId.Width = 300
        '
        'colId
        '
        Me.colId.Caption = "Id"
        Me.colId.FieldName = "CmoPayId"
        Me.colId.MinWidth = 23
        Me.colId.Name = "colId"
        Me.colId.OptionsColumn.AllowEdit = False
        Me.colId.OptionsColumn.ReadOnly = True
        Me.colId.Width = 146
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colCmoPayLibId
        '
        Me.colCmoPayLibId.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayLibId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayLibId.Caption = "Description"
        Me.colCmoPayLibId.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colCmoPayLibId.FieldName = "Description"
        Me.colCmoPayLibId.MinWidth = 23
        Me.colCmoPayLibId.Name = "colCmoPayLibId"
        Me.colCmoPayLibId.OptionsColumn.ReadOnly = True
        Me.colCmoPayLibId.Visible = True
        Me.colCmoPayLibId.VisibleIndex = 0
        Me.colCmoPayLibId.Width = 350
        '
        'txtQty
        '
        Me.txtQty.AutoHeight = False
        Me.txtQty.DisplayFormat.FormatString = "n2"
        Me.txtQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtQty.EditFormat.FormatString = "n4"
        Me.txtQty.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtQty.Name = "txtQty"
        '
        'colTakeoffQuantity
        '
        Me.colTakeoffQuantity.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colTakeoffQuantity.AppearanceCell.Options.UseFont = True
        Me.colTakeoffQuantity.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colTakeoffQuantity.AppearanceHeader.Options.UseFont = True
        Me.colTakeoffQuantity.Caption = "Takeoff Qty"
        Me.colTakeoffQuantity.ColumnEdit = Me.txtQty
        Me.colTakeoffQuantity.FieldName = "TakeoffQuantity"
        Me.colTakeoffQuantity.Name = "colTakeoffQuantity"
        Me.colTakeoffQuantity.Visible = True
        Me.colTakeoffQuantity.VisibleIndex = 1
        Me.colTakeoffQuantity.Width = 125
        '
        'colUm
        '
        Me.colUm.AppearanceHeader.Options.UseTextOptions = True
        Me.colUm.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUm.Caption = "UM"
        Me.colUm.FieldName = "Um"
        Me.colUm.MinWidth = 23
        Me.colUm.Name = "colUm"
        Me.colUm.OptionsColumn.ReadOnly = True
        Me.colUm.Visible = True
        Me.colUm.VisibleIndex = 2
        '
        'colDistance
        '
        Me.colDistance.Caption = "Distance (mi)"
        Me.colDistance.FieldName = "Distance"
        Me.colDistance.Name = "colDistance"
        Me.colDistance.OptionsColumn.ReadOnly = True
        Me.colDistance.Width = 125
        '
        'colRouteDuration
        '
        Me.colRouteDuration.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colRouteDuration.AppearanceCell.Options.UseFont = True
        Me.colRouteDuration.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colRouteDuration.AppearanceHeader.Options.UseFont = True
        Me.colRouteDuration.Caption = "Route Duration"
        Me.colRouteDuration.FieldName = "RouteDuration"
        Me.colRouteDuration.Name = "colRouteDuration"
        Me.colRouteDuration.Width = 125
        '
        'colMaterialCost
        '
        Me.colMaterialCost.Caption = "Material Cost"
        Me.colMaterialCost.ColumnEdit = Me.txtCurrency
        Me.colMaterialCost.FieldName = "MaterialCost"
        Me.colMaterialCost.Name = "colMaterialCost"
        Me.colMaterialCost.OptionsColumn.ReadOnly = True
        '
        'txtCurrency
        '
        Me.txtCurrency.AutoHeight = False
        Me.txtCurrency.DisplayFormat.FormatString = "c2"
        Me.txtCurrency.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCurrency.EditFormat.FormatString = "n2"
        Me.txtCurrency.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCurrency.Name = "txtCurrency"
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        Me.RepositoryItemCalcEdit1.ShowCloseButton = True
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Dialog"
        '
        'ToolbarFormManager1
        '
        Me.ToolbarFormManager1.DockControls.Add(Me.barDockControlTop)
        Me.ToolbarFormManager1.DockControls.Add(Me.barDockControlBottom)
        Me.ToolbarFormManager1.DockControls.Add(Me.barDockControlLeft)
        Me.ToolbarFormManager1.DockControls.Add(Me.barDockControlRight)
        Me.ToolbarFormManager1.Form = Me
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.ToolbarFormManager1
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlTop.Size = New System.Drawing.Size(1044, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 937)
        Me.barDockControlBottom.Manager = Me.ToolbarFormManager1
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1044, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.ToolbarFormManager1
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 937)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1044, 0)
        Me.barDockControlRight.Manager = Me.ToolbarFormManager1
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 937)
        '
        'ToolbarFormManager2
        '
        Me.ToolbarFormManager2.DockControls.Add(Me.BarDockControl1)
        Me.ToolbarFormManager2.DockControls.Add(Me.BarDockControl2)
        Me.ToolbarFormManager2.DockControls.Add(Me.BarDockControl3)
        Me.ToolbarFormManager2.DockControls.Add(Me.BarDockControl4)
        Me.ToolbarFormManager2.Form = Me
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Manager = Me.ToolbarFormManager2
        Me.BarDockControl1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BarDockControl1.Size = New System.Drawing.Size(1044, 0)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 937)
        Me.BarDockControl2.Manager = Me.ToolbarFormManager2
        Me.BarDockControl2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BarDockControl2.Size = New System.Drawing.Size(1044, 0)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl3.Manager = Me.ToolbarFormManager2
        Me.BarDockControl3.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 937)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(1044, 0)
        Me.BarDockControl4.Manager = Me.ToolbarFormManager2
        Me.BarDockControl4.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 937)
        '
        'diaWorkTaskGroupTakeoff
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1044, 937)
        Me.Controls.Add(Me.grcImportTemplate)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.BarDockControl3)
        Me.Controls.Add(Me.BarDockControl4)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.IconOptions.Image = CType(resources.GetObject("diaWorkTaskGroupTakeoff.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MinimizeBox = False
        Me.Name = "diaWorkTaskGroupTakeoff"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pay Item Takeoff"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcImportTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTakeoffTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolbarFormManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolbarFormManager2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgDialog As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcImportTemplate As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvTakeoffTemplate As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoPayNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayClId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayLibId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCl As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayQt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTdeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnShowAllPayItems As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrTakeoff As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnAddToProject As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolbarFormManager1 As DevExpress.XtraBars.ToolbarForm.ToolbarFormManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ToolbarFormManager2 As DevExpress.XtraBars.ToolbarForm.ToolbarFormManager
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl3 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl4 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnExpand As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCollapseAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClearFilter As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTakeoffInPlanswift As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSelectTrade As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colTakeoffQuantity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents txtQty As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents btnRoutes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrLocation As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colDistance As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteDuration As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnShowOnMap As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents beiTakeoffQty As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpdateSelectedQty As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colMaterialCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtCurrency As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemCalcEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents pgrQuantity As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
