<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTemplates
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
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnCostModel = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrTemplates = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcProjects = New DevExpress.XtraGrid.GridControl()
        Me.dgvProjects = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjStPhId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjTyId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaBidDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.colPrjCostVersion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaActCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaActCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaActCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaActCostLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaActCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaActCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaActCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaActEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaActMargin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaActStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaBidDateOnly = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaBidTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTimeEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.colPrjMaBillingDetailReport = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaBillingDetailType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaBond = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaChgPriceMTD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaChgPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaTotBilledStoredMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaContBilled = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaContPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaContPriceOriginal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaContract = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaContRem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaDirCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaDirCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaDirCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaDirCostLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaDirCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaDirCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaDirCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaDur = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaDurTy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaEstAssId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaEstFee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaEstId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaEstMargin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaEstVal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaLender = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaLiqDam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaLoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaLocCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaLocGoogle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaLocParcel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaLocState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaLocZip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaOhCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaOwn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaOwnNu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaPlanRoomLink = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaPreBidDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaPreBidMan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaPrjManId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaRetDef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaRetTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaSchEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaSchStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaSco = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.colPrjMaTargetMarkup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaTargetFee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaTargetPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaTotCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjPayItemLockPw = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjPlStId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjStateId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaOhCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaOhCostLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaOhCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaOhCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaOhCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaOhCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaEstCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaEstCostLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaEstCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaEstCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaEstCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaEstCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaContractDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaAccId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjPriority = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjSoftCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidLow = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidAvg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidders = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItDirId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddenda = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcProjects, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvProjects, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnCostModel})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 2
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl.Size = New System.Drawing.Size(1459, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnCostModel
        '
        Me.btnCostModel.Caption = "Cost Model"
        Me.btnCostModel.Id = 1
        Me.btnCostModel.Name = "btnCostModel"
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrTemplates})
        Me.rpgHome.MergeOrder = 0
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Templates"
        '
        'pgrTemplates
        '
        Me.pgrTemplates.ItemLinks.Add(Me.btnCostModel)
        Me.pgrTemplates.MergeOrder = 0
        Me.pgrTemplates.Name = "pgrTemplates"
        Me.pgrTemplates.Text = "Home"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 725)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1459, 22)
        '
        'grcProjects
        '
        Me.grcProjects.DataMember = "prjma"
        Me.grcProjects.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcProjects.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4)
        Me.grcProjects.Location = New System.Drawing.Point(0, 168)
        Me.grcProjects.MainView = Me.dgvProjects
        Me.grcProjects.Margin = New System.Windows.Forms.Padding(4)
        Me.grcProjects.Name = "grcProjects"
        Me.grcProjects.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTimeEdit1, Me.RepositoryItemDateEdit1, Me.RepositoryItemMemoExEdit1})
        Me.grcProjects.Size = New System.Drawing.Size(1459, 557)
        Me.grcProjects.TabIndex = 13
        Me.grcProjects.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvProjects})
        '
        'dgvProjects
        '
        Me.dgvProjects.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.dgvProjects.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvProjects.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dgvProjects.Appearance.Row.Options.UseFont = True
        Me.dgvProjects.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPrjMaId, Me.colPrjMaDe, Me.colPrjStPhId, Me.colPrjTyId, Me.colPrjMaBidDate, Me.colPrjCostVersion, Me.colPrjMaActCost, Me.colPrjMaActCostEqp, Me.colPrjMaActCostLab, Me.colPrjMaActCostLabHr, Me.colPrjMaActCostMat, Me.colPrjMaActCostOth, Me.colPrjMaActCostSub, Me.colPrjMaActEndDate, Me.colPrjMaActMargin, Me.colPrjMaActStartDate, Me.colPrjMaBidDateOnly, Me.colPrjMaBidTime, Me.colPrjMaBillingDetailReport, Me.colPrjMaBillingDetailType, Me.colPrjMaBond, Me.colPrjMaChgPriceMTD, Me.colPrjMaChgPrice, Me.colPrjMaTotBilledStoredMat, Me.colPrjMaContBilled, Me.colPrjMaContPrice, Me.colPrjMaContPriceOriginal, Me.colPrjMaContract, Me.colPrjMaContRem, Me.colPrjMaDirCost, Me.colPrjMaDirCostEqp, Me.colPrjMaDirCostLab, Me.colPrjMaDirCostLabHr, Me.colPrjMaDirCostMat, Me.colPrjMaDirCostOth, Me.colPrjMaDirCostSub, Me.colPrjMaDur, Me.colPrjMaDurTy, Me.colPrjMaEstAssId, Me.colPrjMaEstFee, Me.colPrjMaEstId, Me.colPrjMaEstMargin, Me.colPrjMaEstVal, Me.colPrjMaLender, Me.colPrjMaLiqDam, Me.colPrjMaLoc, Me.colPrjMaLocCity, Me.colPrjMaLocGoogle, Me.colPrjMaLocParcel, Me.colPrjMaLocState, Me.colPrjMaLocZip, Me.colPrjMaNo, Me.colPrjMaOhCost, Me.colPrjMaOwn, Me.colPrjMaOwnNu, Me.colPrjMaPlanRoomLink, Me.colPrjMaPreBidDate, Me.colPrjMaPreBidMan, Me.colPrjMaPrjManId, Me.colPrjMaRetDef, Me.colPrjMaRetTotal, Me.colPrjMaSchEndDate, Me.colPrjMaSchStartDate, Me.colPrjMaSco, Me.colPrjMaTargetMarkup, Me.colPrjMaTargetFee, Me.colPrjMaTargetPrice, Me.colPrjMaTotCost, Me.colPrjPayItemLockPw, Me.colPrjPlStId, Me.colPrjStateId, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa, Me.colPrjMaOhCostLab, Me.colPrjMaOhCostLabHr, Me.colPrjMaOhCostMat, Me.colPrjMaOhCostEqp, Me.colPrjMaOhCostSub, Me.colPrjMaOhCostOth, Me.colPrjMaEstCostLab, Me.colPrjMaEstCostLabHr, Me.colPrjMaEstCostMat, Me.colPrjMaEstCostEqp, Me.colPrjMaEstCostSub, Me.colPrjMaEstCostOth, Me.colPrjMaContractDate, Me.colPrjMaAccId, Me.colPrjPriority, Me.colPrjSoftCost, Me.colPrjBidLow, Me.colPrjBidAvg, Me.colPrjBidders, Me.colItDirId, Me.colAddenda})
        Me.dgvProjects.DetailHeight = 431
        Me.dgvProjects.GridControl = Me.grcProjects
        Me.dgvProjects.Name = "dgvProjects"
        Me.dgvProjects.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvProjects.OptionsBehavior.KeepGroupExpandedOnSorting = False
        Me.dgvProjects.OptionsBehavior.SummariesIgnoreNullValues = True
        Me.dgvProjects.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.dgvProjects.OptionsLayout.StoreFormatRules = True
        Me.dgvProjects.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvProjects.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.dgvProjects.OptionsSelection.MultiSelect = True
        Me.dgvProjects.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.dgvProjects.OptionsView.ColumnAutoWidth = False
        Me.dgvProjects.OptionsView.RowAutoHeight = True
        Me.dgvProjects.OptionsView.ShowGroupPanel = False
        Me.dgvProjects.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPrjMaBidDate, DevExpress.Data.ColumnSortOrder.Ascending)})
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
        Me.colPrjMaId.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[False]
        Me.colPrjMaId.Visible = True
        Me.colPrjMaId.VisibleIndex = 0
        Me.colPrjMaId.Width = 103
        '
        'colPrjMaDe
        '
        Me.colPrjMaDe.Caption = "Project Name"
        Me.colPrjMaDe.FieldName = "PrjMaDe"
        Me.colPrjMaDe.MinWidth = 23
        Me.colPrjMaDe.Name = "colPrjMaDe"
        Me.colPrjMaDe.Visible = True
        Me.colPrjMaDe.VisibleIndex = 1
        Me.colPrjMaDe.Width = 331
        '
        'colPrjStPhId
        '
        Me.colPrjStPhId.Caption = "Status"
        Me.colPrjStPhId.FieldName = "PrjStPhId"
        Me.colPrjStPhId.MinWidth = 23
        Me.colPrjStPhId.Name = "colPrjStPhId"
        Me.colPrjStPhId.Width = 169
        '
        'colPrjTyId
        '
        Me.colPrjTyId.Caption = "Type"
        Me.colPrjTyId.FieldName = "PrjTyId"
        Me.colPrjTyId.MinWidth = 23
        Me.colPrjTyId.Name = "colPrjTyId"
        Me.colPrjTyId.Visible = True
        Me.colPrjTyId.VisibleIndex = 4
        Me.colPrjTyId.Width = 91
        '
        'colPrjMaBidDate
        '
        Me.colPrjMaBidDate.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaBidDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaBidDate.Caption = "Bid Date - Time"
        Me.colPrjMaBidDate.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.colPrjMaBidDate.DisplayFormat.FormatString = "MM/d/yyyy hh:mm tt"
        Me.colPrjMaBidDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colPrjMaBidDate.FieldName = "PrjMaBidDate"
        Me.colPrjMaBidDate.MinWidth = 23
        Me.colPrjMaBidDate.Name = "colPrjMaBidDate"
        Me.colPrjMaBidDate.Visible = True
        Me.colPrjMaBidDate.VisibleIndex = 2
        Me.colPrjMaBidDate.Width = 213
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        '
        'RepositoryItemDateEdit1.CalendarTimeProperties
        '
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        '
        'colPrjCostVersion
        '
        Me.colPrjCostVersion.Caption = "Cost Version"
        Me.colPrjCostVersion.FieldName = "PrjCostVersion"
        Me.colPrjCostVersion.MinWidth = 23
        Me.colPrjCostVersion.Name = "colPrjCostVersion"
        Me.colPrjCostVersion.Tag = "11"
        Me.colPrjCostVersion.Width = 87
        '
        'colPrjMaActCost
        '
        Me.colPrjMaActCost.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaActCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaActCost.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaActCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaActCost.Caption = "Actual Cost"
        Me.colPrjMaActCost.DisplayFormat.FormatString = "c2"
        Me.colPrjMaActCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaActCost.FieldName = "PrjMaActCost"
        Me.colPrjMaActCost.MinWidth = 23
        Me.colPrjMaActCost.Name = "colPrjMaActCost"
        Me.colPrjMaActCost.OptionsColumn.AllowEdit = False
        Me.colPrjMaActCost.Tag = "11"
        Me.colPrjMaActCost.Width = 87
        '
        'colPrjMaActCostEqp
        '
        Me.colPrjMaActCostEqp.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaActCostEqp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaActCostEqp.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaActCostEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaActCostEqp.Caption = "Actual Cost Equip"
        Me.colPrjMaActCostEqp.DisplayFormat.FormatString = "c2"
        Me.colPrjMaActCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaActCostEqp.FieldName = "PrjMaActCostEqp"
        Me.colPrjMaActCostEqp.MinWidth = 23
        Me.colPrjMaActCostEqp.Name = "colPrjMaActCostEqp"
        Me.colPrjMaActCostEqp.OptionsColumn.AllowEdit = False
        Me.colPrjMaActCostEqp.Tag = "11"
        Me.colPrjMaActCostEqp.Width = 87
        '
        'colPrjMaActCostLab
        '
        Me.colPrjMaActCostLab.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaActCostLab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaActCostLab.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaActCostLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaActCostLab.Caption = "Actual Cost Labor"
        Me.colPrjMaActCostLab.DisplayFormat.FormatString = "c2"
        Me.colPrjMaActCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaActCostLab.FieldName = "PrjMaActCostLab"
        Me.colPrjMaActCostLab.MinWidth = 23
        Me.colPrjMaActCostLab.Name = "colPrjMaActCostLab"
        Me.colPrjMaActCostLab.OptionsColumn.AllowEdit = False
        Me.colPrjMaActCostLab.Tag = "11"
        Me.colPrjMaActCostLab.Width = 87
        '
        'colPrjMaActCostLabHr
        '
        Me.colPrjMaActCostLabHr.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaActCostLabHr.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaActCostLabHr.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaActCostLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaActCostLabHr.Caption = "Actual Man Hours"
        Me.colPrjMaActCostLabHr.DisplayFormat.FormatString = "n2"
        Me.colPrjMaActCostLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaActCostLabHr.FieldName = "PrjMaActCostLabHr"
        Me.colPrjMaActCostLabHr.MinWidth = 23
        Me.colPrjMaActCostLabHr.Name = "colPrjMaActCostLabHr"
        Me.colPrjMaActCostLabHr.OptionsColumn.AllowEdit = False
        Me.colPrjMaActCostLabHr.Tag = "11"
        Me.colPrjMaActCostLabHr.Width = 87
        '
        'colPrjMaActCostMat
        '
        Me.colPrjMaActCostMat.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaActCostMat.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaActCostMat.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaActCostMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaActCostMat.Caption = "Actual Cost Materials"
        Me.colPrjMaActCostMat.DisplayFormat.FormatString = "c2"
        Me.colPrjMaActCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaActCostMat.FieldName = "PrjMaActCostMat"
        Me.colPrjMaActCostMat.MinWidth = 23
        Me.colPrjMaActCostMat.Name = "colPrjMaActCostMat"
        Me.colPrjMaActCostMat.OptionsColumn.AllowEdit = False
        Me.colPrjMaActCostMat.Tag = "11"
        Me.colPrjMaActCostMat.Width = 87
        '
        'colPrjMaActCostOth
        '
        Me.colPrjMaActCostOth.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaActCostOth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaActCostOth.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaActCostOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaActCostOth.Caption = "Actual Cost Other"
        Me.colPrjMaActCostOth.DisplayFormat.FormatString = "c2"
        Me.colPrjMaActCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaActCostOth.FieldName = "PrjMaActCostOth"
        Me.colPrjMaActCostOth.MinWidth = 23
        Me.colPrjMaActCostOth.Name = "colPrjMaActCostOth"
        Me.colPrjMaActCostOth.OptionsColumn.AllowEdit = False
        Me.colPrjMaActCostOth.Tag = "11"
        Me.colPrjMaActCostOth.Width = 87
        '
        'colPrjMaActCostSub
        '
        Me.colPrjMaActCostSub.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaActCostSub.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaActCostSub.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaActCostSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaActCostSub.Caption = "Actual Cost Subs"
        Me.colPrjMaActCostSub.DisplayFormat.FormatString = "c2"
        Me.colPrjMaActCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaActCostSub.FieldName = "PrjMaActCostSub"
        Me.colPrjMaActCostSub.MinWidth = 23
        Me.colPrjMaActCostSub.Name = "colPrjMaActCostSub"
        Me.colPrjMaActCostSub.OptionsColumn.AllowEdit = False
        Me.colPrjMaActCostSub.Tag = "11"
        Me.colPrjMaActCostSub.Width = 87
        '
        'colPrjMaActEndDate
        '
        Me.colPrjMaActEndDate.Caption = "Actual Finsh Date"
        Me.colPrjMaActEndDate.FieldName = "PrjMaActEndDate"
        Me.colPrjMaActEndDate.MinWidth = 23
        Me.colPrjMaActEndDate.Name = "colPrjMaActEndDate"
        Me.colPrjMaActEndDate.Width = 87
        '
        'colPrjMaActMargin
        '
        Me.colPrjMaActMargin.Caption = "Actual Margin"
        Me.colPrjMaActMargin.DisplayFormat.FormatString = "{0:p2}"
        Me.colPrjMaActMargin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaActMargin.FieldName = "PrjMaActMargin"
        Me.colPrjMaActMargin.MinWidth = 23
        Me.colPrjMaActMargin.Name = "colPrjMaActMargin"
        Me.colPrjMaActMargin.OptionsColumn.AllowEdit = False
        Me.colPrjMaActMargin.Tag = "11"
        Me.colPrjMaActMargin.Width = 87
        '
        'colPrjMaActStartDate
        '
        Me.colPrjMaActStartDate.Caption = "Actual Start Date"
        Me.colPrjMaActStartDate.FieldName = "PrjMaActStartDate"
        Me.colPrjMaActStartDate.MinWidth = 23
        Me.colPrjMaActStartDate.Name = "colPrjMaActStartDate"
        Me.colPrjMaActStartDate.Width = 87
        '
        'colPrjMaBidDateOnly
        '
        Me.colPrjMaBidDateOnly.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaBidDateOnly.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaBidDateOnly.Caption = "Bid Date"
        Me.colPrjMaBidDateOnly.FieldName = "PrjMaBidDateOnly"
        Me.colPrjMaBidDateOnly.MinWidth = 23
        Me.colPrjMaBidDateOnly.Name = "colPrjMaBidDateOnly"
        Me.colPrjMaBidDateOnly.Width = 87
        '
        'colPrjMaBidTime
        '
        Me.colPrjMaBidTime.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaBidTime.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaBidTime.Caption = "Bid Time"
        Me.colPrjMaBidTime.ColumnEdit = Me.RepositoryItemTimeEdit1
        Me.colPrjMaBidTime.DisplayFormat.FormatString = "hh:mm tt"
        Me.colPrjMaBidTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colPrjMaBidTime.FieldName = "PrjMaBidTime"
        Me.colPrjMaBidTime.MinWidth = 23
        Me.colPrjMaBidTime.Name = "colPrjMaBidTime"
        Me.colPrjMaBidTime.Width = 87
        '
        'RepositoryItemTimeEdit1
        '
        Me.RepositoryItemTimeEdit1.AutoHeight = False
        Me.RepositoryItemTimeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit1.Name = "RepositoryItemTimeEdit1"
        '
        'colPrjMaBillingDetailReport
        '
        Me.colPrjMaBillingDetailReport.Caption = "Billing Detail Report"
        Me.colPrjMaBillingDetailReport.FieldName = "PrjMaBillingDetailReport"
        Me.colPrjMaBillingDetailReport.MinWidth = 23
        Me.colPrjMaBillingDetailReport.Name = "colPrjMaBillingDetailReport"
        Me.colPrjMaBillingDetailReport.Tag = "11"
        Me.colPrjMaBillingDetailReport.Width = 87
        '
        'colPrjMaBillingDetailType
        '
        Me.colPrjMaBillingDetailType.Caption = "Billing Detail Type"
        Me.colPrjMaBillingDetailType.FieldName = "PrjMaBillingDetailType"
        Me.colPrjMaBillingDetailType.MinWidth = 23
        Me.colPrjMaBillingDetailType.Name = "colPrjMaBillingDetailType"
        Me.colPrjMaBillingDetailType.Tag = "11"
        Me.colPrjMaBillingDetailType.Width = 87
        '
        'colPrjMaBond
        '
        Me.colPrjMaBond.Caption = "Bonding Company"
        Me.colPrjMaBond.FieldName = "PrjMaBond"
        Me.colPrjMaBond.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colPrjMaBond.MinWidth = 23
        Me.colPrjMaBond.Name = "colPrjMaBond"
        Me.colPrjMaBond.Width = 87
        '
        'colPrjMaChgPriceMTD
        '
        Me.colPrjMaChgPriceMTD.Caption = "WO Approved MTD"
        Me.colPrjMaChgPriceMTD.DisplayFormat.FormatString = "c2"
        Me.colPrjMaChgPriceMTD.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaChgPriceMTD.FieldName = "PrjMaChgPriceMTD"
        Me.colPrjMaChgPriceMTD.Name = "colPrjMaChgPriceMTD"
        Me.colPrjMaChgPriceMTD.OptionsColumn.AllowEdit = False
        Me.colPrjMaChgPriceMTD.Tag = "11"
        '
        'colPrjMaChgPrice
        '
        Me.colPrjMaChgPrice.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaChgPrice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPrjMaChgPrice.Caption = "Work Order Totals"
        Me.colPrjMaChgPrice.DisplayFormat.FormatString = "c2"
        Me.colPrjMaChgPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaChgPrice.FieldName = "PrjMaChgPrice"
        Me.colPrjMaChgPrice.MinWidth = 23
        Me.colPrjMaChgPrice.Name = "colPrjMaChgPrice"
        Me.colPrjMaChgPrice.OptionsColumn.AllowEdit = False
        Me.colPrjMaChgPrice.Tag = "11"
        Me.colPrjMaChgPrice.Width = 87
        '
        'colPrjMaTotBilledStoredMat
        '
        Me.colPrjMaTotBilledStoredMat.Caption = "Stored Materials"
        Me.colPrjMaTotBilledStoredMat.DisplayFormat.FormatString = "c2"
        Me.colPrjMaTotBilledStoredMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaTotBilledStoredMat.FieldName = "PrjMaTotBilledStoredMat"
        Me.colPrjMaTotBilledStoredMat.Name = "colPrjMaTotBilledStoredMat"
        Me.colPrjMaTotBilledStoredMat.OptionsColumn.AllowEdit = False
        Me.colPrjMaTotBilledStoredMat.Tag = "11"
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
        Me.colPrjMaContBilled.Width = 87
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
        Me.colPrjMaContPrice.Width = 224
        '
        'colPrjMaContPriceOriginal
        '
        Me.colPrjMaContPriceOriginal.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaContPriceOriginal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPrjMaContPriceOriginal.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaContPriceOriginal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaContPriceOriginal.Caption = "Original Contract Price"
        Me.colPrjMaContPriceOriginal.DisplayFormat.FormatString = "c2"
        Me.colPrjMaContPriceOriginal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaContPriceOriginal.FieldName = "PrjMaContPriceOriginal"
        Me.colPrjMaContPriceOriginal.MinWidth = 23
        Me.colPrjMaContPriceOriginal.Name = "colPrjMaContPriceOriginal"
        Me.colPrjMaContPriceOriginal.OptionsColumn.AllowEdit = False
        Me.colPrjMaContPriceOriginal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PrjMaContPriceOriginal", "SUM={0:c2}")})
        Me.colPrjMaContPriceOriginal.Tag = "11"
        Me.colPrjMaContPriceOriginal.Width = 171
        '
        'colPrjMaContract
        '
        Me.colPrjMaContract.Caption = "Contract"
        Me.colPrjMaContract.FieldName = "PrjMaContract"
        Me.colPrjMaContract.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colPrjMaContract.MinWidth = 23
        Me.colPrjMaContract.Name = "colPrjMaContract"
        Me.colPrjMaContract.Width = 87
        '
        'colPrjMaContRem
        '
        Me.colPrjMaContRem.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaContRem.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaContRem.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaContRem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaContRem.Caption = "Contract Remaining"
        Me.colPrjMaContRem.DisplayFormat.FormatString = "c2"
        Me.colPrjMaContRem.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaContRem.FieldName = "PrjMaContRem"
        Me.colPrjMaContRem.MinWidth = 23
        Me.colPrjMaContRem.Name = "colPrjMaContRem"
        Me.colPrjMaContRem.Tag = "11"
        Me.colPrjMaContRem.Width = 87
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
        Me.colPrjMaDirCost.Tag = "11"
        Me.colPrjMaDirCost.Width = 133
        '
        'colPrjMaDirCostEqp
        '
        Me.colPrjMaDirCostEqp.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaDirCostEqp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaDirCostEqp.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaDirCostEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaDirCostEqp.Caption = "Direct Equipment Cost"
        Me.colPrjMaDirCostEqp.DisplayFormat.FormatString = "c2"
        Me.colPrjMaDirCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaDirCostEqp.FieldName = "PrjMaDirCostEqp"
        Me.colPrjMaDirCostEqp.MinWidth = 23
        Me.colPrjMaDirCostEqp.Name = "colPrjMaDirCostEqp"
        Me.colPrjMaDirCostEqp.OptionsColumn.AllowEdit = False
        Me.colPrjMaDirCostEqp.Tag = "11"
        Me.colPrjMaDirCostEqp.Width = 87
        '
        'colPrjMaDirCostLab
        '
        Me.colPrjMaDirCostLab.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaDirCostLab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaDirCostLab.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaDirCostLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaDirCostLab.Caption = "Direct Labor Cost"
        Me.colPrjMaDirCostLab.DisplayFormat.FormatString = "c2"
        Me.colPrjMaDirCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaDirCostLab.FieldName = "PrjMaDirCostLab"
        Me.colPrjMaDirCostLab.MinWidth = 23
        Me.colPrjMaDirCostLab.Name = "colPrjMaDirCostLab"
        Me.colPrjMaDirCostLab.OptionsColumn.AllowEdit = False
        Me.colPrjMaDirCostLab.Tag = "11"
        Me.colPrjMaDirCostLab.Width = 87
        '
        'colPrjMaDirCostLabHr
        '
        Me.colPrjMaDirCostLabHr.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaDirCostLabHr.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaDirCostLabHr.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaDirCostLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaDirCostLabHr.Caption = "Direct Man Hours"
        Me.colPrjMaDirCostLabHr.DisplayFormat.FormatString = "n2"
        Me.colPrjMaDirCostLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaDirCostLabHr.FieldName = "PrjMaDirCostLabHr"
        Me.colPrjMaDirCostLabHr.MinWidth = 23
        Me.colPrjMaDirCostLabHr.Name = "colPrjMaDirCostLabHr"
        Me.colPrjMaDirCostLabHr.OptionsColumn.AllowEdit = False
        Me.colPrjMaDirCostLabHr.Tag = "11"
        Me.colPrjMaDirCostLabHr.Width = 87
        '
        'colPrjMaDirCostMat
        '
        Me.colPrjMaDirCostMat.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaDirCostMat.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaDirCostMat.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaDirCostMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaDirCostMat.Caption = "Direct Material Cost"
        Me.colPrjMaDirCostMat.DisplayFormat.FormatString = "c2"
        Me.colPrjMaDirCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaDirCostMat.FieldName = "PrjMaDirCostMat"
        Me.colPrjMaDirCostMat.MinWidth = 23
        Me.colPrjMaDirCostMat.Name = "colPrjMaDirCostMat"
        Me.colPrjMaDirCostMat.OptionsColumn.AllowEdit = False
        Me.colPrjMaDirCostMat.Tag = "11"
        Me.colPrjMaDirCostMat.Width = 87
        '
        'colPrjMaDirCostOth
        '
        Me.colPrjMaDirCostOth.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaDirCostOth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaDirCostOth.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaDirCostOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaDirCostOth.Caption = "Direct Other Cost"
        Me.colPrjMaDirCostOth.DisplayFormat.FormatString = "c2"
        Me.colPrjMaDirCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaDirCostOth.FieldName = "PrjMaDirCostOth"
        Me.colPrjMaDirCostOth.MinWidth = 23
        Me.colPrjMaDirCostOth.Name = "colPrjMaDirCostOth"
        Me.colPrjMaDirCostOth.OptionsColumn.AllowEdit = False
        Me.colPrjMaDirCostOth.Tag = "11"
        Me.colPrjMaDirCostOth.Width = 87
        '
        'colPrjMaDirCostSub
        '
        Me.colPrjMaDirCostSub.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaDirCostSub.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaDirCostSub.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaDirCostSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaDirCostSub.Caption = "Direct Sub Cost"
        Me.colPrjMaDirCostSub.DisplayFormat.FormatString = "c2"
        Me.colPrjMaDirCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaDirCostSub.FieldName = "PrjMaDirCostSub"
        Me.colPrjMaDirCostSub.MinWidth = 23
        Me.colPrjMaDirCostSub.Name = "colPrjMaDirCostSub"
        Me.colPrjMaDirCostSub.OptionsColumn.AllowEdit = False
        Me.colPrjMaDirCostSub.Tag = "11"
        Me.colPrjMaDirCostSub.Width = 87
        '
        'colPrjMaDur
        '
        Me.colPrjMaDur.Caption = "Duration"
        Me.colPrjMaDur.FieldName = "PrjMaDur"
        Me.colPrjMaDur.MinWidth = 23
        Me.colPrjMaDur.Name = "colPrjMaDur"
        Me.colPrjMaDur.Width = 87
        '
        'colPrjMaDurTy
        '
        Me.colPrjMaDurTy.Caption = "Duration Type"
        Me.colPrjMaDurTy.FieldName = "PrjMaDurTy"
        Me.colPrjMaDurTy.MinWidth = 23
        Me.colPrjMaDurTy.Name = "colPrjMaDurTy"
        Me.colPrjMaDurTy.Width = 87
        '
        'colPrjMaEstAssId
        '
        Me.colPrjMaEstAssId.Caption = "Support Estimator"
        Me.colPrjMaEstAssId.FieldName = "PrjMaEstAssId"
        Me.colPrjMaEstAssId.MinWidth = 23
        Me.colPrjMaEstAssId.Name = "colPrjMaEstAssId"
        Me.colPrjMaEstAssId.Width = 87
        '
        'colPrjMaEstFee
        '
        Me.colPrjMaEstFee.Caption = "Estimated Fee"
        Me.colPrjMaEstFee.DisplayFormat.FormatString = "c2"
        Me.colPrjMaEstFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaEstFee.FieldName = "PrjMaEstFee"
        Me.colPrjMaEstFee.MinWidth = 23
        Me.colPrjMaEstFee.Name = "colPrjMaEstFee"
        Me.colPrjMaEstFee.OptionsColumn.AllowEdit = False
        Me.colPrjMaEstFee.Tag = "11"
        Me.colPrjMaEstFee.Width = 131
        '
        'colPrjMaEstId
        '
        Me.colPrjMaEstId.Caption = "Lead Estimator"
        Me.colPrjMaEstId.FieldName = "PrjMaEstId"
        Me.colPrjMaEstId.MinWidth = 23
        Me.colPrjMaEstId.Name = "colPrjMaEstId"
        Me.colPrjMaEstId.Width = 87
        '
        'colPrjMaEstMargin
        '
        Me.colPrjMaEstMargin.Caption = "Estimated Margin"
        Me.colPrjMaEstMargin.DisplayFormat.FormatString = "{0:p2}"
        Me.colPrjMaEstMargin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaEstMargin.FieldName = "PrjMaEstMargin"
        Me.colPrjMaEstMargin.MinWidth = 23
        Me.colPrjMaEstMargin.Name = "colPrjMaEstMargin"
        Me.colPrjMaEstMargin.OptionsColumn.AllowEdit = False
        Me.colPrjMaEstMargin.Tag = "11"
        Me.colPrjMaEstMargin.Width = 131
        '
        'colPrjMaEstVal
        '
        Me.colPrjMaEstVal.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaEstVal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaEstVal.Caption = "Estimated Value"
        Me.colPrjMaEstVal.DisplayFormat.FormatString = "c2"
        Me.colPrjMaEstVal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaEstVal.FieldName = "PrjMaEstVal"
        Me.colPrjMaEstVal.MinWidth = 23
        Me.colPrjMaEstVal.Name = "colPrjMaEstVal"
        Me.colPrjMaEstVal.Visible = True
        Me.colPrjMaEstVal.VisibleIndex = 3
        Me.colPrjMaEstVal.Width = 255
        '
        'colPrjMaLender
        '
        Me.colPrjMaLender.Caption = "Lender"
        Me.colPrjMaLender.FieldName = "PrjMaLender"
        Me.colPrjMaLender.MinWidth = 23
        Me.colPrjMaLender.Name = "colPrjMaLender"
        Me.colPrjMaLender.Width = 87
        '
        'colPrjMaLiqDam
        '
        Me.colPrjMaLiqDam.Caption = "Liquidated Damages"
        Me.colPrjMaLiqDam.FieldName = "PrjMaLiqDam"
        Me.colPrjMaLiqDam.MinWidth = 23
        Me.colPrjMaLiqDam.Name = "colPrjMaLiqDam"
        Me.colPrjMaLiqDam.Width = 87
        '
        'colPrjMaLoc
        '
        Me.colPrjMaLoc.Caption = "Location/Address"
        Me.colPrjMaLoc.FieldName = "PrjMaLoc"
        Me.colPrjMaLoc.MinWidth = 23
        Me.colPrjMaLoc.Name = "colPrjMaLoc"
        Me.colPrjMaLoc.Visible = True
        Me.colPrjMaLoc.VisibleIndex = 6
        Me.colPrjMaLoc.Width = 285
        '
        'colPrjMaLocCity
        '
        Me.colPrjMaLocCity.Caption = "City"
        Me.colPrjMaLocCity.FieldName = "PrjMaLocCity"
        Me.colPrjMaLocCity.MinWidth = 23
        Me.colPrjMaLocCity.Name = "colPrjMaLocCity"
        Me.colPrjMaLocCity.Width = 87
        '
        'colPrjMaLocGoogle
        '
        Me.colPrjMaLocGoogle.Caption = "Map Link"
        Me.colPrjMaLocGoogle.FieldName = "PrjMaLocGoogle"
        Me.colPrjMaLocGoogle.MinWidth = 23
        Me.colPrjMaLocGoogle.Name = "colPrjMaLocGoogle"
        Me.colPrjMaLocGoogle.Width = 87
        '
        'colPrjMaLocParcel
        '
        Me.colPrjMaLocParcel.Caption = "Parcel"
        Me.colPrjMaLocParcel.FieldName = "PrjMaLocParcel"
        Me.colPrjMaLocParcel.MinWidth = 23
        Me.colPrjMaLocParcel.Name = "colPrjMaLocParcel"
        Me.colPrjMaLocParcel.Width = 87
        '
        'colPrjMaLocState
        '
        Me.colPrjMaLocState.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaLocState.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaLocState.Caption = "State"
        Me.colPrjMaLocState.FieldName = "PrjMaLocState"
        Me.colPrjMaLocState.MinWidth = 23
        Me.colPrjMaLocState.Name = "colPrjMaLocState"
        Me.colPrjMaLocState.Width = 87
        '
        'colPrjMaLocZip
        '
        Me.colPrjMaLocZip.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaLocZip.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaLocZip.Caption = "Zip Code"
        Me.colPrjMaLocZip.FieldName = "PrjMaLocZip"
        Me.colPrjMaLocZip.MinWidth = 23
        Me.colPrjMaLocZip.Name = "colPrjMaLocZip"
        Me.colPrjMaLocZip.Width = 87
        '
        'colPrjMaNo
        '
        Me.colPrjMaNo.Caption = "Notes"
        Me.colPrjMaNo.FieldName = "PrjMaNo"
        Me.colPrjMaNo.MinWidth = 23
        Me.colPrjMaNo.Name = "colPrjMaNo"
        Me.colPrjMaNo.Width = 87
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
        Me.colPrjMaOhCost.Tag = "11"
        Me.colPrjMaOhCost.Width = 143
        '
        'colPrjMaOwn
        '
        Me.colPrjMaOwn.Caption = "Owner"
        Me.colPrjMaOwn.FieldName = "PrjMaOwn"
        Me.colPrjMaOwn.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colPrjMaOwn.MinWidth = 23
        Me.colPrjMaOwn.Name = "colPrjMaOwn"
        Me.colPrjMaOwn.Visible = True
        Me.colPrjMaOwn.VisibleIndex = 5
        Me.colPrjMaOwn.Width = 301
        '
        'colPrjMaOwnNu
        '
        Me.colPrjMaOwnNu.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaOwnNu.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaOwnNu.Caption = "Owner Prj No."
        Me.colPrjMaOwnNu.FieldName = "PrjMaOwnNu"
        Me.colPrjMaOwnNu.MinWidth = 23
        Me.colPrjMaOwnNu.Name = "colPrjMaOwnNu"
        Me.colPrjMaOwnNu.Width = 265
        '
        'colPrjMaPlanRoomLink
        '
        Me.colPrjMaPlanRoomLink.Caption = "Plan Room Link"
        Me.colPrjMaPlanRoomLink.FieldName = "PrjMaPlanRoomLink"
        Me.colPrjMaPlanRoomLink.MinWidth = 23
        Me.colPrjMaPlanRoomLink.Name = "colPrjMaPlanRoomLink"
        Me.colPrjMaPlanRoomLink.Width = 87
        '
        'colPrjMaPreBidDate
        '
        Me.colPrjMaPreBidDate.Caption = "Pre-Bid Date-Time"
        Me.colPrjMaPreBidDate.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.colPrjMaPreBidDate.DisplayFormat.FormatString = "MM/d/yyyy hh:mm tt"
        Me.colPrjMaPreBidDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colPrjMaPreBidDate.FieldName = "PrjMaPreBidDate"
        Me.colPrjMaPreBidDate.MinWidth = 23
        Me.colPrjMaPreBidDate.Name = "colPrjMaPreBidDate"
        Me.colPrjMaPreBidDate.Width = 87
        '
        'colPrjMaPreBidMan
        '
        Me.colPrjMaPreBidMan.Caption = "Pre-Bid Mandatory"
        Me.colPrjMaPreBidMan.FieldName = "PrjMaPreBidMan"
        Me.colPrjMaPreBidMan.MinWidth = 23
        Me.colPrjMaPreBidMan.Name = "colPrjMaPreBidMan"
        Me.colPrjMaPreBidMan.Width = 87
        '
        'colPrjMaPrjManId
        '
        Me.colPrjMaPrjManId.Caption = "Project Manager"
        Me.colPrjMaPrjManId.FieldName = "PrjMaPrjManId"
        Me.colPrjMaPrjManId.MinWidth = 23
        Me.colPrjMaPrjManId.Name = "colPrjMaPrjManId"
        Me.colPrjMaPrjManId.Width = 87
        '
        'colPrjMaRetDef
        '
        Me.colPrjMaRetDef.Caption = "Retention"
        Me.colPrjMaRetDef.FieldName = "PrjMaRetDef"
        Me.colPrjMaRetDef.MinWidth = 23
        Me.colPrjMaRetDef.Name = "colPrjMaRetDef"
        Me.colPrjMaRetDef.Width = 87
        '
        'colPrjMaRetTotal
        '
        Me.colPrjMaRetTotal.Caption = "Retention Amount"
        Me.colPrjMaRetTotal.DisplayFormat.FormatString = "c2"
        Me.colPrjMaRetTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaRetTotal.FieldName = "PrjMaRetTotal"
        Me.colPrjMaRetTotal.MinWidth = 23
        Me.colPrjMaRetTotal.Name = "colPrjMaRetTotal"
        Me.colPrjMaRetTotal.Width = 87
        '
        'colPrjMaSchEndDate
        '
        Me.colPrjMaSchEndDate.Caption = "Sched Finish Date"
        Me.colPrjMaSchEndDate.FieldName = "PrjMaSchEndDate"
        Me.colPrjMaSchEndDate.MinWidth = 23
        Me.colPrjMaSchEndDate.Name = "colPrjMaSchEndDate"
        Me.colPrjMaSchEndDate.Width = 87
        '
        'colPrjMaSchStartDate
        '
        Me.colPrjMaSchStartDate.Caption = "Sched Start Date"
        Me.colPrjMaSchStartDate.FieldName = "PrjMaSchStartDate"
        Me.colPrjMaSchStartDate.MinWidth = 23
        Me.colPrjMaSchStartDate.Name = "colPrjMaSchStartDate"
        Me.colPrjMaSchStartDate.Width = 87
        '
        'colPrjMaSco
        '
        Me.colPrjMaSco.Caption = "Project Scope"
        Me.colPrjMaSco.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.colPrjMaSco.FieldName = "PrjMaSco"
        Me.colPrjMaSco.MinWidth = 23
        Me.colPrjMaSco.Name = "colPrjMaSco"
        Me.colPrjMaSco.Width = 87
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'colPrjMaTargetMarkup
        '
        Me.colPrjMaTargetMarkup.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaTargetMarkup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaTargetMarkup.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaTargetMarkup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaTargetMarkup.Caption = "Target Markup"
        Me.colPrjMaTargetMarkup.DisplayFormat.FormatString = "{0:n2} %"
        Me.colPrjMaTargetMarkup.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaTargetMarkup.FieldName = "PrjMaTarget"
        Me.colPrjMaTargetMarkup.MinWidth = 23
        Me.colPrjMaTargetMarkup.Name = "colPrjMaTargetMarkup"
        Me.colPrjMaTargetMarkup.Tag = "11"
        Me.colPrjMaTargetMarkup.Width = 105
        '
        'colPrjMaTargetFee
        '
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
        Me.colPrjMaTargetFee.Tag = "11"
        Me.colPrjMaTargetFee.Width = 122
        '
        'colPrjMaTargetPrice
        '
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
        Me.colPrjMaTargetPrice.Tag = "11"
        Me.colPrjMaTargetPrice.Width = 128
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
        Me.colPrjMaTotCost.Tag = "11"
        Me.colPrjMaTotCost.Width = 164
        '
        'colPrjPayItemLockPw
        '
        Me.colPrjPayItemLockPw.Caption = "Pay Item Lock Password"
        Me.colPrjPayItemLockPw.FieldName = "PrjPayItemLockPw"
        Me.colPrjPayItemLockPw.MinWidth = 23
        Me.colPrjPayItemLockPw.Name = "colPrjPayItemLockPw"
        Me.colPrjPayItemLockPw.Tag = "11"
        Me.colPrjPayItemLockPw.Width = 87
        '
        'colPrjPlStId
        '
        Me.colPrjPlStId.Caption = "Plan Status"
        Me.colPrjPlStId.FieldName = "PrjPlStId"
        Me.colPrjPlStId.MinWidth = 23
        Me.colPrjPlStId.Name = "colPrjPlStId"
        Me.colPrjPlStId.Width = 87
        '
        'colPrjStateId
        '
        Me.colPrjStateId.Caption = "Project Stage"
        Me.colPrjStateId.FieldName = "PrjStateId"
        Me.colPrjStateId.MinWidth = 23
        Me.colPrjStateId.Name = "colPrjStateId"
        Me.colPrjStateId.Width = 87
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
        Me.colAlvariaMoByDa.Caption = "Modified "
        Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa.MinWidth = 23
        Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        Me.colAlvariaMoByDa.Width = 87
        '
        'colPrjMaOhCostLab
        '
        Me.colPrjMaOhCostLab.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaOhCostLab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPrjMaOhCostLab.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaOhCostLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaOhCostLab.Caption = "OH Labor"
        Me.colPrjMaOhCostLab.DisplayFormat.FormatString = "c2"
        Me.colPrjMaOhCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaOhCostLab.FieldName = "PrjMaOhCostLab"
        Me.colPrjMaOhCostLab.Name = "colPrjMaOhCostLab"
        Me.colPrjMaOhCostLab.OptionsColumn.AllowEdit = False
        Me.colPrjMaOhCostLab.Tag = "11"
        '
        'colPrjMaOhCostLabHr
        '
        Me.colPrjMaOhCostLabHr.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaOhCostLabHr.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaOhCostLabHr.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaOhCostLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaOhCostLabHr.Caption = "OH Labor Hours"
        Me.colPrjMaOhCostLabHr.DisplayFormat.FormatString = "n2"
        Me.colPrjMaOhCostLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaOhCostLabHr.FieldName = "PrjMaOhCostLabHr"
        Me.colPrjMaOhCostLabHr.Name = "colPrjMaOhCostLabHr"
        Me.colPrjMaOhCostLabHr.OptionsColumn.AllowEdit = False
        Me.colPrjMaOhCostLabHr.Tag = "11"
        '
        'colPrjMaOhCostMat
        '
        Me.colPrjMaOhCostMat.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaOhCostMat.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPrjMaOhCostMat.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaOhCostMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaOhCostMat.Caption = "OH Materials"
        Me.colPrjMaOhCostMat.DisplayFormat.FormatString = "c2"
        Me.colPrjMaOhCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaOhCostMat.FieldName = "PrjMaOhCostMat"
        Me.colPrjMaOhCostMat.Name = "colPrjMaOhCostMat"
        Me.colPrjMaOhCostMat.OptionsColumn.AllowEdit = False
        Me.colPrjMaOhCostMat.Tag = "11"
        '
        'colPrjMaOhCostEqp
        '
        Me.colPrjMaOhCostEqp.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaOhCostEqp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPrjMaOhCostEqp.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaOhCostEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaOhCostEqp.Caption = "OH Equipment"
        Me.colPrjMaOhCostEqp.DisplayFormat.FormatString = "c2"
        Me.colPrjMaOhCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaOhCostEqp.FieldName = "PrjMaOhCostEqp"
        Me.colPrjMaOhCostEqp.Name = "colPrjMaOhCostEqp"
        Me.colPrjMaOhCostEqp.OptionsColumn.AllowEdit = False
        Me.colPrjMaOhCostEqp.Tag = "11"
        '
        'colPrjMaOhCostSub
        '
        Me.colPrjMaOhCostSub.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaOhCostSub.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPrjMaOhCostSub.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaOhCostSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaOhCostSub.Caption = "OH Subs"
        Me.colPrjMaOhCostSub.DisplayFormat.FormatString = "c2"
        Me.colPrjMaOhCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaOhCostSub.FieldName = "PrjMaOhCostSub"
        Me.colPrjMaOhCostSub.Name = "colPrjMaOhCostSub"
        Me.colPrjMaOhCostSub.OptionsColumn.AllowEdit = False
        Me.colPrjMaOhCostSub.Tag = "11"
        '
        'colPrjMaOhCostOth
        '
        Me.colPrjMaOhCostOth.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaOhCostOth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPrjMaOhCostOth.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaOhCostOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaOhCostOth.Caption = "OH Other"
        Me.colPrjMaOhCostOth.DisplayFormat.FormatString = "c2"
        Me.colPrjMaOhCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaOhCostOth.FieldName = "PrjMaOhCostOth"
        Me.colPrjMaOhCostOth.Name = "colPrjMaOhCostOth"
        Me.colPrjMaOhCostOth.OptionsColumn.AllowEdit = False
        Me.colPrjMaOhCostOth.Tag = "11"
        '
        'colPrjMaEstCostLab
        '
        Me.colPrjMaEstCostLab.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaEstCostLab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPrjMaEstCostLab.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaEstCostLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaEstCostLab.Caption = "Est Labor"
        Me.colPrjMaEstCostLab.DisplayFormat.FormatString = "c2"
        Me.colPrjMaEstCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaEstCostLab.FieldName = "PrjMaEstCostLab"
        Me.colPrjMaEstCostLab.Name = "colPrjMaEstCostLab"
        Me.colPrjMaEstCostLab.OptionsColumn.AllowEdit = False
        Me.colPrjMaEstCostLab.Tag = "11"
        '
        'colPrjMaEstCostLabHr
        '
        Me.colPrjMaEstCostLabHr.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaEstCostLabHr.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaEstCostLabHr.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaEstCostLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaEstCostLabHr.Caption = "Est Labor Hrs"
        Me.colPrjMaEstCostLabHr.DisplayFormat.FormatString = "n2"
        Me.colPrjMaEstCostLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaEstCostLabHr.FieldName = "PrjMaEstCostLabHr"
        Me.colPrjMaEstCostLabHr.Name = "colPrjMaEstCostLabHr"
        Me.colPrjMaEstCostLabHr.OptionsColumn.AllowEdit = False
        Me.colPrjMaEstCostLabHr.Tag = "11"
        '
        'colPrjMaEstCostMat
        '
        Me.colPrjMaEstCostMat.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaEstCostMat.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPrjMaEstCostMat.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaEstCostMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaEstCostMat.Caption = "Est Materials"
        Me.colPrjMaEstCostMat.DisplayFormat.FormatString = "c2"
        Me.colPrjMaEstCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaEstCostMat.FieldName = "PrjMaEstCostMat"
        Me.colPrjMaEstCostMat.Name = "colPrjMaEstCostMat"
        Me.colPrjMaEstCostMat.OptionsColumn.AllowEdit = False
        Me.colPrjMaEstCostMat.Tag = "11"
        '
        'colPrjMaEstCostEqp
        '
        Me.colPrjMaEstCostEqp.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaEstCostEqp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPrjMaEstCostEqp.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaEstCostEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaEstCostEqp.Caption = "Est Equipment"
        Me.colPrjMaEstCostEqp.DisplayFormat.FormatString = "c2"
        Me.colPrjMaEstCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaEstCostEqp.FieldName = "PrjMaEstCostEqp"
        Me.colPrjMaEstCostEqp.Name = "colPrjMaEstCostEqp"
        Me.colPrjMaEstCostEqp.OptionsColumn.AllowEdit = False
        Me.colPrjMaEstCostEqp.Tag = "11"
        '
        'colPrjMaEstCostSub
        '
        Me.colPrjMaEstCostSub.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaEstCostSub.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPrjMaEstCostSub.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaEstCostSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaEstCostSub.Caption = "Est Subs"
        Me.colPrjMaEstCostSub.DisplayFormat.FormatString = "c2"
        Me.colPrjMaEstCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaEstCostSub.FieldName = "PrjMaEstCostSub"
        Me.colPrjMaEstCostSub.Name = "colPrjMaEstCostSub"
        Me.colPrjMaEstCostSub.OptionsColumn.AllowEdit = False
        Me.colPrjMaEstCostSub.Tag = "11"
        '
        'colPrjMaEstCostOth
        '
        Me.colPrjMaEstCostOth.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaEstCostOth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPrjMaEstCostOth.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaEstCostOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaEstCostOth.Caption = "Est Other "
        Me.colPrjMaEstCostOth.DisplayFormat.FormatString = "c2"
        Me.colPrjMaEstCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjMaEstCostOth.FieldName = "PrjMaEstCostOth"
        Me.colPrjMaEstCostOth.Name = "colPrjMaEstCostOth"
        Me.colPrjMaEstCostOth.OptionsColumn.AllowEdit = False
        Me.colPrjMaEstCostOth.Tag = "11"
        '
        'colPrjMaContractDate
        '
        Me.colPrjMaContractDate.Caption = "Contract Date"
        Me.colPrjMaContractDate.FieldName = "PrjMaContractDate"
        Me.colPrjMaContractDate.Name = "colPrjMaContractDate"
        '
        'colPrjMaAccId
        '
        Me.colPrjMaAccId.Caption = "Accounting Prj No."
        Me.colPrjMaAccId.FieldName = "PrjMaAccId"
        Me.colPrjMaAccId.MinWidth = 23
        Me.colPrjMaAccId.Name = "colPrjMaAccId"
        Me.colPrjMaAccId.Width = 87
        '
        'colPrjPriority
        '
        Me.colPrjPriority.Caption = "Priority"
        Me.colPrjPriority.FieldName = "PrjPriority"
        Me.colPrjPriority.Name = "colPrjPriority"
        Me.colPrjPriority.Visible = True
        Me.colPrjPriority.VisibleIndex = 7
        '
        'colPrjSoftCost
        '
        Me.colPrjSoftCost.Caption = "Soft Cost"
        Me.colPrjSoftCost.DisplayFormat.FormatString = "c2"
        Me.colPrjSoftCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjSoftCost.FieldName = "PrjSoftCost"
        Me.colPrjSoftCost.Name = "colPrjSoftCost"
        Me.colPrjSoftCost.OptionsColumn.ReadOnly = True
        Me.colPrjSoftCost.Tag = "11"
        '
        'colPrjBidLow
        '
        Me.colPrjBidLow.Caption = "Low Bid"
        Me.colPrjBidLow.DisplayFormat.FormatString = "c2"
        Me.colPrjBidLow.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjBidLow.FieldName = "PrjBidLow"
        Me.colPrjBidLow.Name = "colPrjBidLow"
        '
        'colPrjBidAvg
        '
        Me.colPrjBidAvg.Caption = "Avg Bid"
        Me.colPrjBidAvg.DisplayFormat.FormatString = "c2"
        Me.colPrjBidAvg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjBidAvg.FieldName = "PrjBidAvg"
        Me.colPrjBidAvg.Name = "colPrjBidAvg"
        '
        'colPrjBidders
        '
        Me.colPrjBidders.Caption = "No. of Bidders"
        Me.colPrjBidders.DisplayFormat.FormatString = "n0"
        Me.colPrjBidders.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjBidders.FieldName = "PrjBidders"
        Me.colPrjBidders.Name = "colPrjBidders"
        '
        'colItDirId
        '
        Me.colItDirId.Caption = "Directory"
        Me.colItDirId.FieldName = "ItDirId"
        Me.colItDirId.Name = "colItDirId"
        Me.colItDirId.OptionsColumn.ReadOnly = True
        '
        'colAddenda
        '
        Me.colAddenda.AppearanceCell.Options.UseTextOptions = True
        Me.colAddenda.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAddenda.AppearanceHeader.Options.UseTextOptions = True
        Me.colAddenda.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAddenda.Caption = "Addenda"
        Me.colAddenda.FieldName = "Addenda"
        Me.colAddenda.Name = "colAddenda"
        Me.colAddenda.Visible = True
        Me.colAddenda.VisibleIndex = 8
        '
        'frmTemplates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1459, 747)
        Me.Controls.Add(Me.grcProjects)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P_32
        Me.Name = "frmTemplates"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Templates"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcProjects, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvProjects, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrTemplates As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcProjects As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvProjects As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPrjMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjStPhId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjTyId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaBidDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents colPrjCostVersion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaActCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaActCostEqp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaActCostLab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaActCostLabHr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaActCostMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaActCostOth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaActCostSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaActEndDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaActMargin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaActStartDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaBidDateOnly As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaBidTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTimeEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents colPrjMaBillingDetailReport As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaBillingDetailType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaBond As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaChgPriceMTD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaChgPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaTotBilledStoredMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaContBilled As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaContPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaContPriceOriginal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaContract As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaContRem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDirCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDirCostEqp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDirCostLab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDirCostLabHr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDirCostMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDirCostOth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDirCostSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDur As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDurTy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstAssId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstFee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstMargin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstVal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaLender As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaLiqDam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaLoc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaLocCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaLocGoogle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaLocParcel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaLocState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaLocZip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOhCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOwn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOwnNu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaPlanRoomLink As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaPreBidDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaPreBidMan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaPrjManId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaRetDef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaRetTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaSchEndDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaSchStartDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaSco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents colPrjMaTargetMarkup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaTargetFee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaTargetPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaTotCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPayItemLockPw As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPlStId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjStateId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOhCostLab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOhCostLabHr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOhCostMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOhCostEqp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOhCostSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOhCostOth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstCostLab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstCostLabHr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstCostMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstCostEqp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstCostSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstCostOth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaContractDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaAccId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPriority As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjSoftCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidLow As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidAvg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidders As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItDirId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddenda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCostModel As DevExpress.XtraBars.BarButtonItem
End Class
