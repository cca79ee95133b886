<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResourceAudit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResourceAudit))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgResourceAudit = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrResourceAudit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcResourceAudit = New DevExpress.XtraGrid.GridControl()
        Me.dgvResourceAudit = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmoResMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResSequence = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaId_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayId_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCalculatedEqpRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaTy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpOwnCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpFuelType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpFuelCons = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpRepCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpMaintCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpWearCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccId_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpFuelConsTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpFuelCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAuditReason = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostItemDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcResourceAudit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvResourceAudit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnRefresh, Me.BarButtonItem1})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 3
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgResourceAudit})
        Me.RibbonControl.Size = New System.Drawing.Size(1125, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.Id = 1
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Name = "btnRefresh"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 2
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'rpgResourceAudit
        '
        Me.rpgResourceAudit.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrResourceAudit})
        Me.rpgResourceAudit.Name = "rpgResourceAudit"
        Me.rpgResourceAudit.Text = "Home"
        '
        'pgrResourceAudit
        '
        Me.pgrResourceAudit.ItemLinks.Add(Me.btnRefresh)
        Me.pgrResourceAudit.MergeOrder = 0
        Me.pgrResourceAudit.Name = "pgrResourceAudit"
        Me.pgrResourceAudit.Text = "Resource Audit"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 653)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1125, 22)
        '
        'grcResourceAudit
        '
        Me.grcResourceAudit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcResourceAudit.Location = New System.Drawing.Point(0, 168)
        Me.grcResourceAudit.MainView = Me.dgvResourceAudit
        Me.grcResourceAudit.MenuManager = Me.RibbonControl
        Me.grcResourceAudit.Name = "grcResourceAudit"
        Me.grcResourceAudit.Size = New System.Drawing.Size(1125, 485)
        Me.grcResourceAudit.TabIndex = 2
        Me.grcResourceAudit.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvResourceAudit})
        '
        'dgvResourceAudit
        '
        Me.dgvResourceAudit.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.dgvResourceAudit.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvResourceAudit.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dgvResourceAudit.Appearance.Row.Options.UseFont = True
        Me.dgvResourceAudit.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoResMaId, Me.colCmoResSequence, Me.colCmoResLiId, Me.colCmoCosMaId_Res, Me.colCmoPayId_Res, Me.colCmoResRate, Me.colCalculatedEqpRate, Me.colCmoResQty, Me.colCmoResLiUm, Me.colCmoResTotal, Me.colCmoResMaTy, Me.colCmoResMaNotes, Me.colCmoResLiEqpOwnCost, Me.colCmoResLiEqpFuelType, Me.colCmoResLiEqpFuelCons, Me.colCmoResLiEqpRepCost, Me.colCmoResLiEqpMaintCost, Me.colCmoResLiEqpWearCost, Me.colCmoCosAccId_Res, Me.colCmoResLiEqpFuelConsTotal, Me.colCmoResLiEqpFuelCost, Me.colAuditReason, Me.colCostItemDesc})
        Me.dgvResourceAudit.DetailHeight = 1500
        Me.dgvResourceAudit.GridControl = Me.grcResourceAudit
        Me.dgvResourceAudit.GroupCount = 2
        Me.dgvResourceAudit.Name = "dgvResourceAudit"
        Me.dgvResourceAudit.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvResourceAudit.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvResourceAudit.OptionsBehavior.Editable = False
        Me.dgvResourceAudit.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.dgvResourceAudit.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvResourceAudit.OptionsLayout.Columns.StoreAllOptions = True
        Me.dgvResourceAudit.OptionsLayout.Columns.StoreAppearance = True
        Me.dgvResourceAudit.OptionsLayout.StoreAllOptions = True
        Me.dgvResourceAudit.OptionsLayout.StoreAppearance = True
        Me.dgvResourceAudit.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvResourceAudit.OptionsSelection.MultiSelect = True
        Me.dgvResourceAudit.OptionsView.ColumnAutoWidth = False
        Me.dgvResourceAudit.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvResourceAudit.OptionsView.RowAutoHeight = True
        Me.dgvResourceAudit.OptionsView.ShowDetailButtons = False
        Me.dgvResourceAudit.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.None
        Me.dgvResourceAudit.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAuditReason, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoResLiId, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvResourceAudit.ViewCaption = "Resource Audit"
        '
        'colCmoResMaId
        '
        Me.colCmoResMaId.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoResMaId.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoResMaId.Caption = "Resource Id"
        Me.colCmoResMaId.FieldName = "CmoResMaId"
        Me.colCmoResMaId.MinWidth = 23
        Me.colCmoResMaId.Name = "colCmoResMaId"
        Me.colCmoResMaId.OptionsColumn.AllowEdit = False
        Me.colCmoResMaId.Width = 87
        '
        'colCmoResSequence
        '
        Me.colCmoResSequence.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoResSequence.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoResSequence.Caption = "Sequence"
        Me.colCmoResSequence.FieldName = "CmoResSequence"
        Me.colCmoResSequence.Name = "colCmoResSequence"
        Me.colCmoResSequence.Width = 100
        '
        'colCmoResLiId
        '
        Me.colCmoResLiId.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoResLiId.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoResLiId.Caption = "Resource"
        Me.colCmoResLiId.FieldName = "CmoResLiDe"
        Me.colCmoResLiId.MinWidth = 23
        Me.colCmoResLiId.Name = "colCmoResLiId"
        Me.colCmoResLiId.Tag = "1"
        Me.colCmoResLiId.Visible = True
        Me.colCmoResLiId.VisibleIndex = 2
        Me.colCmoResLiId.Width = 467
        '
        'colCmoCosMaId_Res
        '
        Me.colCmoCosMaId_Res.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaId_Res.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosMaId_Res.Caption = "Work Task Id"
        Me.colCmoCosMaId_Res.FieldName = "CmoCosMaId"
        Me.colCmoCosMaId_Res.MinWidth = 23
        Me.colCmoCosMaId_Res.Name = "colCmoCosMaId_Res"
        Me.colCmoCosMaId_Res.OptionsColumn.AllowEdit = False
        Me.colCmoCosMaId_Res.Visible = True
        Me.colCmoCosMaId_Res.VisibleIndex = 0
        Me.colCmoCosMaId_Res.Width = 118
        '
        'colCmoPayId_Res
        '
        Me.colCmoPayId_Res.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayId_Res.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPayId_Res.Caption = "Pay Item Id"
        Me.colCmoPayId_Res.FieldName = "CmoPayId"
        Me.colCmoPayId_Res.MinWidth = 23
        Me.colCmoPayId_Res.Name = "colCmoPayId_Res"
        Me.colCmoPayId_Res.OptionsColumn.AllowEdit = False
        Me.colCmoPayId_Res.Width = 87
        '
        'colCmoResRate
        '
        Me.colCmoResRate.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoResRate.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoResRate.Caption = "Rate"
        Me.colCmoResRate.DisplayFormat.FormatString = "c2"
        Me.colCmoResRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResRate.FieldName = "CmoResRate"
        Me.colCmoResRate.MinWidth = 23
        Me.colCmoResRate.Name = "colCmoResRate"
        Me.colCmoResRate.Tag = "1"
        Me.colCmoResRate.Visible = True
        Me.colCmoResRate.VisibleIndex = 5
        Me.colCmoResRate.Width = 117
        '
        'colCalculatedEqpRate
        '
        Me.colCalculatedEqpRate.Caption = "Calculated Equip Rate"
        Me.colCalculatedEqpRate.DisplayFormat.FormatString = "c2"
        Me.colCalculatedEqpRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCalculatedEqpRate.FieldName = "CalculatedEqpRate"
        Me.colCalculatedEqpRate.Name = "colCalculatedEqpRate"
        Me.colCalculatedEqpRate.Visible = True
        Me.colCalculatedEqpRate.VisibleIndex = 6
        Me.colCalculatedEqpRate.Width = 199
        '
        'colCmoResQty
        '
        Me.colCmoResQty.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoResQty.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoResQty.Caption = "Qty"
        Me.colCmoResQty.DisplayFormat.FormatString = "n4"
        Me.colCmoResQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResQty.FieldName = "CmoResQty"
        Me.colCmoResQty.MinWidth = 23
        Me.colCmoResQty.Name = "colCmoResQty"
        Me.colCmoResQty.Tag = "1"
        Me.colCmoResQty.Visible = True
        Me.colCmoResQty.VisibleIndex = 3
        Me.colCmoResQty.Width = 117
        '
        'colCmoResLiUm
        '
        Me.colCmoResLiUm.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoResLiUm.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoResLiUm.Caption = "UM"
        Me.colCmoResLiUm.FieldName = "CmoResLiUm"
        Me.colCmoResLiUm.MinWidth = 23
        Me.colCmoResLiUm.Name = "colCmoResLiUm"
        Me.colCmoResLiUm.OptionsColumn.AllowEdit = False
        Me.colCmoResLiUm.Visible = True
        Me.colCmoResLiUm.VisibleIndex = 4
        Me.colCmoResLiUm.Width = 58
        '
        'colCmoResTotal
        '
        Me.colCmoResTotal.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoResTotal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoResTotal.Caption = "Total"
        Me.colCmoResTotal.DisplayFormat.FormatString = "c2"
        Me.colCmoResTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResTotal.FieldName = "CmoResTotal"
        Me.colCmoResTotal.MinWidth = 23
        Me.colCmoResTotal.Name = "colCmoResTotal"
        Me.colCmoResTotal.OptionsColumn.ReadOnly = True
        Me.colCmoResTotal.Tag = "1"
        Me.colCmoResTotal.Width = 117
        '
        'colCmoResMaTy
        '
        Me.colCmoResMaTy.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoResMaTy.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoResMaTy.Caption = "Type"
        Me.colCmoResMaTy.FieldName = "CmoResMaTy"
        Me.colCmoResMaTy.MinWidth = 23
        Me.colCmoResMaTy.Name = "colCmoResMaTy"
        Me.colCmoResMaTy.OptionsColumn.AllowEdit = False
        Me.colCmoResMaTy.Visible = True
        Me.colCmoResMaTy.VisibleIndex = 2
        Me.colCmoResMaTy.Width = 175
        '
        'colCmoResMaNotes
        '
        Me.colCmoResMaNotes.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoResMaNotes.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoResMaNotes.Caption = "Notes"
        Me.colCmoResMaNotes.FieldName = "CmoResMaNotes"
        Me.colCmoResMaNotes.MinWidth = 23
        Me.colCmoResMaNotes.Name = "colCmoResMaNotes"
        Me.colCmoResMaNotes.Visible = True
        Me.colCmoResMaNotes.VisibleIndex = 7
        Me.colCmoResMaNotes.Width = 467
        '
        'colCmoResLiEqpOwnCost
        '
        Me.colCmoResLiEqpOwnCost.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoResLiEqpOwnCost.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoResLiEqpOwnCost.Caption = "Eqp Ownership Cost"
        Me.colCmoResLiEqpOwnCost.DisplayFormat.FormatString = "c2"
        Me.colCmoResLiEqpOwnCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResLiEqpOwnCost.FieldName = "CmoResLiEqpOwnCost"
        Me.colCmoResLiEqpOwnCost.MinWidth = 23
        Me.colCmoResLiEqpOwnCost.Name = "colCmoResLiEqpOwnCost"
        Me.colCmoResLiEqpOwnCost.OptionsColumn.AllowEdit = False
        Me.colCmoResLiEqpOwnCost.Tag = "Eqp"
        Me.colCmoResLiEqpOwnCost.Width = 87
        '
        'colCmoResLiEqpFuelType
        '
        Me.colCmoResLiEqpFuelType.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoResLiEqpFuelType.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoResLiEqpFuelType.Caption = "Equip Fuel Type"
        Me.colCmoResLiEqpFuelType.FieldName = "CmoResLiEqpFuelType"
        Me.colCmoResLiEqpFuelType.MinWidth = 23
        Me.colCmoResLiEqpFuelType.Name = "colCmoResLiEqpFuelType"
        Me.colCmoResLiEqpFuelType.OptionsColumn.AllowEdit = False
        Me.colCmoResLiEqpFuelType.Tag = "Eqp"
        Me.colCmoResLiEqpFuelType.Width = 87
        '
        'colCmoResLiEqpFuelCons
        '
        Me.colCmoResLiEqpFuelCons.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoResLiEqpFuelCons.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoResLiEqpFuelCons.Caption = "Fuel Consumption/HR"
        Me.colCmoResLiEqpFuelCons.FieldName = "CmoResLiEqpFuelCons"
        Me.colCmoResLiEqpFuelCons.MinWidth = 23
        Me.colCmoResLiEqpFuelCons.Name = "colCmoResLiEqpFuelCons"
        Me.colCmoResLiEqpFuelCons.OptionsColumn.AllowEdit = False
        Me.colCmoResLiEqpFuelCons.Tag = "Eqp"
        Me.colCmoResLiEqpFuelCons.Width = 87
        '
        'colCmoResLiEqpRepCost
        '
        Me.colCmoResLiEqpRepCost.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoResLiEqpRepCost.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoResLiEqpRepCost.Caption = "Eqp Repair Cost/HR"
        Me.colCmoResLiEqpRepCost.DisplayFormat.FormatString = "c2"
        Me.colCmoResLiEqpRepCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResLiEqpRepCost.FieldName = "CmoResLiEqpRepCost"
        Me.colCmoResLiEqpRepCost.MinWidth = 23
        Me.colCmoResLiEqpRepCost.Name = "colCmoResLiEqpRepCost"
        Me.colCmoResLiEqpRepCost.OptionsColumn.AllowEdit = False
        Me.colCmoResLiEqpRepCost.Tag = "Eqp"
        Me.colCmoResLiEqpRepCost.Width = 87
        '
        'colCmoResLiEqpMaintCost
        '
        Me.colCmoResLiEqpMaintCost.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoResLiEqpMaintCost.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoResLiEqpMaintCost.Caption = "Eqp Maint Cost/HR"
        Me.colCmoResLiEqpMaintCost.DisplayFormat.FormatString = "c2"
        Me.colCmoResLiEqpMaintCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResLiEqpMaintCost.FieldName = "CmoResLiEqpMaintCost"
        Me.colCmoResLiEqpMaintCost.MinWidth = 23
        Me.colCmoResLiEqpMaintCost.Name = "colCmoResLiEqpMaintCost"
        Me.colCmoResLiEqpMaintCost.OptionsColumn.AllowEdit = False
        Me.colCmoResLiEqpMaintCost.Tag = "Eqp"
        Me.colCmoResLiEqpMaintCost.Width = 87
        '
        'colCmoResLiEqpWearCost
        '
        Me.colCmoResLiEqpWearCost.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoResLiEqpWearCost.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoResLiEqpWearCost.Caption = "Eqp Wear Cost/HR"
        Me.colCmoResLiEqpWearCost.DisplayFormat.FormatString = "c2"
        Me.colCmoResLiEqpWearCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResLiEqpWearCost.FieldName = "CmoResLiEqpWearCost"
        Me.colCmoResLiEqpWearCost.MinWidth = 23
        Me.colCmoResLiEqpWearCost.Name = "colCmoResLiEqpWearCost"
        Me.colCmoResLiEqpWearCost.OptionsColumn.AllowEdit = False
        Me.colCmoResLiEqpWearCost.Tag = "Eqp"
        Me.colCmoResLiEqpWearCost.Width = 87
        '
        'colCmoCosAccId_Res
        '
        Me.colCmoCosAccId_Res.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosAccId_Res.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosAccId_Res.Caption = "Cost Account"
        Me.colCmoCosAccId_Res.FieldName = "CmoCosAccId"
        Me.colCmoCosAccId_Res.MinWidth = 23
        Me.colCmoCosAccId_Res.Name = "colCmoCosAccId_Res"
        Me.colCmoCosAccId_Res.OptionsColumn.ReadOnly = True
        Me.colCmoCosAccId_Res.Width = 87
        '
        'colCmoResLiEqpFuelConsTotal
        '
        Me.colCmoResLiEqpFuelConsTotal.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoResLiEqpFuelConsTotal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoResLiEqpFuelConsTotal.Caption = "Fuel Consumption Total"
        Me.colCmoResLiEqpFuelConsTotal.DisplayFormat.FormatString = "n2"
        Me.colCmoResLiEqpFuelConsTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResLiEqpFuelConsTotal.FieldName = "CmoResLiEqpFuelConsTotal"
        Me.colCmoResLiEqpFuelConsTotal.Name = "colCmoResLiEqpFuelConsTotal"
        Me.colCmoResLiEqpFuelConsTotal.OptionsColumn.ReadOnly = True
        '
        'colCmoResLiEqpFuelCost
        '
        Me.colCmoResLiEqpFuelCost.Caption = "Fuel Cost/HR"
        Me.colCmoResLiEqpFuelCost.DisplayFormat.FormatString = "c2"
        Me.colCmoResLiEqpFuelCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResLiEqpFuelCost.FieldName = "CmoResLiEqpFuelCost"
        Me.colCmoResLiEqpFuelCost.Name = "colCmoResLiEqpFuelCost"
        Me.colCmoResLiEqpFuelCost.OptionsColumn.AllowEdit = False
        Me.colCmoResLiEqpFuelCost.OptionsColumn.ReadOnly = True
        '
        'colAuditReason
        '
        Me.colAuditReason.Caption = "Audit Reason"
        Me.colAuditReason.FieldName = "AuditReason"
        Me.colAuditReason.Name = "colAuditReason"
        Me.colAuditReason.OptionsColumn.AllowEdit = False
        Me.colAuditReason.OptionsColumn.ReadOnly = True
        Me.colAuditReason.Visible = True
        Me.colAuditReason.VisibleIndex = 3
        Me.colAuditReason.Width = 200
        '
        'colCostItemDesc
        '
        Me.colCostItemDesc.Caption = "Work Task"
        Me.colCostItemDesc.FieldName = "CmoCosMaDe"
        Me.colCostItemDesc.Name = "colCostItemDesc"
        Me.colCostItemDesc.Visible = True
        Me.colCostItemDesc.VisibleIndex = 1
        Me.colCostItemDesc.Width = 482
        '
        'frmResourceAudit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1125, 675)
        Me.Controls.Add(Me.grcResourceAudit)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Me.Name = "frmResourceAudit"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmResourceAudit"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcResourceAudit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvResourceAudit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgResourceAudit As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrResourceAudit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcResourceAudit As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvResourceAudit As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoResMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaId_Res As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayId_Res As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResMaTy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResMaNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiEqpOwnCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiEqpFuelType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiEqpFuelCons As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiEqpRepCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiEqpMaintCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiEqpWearCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosAccId_Res As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResSequence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiEqpFuelConsTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiEqpFuelCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colCalculatedEqpRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAuditReason As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostItemDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
End Class
