<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class diaImportTemplate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaImportTemplate))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnOkDialog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancelDialog = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcImportTemplate = New DevExpress.XtraGrid.GridControl()
        Me.dgvImportTemplate = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmoPayCostLab_Cost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostEqp_Cost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostMat_Cost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostSub_Cost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostOth_Cost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSoftCostAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugLabUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugLabTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugEqpUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugEqpTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugMatUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugMatTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugSubUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugSubTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugOthUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugOthTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostQuoteMatUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostQuoteMatTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostQuoteSubUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostQuoteSubTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLibId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ1Um = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ2Um = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ3Um = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQtyHr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQtyDay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQtyMH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMHQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosDay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaHr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosPlugUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosPlug = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQuoteUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQuote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosSource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResLab = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLabCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosEqpCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResOth = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaCal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorMaId_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayId_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPaySt_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjPhaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccId_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqCnId_CmoCos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaSeq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosDiameter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosWidth = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosThickness = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag01 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag02 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag03 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag04 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag05 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag06 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag07 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag08 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag09 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTag10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosPriceUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosPriceTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMarkUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTdeId_Cos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSoftCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSoftCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSoftCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSoftCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSoftCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDirectCostUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDirectCostTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcImportTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvImportTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnOkDialog, Me.btnCancelDialog})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 3
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(1041, 209)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnOkDialog
        '
        Me.btnOkDialog.Caption = "OK"
        Me.btnOkDialog.Id = 1
        Me.btnOkDialog.ImageOptions.SvgImage = CType(resources.GetObject("btnOkDialog.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOkDialog.Name = "btnOkDialog"
        '
        'btnCancelDialog
        '
        Me.btnCancelDialog.Caption = "Cancel"
        Me.btnCancelDialog.Id = 2
        Me.btnCancelDialog.ImageOptions.SvgImage = CType(resources.GetObject("btnCancelDialog.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancelDialog.Name = "btnCancelDialog"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Home"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnOkDialog)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCancelDialog)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Dialog"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 520)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1041, 39)
        '
        'grcImportTemplate
        '
        Me.grcImportTemplate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcImportTemplate.Location = New System.Drawing.Point(0, 209)
        Me.grcImportTemplate.MainView = Me.dgvImportTemplate
        Me.grcImportTemplate.MenuManager = Me.RibbonControl
        Me.grcImportTemplate.Name = "grcImportTemplate"
        Me.grcImportTemplate.Size = New System.Drawing.Size(1041, 311)
        Me.grcImportTemplate.TabIndex = 2
        Me.grcImportTemplate.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvImportTemplate})
        '
        'dgvImportTemplate
        '
        Me.dgvImportTemplate.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.dgvImportTemplate.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvImportTemplate.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dgvImportTemplate.Appearance.Row.Options.UseFont = True
        Me.dgvImportTemplate.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoPayCostLab_Cost, Me.colCmoPayCostEqp_Cost, Me.colCmoPayCostMat_Cost, Me.colCmoPayCostSub_Cost, Me.colCmoPayCostOth_Cost, Me.colSoftCostAmount, Me.colCmoCostPlugLabUp, Me.colCmoCostPlugLabTot, Me.colCmoCostPlugEqpUp, Me.colCmoCostPlugEqpTot, Me.colCmoCostPlugMatUp, Me.colCmoCostPlugMatTot, Me.colCmoCostPlugSubUp, Me.colCmoCostPlugSubTot, Me.colCmoCostPlugOthUp, Me.colCmoCostPlugOthTot, Me.colCmoCostQuoteMatUp, Me.colCmoCostQuoteMatTot, Me.colCmoCostQuoteSubUp, Me.colCmoCostQuoteSubTot, Me.colCmoCosMaId, Me.colCmoCosLibId, Me.colCmoCosMaDe, Me.colCmoCosMaQ1, Me.colCmoCosMaQ1Um, Me.colCmoCosMaQ2, Me.colCmoCosMaQ2Um, Me.colCmoCosMaQ3, Me.colCmoCosMaQ3Um, Me.colCmoCosQtyHr, Me.colCmoCosQtyDay, Me.colCmoCosQtyMH, Me.colCmoCosMHQty, Me.colCmoCosDay, Me.colCmoCosMaHr, Me.colCmoCosResLabHr, Me.colCmoCosResUp, Me.colCmoCosPlugUp, Me.colCmoCosPlug, Me.colCmoCosQuoteUp, Me.colCmoCosQuote, Me.colCmoCosSource, Me.colCmoCosUp, Me.colCmoCosTot, Me.colCmoCosResTot, Me.colCmoCosResLab, Me.colCmoCosLabCount, Me.colCmoCosResEqp, Me.colCmoCosEqpCount, Me.colCmoCosResMat, Me.colCmoCosResSub, Me.colCmoCosResOth, Me.colCmoCosMaNo, Me.colCmoCosMaCal, Me.colPrjMaId_Cos, Me.colCorMaId_Cos, Me.colCmoPayId_Cos, Me.colCmoPaySt_Cos, Me.colPrjPhaId, Me.colAlvariaCrBy_Cos, Me.colAlvariaCrByDa_Cos, Me.colAlvariaMoBy_Cos, Me.colAlvariaMoByDa_Cos, Me.colCmoCosAccId_Cos, Me.colRfqCnId_CmoCos, Me.colCmoCosMaSeq, Me.colCmoCosDiameter, Me.colCmoCosWidth, Me.colCmoCosThickness, Me.colTag01, Me.colTag02, Me.colTag03, Me.colTag04, Me.colTag05, Me.colTag06, Me.colTag07, Me.colTag08, Me.colTag09, Me.colTag10, Me.colCmoCosPriceUp, Me.colCmoCosPriceTot, Me.colCmoCosMarkUp, Me.colTdeId_Cos, Me.colSoftCostLab, Me.colSoftCostMat, Me.colSoftCostEqp, Me.colSoftCostSub, Me.colSoftCostOth, Me.colDirectCostUnit, Me.colDirectCostTotal})
        Me.dgvImportTemplate.DetailHeight = 1500
        Me.dgvImportTemplate.GridControl = Me.grcImportTemplate
        Me.dgvImportTemplate.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoCosTot", Me.colCmoCosTot, "{0:c2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoCosMaHr", Me.colCmoCosMaHr, "{0:n2}")})
        Me.dgvImportTemplate.Name = "dgvImportTemplate"
        Me.dgvImportTemplate.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvImportTemplate.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvImportTemplate.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvImportTemplate.OptionsDetail.AutoZoomDetail = True
        Me.dgvImportTemplate.OptionsEditForm.EditFormColumnCount = 2
        Me.dgvImportTemplate.OptionsEditForm.PopupEditFormWidth = 600
        Me.dgvImportTemplate.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvImportTemplate.OptionsMenu.ShowFooterItem = True
        Me.dgvImportTemplate.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.dgvImportTemplate.OptionsSelection.MultiSelect = True
        Me.dgvImportTemplate.OptionsView.ColumnAutoWidth = False
        Me.dgvImportTemplate.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvImportTemplate.OptionsView.RowAutoHeight = True
        Me.dgvImportTemplate.OptionsView.ShowDetailButtons = False
        Me.dgvImportTemplate.OptionsView.ShowFooter = True
        Me.dgvImportTemplate.OptionsView.ShowGroupedColumns = True
        Me.dgvImportTemplate.OptionsView.ShowGroupPanel = False
        Me.dgvImportTemplate.OptionsView.ShowGroupPanelColumnsAsSingleRow = True
        Me.dgvImportTemplate.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.None
        Me.dgvImportTemplate.ViewCaption = "Work Tasks"
        '
        'colCmoPayCostLab_Cost
        '
        Me.colCmoPayCostLab_Cost.Caption = "Labor Cost"
        Me.colCmoPayCostLab_Cost.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostLab_Cost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostLab_Cost.FieldName = "CmoPayCostLab"
        Me.colCmoPayCostLab_Cost.MinWidth = 120
        Me.colCmoPayCostLab_Cost.Name = "colCmoPayCostLab_Cost"
        Me.colCmoPayCostLab_Cost.OptionsColumn.ReadOnly = True
        '
        'colCmoPayCostEqp_Cost
        '
        Me.colCmoPayCostEqp_Cost.Caption = "Equipment Cost"
        Me.colCmoPayCostEqp_Cost.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostEqp_Cost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostEqp_Cost.FieldName = "CmoPayCostEqp"
        Me.colCmoPayCostEqp_Cost.MinWidth = 120
        Me.colCmoPayCostEqp_Cost.Name = "colCmoPayCostEqp_Cost"
        Me.colCmoPayCostEqp_Cost.OptionsColumn.ReadOnly = True
        '
        'colCmoPayCostMat_Cost
        '
        Me.colCmoPayCostMat_Cost.Caption = "Material Cost"
        Me.colCmoPayCostMat_Cost.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostMat_Cost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostMat_Cost.FieldName = "CmoPayCostMat"
        Me.colCmoPayCostMat_Cost.MinWidth = 120
        Me.colCmoPayCostMat_Cost.Name = "colCmoPayCostMat_Cost"
        Me.colCmoPayCostMat_Cost.OptionsColumn.ReadOnly = True
        '
        'colCmoPayCostSub_Cost
        '
        Me.colCmoPayCostSub_Cost.Caption = "Sub Cost"
        Me.colCmoPayCostSub_Cost.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostSub_Cost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostSub_Cost.FieldName = "CmoPayCostSub"
        Me.colCmoPayCostSub_Cost.MinWidth = 120
        Me.colCmoPayCostSub_Cost.Name = "colCmoPayCostSub_Cost"
        Me.colCmoPayCostSub_Cost.OptionsColumn.ReadOnly = True
        '
        'colCmoPayCostOth_Cost
        '
        Me.colCmoPayCostOth_Cost.Caption = "Other Cost"
        Me.colCmoPayCostOth_Cost.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostOth_Cost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostOth_Cost.FieldName = "CmoPayCostOth"
        Me.colCmoPayCostOth_Cost.MinWidth = 120
        Me.colCmoPayCostOth_Cost.Name = "colCmoPayCostOth_Cost"
        Me.colCmoPayCostOth_Cost.OptionsColumn.ReadOnly = True
        '
        'colSoftCostAmount
        '
        Me.colSoftCostAmount.Caption = "Soft Cost"
        Me.colSoftCostAmount.DisplayFormat.FormatString = "c2"
        Me.colSoftCostAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSoftCostAmount.FieldName = "SoftCostAmount"
        Me.colSoftCostAmount.MinWidth = 120
        Me.colSoftCostAmount.Name = "colSoftCostAmount"
        Me.colSoftCostAmount.OptionsColumn.ReadOnly = True
        '
        'colCmoCostPlugLabUp
        '
        Me.colCmoCostPlugLabUp.Caption = "Plug Labor Unit"
        Me.colCmoCostPlugLabUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugLabUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugLabUp.FieldName = "CmoCostPlugLabUp"
        Me.colCmoCostPlugLabUp.MinWidth = 150
        Me.colCmoCostPlugLabUp.Name = "colCmoCostPlugLabUp"
        '
        'colCmoCostPlugLabTot
        '
        Me.colCmoCostPlugLabTot.Caption = "Plug Labor Total"
        Me.colCmoCostPlugLabTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugLabTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugLabTot.FieldName = "CmoCostPlugLabTot"
        Me.colCmoCostPlugLabTot.MinWidth = 125
        Me.colCmoCostPlugLabTot.Name = "colCmoCostPlugLabTot"
        '
        'colCmoCostPlugEqpUp
        '
        Me.colCmoCostPlugEqpUp.Caption = "Plug Equip Unit"
        Me.colCmoCostPlugEqpUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugEqpUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugEqpUp.FieldName = "CmoCostPlugEqpUp"
        Me.colCmoCostPlugEqpUp.MinWidth = 150
        Me.colCmoCostPlugEqpUp.Name = "colCmoCostPlugEqpUp"
        '
        'colCmoCostPlugEqpTot
        '
        Me.colCmoCostPlugEqpTot.Caption = "Plug Equip Total"
        Me.colCmoCostPlugEqpTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugEqpTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugEqpTot.FieldName = "CmoCostPlugEqpTot"
        Me.colCmoCostPlugEqpTot.MinWidth = 125
        Me.colCmoCostPlugEqpTot.Name = "colCmoCostPlugEqpTot"
        '
        'colCmoCostPlugMatUp
        '
        Me.colCmoCostPlugMatUp.Caption = "Plug Material Unit"
        Me.colCmoCostPlugMatUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugMatUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugMatUp.FieldName = "CmoCostPlugMatUp"
        Me.colCmoCostPlugMatUp.MinWidth = 150
        Me.colCmoCostPlugMatUp.Name = "colCmoCostPlugMatUp"
        '
        'colCmoCostPlugMatTot
        '
        Me.colCmoCostPlugMatTot.Caption = "Plug Material Total"
        Me.colCmoCostPlugMatTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugMatTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugMatTot.FieldName = "CmoCostPlugMatTot"
        Me.colCmoCostPlugMatTot.MinWidth = 125
        Me.colCmoCostPlugMatTot.Name = "colCmoCostPlugMatTot"
        '
        'colCmoCostPlugSubUp
        '
        Me.colCmoCostPlugSubUp.Caption = "Plug Sub Unit"
        Me.colCmoCostPlugSubUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugSubUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugSubUp.FieldName = "CmoCostPlugSubUp"
        Me.colCmoCostPlugSubUp.MinWidth = 150
        Me.colCmoCostPlugSubUp.Name = "colCmoCostPlugSubUp"
        Me.colCmoCostPlugSubUp.OptionsColumn.AllowMove = False
        Me.colCmoCostPlugSubUp.OptionsColumn.AllowShowHide = False
        Me.colCmoCostPlugSubUp.Visible = True
        Me.colCmoCostPlugSubUp.VisibleIndex = 5
        Me.colCmoCostPlugSubUp.Width = 150
        '
        'colCmoCostPlugSubTot
        '
        Me.colCmoCostPlugSubTot.Caption = "Plug Sub Total"
        Me.colCmoCostPlugSubTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugSubTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugSubTot.FieldName = "CmoCostPlugSubTot"
        Me.colCmoCostPlugSubTot.MinWidth = 125
        Me.colCmoCostPlugSubTot.Name = "colCmoCostPlugSubTot"
        '
        'colCmoCostPlugOthUp
        '
        Me.colCmoCostPlugOthUp.Caption = "Plug Other Unit"
        Me.colCmoCostPlugOthUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugOthUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugOthUp.FieldName = "CmoCostPlugOthUp"
        Me.colCmoCostPlugOthUp.MinWidth = 150
        Me.colCmoCostPlugOthUp.Name = "colCmoCostPlugOthUp"
        '
        'colCmoCostPlugOthTot
        '
        Me.colCmoCostPlugOthTot.Caption = "Plug Other Total"
        Me.colCmoCostPlugOthTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugOthTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugOthTot.FieldName = "CmoCostPlugOthTot"
        Me.colCmoCostPlugOthTot.MinWidth = 125
        Me.colCmoCostPlugOthTot.Name = "colCmoCostPlugOthTot"
        '
        'colCmoCostQuoteMatUp
        '
        Me.colCmoCostQuoteMatUp.Caption = "Quote Material Unit"
        Me.colCmoCostQuoteMatUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostQuoteMatUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostQuoteMatUp.FieldName = "CmoCostQuoteMatUp"
        Me.colCmoCostQuoteMatUp.Name = "colCmoCostQuoteMatUp"
        Me.colCmoCostQuoteMatUp.OptionsColumn.ReadOnly = True
        '
        'colCmoCostQuoteMatTot
        '
        Me.colCmoCostQuoteMatTot.Caption = "Quote Material Total"
        Me.colCmoCostQuoteMatTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostQuoteMatTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostQuoteMatTot.FieldName = "CmoCostQuoteMatTot"
        Me.colCmoCostQuoteMatTot.MinWidth = 125
        Me.colCmoCostQuoteMatTot.Name = "colCmoCostQuoteMatTot"
        Me.colCmoCostQuoteMatTot.OptionsColumn.ReadOnly = True
        '
        'colCmoCostQuoteSubUp
        '
        Me.colCmoCostQuoteSubUp.Caption = "Quote Sub Unit"
        Me.colCmoCostQuoteSubUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostQuoteSubUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostQuoteSubUp.FieldName = "CmoCostQuoteSubUp"
        Me.colCmoCostQuoteSubUp.Name = "colCmoCostQuoteSubUp"
        Me.colCmoCostQuoteSubUp.OptionsColumn.ReadOnly = True
        '
        'colCmoCostQuoteSubTot
        '
        Me.colCmoCostQuoteSubTot.Caption = "Quote Sub Total"
        Me.colCmoCostQuoteSubTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostQuoteSubTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostQuoteSubTot.FieldName = "CmoCostQuoteSubTot"
        Me.colCmoCostQuoteSubTot.MinWidth = 125
        Me.colCmoCostQuoteSubTot.Name = "colCmoCostQuoteSubTot"
        Me.colCmoCostQuoteSubTot.OptionsColumn.ReadOnly = True
        '
        'colCmoCosMaId
        '
        Me.colCmoCosMaId.Caption = "Cost Item Id"
        Me.colCmoCosMaId.FieldName = "CmoCosMaId"
        Me.colCmoCosMaId.MinWidth = 23
        Me.colCmoCosMaId.Name = "colCmoCosMaId"
        Me.colCmoCosMaId.OptionsColumn.AllowEdit = False
        Me.colCmoCosMaId.Width = 87
        '
        'colCmoCosLibId
        '
        Me.colCmoCosLibId.AppearanceCell.Options.UseTextOptions = True
        Me.colCmoCosLibId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosLibId.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosLibId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosLibId.Caption = "Library Id"
        Me.colCmoCosLibId.FieldName = "CmoCosLibId"
        Me.colCmoCosLibId.MinWidth = 23
        Me.colCmoCosLibId.Name = "colCmoCosLibId"
        Me.colCmoCosLibId.OptionsColumn.AllowMove = False
        Me.colCmoCosLibId.OptionsColumn.AllowShowHide = False
        Me.colCmoCosLibId.Visible = True
        Me.colCmoCosLibId.VisibleIndex = 1
        Me.colCmoCosLibId.Width = 135
        '
        'colCmoCosMaDe
        '
        Me.colCmoCosMaDe.Caption = "Description"
        Me.colCmoCosMaDe.FieldName = "CmoCosMaDe"
        Me.colCmoCosMaDe.MinWidth = 23
        Me.colCmoCosMaDe.Name = "colCmoCosMaDe"
        Me.colCmoCosMaDe.OptionsColumn.AllowMove = False
        Me.colCmoCosMaDe.OptionsColumn.AllowShowHide = False
        Me.colCmoCosMaDe.Visible = True
        Me.colCmoCosMaDe.VisibleIndex = 2
        Me.colCmoCosMaDe.Width = 350
        '
        'colCmoCosMaQ1
        '
        Me.colCmoCosMaQ1.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaQ1.Caption = "Qty"
        Me.colCmoCosMaQ1.DisplayFormat.FormatString = "n4"
        Me.colCmoCosMaQ1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMaQ1.FieldName = "CmoCosMaQ1"
        Me.colCmoCosMaQ1.MinWidth = 23
        Me.colCmoCosMaQ1.Name = "colCmoCosMaQ1"
        Me.colCmoCosMaQ1.OptionsColumn.AllowMove = False
        Me.colCmoCosMaQ1.OptionsColumn.AllowShowHide = False
        Me.colCmoCosMaQ1.Visible = True
        Me.colCmoCosMaQ1.VisibleIndex = 3
        Me.colCmoCosMaQ1.Width = 145
        '
        'colCmoCosMaQ1Um
        '
        Me.colCmoCosMaQ1Um.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ1Um.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaQ1Um.Caption = "UM"
        Me.colCmoCosMaQ1Um.FieldName = "CmoCosMaQ1Um"
        Me.colCmoCosMaQ1Um.MinWidth = 23
        Me.colCmoCosMaQ1Um.Name = "colCmoCosMaQ1Um"
        Me.colCmoCosMaQ1Um.OptionsColumn.AllowMove = False
        Me.colCmoCosMaQ1Um.OptionsColumn.AllowShowHide = False
        Me.colCmoCosMaQ1Um.Visible = True
        Me.colCmoCosMaQ1Um.VisibleIndex = 4
        Me.colCmoCosMaQ1Um.Width = 80
        '
        'colCmoCosMaQ2
        '
        Me.colCmoCosMaQ2.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaQ2.Caption = "Alt Qty"
        Me.colCmoCosMaQ2.DisplayFormat.FormatString = "n4"
        Me.colCmoCosMaQ2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMaQ2.FieldName = "CmoCosMaQ2"
        Me.colCmoCosMaQ2.MinWidth = 23
        Me.colCmoCosMaQ2.Name = "colCmoCosMaQ2"
        Me.colCmoCosMaQ2.Width = 87
        '
        'colCmoCosMaQ2Um
        '
        Me.colCmoCosMaQ2Um.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ2Um.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaQ2Um.Caption = "Alt Qty UM"
        Me.colCmoCosMaQ2Um.FieldName = "CmoCosMaQ2Um"
        Me.colCmoCosMaQ2Um.MinWidth = 23
        Me.colCmoCosMaQ2Um.Name = "colCmoCosMaQ2Um"
        Me.colCmoCosMaQ2Um.Width = 87
        '
        'colCmoCosMaQ3
        '
        Me.colCmoCosMaQ3.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaQ3.Caption = "Secondary Qty"
        Me.colCmoCosMaQ3.DisplayFormat.FormatString = "n4"
        Me.colCmoCosMaQ3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMaQ3.FieldName = "CmoCosMaQ3"
        Me.colCmoCosMaQ3.MinWidth = 23
        Me.colCmoCosMaQ3.Name = "colCmoCosMaQ3"
        Me.colCmoCosMaQ3.Width = 87
        '
        'colCmoCosMaQ3Um
        '
        Me.colCmoCosMaQ3Um.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ3Um.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaQ3Um.Caption = "Sec Qty UM"
        Me.colCmoCosMaQ3Um.FieldName = "CmoCosMaQ3Um"
        Me.colCmoCosMaQ3Um.MinWidth = 23
        Me.colCmoCosMaQ3Um.Name = "colCmoCosMaQ3Um"
        Me.colCmoCosMaQ3Um.Width = 87
        '
        'colCmoCosQtyHr
        '
        Me.colCmoCosQtyHr.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQtyHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosQtyHr.Caption = "Qty/HR"
        Me.colCmoCosQtyHr.DisplayFormat.FormatString = "n2"
        Me.colCmoCosQtyHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQtyHr.FieldName = "CmoCosQtyHr"
        Me.colCmoCosQtyHr.MinWidth = 23
        Me.colCmoCosQtyHr.Name = "colCmoCosQtyHr"
        Me.colCmoCosQtyHr.Width = 87
        '
        'colCmoCosQtyDay
        '
        Me.colCmoCosQtyDay.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQtyDay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosQtyDay.Caption = "Qty/Day"
        Me.colCmoCosQtyDay.DisplayFormat.FormatString = "n2"
        Me.colCmoCosQtyDay.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQtyDay.FieldName = "CmoCosQtyDay"
        Me.colCmoCosQtyDay.MinWidth = 23
        Me.colCmoCosQtyDay.Name = "colCmoCosQtyDay"
        Me.colCmoCosQtyDay.Width = 87
        '
        'colCmoCosQtyMH
        '
        Me.colCmoCosQtyMH.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQtyMH.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosQtyMH.Caption = "Qty/MH"
        Me.colCmoCosQtyMH.DisplayFormat.FormatString = "n4"
        Me.colCmoCosQtyMH.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQtyMH.FieldName = "CmoCosQtyMH"
        Me.colCmoCosQtyMH.MinWidth = 23
        Me.colCmoCosQtyMH.Name = "colCmoCosQtyMH"
        Me.colCmoCosQtyMH.Width = 87
        '
        'colCmoCosMHQty
        '
        Me.colCmoCosMHQty.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMHQty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMHQty.Caption = "MH/Qty"
        Me.colCmoCosMHQty.DisplayFormat.FormatString = "n4"
        Me.colCmoCosMHQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMHQty.FieldName = "CmoCosMHQty"
        Me.colCmoCosMHQty.MinWidth = 23
        Me.colCmoCosMHQty.Name = "colCmoCosMHQty"
        Me.colCmoCosMHQty.Width = 87
        '
        'colCmoCosDay
        '
        Me.colCmoCosDay.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosDay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosDay.Caption = "Days"
        Me.colCmoCosDay.DisplayFormat.FormatString = "n2"
        Me.colCmoCosDay.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosDay.FieldName = "CmoCosDay"
        Me.colCmoCosDay.MinWidth = 23
        Me.colCmoCosDay.Name = "colCmoCosDay"
        Me.colCmoCosDay.Width = 87
        '
        'colCmoCosMaHr
        '
        Me.colCmoCosMaHr.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaHr.Caption = "Hours"
        Me.colCmoCosMaHr.DisplayFormat.FormatString = "n4"
        Me.colCmoCosMaHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMaHr.FieldName = "CmoCosMaHr"
        Me.colCmoCosMaHr.MinWidth = 23
        Me.colCmoCosMaHr.Name = "colCmoCosMaHr"
        Me.colCmoCosMaHr.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoCosMaHr", "{0:n4}")})
        Me.colCmoCosMaHr.Width = 87
        '
        'colCmoCosResLabHr
        '
        Me.colCmoCosResLabHr.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResLabHr.Caption = "Man Hours"
        Me.colCmoCosResLabHr.DisplayFormat.FormatString = "n4"
        Me.colCmoCosResLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResLabHr.FieldName = "CmoCosResLabHr"
        Me.colCmoCosResLabHr.MinWidth = 23
        Me.colCmoCosResLabHr.Name = "colCmoCosResLabHr"
        Me.colCmoCosResLabHr.OptionsColumn.ReadOnly = True
        Me.colCmoCosResLabHr.Width = 87
        '
        'colCmoCosResUp
        '
        Me.colCmoCosResUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResUp.Caption = "Resources Unit"
        Me.colCmoCosResUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResUp.FieldName = "CmoCosResUp"
        Me.colCmoCosResUp.MinWidth = 23
        Me.colCmoCosResUp.Name = "colCmoCosResUp"
        Me.colCmoCosResUp.OptionsColumn.AllowEdit = False
        Me.colCmoCosResUp.OptionsColumn.ReadOnly = True
        Me.colCmoCosResUp.Width = 87
        '
        'colCmoCosPlugUp
        '
        Me.colCmoCosPlugUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosPlugUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosPlugUp.Caption = "Plug Unit"
        Me.colCmoCosPlugUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosPlugUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosPlugUp.FieldName = "CmoCosPlugUp"
        Me.colCmoCosPlugUp.MinWidth = 23
        Me.colCmoCosPlugUp.Name = "colCmoCosPlugUp"
        Me.colCmoCosPlugUp.OptionsColumn.AllowEdit = False
        Me.colCmoCosPlugUp.Width = 87
        '
        'colCmoCosPlug
        '
        Me.colCmoCosPlug.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosPlug.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosPlug.Caption = "Plug Total"
        Me.colCmoCosPlug.DisplayFormat.FormatString = "c2"
        Me.colCmoCosPlug.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosPlug.FieldName = "CmoCosPlug"
        Me.colCmoCosPlug.MinWidth = 125
        Me.colCmoCosPlug.Name = "colCmoCosPlug"
        Me.colCmoCosPlug.OptionsColumn.AllowEdit = False
        Me.colCmoCosPlug.Width = 87
        '
        'colCmoCosQuoteUp
        '
        Me.colCmoCosQuoteUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQuoteUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosQuoteUp.Caption = "Quote Unit"
        Me.colCmoCosQuoteUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosQuoteUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQuoteUp.FieldName = "CmoCosQuoteUp"
        Me.colCmoCosQuoteUp.MinWidth = 23
        Me.colCmoCosQuoteUp.Name = "colCmoCosQuoteUp"
        Me.colCmoCosQuoteUp.OptionsColumn.AllowEdit = False
        Me.colCmoCosQuoteUp.OptionsColumn.ReadOnly = True
        Me.colCmoCosQuoteUp.Width = 87
        '
        'colCmoCosQuote
        '
        Me.colCmoCosQuote.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQuote.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosQuote.Caption = "Quote Total"
        Me.colCmoCosQuote.DisplayFormat.FormatString = "c2"
        Me.colCmoCosQuote.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQuote.FieldName = "CmoCosQuote"
        Me.colCmoCosQuote.MinWidth = 125
        Me.colCmoCosQuote.Name = "colCmoCosQuote"
        Me.colCmoCosQuote.OptionsColumn.AllowEdit = False
        Me.colCmoCosQuote.OptionsColumn.ReadOnly = True
        Me.colCmoCosQuote.Width = 87
        '
        'colCmoCosSource
        '
        Me.colCmoCosSource.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosSource.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosSource.Caption = "Cost Source"
        Me.colCmoCosSource.FieldName = "CmoCosSource"
        Me.colCmoCosSource.MinWidth = 23
        Me.colCmoCosSource.Name = "colCmoCosSource"
        Me.colCmoCosSource.Width = 87
        '
        'colCmoCosUp
        '
        Me.colCmoCosUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosUp.Caption = "Unit"
        Me.colCmoCosUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosUp.FieldName = "CmoCosUp"
        Me.colCmoCosUp.MinWidth = 23
        Me.colCmoCosUp.Name = "colCmoCosUp"
        Me.colCmoCosUp.OptionsColumn.AllowEdit = False
        Me.colCmoCosUp.Width = 126
        '
        'colCmoCosTot
        '
        Me.colCmoCosTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosTot.Caption = "Total"
        Me.colCmoCosTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCosTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosTot.FieldName = "CmoCosTot"
        Me.colCmoCosTot.MinWidth = 125
        Me.colCmoCosTot.Name = "colCmoCosTot"
        Me.colCmoCosTot.OptionsColumn.AllowEdit = False
        Me.colCmoCosTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoCosTot", "{0:c2}")})
        Me.colCmoCosTot.Width = 134
        '
        'colCmoCosResTot
        '
        Me.colCmoCosResTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResTot.Caption = "Resources Total"
        Me.colCmoCosResTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResTot.FieldName = "CmoCosResTot"
        Me.colCmoCosResTot.MinWidth = 125
        Me.colCmoCosResTot.Name = "colCmoCosResTot"
        Me.colCmoCosResTot.OptionsColumn.AllowEdit = False
        Me.colCmoCosResTot.OptionsColumn.ReadOnly = True
        Me.colCmoCosResTot.Width = 87
        '
        'colCmoCosResLab
        '
        Me.colCmoCosResLab.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResLab.Caption = "Resource Labor Total"
        Me.colCmoCosResLab.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResLab.FieldName = "CmoCosResLab"
        Me.colCmoCosResLab.MinWidth = 125
        Me.colCmoCosResLab.Name = "colCmoCosResLab"
        Me.colCmoCosResLab.OptionsColumn.AllowEdit = False
        Me.colCmoCosResLab.Width = 125
        '
        'colCmoCosLabCount
        '
        Me.colCmoCosLabCount.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosLabCount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosLabCount.Caption = "Labor Count"
        Me.colCmoCosLabCount.DisplayFormat.FormatString = "n2"
        Me.colCmoCosLabCount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosLabCount.FieldName = "CmoCosLabCount"
        Me.colCmoCosLabCount.MinWidth = 23
        Me.colCmoCosLabCount.Name = "colCmoCosLabCount"
        Me.colCmoCosLabCount.OptionsColumn.AllowEdit = False
        Me.colCmoCosLabCount.Width = 87
        '
        'colCmoCosResEqp
        '
        Me.colCmoCosResEqp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResEqp.Caption = "Resource Equipment Total"
        Me.colCmoCosResEqp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResEqp.FieldName = "CmoCosResEqp"
        Me.colCmoCosResEqp.MinWidth = 125
        Me.colCmoCosResEqp.Name = "colCmoCosResEqp"
        Me.colCmoCosResEqp.OptionsColumn.AllowEdit = False
        Me.colCmoCosResEqp.Width = 125
        '
        'colCmoCosEqpCount
        '
        Me.colCmoCosEqpCount.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosEqpCount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosEqpCount.Caption = "Eqp Count"
        Me.colCmoCosEqpCount.DisplayFormat.FormatString = "n2"
        Me.colCmoCosEqpCount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosEqpCount.FieldName = "CmoCosEqpCount"
        Me.colCmoCosEqpCount.MinWidth = 23
        Me.colCmoCosEqpCount.Name = "colCmoCosEqpCount"
        Me.colCmoCosEqpCount.OptionsColumn.AllowEdit = False
        Me.colCmoCosEqpCount.Width = 87
        '
        'colCmoCosResMat
        '
        Me.colCmoCosResMat.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResMat.Caption = "Resource Materials Total"
        Me.colCmoCosResMat.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResMat.FieldName = "CmoCosResMat"
        Me.colCmoCosResMat.MinWidth = 125
        Me.colCmoCosResMat.Name = "colCmoCosResMat"
        Me.colCmoCosResMat.OptionsColumn.AllowEdit = False
        Me.colCmoCosResMat.Width = 125
        '
        'colCmoCosResSub
        '
        Me.colCmoCosResSub.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResSub.Caption = "Resource Subcontract Total"
        Me.colCmoCosResSub.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResSub.FieldName = "CmoCosResSub"
        Me.colCmoCosResSub.MinWidth = 125
        Me.colCmoCosResSub.Name = "colCmoCosResSub"
        Me.colCmoCosResSub.OptionsColumn.AllowEdit = False
        Me.colCmoCosResSub.Width = 125
        '
        'colCmoCosResOth
        '
        Me.colCmoCosResOth.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResOth.Caption = "Resource Other Total"
        Me.colCmoCosResOth.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResOth.FieldName = "CmoCosResOth"
        Me.colCmoCosResOth.MinWidth = 125
        Me.colCmoCosResOth.Name = "colCmoCosResOth"
        Me.colCmoCosResOth.OptionsColumn.AllowEdit = False
        Me.colCmoCosResOth.Width = 125
        '
        'colCmoCosMaNo
        '
        Me.colCmoCosMaNo.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaNo.Caption = "Notes"
        Me.colCmoCosMaNo.FieldName = "CmoCosMaNo"
        Me.colCmoCosMaNo.MinWidth = 23
        Me.colCmoCosMaNo.Name = "colCmoCosMaNo"
        Me.colCmoCosMaNo.OptionsColumn.AllowMove = False
        Me.colCmoCosMaNo.OptionsColumn.AllowShowHide = False
        Me.colCmoCosMaNo.Visible = True
        Me.colCmoCosMaNo.VisibleIndex = 7
        Me.colCmoCosMaNo.Width = 87
        '
        'colCmoCosMaCal
        '
        Me.colCmoCosMaCal.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaCal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaCal.Caption = "Calendar"
        Me.colCmoCosMaCal.FieldName = "CmoCosMaCal"
        Me.colCmoCosMaCal.MinWidth = 23
        Me.colCmoCosMaCal.Name = "colCmoCosMaCal"
        Me.colCmoCosMaCal.Width = 87
        '
        'colPrjMaId_Cos
        '
        Me.colPrjMaId_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaId_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaId_Cos.Caption = "Project"
        Me.colPrjMaId_Cos.FieldName = "PrjMaId"
        Me.colPrjMaId_Cos.MinWidth = 23
        Me.colPrjMaId_Cos.Name = "colPrjMaId_Cos"
        Me.colPrjMaId_Cos.OptionsColumn.AllowEdit = False
        Me.colPrjMaId_Cos.Width = 87
        '
        'colCorMaId_Cos
        '
        Me.colCorMaId_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colCorMaId_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCorMaId_Cos.Caption = "Work Order"
        Me.colCorMaId_Cos.FieldName = "CorMaId"
        Me.colCorMaId_Cos.MinWidth = 23
        Me.colCorMaId_Cos.Name = "colCorMaId_Cos"
        Me.colCorMaId_Cos.OptionsColumn.AllowEdit = False
        Me.colCorMaId_Cos.Width = 87
        '
        'colCmoPayId_Cos
        '
        Me.colCmoPayId_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayId_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayId_Cos.Caption = "Pay Item Id"
        Me.colCmoPayId_Cos.FieldName = "CmoPayId"
        Me.colCmoPayId_Cos.MinWidth = 23
        Me.colCmoPayId_Cos.Name = "colCmoPayId_Cos"
        Me.colCmoPayId_Cos.OptionsColumn.AllowEdit = False
        Me.colCmoPayId_Cos.Width = 87
        '
        'colCmoPaySt_Cos
        '
        Me.colCmoPaySt_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPaySt_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPaySt_Cos.Caption = "Pay Item Status"
        Me.colCmoPaySt_Cos.FieldName = "CmoPaySt"
        Me.colCmoPaySt_Cos.MinWidth = 23
        Me.colCmoPaySt_Cos.Name = "colCmoPaySt_Cos"
        Me.colCmoPaySt_Cos.OptionsColumn.AllowEdit = False
        Me.colCmoPaySt_Cos.Width = 87
        '
        'colPrjPhaId
        '
        Me.colPrjPhaId.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjPhaId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjPhaId.Caption = "Phase"
        Me.colPrjPhaId.FieldName = "PrjPhaId"
        Me.colPrjPhaId.MinWidth = 23
        Me.colPrjPhaId.Name = "colPrjPhaId"
        Me.colPrjPhaId.OptionsColumn.AllowEdit = False
        Me.colPrjPhaId.Width = 87
        '
        'colAlvariaCrBy_Cos
        '
        Me.colAlvariaCrBy_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaCrBy_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaCrBy_Cos.Caption = "Created By"
        Me.colAlvariaCrBy_Cos.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_Cos.MinWidth = 23
        Me.colAlvariaCrBy_Cos.Name = "colAlvariaCrBy_Cos"
        Me.colAlvariaCrBy_Cos.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrBy_Cos.OptionsColumn.ReadOnly = True
        Me.colAlvariaCrBy_Cos.Width = 87
        '
        'colAlvariaCrByDa_Cos
        '
        Me.colAlvariaCrByDa_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaCrByDa_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaCrByDa_Cos.Caption = "Created Date"
        Me.colAlvariaCrByDa_Cos.DisplayFormat.FormatString = "G"
        Me.colAlvariaCrByDa_Cos.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaCrByDa_Cos.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_Cos.MinWidth = 23
        Me.colAlvariaCrByDa_Cos.Name = "colAlvariaCrByDa_Cos"
        Me.colAlvariaCrByDa_Cos.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrByDa_Cos.OptionsColumn.ReadOnly = True
        Me.colAlvariaCrByDa_Cos.Width = 87
        '
        'colAlvariaMoBy_Cos
        '
        Me.colAlvariaMoBy_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaMoBy_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaMoBy_Cos.Caption = "Modified By"
        Me.colAlvariaMoBy_Cos.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Cos.MinWidth = 23
        Me.colAlvariaMoBy_Cos.Name = "colAlvariaMoBy_Cos"
        Me.colAlvariaMoBy_Cos.OptionsColumn.AllowEdit = False
        Me.colAlvariaMoBy_Cos.OptionsColumn.ReadOnly = True
        Me.colAlvariaMoBy_Cos.Width = 87
        '
        'colAlvariaMoByDa_Cos
        '
        Me.colAlvariaMoByDa_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaMoByDa_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaMoByDa_Cos.Caption = "Modified Date"
        Me.colAlvariaMoByDa_Cos.DisplayFormat.FormatString = "G"
        Me.colAlvariaMoByDa_Cos.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaMoByDa_Cos.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_Cos.MinWidth = 23
        Me.colAlvariaMoByDa_Cos.Name = "colAlvariaMoByDa_Cos"
        Me.colAlvariaMoByDa_Cos.OptionsColumn.AllowEdit = False
        Me.colAlvariaMoByDa_Cos.OptionsColumn.ReadOnly = True
        Me.colAlvariaMoByDa_Cos.Width = 87
        '
        'colCmoCosAccId_Cos
        '
        Me.colCmoCosAccId_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosAccId_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosAccId_Cos.Caption = "Cost Account"
        Me.colCmoCosAccId_Cos.FieldName = "CmoCosAccId"
        Me.colCmoCosAccId_Cos.MinWidth = 23
        Me.colCmoCosAccId_Cos.Name = "colCmoCosAccId_Cos"
        Me.colCmoCosAccId_Cos.OptionsColumn.ReadOnly = True
        Me.colCmoCosAccId_Cos.Width = 87
        '
        'colRfqCnId_CmoCos
        '
        Me.colRfqCnId_CmoCos.Caption = "Vendor"
        Me.colRfqCnId_CmoCos.FieldName = "RfqCnId"
        Me.colRfqCnId_CmoCos.Name = "colRfqCnId_CmoCos"
        Me.colRfqCnId_CmoCos.OptionsColumn.AllowEdit = False
        '
        'colCmoCosMaSeq
        '
        Me.colCmoCosMaSeq.Caption = "Sequence"
        Me.colCmoCosMaSeq.FieldName = "CmoCosMaSeq"
        Me.colCmoCosMaSeq.Name = "colCmoCosMaSeq"
        Me.colCmoCosMaSeq.Visible = True
        Me.colCmoCosMaSeq.VisibleIndex = 0
        Me.colCmoCosMaSeq.Width = 111
        '
        'colCmoCosDiameter
        '
        Me.colCmoCosDiameter.Caption = "Diameter"
        Me.colCmoCosDiameter.FieldName = "CmoCosDiameter"
        Me.colCmoCosDiameter.Name = "colCmoCosDiameter"
        '
        'colCmoCosWidth
        '
        Me.colCmoCosWidth.Caption = "Width"
        Me.colCmoCosWidth.FieldName = "CmoCosWidth"
        Me.colCmoCosWidth.Name = "colCmoCosWidth"
        '
        'colCmoCosThickness
        '
        Me.colCmoCosThickness.Caption = "Thickness"
        Me.colCmoCosThickness.FieldName = "CmoCosThickness"
        Me.colCmoCosThickness.Name = "colCmoCosThickness"
        '
        'colTag01
        '
        Me.colTag01.Caption = "Tag 01"
        Me.colTag01.FieldName = "Tag01"
        Me.colTag01.Name = "colTag01"
        '
        'colTag02
        '
        Me.colTag02.Caption = "Tag 02"
        Me.colTag02.FieldName = "Tag02"
        Me.colTag02.Name = "colTag02"
        '
        'colTag03
        '
        Me.colTag03.Caption = "Tag 03"
        Me.colTag03.FieldName = "Tag03"
        Me.colTag03.Name = "colTag03"
        '
        'colTag04
        '
        Me.colTag04.Caption = "Tag 04"
        Me.colTag04.FieldName = "Tag04"
        Me.colTag04.Name = "colTag04"
        '
        'colTag05
        '
        Me.colTag05.Caption = "Tag 05"
        Me.colTag05.FieldName = "Tag05"
        Me.colTag05.Name = "colTag05"
        '
        'colTag06
        '
        Me.colTag06.Caption = "Tag 06"
        Me.colTag06.FieldName = "Tag06"
        Me.colTag06.Name = "colTag06"
        '
        'colTag07
        '
        Me.colTag07.Caption = "Tag 07"
        Me.colTag07.FieldName = "Tag07"
        Me.colTag07.Name = "colTag07"
        '
        'colTag08
        '
        Me.colTag08.Caption = "Tag 08"
        Me.colTag08.FieldName = "Tag08"
        Me.colTag08.Name = "colTag08"
        '
        'colTag09
        '
        Me.colTag09.Caption = "Tag 09"
        Me.colTag09.FieldName = "Tag09"
        Me.colTag09.Name = "colTag09"
        '
        'colTag10
        '
        Me.colTag10.Caption = "Tag 10"
        Me.colTag10.FieldName = "Tag10"
        Me.colTag10.Name = "colTag10"
        '
        'colCmoCosPriceUp
        '
        Me.colCmoCosPriceUp.Caption = "Unit Price"
        Me.colCmoCosPriceUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosPriceUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosPriceUp.FieldName = "CmoCosPriceUp"
        Me.colCmoCosPriceUp.Name = "colCmoCosPriceUp"
        '
        'colCmoCosPriceTot
        '
        Me.colCmoCosPriceTot.Caption = "Total Price"
        Me.colCmoCosPriceTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCosPriceTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosPriceTot.FieldName = "CmoCosPriceTot"
        Me.colCmoCosPriceTot.MinWidth = 125
        Me.colCmoCosPriceTot.Name = "colCmoCosPriceTot"
        '
        'colCmoCosMarkUp
        '
        Me.colCmoCosMarkUp.Caption = "Markup"
        Me.colCmoCosMarkUp.DisplayFormat.FormatString = "n2"
        Me.colCmoCosMarkUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMarkUp.FieldName = "CmoCosMarkUp"
        Me.colCmoCosMarkUp.Name = "colCmoCosMarkUp"
        '
        'colTdeId_Cos
        '
        Me.colTdeId_Cos.Caption = "Trade"
        Me.colTdeId_Cos.FieldName = "TdeId"
        Me.colTdeId_Cos.Name = "colTdeId_Cos"
        Me.colTdeId_Cos.Visible = True
        Me.colTdeId_Cos.VisibleIndex = 6
        '
        'colSoftCostLab
        '
        Me.colSoftCostLab.Caption = "Labor Soft Cost"
        Me.colSoftCostLab.DisplayFormat.FormatString = "c2"
        Me.colSoftCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSoftCostLab.FieldName = "SoftCostLab"
        Me.colSoftCostLab.MinWidth = 125
        Me.colSoftCostLab.Name = "colSoftCostLab"
        Me.colSoftCostLab.OptionsColumn.ReadOnly = True
        '
        'colSoftCostMat
        '
        Me.colSoftCostMat.Caption = "Material Soft Cost"
        Me.colSoftCostMat.DisplayFormat.FormatString = "c2"
        Me.colSoftCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSoftCostMat.FieldName = "SoftCostMat"
        Me.colSoftCostMat.MinWidth = 125
        Me.colSoftCostMat.Name = "colSoftCostMat"
        Me.colSoftCostMat.OptionsColumn.ReadOnly = True
        '
        'colSoftCostEqp
        '
        Me.colSoftCostEqp.Caption = "Equip Soft Cost"
        Me.colSoftCostEqp.DisplayFormat.FormatString = "c2"
        Me.colSoftCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSoftCostEqp.FieldName = "SoftCostEqp"
        Me.colSoftCostEqp.MinWidth = 125
        Me.colSoftCostEqp.Name = "colSoftCostEqp"
        Me.colSoftCostEqp.OptionsColumn.ReadOnly = True
        '
        'colSoftCostSub
        '
        Me.colSoftCostSub.Caption = "Sub Soft Cost"
        Me.colSoftCostSub.DisplayFormat.FormatString = "c2"
        Me.colSoftCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSoftCostSub.FieldName = "SoftCostSub"
        Me.colSoftCostSub.MinWidth = 125
        Me.colSoftCostSub.Name = "colSoftCostSub"
        Me.colSoftCostSub.OptionsColumn.ReadOnly = True
        '
        'colSoftCostOth
        '
        Me.colSoftCostOth.Caption = "Other Soft Cost"
        Me.colSoftCostOth.DisplayFormat.FormatString = "c2"
        Me.colSoftCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSoftCostOth.FieldName = "SoftCostOth"
        Me.colSoftCostOth.MinWidth = 125
        Me.colSoftCostOth.Name = "colSoftCostOth"
        Me.colSoftCostOth.OptionsColumn.ReadOnly = True
        '
        'colDirectCostUnit
        '
        Me.colDirectCostUnit.Caption = "Direct Cost Unit"
        Me.colDirectCostUnit.DisplayFormat.FormatString = "c2"
        Me.colDirectCostUnit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDirectCostUnit.FieldName = "DirectCostUnit"
        Me.colDirectCostUnit.Name = "colDirectCostUnit"
        Me.colDirectCostUnit.OptionsColumn.ReadOnly = True
        Me.colDirectCostUnit.Width = 125
        '
        'colDirectCostTotal
        '
        Me.colDirectCostTotal.Caption = "Direct Cost Total"
        Me.colDirectCostTotal.DisplayFormat.FormatString = "c2"
        Me.colDirectCostTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDirectCostTotal.FieldName = "DirectCostTotal"
        Me.colDirectCostTotal.Name = "colDirectCostTotal"
        Me.colDirectCostTotal.OptionsColumn.ReadOnly = True
        Me.colDirectCostTotal.Width = 125
        '
        'diaImportTemplate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1041, 559)
        Me.Controls.Add(Me.grcImportTemplate)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Me.Name = "diaImportTemplate"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "diaImportTemplate"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcImportTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvImportTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents btnOkDialog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancelDialog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents grcImportTemplate As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvImportTemplate As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoPayCostLab_Cost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostEqp_Cost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostMat_Cost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostSub_Cost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostOth_Cost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSoftCostAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugLabUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugLabTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugEqpUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugEqpTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugMatUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugMatTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugSubUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugSubTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugOthUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugOthTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostQuoteMatUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostQuoteMatTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostQuoteSubUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostQuoteSubTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLibId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ1Um As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ2Um As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ3Um As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQtyHr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQtyDay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQtyMH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMHQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosDay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaHr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResLabHr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosPlugUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosPlug As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQuoteUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQuote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosSource As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResLab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLabCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResEqp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosEqpCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResOth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaCal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId_Cos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaId_Cos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayId_Cos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPaySt_Cos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPhaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy_Cos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa_Cos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy_Cos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa_Cos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosAccId_Cos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqCnId_CmoCos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaSeq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosDiameter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosWidth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosThickness As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTag01 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTag02 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTag03 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTag04 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTag05 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTag06 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTag07 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTag08 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTag09 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTag10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosPriceUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosPriceTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMarkUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTdeId_Cos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSoftCostLab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSoftCostMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSoftCostEqp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSoftCostSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSoftCostOth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDirectCostUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDirectCostTotal As DevExpress.XtraGrid.Columns.GridColumn
End Class
