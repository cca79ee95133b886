<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class diaWorkTaskTakeoff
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaWorkTaskTakeoff))
        Me.pgrTakeoff = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnAddToPayItem = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExpand = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCollapseAll = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClearFilter = New DevExpress.XtraBars.BarButtonItem()
        Me.btnShowAll = New DevExpress.XtraBars.BarButtonItem()
        Me.btnShowTrades = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPlanswift = New DevExpress.XtraBars.BarButtonItem()
        Me.beiTakeoffQty = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemCalcEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.btnUpdateQuantity = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgDialog = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrQuantity = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.BarStaticItem3 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.ToolbarFormManager1 = New DevExpress.XtraBars.ToolbarForm.ToolbarFormManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.grcTakeoffTemplate = New DevExpress.XtraGrid.GridControl()
        Me.dgvTakeoffTemplate = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTakeoffQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.colCmoCosLibUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ToolbarFormManager2 = New DevExpress.XtraBars.ToolbarForm.ToolbarFormManager(Me.components)
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        Me.tlcTdeDesc = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlcTradeId = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlcTdeCode = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolbarFormManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcTakeoffTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTakeoffTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolbarFormManager2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pgrTakeoff
        '
        Me.pgrTakeoff.Name = "pgrTakeoff"
        Me.pgrTakeoff.Text = "Pay Item Takeoff"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Pay Item Takeoff"
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnAddToPayItem, Me.btnRefresh, Me.btnExpand, Me.btnCollapseAll, Me.btnClearFilter, Me.btnShowAll, Me.btnShowTrades, Me.btnCancel, Me.btnPlanswift, Me.beiTakeoffQty, Me.btnUpdateQuantity})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonControl.MaxItemId = 18
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgDialog})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit2})
        Me.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.[Show]
        Me.RibbonControl.ShowQatLocationSelector = False
        Me.RibbonControl.ShowToolbarCustomizeItem = False
        Me.RibbonControl.Size = New System.Drawing.Size(1064, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonControl.Toolbar.ShowCustomizeItem = False
        '
        'btnAddToPayItem
        '
        Me.btnAddToPayItem.Caption = "Add to Pay Item"
        Me.btnAddToPayItem.Id = 6
        Me.btnAddToPayItem.ImageOptions.SvgImage = CType(resources.GetObject("btnAddToPayItem.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddToPayItem.Name = "btnAddToPayItem"
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.Id = 7
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Name = "btnRefresh"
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
        'btnShowAll
        '
        Me.btnShowAll.Caption = "Show All"
        Me.btnShowAll.Id = 11
        Me.btnShowAll.ImageOptions.SvgImage = CType(resources.GetObject("btnShowAll.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnShowAll.Name = "btnShowAll"
        '
        'btnShowTrades
        '
        Me.btnShowTrades.AllowAllUp = True
        Me.btnShowTrades.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.btnShowTrades.Caption = "Select Trade"
        Me.btnShowTrades.Id = 12
        Me.btnShowTrades.ImageOptions.SvgImage = CType(resources.GetObject("btnShowTrades.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnShowTrades.Name = "btnShowTrades"
        '
        'btnCancel
        '
        Me.btnCancel.Caption = "Cancel"
        Me.btnCancel.Id = 14
        Me.btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancel.Name = "btnCancel"
        '
        'btnPlanswift
        '
        Me.btnPlanswift.Caption = "Takeoff in Planswift"
        Me.btnPlanswift.Id = 15
        Me.btnPlanswift.ImageOptions.Image = CType(resources.GetObject("btnPlanswift.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPlanswift.Name = "btnPlanswift"
        Me.btnPlanswift.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'beiTakeoffQty
        '
        Me.beiTakeoffQty.Caption = "Takeoff Qty"
        Me.beiTakeoffQty.Edit = Me.RepositoryItemCalcEdit2
        Me.beiTakeoffQty.EditHeight = 40
        Me.beiTakeoffQty.EditWidth = 150
        Me.beiTakeoffQty.Id = 16
        Me.beiTakeoffQty.Name = "beiTakeoffQty"
        '
        'RepositoryItemCalcEdit2
        '
        Me.RepositoryItemCalcEdit2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.RepositoryItemCalcEdit2.Appearance.Options.UseFont = True
        Me.RepositoryItemCalcEdit2.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.RepositoryItemCalcEdit2.AppearanceDisabled.Options.UseFont = True
        Me.RepositoryItemCalcEdit2.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.RepositoryItemCalcEdit2.AppearanceDropDown.Options.UseFont = True
        Me.RepositoryItemCalcEdit2.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.RepositoryItemCalcEdit2.AppearanceFocused.Options.UseFont = True
        Me.RepositoryItemCalcEdit2.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.RepositoryItemCalcEdit2.AppearanceReadOnly.Options.UseFont = True
        Me.RepositoryItemCalcEdit2.AutoHeight = False
        Me.RepositoryItemCalcEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit2.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit2.EditFormat.FormatString = "n4"
        Me.RepositoryItemCalcEdit2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit2.Name = "RepositoryItemCalcEdit2"
        '
        'btnUpdateQuantity
        '
        Me.btnUpdateQuantity.Caption = "Update Quantity"
        Me.btnUpdateQuantity.Id = 17
        Me.btnUpdateQuantity.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateQuantity.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateQuantity.Name = "btnUpdateQuantity"
        Me.btnUpdateQuantity.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'rpgDialog
        '
        Me.rpgDialog.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3, Me.pgrQuantity})
        Me.rpgDialog.Name = "rpgDialog"
        Me.rpgDialog.Text = "Home"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnAddToPayItem)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnCancel)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnShowAll)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnShowTrades)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnExpand)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnCollapseAll)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnClearFilter)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnRefresh)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnPlanswift)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Work Task Takeoff"
        '
        'pgrQuantity
        '
        Me.pgrQuantity.ItemLinks.Add(Me.beiTakeoffQty)
        Me.pgrQuantity.ItemLinks.Add(Me.btnUpdateQuantity)
        Me.pgrQuantity.Name = "pgrQuantity"
        Me.pgrQuantity.Text = "Quantities"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem3)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 747)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1064, 22)
        '
        'BarStaticItem3
        '
        Me.BarStaticItem3.Caption = "*Ctrl+Insert Accepts Takeoff"
        Me.BarStaticItem3.Id = 5
        Me.BarStaticItem3.Name = "BarStaticItem3"
        Me.BarStaticItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "*Ctrl+Enter Accepts Takeoff"
        Me.BarStaticItem1.Id = 5
        Me.BarStaticItem1.Name = "BarStaticItem1"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1064, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 769)
        Me.barDockControlBottom.Manager = Me.ToolbarFormManager1
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1064, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.ToolbarFormManager1
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 769)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1064, 0)
        Me.barDockControlRight.Manager = Me.ToolbarFormManager1
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 769)
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Caption = "*Ctrl+Enter Accepts Takeoff"
        Me.BarStaticItem2.Id = 5
        Me.BarStaticItem2.Name = "BarStaticItem2"
        '
        'grcTakeoffTemplate
        '
        Me.grcTakeoffTemplate.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'grcTakeoffTemplate.EmbeddedNavigator
        '
        Me.grcTakeoffTemplate.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcTakeoffTemplate.Location = New System.Drawing.Point(0, 168)
        Me.grcTakeoffTemplate.MainView = Me.dgvTakeoffTemplate
        Me.grcTakeoffTemplate.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcTakeoffTemplate.MenuManager = Me.RibbonControl
        Me.grcTakeoffTemplate.Name = "grcTakeoffTemplate"
        Me.grcTakeoffTemplate.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit1})
        Me.grcTakeoffTemplate.Size = New System.Drawing.Size(1064, 579)
        Me.grcTakeoffTemplate.TabIndex = 14
        Me.grcTakeoffTemplate.UseEmbeddedNavigator = True
        Me.grcTakeoffTemplate.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvTakeoffTemplate})
        '
        'dgvTakeoffTemplate
        '
        Me.dgvTakeoffTemplate.AutoFillColumn = Me.colDescription
        Me.dgvTakeoffTemplate.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDescription, Me.colTakeoffQty, Me.colCmoCosLibUm})
        Me.dgvTakeoffTemplate.GridControl = Me.grcTakeoffTemplate
        Me.dgvTakeoffTemplate.Name = "dgvTakeoffTemplate"
        Me.dgvTakeoffTemplate.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvTakeoffTemplate.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvTakeoffTemplate.OptionsDetail.EnableMasterViewMode = False
        Me.dgvTakeoffTemplate.OptionsFind.AlwaysVisible = True
        Me.dgvTakeoffTemplate.OptionsLayout.StoreAllOptions = True
        Me.dgvTakeoffTemplate.OptionsLayout.StoreAppearance = True
        Me.dgvTakeoffTemplate.OptionsView.ColumnAutoWidth = False
        Me.dgvTakeoffTemplate.OptionsView.ShowAutoFilterRow = True
        Me.dgvTakeoffTemplate.ViewCaption = "Work Task Takeoff"
        '
        'colDescription
        '
        Me.colDescription.Caption = "Description"
        Me.colDescription.FieldName = "CmoCosLibDe"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 0
        Me.colDescription.Width = 506
        '
        'colTakeoffQty
        '
        Me.colTakeoffQty.Caption = "Takeoff Qty"
        Me.colTakeoffQty.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colTakeoffQty.DisplayFormat.FormatString = "n4"
        Me.colTakeoffQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTakeoffQty.FieldName = "TakeoffQty"
        Me.colTakeoffQty.Name = "colTakeoffQty"
        Me.colTakeoffQty.Visible = True
        Me.colTakeoffQty.VisibleIndex = 1
        Me.colTakeoffQty.Width = 230
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        Me.RepositoryItemCalcEdit1.ShowCloseButton = True
        '
        'colCmoCosLibUm
        '
        Me.colCmoCosLibUm.Caption = "UM"
        Me.colCmoCosLibUm.FieldName = "CmoCosLibUm"
        Me.colCmoCosLibUm.Name = "colCmoCosLibUm"
        Me.colCmoCosLibUm.OptionsColumn.AllowEdit = False
        Me.colCmoCosLibUm.Visible = True
        Me.colCmoCosLibUm.VisibleIndex = 2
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
        Me.BarDockControl1.Size = New System.Drawing.Size(1064, 0)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 769)
        Me.BarDockControl2.Manager = Me.ToolbarFormManager2
        Me.BarDockControl2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BarDockControl2.Size = New System.Drawing.Size(1064, 0)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl3.Manager = Me.ToolbarFormManager2
        Me.BarDockControl3.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 769)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(1064, 0)
        Me.BarDockControl4.Manager = Me.ToolbarFormManager2
        Me.BarDockControl4.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 769)
        '
        'tlcTdeDesc
        '
        Me.tlcTdeDesc.Caption = "Description"
        Me.tlcTdeDesc.FieldName = "TdeDesc"
        Me.tlcTdeDesc.Name = "tlcTdeDesc"
        Me.tlcTdeDesc.OptionsColumn.AllowEdit = False
        Me.tlcTdeDesc.Visible = True
        Me.tlcTdeDesc.VisibleIndex = 1
        Me.tlcTdeDesc.Width = 234
        '
        'tlcTradeId
        '
        Me.tlcTradeId.Caption = "Id"
        Me.tlcTradeId.FieldName = "TdeId"
        Me.tlcTradeId.Name = "tlcTradeId"
        Me.tlcTradeId.Width = 254
        '
        'tlcTdeCode
        '
        Me.tlcTdeCode.Caption = "Code"
        Me.tlcTdeCode.FieldName = "TdeCode"
        Me.tlcTdeCode.Name = "tlcTdeCode"
        Me.tlcTdeCode.OptionsColumn.AllowEdit = False
        Me.tlcTdeCode.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Me.tlcTdeCode.Visible = True
        Me.tlcTdeCode.VisibleIndex = 0
        Me.tlcTdeCode.Width = 126
        '
        'diaWorkTaskTakeoff
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1064, 769)
        Me.Controls.Add(Me.grcTakeoffTemplate)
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
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "diaWorkTaskTakeoff"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Work Task Takeoff"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolbarFormManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcTakeoffTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTakeoffTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolbarFormManager2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pgrTakeoff As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnAddToPayItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExpand As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCollapseAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClearFilter As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgDialog As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ToolbarFormManager1 As DevExpress.XtraBars.ToolbarForm.ToolbarFormManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarStaticItem3 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents grcTakeoffTemplate As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvTakeoffTemplate As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTakeoffQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLibUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolbarFormManager2 As DevExpress.XtraBars.ToolbarForm.ToolbarFormManager
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl3 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl4 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents tlcTradeId As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlcTdeCode As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlcTdeDesc As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents btnShowAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnShowTrades As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPlanswift As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrQuantity As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents beiTakeoffQty As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemCalcEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents btnUpdateQuantity As DevExpress.XtraBars.BarButtonItem
End Class
