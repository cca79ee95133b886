<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCostItemHistory
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
        <System.Diagnostics.DebuggerStepThrough()>
        Private Sub InitializeComponent()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCostItemHistory))
        Me.dgvResource = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRfqMaCnId_CmoRes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaId_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaCosLib = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorMaId_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayId_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPaySt_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayFactor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResManHr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResQtyBilled = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaId_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteAward_Resource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaCl = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaTy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaDefDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpOwnCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpFuelType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpFuelCons = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpRepCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpMaintCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpWearCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccId_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResSequence = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiEqpFuelConsTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcCostItem = New DevExpress.XtraGrid.GridControl()
        Me.dgvQuotes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAddCoCnId_CmoCos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteMaUp_CmoCos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteMaTot_CmoCos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteAward_CmoCos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteNo_CmoCos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgvCostItem = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmoCostPlugLabUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugEqpUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugMatUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugSubUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugOthUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostQuoteMatUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostQuoteSubUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLibId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ1Um = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQtyHr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQtyDay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQtyMH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMHQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosPlugUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQuoteUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosSource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLabCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosEqpCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectNoDesc = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.colDirectCostUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLibraryDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectBidDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tlcTradeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnAssignLibraryItem = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAssignTrade = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGoToItem = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateCostDb = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUnassignCostDb = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrCostItemHistory = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.btnLoadCostItems = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDescription = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.dgvResource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcCostItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvQuotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCostItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvResource
        '
        Me.dgvResource.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.dgvResource.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvResource.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dgvResource.Appearance.Row.Options.UseFont = True
        Me.dgvResource.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRfqMaCnId_CmoRes, Me.colCmoResMaId, Me.colCmoResLiId, Me.colCmoCosMaId_Res, Me.colCmoResMaCosLib, Me.colPrjMaId_Res, Me.colCorMaId_Res, Me.colCmoPayId_Res, Me.colCmoPaySt_Res, Me.colCmoPayFactor, Me.colCmoResRate, Me.colCmoResManHr, Me.colCmoResQty, Me.colCmoResUm, Me.colCmoResQtyBilled, Me.colCmoResTotal, Me.colRfqMaId_Res, Me.colQteAward_Resource, Me.colCmoResMaCl, Me.colAlvariaCrBy_Res, Me.colAlvariaCrByDa_Res, Me.colAlvariaMoBy_Res, Me.colAlvariaMoByDa_Res, Me.colCmoResMaTy, Me.colCmoResMaNotes, Me.colCmoResMaDefDesc, Me.colCmoResLiEqpOwnCost, Me.colCmoResLiEqpFuelType, Me.colCmoResLiEqpFuelCons, Me.colCmoResLiEqpRepCost, Me.colCmoResLiEqpMaintCost, Me.colCmoResLiEqpWearCost, Me.colCmoCosAccId_Res, Me.colCmoResSequence, Me.colCmoResLiEqpFuelConsTotal})
        Me.dgvResource.DetailHeight = 1500
        Me.dgvResource.GridControl = Me.grcCostItem
        Me.dgvResource.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.None, "CmoResTotal", Nothing, "(Total: {0:c})")})
        Me.dgvResource.Name = "dgvResource"
        Me.dgvResource.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvResource.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvResource.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvResource.OptionsSelection.MultiSelect = True
        Me.dgvResource.OptionsView.ColumnAutoWidth = False
        Me.dgvResource.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvResource.OptionsView.RowAutoHeight = True
        Me.dgvResource.OptionsView.ShowDetailButtons = False
        Me.dgvResource.OptionsView.ShowGroupPanel = False
        Me.dgvResource.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.None
        Me.dgvResource.ViewCaption = "Resources"
        '
        'colRfqMaCnId_CmoRes
        '
        Me.colRfqMaCnId_CmoRes.Caption = "Vendor"
        Me.colRfqMaCnId_CmoRes.FieldName = "RfqMaCnId"
        Me.colRfqMaCnId_CmoRes.Name = "colRfqMaCnId_CmoRes"
        Me.colRfqMaCnId_CmoRes.Visible = True
        Me.colRfqMaCnId_CmoRes.VisibleIndex = 7
        Me.colRfqMaCnId_CmoRes.Width = 233
        '
        'colCmoResMaId
        '
        Me.colCmoResMaId.Caption = "Resource Id"
        Me.colCmoResMaId.FieldName = "CmoResMaId"
        Me.colCmoResMaId.MinWidth = 23
        Me.colCmoResMaId.Name = "colCmoResMaId"
        Me.colCmoResMaId.OptionsColumn.AllowEdit = False
        Me.colCmoResMaId.Width = 87
        '
        'colCmoResLiId
        '
        Me.colCmoResLiId.Caption = "Description"
        Me.colCmoResLiId.FieldName = "CmoResLiId"
        Me.colCmoResLiId.MinWidth = 23
        Me.colCmoResLiId.Name = "colCmoResLiId"
        Me.colCmoResLiId.Visible = True
        Me.colCmoResLiId.VisibleIndex = 0
        Me.colCmoResLiId.Width = 467
        '
        'colCmoCosMaId_Res
        '
        Me.colCmoCosMaId_Res.Caption = "Work Task Id"
        Me.colCmoCosMaId_Res.FieldName = "CmoCosMaId"
        Me.colCmoCosMaId_Res.MinWidth = 23
        Me.colCmoCosMaId_Res.Name = "colCmoCosMaId_Res"
        Me.colCmoCosMaId_Res.OptionsColumn.AllowEdit = False
        Me.colCmoCosMaId_Res.Width = 87
        '
        'colCmoResMaCosLib
        '
        Me.colCmoResMaCosLib.Caption = "Cost Library"
        Me.colCmoResMaCosLib.FieldName = "CmoResMaCosLib"
        Me.colCmoResMaCosLib.MinWidth = 23
        Me.colCmoResMaCosLib.Name = "colCmoResMaCosLib"
        Me.colCmoResMaCosLib.OptionsColumn.AllowEdit = False
        Me.colCmoResMaCosLib.Width = 87
        '
        'colPrjMaId_Res
        '
        Me.colPrjMaId_Res.Caption = "Project"
        Me.colPrjMaId_Res.FieldName = "PrjMaId"
        Me.colPrjMaId_Res.MinWidth = 23
        Me.colPrjMaId_Res.Name = "colPrjMaId_Res"
        Me.colPrjMaId_Res.OptionsColumn.AllowEdit = False
        Me.colPrjMaId_Res.Width = 87
        '
        'colCorMaId_Res
        '
        Me.colCorMaId_Res.Caption = "Work Order"
        Me.colCorMaId_Res.FieldName = "CorMaId"
        Me.colCorMaId_Res.MinWidth = 23
        Me.colCorMaId_Res.Name = "colCorMaId_Res"
        Me.colCorMaId_Res.OptionsColumn.AllowEdit = False
        Me.colCorMaId_Res.Width = 87
        '
        'colCmoPayId_Res
        '
        Me.colCmoPayId_Res.Caption = "Pay Item Id"
        Me.colCmoPayId_Res.FieldName = "CmoPayId"
        Me.colCmoPayId_Res.MinWidth = 23
        Me.colCmoPayId_Res.Name = "colCmoPayId_Res"
        Me.colCmoPayId_Res.OptionsColumn.AllowEdit = False
        Me.colCmoPayId_Res.Width = 87
        '
        'colCmoPaySt_Res
        '
        Me.colCmoPaySt_Res.Caption = "Pay Item Status"
        Me.colCmoPaySt_Res.FieldName = "CmoPaySt"
        Me.colCmoPaySt_Res.MinWidth = 23
        Me.colCmoPaySt_Res.Name = "colCmoPaySt_Res"
        Me.colCmoPaySt_Res.OptionsColumn.AllowEdit = False
        Me.colCmoPaySt_Res.Width = 87
        '
        'colCmoPayFactor
        '
        Me.colCmoPayFactor.Caption = "Pay Item Qty Factor"
        Me.colCmoPayFactor.FieldName = "CmoPayFactor"
        Me.colCmoPayFactor.MinWidth = 23
        Me.colCmoPayFactor.Name = "colCmoPayFactor"
        Me.colCmoPayFactor.OptionsColumn.AllowEdit = False
        Me.colCmoPayFactor.Width = 87
        '
        'colCmoResRate
        '
        Me.colCmoResRate.Caption = "Rate"
        Me.colCmoResRate.DisplayFormat.FormatString = "c2"
        Me.colCmoResRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResRate.FieldName = "CmoResRate"
        Me.colCmoResRate.MinWidth = 23
        Me.colCmoResRate.Name = "colCmoResRate"
        Me.colCmoResRate.Visible = True
        Me.colCmoResRate.VisibleIndex = 3
        Me.colCmoResRate.Width = 117
        '
        'colCmoResManHr
        '
        Me.colCmoResManHr.Caption = "Hours"
        Me.colCmoResManHr.DisplayFormat.FormatString = "n2"
        Me.colCmoResManHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResManHr.FieldName = "CmoResManHr"
        Me.colCmoResManHr.MinWidth = 23
        Me.colCmoResManHr.Name = "colCmoResManHr"
        Me.colCmoResManHr.OptionsColumn.AllowEdit = False
        Me.colCmoResManHr.Visible = True
        Me.colCmoResManHr.VisibleIndex = 5
        Me.colCmoResManHr.Width = 87
        '
        'colCmoResQty
        '
        Me.colCmoResQty.Caption = "Qty"
        Me.colCmoResQty.DisplayFormat.FormatString = "n4"
        Me.colCmoResQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResQty.FieldName = "CmoResQty"
        Me.colCmoResQty.MinWidth = 23
        Me.colCmoResQty.Name = "colCmoResQty"
        Me.colCmoResQty.Visible = True
        Me.colCmoResQty.VisibleIndex = 1
        Me.colCmoResQty.Width = 117
        '
        'colCmoResUm
        '
        Me.colCmoResUm.Caption = "UM"
        Me.colCmoResUm.FieldName = "CmoResUm"
        Me.colCmoResUm.MinWidth = 23
        Me.colCmoResUm.Name = "colCmoResUm"
        Me.colCmoResUm.OptionsColumn.AllowEdit = False
        Me.colCmoResUm.Visible = True
        Me.colCmoResUm.VisibleIndex = 2
        Me.colCmoResUm.Width = 58
        '
        'colCmoResQtyBilled
        '
        Me.colCmoResQtyBilled.Caption = "Qty Billed"
        Me.colCmoResQtyBilled.FieldName = "CmoResQtyBilled"
        Me.colCmoResQtyBilled.MinWidth = 23
        Me.colCmoResQtyBilled.Name = "colCmoResQtyBilled"
        Me.colCmoResQtyBilled.OptionsColumn.AllowEdit = False
        Me.colCmoResQtyBilled.Width = 87
        '
        'colCmoResTotal
        '
        Me.colCmoResTotal.Caption = "Total"
        Me.colCmoResTotal.DisplayFormat.FormatString = "c2"
        Me.colCmoResTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResTotal.FieldName = "CmoResTotal"
        Me.colCmoResTotal.MinWidth = 23
        Me.colCmoResTotal.Name = "colCmoResTotal"
        Me.colCmoResTotal.Visible = True
        Me.colCmoResTotal.VisibleIndex = 4
        Me.colCmoResTotal.Width = 117
        '
        'colRfqMaId_Res
        '
        Me.colRfqMaId_Res.Caption = "RFQ"
        Me.colRfqMaId_Res.FieldName = "RfqMaId"
        Me.colRfqMaId_Res.MinWidth = 23
        Me.colRfqMaId_Res.Name = "colRfqMaId_Res"
        Me.colRfqMaId_Res.OptionsColumn.AllowEdit = False
        Me.colRfqMaId_Res.Width = 87
        '
        'colQteAward_Resource
        '
        Me.colQteAward_Resource.Caption = "Awarded"
        Me.colQteAward_Resource.FieldName = "QteAward"
        Me.colQteAward_Resource.MinWidth = 23
        Me.colQteAward_Resource.Name = "colQteAward_Resource"
        Me.colQteAward_Resource.OptionsColumn.AllowEdit = False
        Me.colQteAward_Resource.Width = 87
        '
        'colCmoResMaCl
        '
        Me.colCmoResMaCl.Caption = "Class"
        Me.colCmoResMaCl.FieldName = "CmoResMaCl"
        Me.colCmoResMaCl.MinWidth = 23
        Me.colCmoResMaCl.Name = "colCmoResMaCl"
        Me.colCmoResMaCl.OptionsColumn.AllowEdit = False
        Me.colCmoResMaCl.Width = 87
        '
        'colAlvariaCrBy_Res
        '
        Me.colAlvariaCrBy_Res.Caption = "Created By"
        Me.colAlvariaCrBy_Res.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_Res.MinWidth = 23
        Me.colAlvariaCrBy_Res.Name = "colAlvariaCrBy_Res"
        Me.colAlvariaCrBy_Res.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrBy_Res.OptionsColumn.ReadOnly = True
        Me.colAlvariaCrBy_Res.Width = 87
        '
        'colAlvariaCrByDa_Res
        '
        Me.colAlvariaCrByDa_Res.Caption = "Created Date"
        Me.colAlvariaCrByDa_Res.DisplayFormat.FormatString = "G"
        Me.colAlvariaCrByDa_Res.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaCrByDa_Res.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_Res.MinWidth = 23
        Me.colAlvariaCrByDa_Res.Name = "colAlvariaCrByDa_Res"
        Me.colAlvariaCrByDa_Res.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrByDa_Res.OptionsColumn.ReadOnly = True
        Me.colAlvariaCrByDa_Res.Width = 87
        '
        'colAlvariaMoBy_Res
        '
        Me.colAlvariaMoBy_Res.Caption = "Modified By"
        Me.colAlvariaMoBy_Res.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Res.MinWidth = 23
        Me.colAlvariaMoBy_Res.Name = "colAlvariaMoBy_Res"
        Me.colAlvariaMoBy_Res.OptionsColumn.AllowEdit = False
        Me.colAlvariaMoBy_Res.OptionsColumn.ReadOnly = True
        Me.colAlvariaMoBy_Res.Width = 87
        '
        'colAlvariaMoByDa_Res
        '
        Me.colAlvariaMoByDa_Res.Caption = "Modified Date"
        Me.colAlvariaMoByDa_Res.DisplayFormat.FormatString = "G"
        Me.colAlvariaMoByDa_Res.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaMoByDa_Res.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_Res.MinWidth = 23
        Me.colAlvariaMoByDa_Res.Name = "colAlvariaMoByDa_Res"
        Me.colAlvariaMoByDa_Res.OptionsColumn.AllowEdit = False
        Me.colAlvariaMoByDa_Res.OptionsColumn.ReadOnly = True
        Me.colAlvariaMoByDa_Res.Width = 87
        '
        'colCmoResMaTy
        '
        Me.colCmoResMaTy.Caption = "Type"
        Me.colCmoResMaTy.FieldName = "CmoResMaTy"
        Me.colCmoResMaTy.MinWidth = 23
        Me.colCmoResMaTy.Name = "colCmoResMaTy"
        Me.colCmoResMaTy.OptionsColumn.AllowEdit = False
        Me.colCmoResMaTy.Visible = True
        Me.colCmoResMaTy.VisibleIndex = 6
        Me.colCmoResMaTy.Width = 175
        '
        'colCmoResMaNotes
        '
        Me.colCmoResMaNotes.Caption = "Notes"
        Me.colCmoResMaNotes.FieldName = "CmoResMaNotes"
        Me.colCmoResMaNotes.MinWidth = 23
        Me.colCmoResMaNotes.Name = "colCmoResMaNotes"
        Me.colCmoResMaNotes.Visible = True
        Me.colCmoResMaNotes.VisibleIndex = 8
        Me.colCmoResMaNotes.Width = 467
        '
        'colCmoResMaDefDesc
        '
        Me.colCmoResMaDefDesc.Caption = "Default Description"
        Me.colCmoResMaDefDesc.FieldName = "CmoResMaDefDesc"
        Me.colCmoResMaDefDesc.MinWidth = 23
        Me.colCmoResMaDefDesc.Name = "colCmoResMaDefDesc"
        Me.colCmoResMaDefDesc.OptionsColumn.AllowEdit = False
        Me.colCmoResMaDefDesc.Width = 87
        '
        'colCmoResLiEqpOwnCost
        '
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
        Me.colCmoResLiEqpFuelCons.Caption = "Fuel Consumption per HR"
        Me.colCmoResLiEqpFuelCons.FieldName = "CmoResLiEqpFuelCons"
        Me.colCmoResLiEqpFuelCons.MinWidth = 23
        Me.colCmoResLiEqpFuelCons.Name = "colCmoResLiEqpFuelCons"
        Me.colCmoResLiEqpFuelCons.OptionsColumn.AllowEdit = False
        Me.colCmoResLiEqpFuelCons.Tag = "Eqp"
        Me.colCmoResLiEqpFuelCons.Width = 87
        '
        'colCmoResLiEqpRepCost
        '
        Me.colCmoResLiEqpRepCost.Caption = "Eqp Repair Cost"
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
        Me.colCmoResLiEqpMaintCost.Caption = "Eqp Maint Cost"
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
        Me.colCmoResLiEqpWearCost.Caption = "Eqp Wear Cost"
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
        Me.colCmoCosAccId_Res.Caption = "Cost Account"
        Me.colCmoCosAccId_Res.FieldName = "CmoCosAccId"
        Me.colCmoCosAccId_Res.MinWidth = 23
        Me.colCmoCosAccId_Res.Name = "colCmoCosAccId_Res"
        Me.colCmoCosAccId_Res.OptionsColumn.ReadOnly = True
        Me.colCmoCosAccId_Res.Width = 87
        '
        'colCmoResSequence
        '
        Me.colCmoResSequence.Caption = "Sequence"
        Me.colCmoResSequence.FieldName = "CmoResSequence"
        Me.colCmoResSequence.Name = "colCmoResSequence"
        Me.colCmoResSequence.Visible = True
        Me.colCmoResSequence.VisibleIndex = 9
        '
        'colCmoResLiEqpFuelConsTotal
        '
        Me.colCmoResLiEqpFuelConsTotal.Caption = "Fuel Consumption Total"
        Me.colCmoResLiEqpFuelConsTotal.DisplayFormat.FormatString = "n2"
        Me.colCmoResLiEqpFuelConsTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResLiEqpFuelConsTotal.FieldName = "CmoResLiEqpFuelConsTotal"
        Me.colCmoResLiEqpFuelConsTotal.Name = "colCmoResLiEqpFuelConsTotal"
        Me.colCmoResLiEqpFuelConsTotal.OptionsColumn.ReadOnly = True
        '
        'grcCostItem
        '
        Me.grcCostItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcCostItem.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        GridLevelNode1.LevelTemplate = Me.dgvResource
        GridLevelNode1.RelationName = "Resource"
        GridLevelNode2.LevelTemplate = Me.dgvQuotes
        GridLevelNode2.RelationName = "Quotes"
        Me.grcCostItem.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1, GridLevelNode2})
        Me.grcCostItem.Location = New System.Drawing.Point(0, 215)
        Me.grcCostItem.MainView = Me.dgvCostItem
        Me.grcCostItem.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcCostItem.MenuManager = Me.RibbonControl
        Me.grcCostItem.Name = "grcCostItem"
        Me.grcCostItem.Size = New System.Drawing.Size(1617, 583)
        Me.grcCostItem.TabIndex = 2
        Me.grcCostItem.UseEmbeddedNavigator = True
        Me.grcCostItem.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvQuotes, Me.dgvCostItem, Me.dgvResource})
        '
        'dgvQuotes
        '
        Me.dgvQuotes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAddCoCnId_CmoCos, Me.colQteMaUp_CmoCos, Me.colQteMaTot_CmoCos, Me.colQteAward_CmoCos, Me.colQteNo_CmoCos})
        Me.dgvQuotes.DetailHeight = 1500
        Me.dgvQuotes.GridControl = Me.grcCostItem
        Me.dgvQuotes.Name = "dgvQuotes"
        Me.dgvQuotes.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvQuotes.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvQuotes.OptionsBehavior.Editable = False
        Me.dgvQuotes.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvQuotes.OptionsView.ColumnAutoWidth = False
        Me.dgvQuotes.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvQuotes.OptionsView.ShowGroupPanel = False
        Me.dgvQuotes.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.None
        Me.dgvQuotes.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colQteMaTot_CmoCos, DevExpress.Data.ColumnSortOrder.Descending)})
        Me.dgvQuotes.ViewCaption = "Quotes"
        '
        'colAddCoCnId_CmoCos
        '
        Me.colAddCoCnId_CmoCos.Caption = "Vendor"
        Me.colAddCoCnId_CmoCos.FieldName = "AddCoCnId"
        Me.colAddCoCnId_CmoCos.Name = "colAddCoCnId_CmoCos"
        Me.colAddCoCnId_CmoCos.Visible = True
        Me.colAddCoCnId_CmoCos.VisibleIndex = 0
        Me.colAddCoCnId_CmoCos.Width = 315
        '
        'colQteMaUp_CmoCos
        '
        Me.colQteMaUp_CmoCos.Caption = "Unit Price"
        Me.colQteMaUp_CmoCos.DisplayFormat.FormatString = "c2"
        Me.colQteMaUp_CmoCos.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaUp_CmoCos.FieldName = "QteMaUp"
        Me.colQteMaUp_CmoCos.Name = "colQteMaUp_CmoCos"
        Me.colQteMaUp_CmoCos.Visible = True
        Me.colQteMaUp_CmoCos.VisibleIndex = 1
        Me.colQteMaUp_CmoCos.Width = 120
        '
        'colQteMaTot_CmoCos
        '
        Me.colQteMaTot_CmoCos.Caption = "Total"
        Me.colQteMaTot_CmoCos.DisplayFormat.FormatString = "c2"
        Me.colQteMaTot_CmoCos.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaTot_CmoCos.FieldName = "QteMaTot"
        Me.colQteMaTot_CmoCos.Name = "colQteMaTot_CmoCos"
        Me.colQteMaTot_CmoCos.Visible = True
        Me.colQteMaTot_CmoCos.VisibleIndex = 2
        Me.colQteMaTot_CmoCos.Width = 127
        '
        'colQteAward_CmoCos
        '
        Me.colQteAward_CmoCos.Caption = "Awarded"
        Me.colQteAward_CmoCos.FieldName = "QteAward"
        Me.colQteAward_CmoCos.Name = "colQteAward_CmoCos"
        Me.colQteAward_CmoCos.Visible = True
        Me.colQteAward_CmoCos.VisibleIndex = 3
        Me.colQteAward_CmoCos.Width = 87
        '
        'colQteNo_CmoCos
        '
        Me.colQteNo_CmoCos.Caption = "Notes"
        Me.colQteNo_CmoCos.FieldName = "QteNo"
        Me.colQteNo_CmoCos.Name = "colQteNo_CmoCos"
        Me.colQteNo_CmoCos.Visible = True
        Me.colQteNo_CmoCos.VisibleIndex = 4
        Me.colQteNo_CmoCos.Width = 568
        '
        'dgvCostItem
        '
        Me.dgvCostItem.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.dgvCostItem.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvCostItem.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dgvCostItem.Appearance.Row.Options.UseFont = True
        Me.dgvCostItem.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoCostPlugLabUp, Me.colCmoCostPlugEqpUp, Me.colCmoCostPlugMatUp, Me.colCmoCostPlugSubUp, Me.colCmoCostPlugOthUp, Me.colCmoCostQuoteMatUp, Me.colCmoCostQuoteSubUp, Me.colCmoCosMaId, Me.colCmoCosLibId, Me.colCmoCosMaDe, Me.colCmoCosMaQ1, Me.colCmoCosMaQ1Um, Me.colCmoCosQtyHr, Me.colCmoCosQtyDay, Me.colCmoCosQtyMH, Me.colCmoCosMHQty, Me.colCmoCosResUp, Me.colCmoCosPlugUp, Me.colCmoCosQuoteUp, Me.colCmoCosSource, Me.colCmoCosUp, Me.colCmoCosLabCount, Me.colCmoCosEqpCount, Me.colCmoCosMaNo, Me.colProjectNoDesc, Me.colCorMaId_Cos, Me.colCmoPayId_Cos, Me.colCmoPaySt_Cos, Me.colPrjPhaId, Me.colAlvariaCrBy_Cos, Me.colAlvariaCrByDa_Cos, Me.colAlvariaMoBy_Cos, Me.colAlvariaMoByDa_Cos, Me.colCmoCosAccId_Cos, Me.colRfqCnId_CmoCos, Me.colCmoCosMaSeq, Me.colCmoCosDiameter, Me.colCmoCosWidth, Me.colCmoCosThickness, Me.colTag01, Me.colTag02, Me.colTag03, Me.colTag04, Me.colTag05, Me.colTag06, Me.colTag07, Me.colTag08, Me.colTag09, Me.colTag10, Me.colDirectCostUnit, Me.colProjectStatus, Me.colProjectNo, Me.colLibraryDesc, Me.colProjectBidDate, Me.colProjectCity, Me.colProjectState, Me.tlcTradeId})
        Me.dgvCostItem.DetailHeight = 1500
        Me.dgvCostItem.GridControl = Me.grcCostItem
        Me.dgvCostItem.Name = "dgvCostItem"
        Me.dgvCostItem.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvCostItem.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvCostItem.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.EditFormInplaceHideCurrentRow
        Me.dgvCostItem.OptionsBehavior.KeepFocusedRowOnUpdate = False
        Me.dgvCostItem.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvCostItem.OptionsDetail.AutoZoomDetail = True
        Me.dgvCostItem.OptionsFind.AlwaysVisible = True
        Me.dgvCostItem.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvCostItem.OptionsMenu.ShowFooterItem = True
        Me.dgvCostItem.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.dgvCostItem.OptionsSelection.MultiSelect = True
        Me.dgvCostItem.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.RowSelect
        Me.dgvCostItem.OptionsView.ColumnAutoWidth = False
        Me.dgvCostItem.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvCostItem.OptionsView.RowAutoHeight = True
        Me.dgvCostItem.OptionsView.ShowAutoFilterRow = True
        Me.dgvCostItem.OptionsView.ShowDetailButtons = False
        Me.dgvCostItem.OptionsView.ShowFooter = True
        Me.dgvCostItem.OptionsView.ShowGroupedColumns = True
        Me.dgvCostItem.OptionsView.ShowGroupPanel = False
        Me.dgvCostItem.OptionsView.ShowGroupPanelColumnsAsSingleRow = True
        Me.dgvCostItem.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.None
        Me.dgvCostItem.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoCosMaDe, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvCostItem.ViewCaption = "Work Tasks"
        '
        'colCmoCostPlugLabUp
        '
        Me.colCmoCostPlugLabUp.Caption = "Plug Labor Unit"
        Me.colCmoCostPlugLabUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugLabUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugLabUp.FieldName = "CmoCostPlugLabUp"
        Me.colCmoCostPlugLabUp.MinWidth = 150
        Me.colCmoCostPlugLabUp.Name = "colCmoCostPlugLabUp"
        Me.colCmoCostPlugLabUp.OptionsColumn.AllowEdit = False
        Me.colCmoCostPlugLabUp.OptionsColumn.ReadOnly = True
        Me.colCmoCostPlugLabUp.Width = 199
        '
        'colCmoCostPlugEqpUp
        '
        Me.colCmoCostPlugEqpUp.Caption = "Plug Equip Unit"
        Me.colCmoCostPlugEqpUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugEqpUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugEqpUp.FieldName = "CmoCostPlugEqpUp"
        Me.colCmoCostPlugEqpUp.MinWidth = 150
        Me.colCmoCostPlugEqpUp.Name = "colCmoCostPlugEqpUp"
        Me.colCmoCostPlugEqpUp.OptionsColumn.AllowEdit = False
        Me.colCmoCostPlugEqpUp.OptionsColumn.ReadOnly = True
        Me.colCmoCostPlugEqpUp.Width = 199
        '
        'colCmoCostPlugMatUp
        '
        Me.colCmoCostPlugMatUp.Caption = "Plug Material Unit"
        Me.colCmoCostPlugMatUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugMatUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugMatUp.FieldName = "CmoCostPlugMatUp"
        Me.colCmoCostPlugMatUp.MinWidth = 150
        Me.colCmoCostPlugMatUp.Name = "colCmoCostPlugMatUp"
        Me.colCmoCostPlugMatUp.OptionsColumn.AllowEdit = False
        Me.colCmoCostPlugMatUp.OptionsColumn.ReadOnly = True
        Me.colCmoCostPlugMatUp.Width = 199
        '
        'colCmoCostPlugSubUp
        '
        Me.colCmoCostPlugSubUp.Caption = "Plug Sub Unit"
        Me.colCmoCostPlugSubUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugSubUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugSubUp.FieldName = "CmoCostPlugSubUp"
        Me.colCmoCostPlugSubUp.MinWidth = 150
        Me.colCmoCostPlugSubUp.Name = "colCmoCostPlugSubUp"
        Me.colCmoCostPlugSubUp.OptionsColumn.AllowEdit = False
        Me.colCmoCostPlugSubUp.OptionsColumn.ReadOnly = True
        Me.colCmoCostPlugSubUp.Width = 199
        '
        'colCmoCostPlugOthUp
        '
        Me.colCmoCostPlugOthUp.Caption = "Plug Other Unit"
        Me.colCmoCostPlugOthUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugOthUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugOthUp.FieldName = "CmoCostPlugOthUp"
        Me.colCmoCostPlugOthUp.MinWidth = 150
        Me.colCmoCostPlugOthUp.Name = "colCmoCostPlugOthUp"
        Me.colCmoCostPlugOthUp.OptionsColumn.AllowEdit = False
        Me.colCmoCostPlugOthUp.OptionsColumn.ReadOnly = True
        Me.colCmoCostPlugOthUp.Width = 199
        '
        'colCmoCostQuoteMatUp
        '
        Me.colCmoCostQuoteMatUp.Caption = "Quote Material Unit"
        Me.colCmoCostQuoteMatUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostQuoteMatUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostQuoteMatUp.FieldName = "CmoCostQuoteMatUp"
        Me.colCmoCostQuoteMatUp.Name = "colCmoCostQuoteMatUp"
        Me.colCmoCostQuoteMatUp.OptionsColumn.AllowEdit = False
        Me.colCmoCostQuoteMatUp.OptionsColumn.ReadOnly = True
        Me.colCmoCostQuoteMatUp.Width = 199
        '
        'colCmoCostQuoteSubUp
        '
        Me.colCmoCostQuoteSubUp.Caption = "Quote Sub Unit"
        Me.colCmoCostQuoteSubUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostQuoteSubUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostQuoteSubUp.FieldName = "CmoCostQuoteSubUp"
        Me.colCmoCostQuoteSubUp.Name = "colCmoCostQuoteSubUp"
        Me.colCmoCostQuoteSubUp.OptionsColumn.AllowEdit = False
        Me.colCmoCostQuoteSubUp.OptionsColumn.ReadOnly = True
        Me.colCmoCostQuoteSubUp.Width = 199
        '
        'colCmoCosMaId
        '
        Me.colCmoCosMaId.Caption = "Work Task Id"
        Me.colCmoCosMaId.FieldName = "CmoCosMaId"
        Me.colCmoCosMaId.MinWidth = 23
        Me.colCmoCosMaId.Name = "colCmoCosMaId"
        Me.colCmoCosMaId.OptionsColumn.AllowEdit = False
        Me.colCmoCosMaId.OptionsColumn.ReadOnly = True
        Me.colCmoCosMaId.Width = 87
        '
        'colCmoCosLibId
        '
        Me.colCmoCosLibId.AppearanceCell.Options.UseTextOptions = True
        Me.colCmoCosLibId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoCosLibId.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosLibId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoCosLibId.Caption = "Library Id"
        Me.colCmoCosLibId.FieldName = "CmoCosLibId"
        Me.colCmoCosLibId.MinWidth = 23
        Me.colCmoCosLibId.Name = "colCmoCosLibId"
        Me.colCmoCosLibId.OptionsColumn.AllowEdit = False
        Me.colCmoCosLibId.OptionsColumn.ReadOnly = True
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
        Me.colCmoCosMaDe.OptionsColumn.AllowEdit = False
        Me.colCmoCosMaDe.OptionsColumn.ReadOnly = True
        Me.colCmoCosMaDe.Visible = True
        Me.colCmoCosMaDe.VisibleIndex = 2
        Me.colCmoCosMaDe.Width = 350
        '
        'colCmoCosMaQ1
        '
        Me.colCmoCosMaQ1.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoCosMaQ1.Caption = "Qty"
        Me.colCmoCosMaQ1.DisplayFormat.FormatString = "n4"
        Me.colCmoCosMaQ1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMaQ1.FieldName = "CmoCosMaQ1"
        Me.colCmoCosMaQ1.MinWidth = 23
        Me.colCmoCosMaQ1.Name = "colCmoCosMaQ1"
        Me.colCmoCosMaQ1.OptionsColumn.AllowEdit = False
        Me.colCmoCosMaQ1.OptionsColumn.ReadOnly = True
        Me.colCmoCosMaQ1.Visible = True
        Me.colCmoCosMaQ1.VisibleIndex = 3
        Me.colCmoCosMaQ1.Width = 150
        '
        'colCmoCosMaQ1Um
        '
        Me.colCmoCosMaQ1Um.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ1Um.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoCosMaQ1Um.Caption = "UM"
        Me.colCmoCosMaQ1Um.FieldName = "CmoCosMaQ1Um"
        Me.colCmoCosMaQ1Um.MinWidth = 23
        Me.colCmoCosMaQ1Um.Name = "colCmoCosMaQ1Um"
        Me.colCmoCosMaQ1Um.OptionsColumn.AllowEdit = False
        Me.colCmoCosMaQ1Um.OptionsColumn.ReadOnly = True
        Me.colCmoCosMaQ1Um.Visible = True
        Me.colCmoCosMaQ1Um.VisibleIndex = 4
        Me.colCmoCosMaQ1Um.Width = 80
        '
        'colCmoCosQtyHr
        '
        Me.colCmoCosQtyHr.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQtyHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoCosQtyHr.Caption = "Qty/HR"
        Me.colCmoCosQtyHr.DisplayFormat.FormatString = "n2"
        Me.colCmoCosQtyHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQtyHr.FieldName = "CmoCosQtyHr"
        Me.colCmoCosQtyHr.MinWidth = 23
        Me.colCmoCosQtyHr.Name = "colCmoCosQtyHr"
        Me.colCmoCosQtyHr.OptionsColumn.AllowEdit = False
        Me.colCmoCosQtyHr.OptionsColumn.ReadOnly = True
        Me.colCmoCosQtyHr.Width = 199
        '
        'colCmoCosQtyDay
        '
        Me.colCmoCosQtyDay.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQtyDay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoCosQtyDay.Caption = "Qty/Day"
        Me.colCmoCosQtyDay.DisplayFormat.FormatString = "n2"
        Me.colCmoCosQtyDay.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQtyDay.FieldName = "CmoCosQtyDay"
        Me.colCmoCosQtyDay.MinWidth = 23
        Me.colCmoCosQtyDay.Name = "colCmoCosQtyDay"
        Me.colCmoCosQtyDay.OptionsColumn.AllowEdit = False
        Me.colCmoCosQtyDay.OptionsColumn.ReadOnly = True
        Me.colCmoCosQtyDay.Width = 199
        '
        'colCmoCosQtyMH
        '
        Me.colCmoCosQtyMH.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQtyMH.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoCosQtyMH.Caption = "Qty/MH"
        Me.colCmoCosQtyMH.DisplayFormat.FormatString = "n4"
        Me.colCmoCosQtyMH.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQtyMH.FieldName = "CmoCosQtyMH"
        Me.colCmoCosQtyMH.MinWidth = 23
        Me.colCmoCosQtyMH.Name = "colCmoCosQtyMH"
        Me.colCmoCosQtyMH.OptionsColumn.AllowEdit = False
        Me.colCmoCosQtyMH.OptionsColumn.ReadOnly = True
        Me.colCmoCosQtyMH.Visible = True
        Me.colCmoCosQtyMH.VisibleIndex = 6
        Me.colCmoCosQtyMH.Width = 199
        '
        'colCmoCosMHQty
        '
        Me.colCmoCosMHQty.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMHQty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoCosMHQty.Caption = "MH/Qty"
        Me.colCmoCosMHQty.DisplayFormat.FormatString = "n4"
        Me.colCmoCosMHQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMHQty.FieldName = "CmoCosMHQty"
        Me.colCmoCosMHQty.MinWidth = 23
        Me.colCmoCosMHQty.Name = "colCmoCosMHQty"
        Me.colCmoCosMHQty.OptionsColumn.AllowEdit = False
        Me.colCmoCosMHQty.OptionsColumn.ReadOnly = True
        Me.colCmoCosMHQty.Visible = True
        Me.colCmoCosMHQty.VisibleIndex = 7
        Me.colCmoCosMHQty.Width = 199
        '
        'colCmoCosResUp
        '
        Me.colCmoCosResUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoCosResUp.Caption = "Resources Unit"
        Me.colCmoCosResUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResUp.FieldName = "CmoCosResUp"
        Me.colCmoCosResUp.MinWidth = 23
        Me.colCmoCosResUp.Name = "colCmoCosResUp"
        Me.colCmoCosResUp.OptionsColumn.AllowEdit = False
        Me.colCmoCosResUp.OptionsColumn.ReadOnly = True
        Me.colCmoCosResUp.Width = 199
        '
        'colCmoCosPlugUp
        '
        Me.colCmoCosPlugUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosPlugUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoCosPlugUp.Caption = "Plug Unit"
        Me.colCmoCosPlugUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosPlugUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosPlugUp.FieldName = "CmoCosPlugUp"
        Me.colCmoCosPlugUp.MinWidth = 23
        Me.colCmoCosPlugUp.Name = "colCmoCosPlugUp"
        Me.colCmoCosPlugUp.OptionsColumn.AllowEdit = False
        Me.colCmoCosPlugUp.OptionsColumn.ReadOnly = True
        Me.colCmoCosPlugUp.Width = 199
        '
        'colCmoCosQuoteUp
        '
        Me.colCmoCosQuoteUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQuoteUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoCosQuoteUp.Caption = "Quote Unit"
        Me.colCmoCosQuoteUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosQuoteUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQuoteUp.FieldName = "CmoCosQuoteUp"
        Me.colCmoCosQuoteUp.MinWidth = 23
        Me.colCmoCosQuoteUp.Name = "colCmoCosQuoteUp"
        Me.colCmoCosQuoteUp.OptionsColumn.AllowEdit = False
        Me.colCmoCosQuoteUp.OptionsColumn.ReadOnly = True
        Me.colCmoCosQuoteUp.Width = 199
        '
        'colCmoCosSource
        '
        Me.colCmoCosSource.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosSource.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoCosSource.Caption = "Cost Source"
        Me.colCmoCosSource.FieldName = "CmoCosSource"
        Me.colCmoCosSource.MinWidth = 23
        Me.colCmoCosSource.Name = "colCmoCosSource"
        Me.colCmoCosSource.OptionsColumn.AllowEdit = False
        Me.colCmoCosSource.OptionsColumn.ReadOnly = True
        Me.colCmoCosSource.Width = 87
        '
        'colCmoCosUp
        '
        Me.colCmoCosUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoCosUp.Caption = "Unit"
        Me.colCmoCosUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosUp.FieldName = "CmoCosUp"
        Me.colCmoCosUp.MinWidth = 23
        Me.colCmoCosUp.Name = "colCmoCosUp"
        Me.colCmoCosUp.OptionsColumn.AllowEdit = False
        Me.colCmoCosUp.OptionsColumn.ReadOnly = True
        Me.colCmoCosUp.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "CmoCosUp", "AVG={0:c2}")})
        Me.colCmoCosUp.Width = 199
        '
        'colCmoCosLabCount
        '
        Me.colCmoCosLabCount.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosLabCount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoCosLabCount.Caption = "Labor Count"
        Me.colCmoCosLabCount.DisplayFormat.FormatString = "n2"
        Me.colCmoCosLabCount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosLabCount.FieldName = "CmoCosLabCount"
        Me.colCmoCosLabCount.MinWidth = 23
        Me.colCmoCosLabCount.Name = "colCmoCosLabCount"
        Me.colCmoCosLabCount.OptionsColumn.AllowEdit = False
        Me.colCmoCosLabCount.OptionsColumn.ReadOnly = True
        Me.colCmoCosLabCount.Width = 199
        '
        'colCmoCosEqpCount
        '
        Me.colCmoCosEqpCount.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosEqpCount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoCosEqpCount.Caption = "Eqp Count"
        Me.colCmoCosEqpCount.DisplayFormat.FormatString = "n2"
        Me.colCmoCosEqpCount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosEqpCount.FieldName = "CmoCosEqpCount"
        Me.colCmoCosEqpCount.MinWidth = 23
        Me.colCmoCosEqpCount.Name = "colCmoCosEqpCount"
        Me.colCmoCosEqpCount.OptionsColumn.AllowEdit = False
        Me.colCmoCosEqpCount.OptionsColumn.ReadOnly = True
        Me.colCmoCosEqpCount.Width = 199
        '
        'colCmoCosMaNo
        '
        Me.colCmoCosMaNo.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoCosMaNo.Caption = "Notes"
        Me.colCmoCosMaNo.FieldName = "CmoCosMaNo"
        Me.colCmoCosMaNo.MinWidth = 23
        Me.colCmoCosMaNo.Name = "colCmoCosMaNo"
        Me.colCmoCosMaNo.OptionsColumn.AllowEdit = False
        Me.colCmoCosMaNo.OptionsColumn.ReadOnly = True
        Me.colCmoCosMaNo.Width = 87
        '
        'colProjectNoDesc
        '
        Me.colProjectNoDesc.AppearanceHeader.Options.UseTextOptions = True
        Me.colProjectNoDesc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colProjectNoDesc.Caption = "Project"
        Me.colProjectNoDesc.FieldName = "ProjectNoDesc"
        Me.colProjectNoDesc.MinWidth = 23
        Me.colProjectNoDesc.Name = "colProjectNoDesc"
        Me.colProjectNoDesc.OptionsColumn.AllowEdit = False
        Me.colProjectNoDesc.OptionsColumn.ReadOnly = True
        Me.colProjectNoDesc.Visible = True
        Me.colProjectNoDesc.VisibleIndex = 9
        Me.colProjectNoDesc.Width = 300
        '
        'colCorMaId_Cos
        '
        Me.colCorMaId_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colCorMaId_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCorMaId_Cos.Caption = "Work Order"
        Me.colCorMaId_Cos.FieldName = "CorMaId"
        Me.colCorMaId_Cos.MinWidth = 23
        Me.colCorMaId_Cos.Name = "colCorMaId_Cos"
        Me.colCorMaId_Cos.OptionsColumn.AllowEdit = False
        Me.colCorMaId_Cos.OptionsColumn.ReadOnly = True
        Me.colCorMaId_Cos.Width = 87
        '
        'colCmoPayId_Cos
        '
        Me.colCmoPayId_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayId_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoPayId_Cos.Caption = "Pay Item Id"
        Me.colCmoPayId_Cos.FieldName = "CmoPayId"
        Me.colCmoPayId_Cos.MinWidth = 23
        Me.colCmoPayId_Cos.Name = "colCmoPayId_Cos"
        Me.colCmoPayId_Cos.OptionsColumn.AllowEdit = False
        Me.colCmoPayId_Cos.OptionsColumn.ReadOnly = True
        Me.colCmoPayId_Cos.Width = 87
        '
        'colCmoPaySt_Cos
        '
        Me.colCmoPaySt_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPaySt_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoPaySt_Cos.Caption = "Pay Item Status"
        Me.colCmoPaySt_Cos.FieldName = "CmoPaySt"
        Me.colCmoPaySt_Cos.MinWidth = 23
        Me.colCmoPaySt_Cos.Name = "colCmoPaySt_Cos"
        Me.colCmoPaySt_Cos.OptionsColumn.AllowEdit = False
        Me.colCmoPaySt_Cos.OptionsColumn.ReadOnly = True
        Me.colCmoPaySt_Cos.Width = 87
        '
        'colPrjPhaId
        '
        Me.colPrjPhaId.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjPhaId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPrjPhaId.Caption = "Phase"
        Me.colPrjPhaId.FieldName = "PrjPhaId"
        Me.colPrjPhaId.MinWidth = 23
        Me.colPrjPhaId.Name = "colPrjPhaId"
        Me.colPrjPhaId.OptionsColumn.AllowEdit = False
        Me.colPrjPhaId.OptionsColumn.ReadOnly = True
        Me.colPrjPhaId.Width = 87
        '
        'colAlvariaCrBy_Cos
        '
        Me.colAlvariaCrBy_Cos.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaCrBy_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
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
        Me.colAlvariaCrByDa_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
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
        Me.colAlvariaMoBy_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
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
        Me.colAlvariaMoByDa_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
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
        Me.colCmoCosAccId_Cos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCmoCosAccId_Cos.Caption = "Cost Account"
        Me.colCmoCosAccId_Cos.FieldName = "CmoCosAccId"
        Me.colCmoCosAccId_Cos.MinWidth = 23
        Me.colCmoCosAccId_Cos.Name = "colCmoCosAccId_Cos"
        Me.colCmoCosAccId_Cos.OptionsColumn.AllowEdit = False
        Me.colCmoCosAccId_Cos.OptionsColumn.ReadOnly = True
        Me.colCmoCosAccId_Cos.Width = 87
        '
        'colRfqCnId_CmoCos
        '
        Me.colRfqCnId_CmoCos.Caption = "Vendor"
        Me.colRfqCnId_CmoCos.FieldName = "RfqCnId"
        Me.colRfqCnId_CmoCos.Name = "colRfqCnId_CmoCos"
        Me.colRfqCnId_CmoCos.OptionsColumn.AllowEdit = False
        Me.colRfqCnId_CmoCos.OptionsColumn.ReadOnly = True
        '
        'colCmoCosMaSeq
        '
        Me.colCmoCosMaSeq.Caption = "Sequence"
        Me.colCmoCosMaSeq.FieldName = "CmoCosMaSeq"
        Me.colCmoCosMaSeq.Name = "colCmoCosMaSeq"
        Me.colCmoCosMaSeq.OptionsColumn.AllowEdit = False
        Me.colCmoCosMaSeq.OptionsColumn.ReadOnly = True
        Me.colCmoCosMaSeq.Width = 111
        '
        'colCmoCosDiameter
        '
        Me.colCmoCosDiameter.Caption = "Diameter"
        Me.colCmoCosDiameter.FieldName = "CmoCosDiameter"
        Me.colCmoCosDiameter.Name = "colCmoCosDiameter"
        Me.colCmoCosDiameter.OptionsColumn.AllowEdit = False
        Me.colCmoCosDiameter.OptionsColumn.ReadOnly = True
        '
        'colCmoCosWidth
        '
        Me.colCmoCosWidth.Caption = "Width"
        Me.colCmoCosWidth.FieldName = "CmoCosWidth"
        Me.colCmoCosWidth.Name = "colCmoCosWidth"
        Me.colCmoCosWidth.OptionsColumn.AllowEdit = False
        Me.colCmoCosWidth.OptionsColumn.ReadOnly = True
        '
        'colCmoCosThickness
        '
        Me.colCmoCosThickness.Caption = "Thickness"
        Me.colCmoCosThickness.FieldName = "CmoCosThickness"
        Me.colCmoCosThickness.Name = "colCmoCosThickness"
        Me.colCmoCosThickness.OptionsColumn.AllowEdit = False
        Me.colCmoCosThickness.OptionsColumn.ReadOnly = True
        '
        'colTag01
        '
        Me.colTag01.Caption = "Tag 01"
        Me.colTag01.FieldName = "Tag01"
        Me.colTag01.Name = "colTag01"
        Me.colTag01.OptionsColumn.AllowEdit = False
        Me.colTag01.OptionsColumn.ReadOnly = True
        '
        'colTag02
        '
        Me.colTag02.Caption = "Tag 02"
        Me.colTag02.FieldName = "Tag02"
        Me.colTag02.Name = "colTag02"
        Me.colTag02.OptionsColumn.AllowEdit = False
        Me.colTag02.OptionsColumn.ReadOnly = True
        '
        'colTag03
        '
        Me.colTag03.Caption = "Tag 03"
        Me.colTag03.FieldName = "Tag03"
        Me.colTag03.Name = "colTag03"
        Me.colTag03.OptionsColumn.AllowEdit = False
        Me.colTag03.OptionsColumn.ReadOnly = True
        '
        'colTag04
        '
        Me.colTag04.Caption = "Tag 04"
        Me.colTag04.FieldName = "Tag04"
        Me.colTag04.Name = "colTag04"
        Me.colTag04.OptionsColumn.AllowEdit = False
        Me.colTag04.OptionsColumn.ReadOnly = True
        '
        'colTag05
        '
        Me.colTag05.Caption = "Tag 05"
        Me.colTag05.FieldName = "Tag05"
        Me.colTag05.Name = "colTag05"
        Me.colTag05.OptionsColumn.AllowEdit = False
        Me.colTag05.OptionsColumn.ReadOnly = True
        '
        'colTag06
        '
        Me.colTag06.Caption = "Tag 06"
        Me.colTag06.FieldName = "Tag06"
        Me.colTag06.Name = "colTag06"
        Me.colTag06.OptionsColumn.AllowEdit = False
        Me.colTag06.OptionsColumn.ReadOnly = True
        '
        'colTag07
        '
        Me.colTag07.Caption = "Tag 07"
        Me.colTag07.FieldName = "Tag07"
        Me.colTag07.Name = "colTag07"
        Me.colTag07.OptionsColumn.AllowEdit = False
        Me.colTag07.OptionsColumn.ReadOnly = True
        '
        'colTag08
        '
        Me.colTag08.Caption = "Tag 08"
        Me.colTag08.FieldName = "Tag08"
        Me.colTag08.Name = "colTag08"
        Me.colTag08.OptionsColumn.AllowEdit = False
        Me.colTag08.OptionsColumn.ReadOnly = True
        '
        'colTag09
        '
        Me.colTag09.Caption = "Tag 09"
        Me.colTag09.FieldName = "Tag09"
        Me.colTag09.Name = "colTag09"
        Me.colTag09.OptionsColumn.AllowEdit = False
        Me.colTag09.OptionsColumn.ReadOnly = True
        '
        'colTag10
        '
        Me.colTag10.Caption = "Tag 10"
        Me.colTag10.FieldName = "Tag10"
        Me.colTag10.Name = "colTag10"
        Me.colTag10.OptionsColumn.AllowEdit = False
        Me.colTag10.OptionsColumn.ReadOnly = True
        '
        'colDirectCostUnit
        '
        Me.colDirectCostUnit.Caption = "Direct Cost Unit"
        Me.colDirectCostUnit.DisplayFormat.FormatString = "c2"
        Me.colDirectCostUnit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDirectCostUnit.FieldName = "DirectCostUnit"
        Me.colDirectCostUnit.Name = "colDirectCostUnit"
        Me.colDirectCostUnit.OptionsColumn.AllowEdit = False
        Me.colDirectCostUnit.OptionsColumn.ReadOnly = True
        Me.colDirectCostUnit.Visible = True
        Me.colDirectCostUnit.VisibleIndex = 5
        Me.colDirectCostUnit.Width = 199
        '
        'colProjectStatus
        '
        Me.colProjectStatus.Caption = "Project Status"
        Me.colProjectStatus.FieldName = "ProjectStatus"
        Me.colProjectStatus.Name = "colProjectStatus"
        Me.colProjectStatus.OptionsColumn.AllowEdit = False
        Me.colProjectStatus.OptionsColumn.ReadOnly = True
        Me.colProjectStatus.Visible = True
        Me.colProjectStatus.VisibleIndex = 11
        Me.colProjectStatus.Width = 150
        '
        'colProjectNo
        '
        Me.colProjectNo.Caption = "Project No."
        Me.colProjectNo.FieldName = "PrjMaId"
        Me.colProjectNo.Name = "colProjectNo"
        Me.colProjectNo.OptionsColumn.AllowEdit = False
        Me.colProjectNo.OptionsColumn.ReadOnly = True
        '
        'colLibraryDesc
        '
        Me.colLibraryDesc.Caption = "Library Desc"
        Me.colLibraryDesc.FieldName = "LibraryDesc"
        Me.colLibraryDesc.Name = "colLibraryDesc"
        Me.colLibraryDesc.OptionsColumn.AllowEdit = False
        Me.colLibraryDesc.OptionsColumn.ReadOnly = True
        '
        'colProjectBidDate
        '
        Me.colProjectBidDate.AppearanceCell.Options.UseTextOptions = True
        Me.colProjectBidDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colProjectBidDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colProjectBidDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colProjectBidDate.FieldName = "ProjectBidDate"
        Me.colProjectBidDate.Name = "colProjectBidDate"
        Me.colProjectBidDate.OptionsColumn.AllowEdit = False
        Me.colProjectBidDate.OptionsColumn.ReadOnly = True
        Me.colProjectBidDate.Visible = True
        Me.colProjectBidDate.VisibleIndex = 10
        Me.colProjectBidDate.Width = 150
        '
        'colProjectCity
        '
        Me.colProjectCity.FieldName = "ProjectCity"
        Me.colProjectCity.Name = "colProjectCity"
        Me.colProjectCity.OptionsColumn.AllowEdit = False
        Me.colProjectCity.OptionsColumn.ReadOnly = True
        Me.colProjectCity.Width = 175
        '
        'colProjectState
        '
        Me.colProjectState.FieldName = "ProjectState"
        Me.colProjectState.Name = "colProjectState"
        Me.colProjectState.OptionsColumn.AllowEdit = False
        Me.colProjectState.OptionsColumn.ReadOnly = True
        Me.colProjectState.Width = 100
        '
        'tlcTradeId
        '
        Me.tlcTradeId.Caption = "Trade"
        Me.tlcTradeId.FieldName = "TdeId"
        Me.tlcTradeId.Name = "tlcTradeId"
        Me.tlcTradeId.OptionsColumn.ReadOnly = True
        Me.tlcTradeId.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.tlcTradeId.Visible = True
        Me.tlcTradeId.VisibleIndex = 8
        Me.tlcTradeId.Width = 314
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnAssignLibraryItem, Me.btnAssignTrade, Me.btnGoToItem, Me.btnRefresh, Me.btnUpdateCostDb, Me.btnUnassignCostDb})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonControl.MaxItemId = 9
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl.Size = New System.Drawing.Size(1617, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnAssignLibraryItem
        '
        Me.btnAssignLibraryItem.Caption = "Assign to Library Task"
        Me.btnAssignLibraryItem.Id = 1
        Me.btnAssignLibraryItem.ImageOptions.SvgImage = CType(resources.GetObject("btnAssignLibraryItem.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAssignLibraryItem.Name = "btnAssignLibraryItem"
        '
        'btnAssignTrade
        '
        Me.btnAssignTrade.Caption = "Assign Trade"
        Me.btnAssignTrade.Id = 2
        Me.btnAssignTrade.ImageOptions.SvgImage = CType(resources.GetObject("btnAssignTrade.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAssignTrade.Name = "btnAssignTrade"
        '
        'btnGoToItem
        '
        Me.btnGoToItem.Caption = "Go To Task"
        Me.btnGoToItem.Id = 3
        Me.btnGoToItem.ImageOptions.SvgImage = CType(resources.GetObject("btnGoToItem.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnGoToItem.Name = "btnGoToItem"
        Me.btnGoToItem.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Load/Refresh"
        Me.btnRefresh.Id = 4
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Name = "btnRefresh"
        '
        'btnUpdateCostDb
        '
        Me.btnUpdateCostDb.Caption = "Update Cost DB"
        Me.btnUpdateCostDb.Id = 7
        Me.btnUpdateCostDb.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateCostDb.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateCostDb.Name = "btnUpdateCostDb"
        '
        'btnUnassignCostDb
        '
        Me.btnUnassignCostDb.Caption = "Unassign Cost DB"
        Me.btnUnassignCostDb.Id = 8
        Me.btnUnassignCostDb.ImageOptions.SvgImage = CType(resources.GetObject("btnUnassignCostDb.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUnassignCostDb.Name = "btnUnassignCostDb"
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrCostItemHistory})
        Me.rpgHome.MergeOrder = 0
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'pgrCostItemHistory
        '
        Me.pgrCostItemHistory.ItemLinks.Add(Me.btnRefresh)
        Me.pgrCostItemHistory.ItemLinks.Add(Me.btnUpdateCostDb)
        Me.pgrCostItemHistory.ItemLinks.Add(Me.btnUnassignCostDb)
        Me.pgrCostItemHistory.ItemLinks.Add(Me.btnAssignLibraryItem)
        Me.pgrCostItemHistory.ItemLinks.Add(Me.btnAssignTrade)
        Me.pgrCostItemHistory.ItemLinks.Add(Me.btnGoToItem)
        Me.pgrCostItemHistory.MergeOrder = 0
        Me.pgrCostItemHistory.Name = "pgrCostItemHistory"
        Me.pgrCostItemHistory.Text = "Work Task History"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 798)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1617, 22)
        '
        'btnLoadCostItems
        '
        Me.btnLoadCostItems.Location = New System.Drawing.Point(595, 6)
        Me.btnLoadCostItems.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnLoadCostItems.Name = "btnLoadCostItems"
        Me.btnLoadCostItems.Size = New System.Drawing.Size(128, 30)
        Me.btnLoadCostItems.TabIndex = 1
        Me.btnLoadCostItems.Text = "Load Work Tasks"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(13, 5)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(144, 30)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Description Search:"
        '
        'txtDescription
        '
        Me.txtDescription.EditValue = ""
        Me.txtDescription.Location = New System.Drawing.Point(162, 5)
        Me.txtDescription.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtDescription.MenuManager = Me.RibbonControl
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDescription.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDescription.Properties.AutoHeight = False
        Me.txtDescription.Size = New System.Drawing.Size(427, 30)
        Me.txtDescription.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Location = New System.Drawing.Point(729, 6)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(219, 30)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "*Searching all Work Tasks can be slow"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.txtDescription)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.btnLoadCostItems)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 168)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1617, 47)
        Me.PanelControl1.TabIndex = 2
        '
        'frmCostItemHistory
        '
        Me.AcceptButton = Me.btnLoadCostItems
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1617, 820)
        Me.Controls.Add(Me.grcCostItem)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmCostItemHistory.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "frmCostItemHistory"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Work Task History"
        CType(Me.dgvResource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcCostItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvQuotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCostItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrCostItemHistory As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcCostItem As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvCostItem As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoCostPlugLabUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugEqpUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugMatUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugSubUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugOthUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostQuoteMatUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostQuoteSubUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLibId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ1Um As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQtyHr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQtyDay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQtyMH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMHQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosPlugUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQuoteUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosSource As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLabCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosEqpCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectNoDesc As DevExpress.XtraGrid.Columns.GridColumn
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
    Friend WithEvents colDirectCostUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvResource As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRfqMaCnId_CmoRes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaId_Res As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResMaCosLib As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId_Res As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaId_Res As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayId_Res As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPaySt_Res As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayFactor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResManHr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResQtyBilled As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaId_Res As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteAward_Resource As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResMaCl As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy_Res As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa_Res As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy_Res As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa_Res As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResMaTy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResMaNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResMaDefDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiEqpOwnCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiEqpFuelType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiEqpFuelCons As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiEqpRepCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiEqpMaintCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiEqpWearCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosAccId_Res As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResSequence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiEqpFuelConsTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvQuotes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAddCoCnId_CmoCos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaUp_CmoCos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaTot_CmoCos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteAward_CmoCos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteNo_CmoCos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAssignLibraryItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAssignTrade As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGoToItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colProjectNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colLibraryDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnLoadCostItems As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colProjectBidDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnUpdateCostDb As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tlcTradeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnUnassignCostDb As DevExpress.XtraBars.BarButtonItem
End Class
