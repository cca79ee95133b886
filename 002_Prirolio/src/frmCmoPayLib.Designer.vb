<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCmoPayLib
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
        Me.components = New System.ComponentModel.Container()
        Dim gridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim gridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCmoPayLib))
        Me.dgvBidResults = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPrjBidRes_Items_AddCoCn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidRes_Items_Bid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidRes_Items_Extension = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaBidDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidRes_Items_No = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCl = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidResPl = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcPayLibrary = New DevExpress.XtraGrid.GridControl()
        Me.dgvCmoPayLibAverages = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAvgUnitPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAvgUnitCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAvgUnitMargin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAvgLaborUnitCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAvgEquipUnitCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAvgMaterialUnitCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAvgSubUnitCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAvgOtherUnitCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgvPayLibrary = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmoPayLibId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayLibCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ritCmoPayLibCode = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colCmoPayLibDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayLibUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayLibUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayLibUc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayLibUcLab = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayLibUcMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayLibUcEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayLibUcSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayLibUcOth = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayLibTdeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayLibNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccLibId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanswiftFormula = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ribCmoPayCl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnDeletRows = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSyncPayItems = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCmoPayHistory = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPayLibLoadBidResults = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalyzeBidResults = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddToPlanswift = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOK = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBidResultReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateTrades = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFindReplace = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFillDown = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGetTemplateItems = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgMain = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgrCmoPayClTools = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.popPayItemLib = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.dgvBidResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcPayLibrary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCmoPayLibAverages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPayLibrary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ritCmoPayLibCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribCmoPayCl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.popPayItemLib, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvBidResults
        '
        Me.dgvBidResults.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPrjBidRes_Items_AddCoCn, Me.colPrjBidRes_Items_Bid, Me.colPrjBidRes_Items_Extension, Me.colPrjMaId, Me.colPrjMaDe, Me.colPrjMaBidDate, Me.colPrjBidRes_Items_No, Me.colCmoPayNo, Me.colCmoPayCl, Me.colCmoPayDe, Me.colPrjBidResPl})
        Me.dgvBidResults.GridControl = Me.grcPayLibrary
        Me.dgvBidResults.Name = "dgvBidResults"
        Me.dgvBidResults.OptionsView.ColumnAutoWidth = False
        Me.dgvBidResults.OptionsView.ShowDetailButtons = False
        Me.dgvBidResults.OptionsView.ShowGroupPanel = False
        Me.dgvBidResults.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPrjBidRes_Items_Bid, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvBidResults.ViewCaption = "Bid Results"
        '
        'colPrjBidRes_Items_AddCoCn
        '
        Me.colPrjBidRes_Items_AddCoCn.Caption = "Bidder"
        Me.colPrjBidRes_Items_AddCoCn.FieldName = "PrjBidRes_Items_AddCoCn"
        Me.colPrjBidRes_Items_AddCoCn.Name = "colPrjBidRes_Items_AddCoCn"
        Me.colPrjBidRes_Items_AddCoCn.OptionsColumn.AllowEdit = False
        Me.colPrjBidRes_Items_AddCoCn.Visible = True
        Me.colPrjBidRes_Items_AddCoCn.VisibleIndex = 0
        Me.colPrjBidRes_Items_AddCoCn.Width = 260
        '
        'colPrjBidRes_Items_Bid
        '
        Me.colPrjBidRes_Items_Bid.Caption = "Unit Price"
        Me.colPrjBidRes_Items_Bid.DisplayFormat.FormatString = "c2"
        Me.colPrjBidRes_Items_Bid.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjBidRes_Items_Bid.FieldName = "PrjBidRes_Items_Bid"
        Me.colPrjBidRes_Items_Bid.Name = "colPrjBidRes_Items_Bid"
        Me.colPrjBidRes_Items_Bid.OptionsColumn.AllowEdit = False
        Me.colPrjBidRes_Items_Bid.Visible = True
        Me.colPrjBidRes_Items_Bid.VisibleIndex = 1
        Me.colPrjBidRes_Items_Bid.Width = 110
        '
        'colPrjBidRes_Items_Extension
        '
        Me.colPrjBidRes_Items_Extension.Caption = "Total"
        Me.colPrjBidRes_Items_Extension.DisplayFormat.FormatString = "c2"
        Me.colPrjBidRes_Items_Extension.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjBidRes_Items_Extension.FieldName = "PrjBidRes_Items_Extension"
        Me.colPrjBidRes_Items_Extension.Name = "colPrjBidRes_Items_Extension"
        Me.colPrjBidRes_Items_Extension.OptionsColumn.AllowEdit = False
        Me.colPrjBidRes_Items_Extension.Visible = True
        Me.colPrjBidRes_Items_Extension.VisibleIndex = 2
        Me.colPrjBidRes_Items_Extension.Width = 125
        '
        'colPrjMaId
        '
        Me.colPrjMaId.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaId.Caption = "Project No."
        Me.colPrjMaId.FieldName = "PrjMaId"
        Me.colPrjMaId.Name = "colPrjMaId"
        Me.colPrjMaId.OptionsColumn.AllowEdit = False
        Me.colPrjMaId.Visible = True
        Me.colPrjMaId.VisibleIndex = 4
        Me.colPrjMaId.Width = 87
        '
        'colPrjMaDe
        '
        Me.colPrjMaDe.Caption = "Project Name"
        Me.colPrjMaDe.FieldName = "PrjMaDe"
        Me.colPrjMaDe.Name = "colPrjMaDe"
        Me.colPrjMaDe.Visible = True
        Me.colPrjMaDe.VisibleIndex = 5
        Me.colPrjMaDe.Width = 348
        '
        'colPrjMaBidDate
        '
        Me.colPrjMaBidDate.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaBidDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaBidDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaBidDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaBidDate.Caption = "Bid Date"
        Me.colPrjMaBidDate.FieldName = "PrjMaBidDate"
        Me.colPrjMaBidDate.Name = "colPrjMaBidDate"
        Me.colPrjMaBidDate.Visible = True
        Me.colPrjMaBidDate.VisibleIndex = 6
        Me.colPrjMaBidDate.Width = 140
        '
        'colPrjBidRes_Items_No
        '
        Me.colPrjBidRes_Items_No.Caption = "Notes"
        Me.colPrjBidRes_Items_No.FieldName = "PrjBidRes_Items_No"
        Me.colPrjBidRes_Items_No.Name = "colPrjBidRes_Items_No"
        Me.colPrjBidRes_Items_No.OptionsColumn.AllowEdit = False
        Me.colPrjBidRes_Items_No.Visible = True
        Me.colPrjBidRes_Items_No.VisibleIndex = 10
        Me.colPrjBidRes_Items_No.Width = 590
        '
        'colCmoPayNo
        '
        Me.colCmoPayNo.Caption = "Pay Item No."
        Me.colCmoPayNo.FieldName = "CmoPayNo"
        Me.colCmoPayNo.Name = "colCmoPayNo"
        Me.colCmoPayNo.OptionsColumn.AllowEdit = False
        Me.colCmoPayNo.Visible = True
        Me.colCmoPayNo.VisibleIndex = 7
        Me.colCmoPayNo.Width = 90
        '
        'colCmoPayCl
        '
        Me.colCmoPayCl.Caption = "Pay Client Code"
        Me.colCmoPayCl.FieldName = "CmoPayCl"
        Me.colCmoPayCl.Name = "colCmoPayCl"
        Me.colCmoPayCl.OptionsColumn.AllowEdit = False
        Me.colCmoPayCl.Visible = True
        Me.colCmoPayCl.VisibleIndex = 8
        Me.colCmoPayCl.Width = 109
        '
        'colCmoPayDe
        '
        Me.colCmoPayDe.Caption = "Pay Item Description"
        Me.colCmoPayDe.FieldName = "CmoPayDe"
        Me.colCmoPayDe.Name = "colCmoPayDe"
        Me.colCmoPayDe.OptionsColumn.AllowEdit = False
        Me.colCmoPayDe.Visible = True
        Me.colCmoPayDe.VisibleIndex = 9
        Me.colCmoPayDe.Width = 374
        '
        'colPrjBidResPl
        '
        Me.colPrjBidResPl.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjBidResPl.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjBidResPl.Caption = "Overall Bid Place"
        Me.colPrjBidResPl.FieldName = "PrjBidResPl"
        Me.colPrjBidResPl.Name = "colPrjBidResPl"
        Me.colPrjBidResPl.OptionsColumn.AllowEdit = False
        Me.colPrjBidResPl.Visible = True
        Me.colPrjBidResPl.VisibleIndex = 3
        Me.colPrjBidResPl.Width = 115
        '
        'grcPayLibrary
        '
        Me.grcPayLibrary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcPayLibrary.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        gridLevelNode1.LevelTemplate = Me.dgvBidResults
        gridLevelNode1.RelationName = "cmopaylib_bidresults"
        gridLevelNode2.LevelTemplate = Me.dgvCmoPayLibAverages
        gridLevelNode2.RelationName = "cmopaylib_avg"
        Me.grcPayLibrary.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {gridLevelNode1, gridLevelNode2})
        Me.grcPayLibrary.Location = New System.Drawing.Point(2, 2)
        Me.grcPayLibrary.MainView = Me.dgvPayLibrary
        Me.grcPayLibrary.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grcPayLibrary.MenuManager = Me.ribCmoPayCl
        Me.grcPayLibrary.Name = "grcPayLibrary"
        Me.grcPayLibrary.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ritCmoPayLibCode, Me.RepositoryItemCalcEdit1})
        Me.grcPayLibrary.Size = New System.Drawing.Size(1114, 301)
        Me.grcPayLibrary.TabIndex = 3
        Me.grcPayLibrary.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvCmoPayLibAverages, Me.dgvPayLibrary, Me.dgvBidResults})
        '
        'dgvCmoPayLibAverages
        '
        Me.dgvCmoPayLibAverages.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAvgUnitPrice, Me.colAvgUnitCost, Me.colAvgUnitMargin, Me.colAvgLaborUnitCost, Me.colAvgEquipUnitCost, Me.colAvgMaterialUnitCost, Me.colAvgSubUnitCost, Me.colAvgOtherUnitCost})
        Me.dgvCmoPayLibAverages.GridControl = Me.grcPayLibrary
        Me.dgvCmoPayLibAverages.Name = "dgvCmoPayLibAverages"
        Me.dgvCmoPayLibAverages.OptionsView.ColumnAutoWidth = False
        Me.dgvCmoPayLibAverages.OptionsView.ShowGroupPanel = False
        Me.dgvCmoPayLibAverages.ViewCaption = "Averages"
        '
        'colAvgUnitPrice
        '
        Me.colAvgUnitPrice.AppearanceCell.Options.UseTextOptions = True
        Me.colAvgUnitPrice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAvgUnitPrice.AppearanceHeader.Options.UseTextOptions = True
        Me.colAvgUnitPrice.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAvgUnitPrice.DisplayFormat.FormatString = "c3"
        Me.colAvgUnitPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAvgUnitPrice.FieldName = "AvgUnitPrice"
        Me.colAvgUnitPrice.Name = "colAvgUnitPrice"
        Me.colAvgUnitPrice.OptionsColumn.ReadOnly = True
        Me.colAvgUnitPrice.Visible = True
        Me.colAvgUnitPrice.VisibleIndex = 0
        Me.colAvgUnitPrice.Width = 150
        '
        'colAvgUnitCost
        '
        Me.colAvgUnitCost.AppearanceCell.Options.UseTextOptions = True
        Me.colAvgUnitCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAvgUnitCost.AppearanceHeader.Options.UseTextOptions = True
        Me.colAvgUnitCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAvgUnitCost.DisplayFormat.FormatString = "c3"
        Me.colAvgUnitCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAvgUnitCost.FieldName = "AvgUnitCost"
        Me.colAvgUnitCost.Name = "colAvgUnitCost"
        Me.colAvgUnitCost.OptionsColumn.ReadOnly = True
        Me.colAvgUnitCost.Visible = True
        Me.colAvgUnitCost.VisibleIndex = 1
        Me.colAvgUnitCost.Width = 150
        '
        'colAvgUnitMargin
        '
        Me.colAvgUnitMargin.AppearanceCell.Options.UseTextOptions = True
        Me.colAvgUnitMargin.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAvgUnitMargin.AppearanceHeader.Options.UseTextOptions = True
        Me.colAvgUnitMargin.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAvgUnitMargin.DisplayFormat.FormatString = "c3"
        Me.colAvgUnitMargin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAvgUnitMargin.FieldName = "AvgUnitMargin"
        Me.colAvgUnitMargin.Name = "colAvgUnitMargin"
        Me.colAvgUnitMargin.OptionsColumn.ReadOnly = True
        Me.colAvgUnitMargin.Visible = True
        Me.colAvgUnitMargin.VisibleIndex = 2
        Me.colAvgUnitMargin.Width = 150
        '
        'colAvgLaborUnitCost
        '
        Me.colAvgLaborUnitCost.AppearanceCell.Options.UseTextOptions = True
        Me.colAvgLaborUnitCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAvgLaborUnitCost.AppearanceHeader.Options.UseTextOptions = True
        Me.colAvgLaborUnitCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAvgLaborUnitCost.DisplayFormat.FormatString = "c3"
        Me.colAvgLaborUnitCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAvgLaborUnitCost.FieldName = "AvgLaborUnitCost"
        Me.colAvgLaborUnitCost.Name = "colAvgLaborUnitCost"
        Me.colAvgLaborUnitCost.OptionsColumn.ReadOnly = True
        Me.colAvgLaborUnitCost.Visible = True
        Me.colAvgLaborUnitCost.VisibleIndex = 3
        Me.colAvgLaborUnitCost.Width = 150
        '
        'colAvgEquipUnitCost
        '
        Me.colAvgEquipUnitCost.AppearanceCell.Options.UseTextOptions = True
        Me.colAvgEquipUnitCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAvgEquipUnitCost.AppearanceHeader.Options.UseTextOptions = True
        Me.colAvgEquipUnitCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAvgEquipUnitCost.DisplayFormat.FormatString = "c3"
        Me.colAvgEquipUnitCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAvgEquipUnitCost.FieldName = "AvgEquipUnitCost"
        Me.colAvgEquipUnitCost.Name = "colAvgEquipUnitCost"
        Me.colAvgEquipUnitCost.OptionsColumn.ReadOnly = True
        Me.colAvgEquipUnitCost.Visible = True
        Me.colAvgEquipUnitCost.VisibleIndex = 4
        Me.colAvgEquipUnitCost.Width = 150
        '
        'colAvgMaterialUnitCost
        '
        Me.colAvgMaterialUnitCost.AppearanceCell.Options.UseTextOptions = True
        Me.colAvgMaterialUnitCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAvgMaterialUnitCost.AppearanceHeader.Options.UseTextOptions = True
        Me.colAvgMaterialUnitCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAvgMaterialUnitCost.DisplayFormat.FormatString = "c3"
        Me.colAvgMaterialUnitCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAvgMaterialUnitCost.FieldName = "AvgMaterialUnitCost"
        Me.colAvgMaterialUnitCost.Name = "colAvgMaterialUnitCost"
        Me.colAvgMaterialUnitCost.OptionsColumn.ReadOnly = True
        Me.colAvgMaterialUnitCost.Visible = True
        Me.colAvgMaterialUnitCost.VisibleIndex = 5
        Me.colAvgMaterialUnitCost.Width = 150
        '
        'colAvgSubUnitCost
        '
        Me.colAvgSubUnitCost.AppearanceCell.Options.UseTextOptions = True
        Me.colAvgSubUnitCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAvgSubUnitCost.AppearanceHeader.Options.UseTextOptions = True
        Me.colAvgSubUnitCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAvgSubUnitCost.DisplayFormat.FormatString = "c3"
        Me.colAvgSubUnitCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAvgSubUnitCost.FieldName = "AvgSubUnitCost"
        Me.colAvgSubUnitCost.Name = "colAvgSubUnitCost"
        Me.colAvgSubUnitCost.OptionsColumn.ReadOnly = True
        Me.colAvgSubUnitCost.Visible = True
        Me.colAvgSubUnitCost.VisibleIndex = 6
        Me.colAvgSubUnitCost.Width = 150
        '
        'colAvgOtherUnitCost
        '
        Me.colAvgOtherUnitCost.AppearanceCell.Options.UseTextOptions = True
        Me.colAvgOtherUnitCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAvgOtherUnitCost.AppearanceHeader.Options.UseTextOptions = True
        Me.colAvgOtherUnitCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAvgOtherUnitCost.DisplayFormat.FormatString = "c3"
        Me.colAvgOtherUnitCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAvgOtherUnitCost.FieldName = "AvgOtherUnitCost"
        Me.colAvgOtherUnitCost.Name = "colAvgOtherUnitCost"
        Me.colAvgOtherUnitCost.OptionsColumn.ReadOnly = True
        Me.colAvgOtherUnitCost.Visible = True
        Me.colAvgOtherUnitCost.VisibleIndex = 7
        Me.colAvgOtherUnitCost.Width = 150
        '
        'dgvPayLibrary
        '
        Me.dgvPayLibrary.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoPayLibId, Me.colCmoPayLibCode, Me.colCmoPayLibDesc, Me.colCmoPayLibUm, Me.colCmoPayLibUp, Me.colCmoPayLibUc, Me.colCmoPayLibUcLab, Me.colCmoPayLibUcMat, Me.colCmoPayLibUcEqp, Me.colCmoPayLibUcSub, Me.colCmoPayLibUcOth, Me.colCmoPayLibTdeId, Me.colCmoPayLibNotes, Me.colCmoCosAccLibId, Me.colPlanswiftFormula})
        Me.dgvPayLibrary.DetailHeight = 431
        Me.dgvPayLibrary.GridControl = Me.grcPayLibrary
        Me.dgvPayLibrary.Name = "dgvPayLibrary"
        Me.dgvPayLibrary.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvPayLibrary.OptionsBehavior.KeepFocusedRowOnUpdate = False
        Me.dgvPayLibrary.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.dgvPayLibrary.OptionsView.ColumnAutoWidth = False
        Me.dgvPayLibrary.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvPayLibrary.OptionsView.ShowAutoFilterRow = True
        Me.dgvPayLibrary.OptionsView.ShowDetailButtons = False
        Me.dgvPayLibrary.OptionsView.ShowGroupedColumns = True
        Me.dgvPayLibrary.OptionsView.ShowGroupPanel = False
        Me.dgvPayLibrary.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoPayLibCode, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvPayLibrary.ViewCaption = "Pay Item Library"
        '
        'colCmoPayLibId
        '
        Me.colCmoPayLibId.Caption = "Pay Item Id"
        Me.colCmoPayLibId.FieldName = "CmoPayId"
        Me.colCmoPayLibId.Name = "colCmoPayLibId"
        Me.colCmoPayLibId.OptionsColumn.ReadOnly = True
        Me.colCmoPayLibId.Visible = True
        Me.colCmoPayLibId.VisibleIndex = 6
        Me.colCmoPayLibId.Width = 108
        '
        'colCmoPayLibCode
        '
        Me.colCmoPayLibCode.Caption = "Pay Item Code"
        Me.colCmoPayLibCode.ColumnEdit = Me.ritCmoPayLibCode
        Me.colCmoPayLibCode.FieldName = "CmoPayCl"
        Me.colCmoPayLibCode.Name = "colCmoPayLibCode"
        Me.colCmoPayLibCode.Width = 134
        '
        'ritCmoPayLibCode
        '
        Me.ritCmoPayLibCode.AutoHeight = False
        Me.ritCmoPayLibCode.Name = "ritCmoPayLibCode"
        '
        'colCmoPayLibDesc
        '
        Me.colCmoPayLibDesc.Caption = "Description"
        Me.colCmoPayLibDesc.FieldName = "CmoPayDe"
        Me.colCmoPayLibDesc.Name = "colCmoPayLibDesc"
        Me.colCmoPayLibDesc.Visible = True
        Me.colCmoPayLibDesc.VisibleIndex = 0
        Me.colCmoPayLibDesc.Width = 356
        '
        'colCmoPayLibUm
        '
        Me.colCmoPayLibUm.Caption = "UM"
        Me.colCmoPayLibUm.FieldName = "CmoPayUm"
        Me.colCmoPayLibUm.Name = "colCmoPayLibUm"
        Me.colCmoPayLibUm.Visible = True
        Me.colCmoPayLibUm.VisibleIndex = 1
        Me.colCmoPayLibUm.Width = 87
        '
        'colCmoPayLibUp
        '
        Me.colCmoPayLibUp.Caption = "Unit Price"
        Me.colCmoPayLibUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayLibUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayLibUp.FieldName = "CmoPayUp"
        Me.colCmoPayLibUp.Name = "colCmoPayLibUp"
        Me.colCmoPayLibUp.OptionsColumn.ReadOnly = True
        Me.colCmoPayLibUp.Visible = True
        Me.colCmoPayLibUp.VisibleIndex = 2
        Me.colCmoPayLibUp.Width = 127
        '
        'colCmoPayLibUc
        '
        Me.colCmoPayLibUc.Caption = "Unit Cost"
        Me.colCmoPayLibUc.DisplayFormat.FormatString = "c2"
        Me.colCmoPayLibUc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayLibUc.FieldName = "CmoPayCostUp"
        Me.colCmoPayLibUc.Name = "colCmoPayLibUc"
        Me.colCmoPayLibUc.OptionsColumn.ReadOnly = True
        Me.colCmoPayLibUc.Width = 124
        '
        'colCmoPayLibUcLab
        '
        Me.colCmoPayLibUcLab.Caption = "Unit Cost Labor"
        Me.colCmoPayLibUcLab.DisplayFormat.FormatString = "c2"
        Me.colCmoPayLibUcLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayLibUcLab.FieldName = "CmoPayCostLabUp"
        Me.colCmoPayLibUcLab.Name = "colCmoPayLibUcLab"
        Me.colCmoPayLibUcLab.OptionsColumn.ReadOnly = True
        Me.colCmoPayLibUcLab.Width = 148
        '
        'colCmoPayLibUcMat
        '
        Me.colCmoPayLibUcMat.Caption = "Unit Cost Materials"
        Me.colCmoPayLibUcMat.DisplayFormat.FormatString = "c2"
        Me.colCmoPayLibUcMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayLibUcMat.FieldName = "CmoPayCostMatUp"
        Me.colCmoPayLibUcMat.Name = "colCmoPayLibUcMat"
        Me.colCmoPayLibUcMat.OptionsColumn.ReadOnly = True
        Me.colCmoPayLibUcMat.Width = 168
        '
        'colCmoPayLibUcEqp
        '
        Me.colCmoPayLibUcEqp.Caption = "Unit Cost Equipment"
        Me.colCmoPayLibUcEqp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayLibUcEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayLibUcEqp.FieldName = "CmoPayCostEqpUp"
        Me.colCmoPayLibUcEqp.Name = "colCmoPayLibUcEqp"
        Me.colCmoPayLibUcEqp.OptionsColumn.ReadOnly = True
        Me.colCmoPayLibUcEqp.Width = 87
        '
        'colCmoPayLibUcSub
        '
        Me.colCmoPayLibUcSub.Caption = "Unit Cost Subcontractor"
        Me.colCmoPayLibUcSub.DisplayFormat.FormatString = "c2"
        Me.colCmoPayLibUcSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayLibUcSub.FieldName = "CmoPayCostSubUp"
        Me.colCmoPayLibUcSub.Name = "colCmoPayLibUcSub"
        Me.colCmoPayLibUcSub.OptionsColumn.ReadOnly = True
        Me.colCmoPayLibUcSub.Width = 87
        '
        'colCmoPayLibUcOth
        '
        Me.colCmoPayLibUcOth.Caption = "Unit Cost Other"
        Me.colCmoPayLibUcOth.DisplayFormat.FormatString = "c2"
        Me.colCmoPayLibUcOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayLibUcOth.FieldName = "CmoPayCostOthUp"
        Me.colCmoPayLibUcOth.Name = "colCmoPayLibUcOth"
        Me.colCmoPayLibUcOth.OptionsColumn.ReadOnly = True
        Me.colCmoPayLibUcOth.Width = 87
        '
        'colCmoPayLibTdeId
        '
        Me.colCmoPayLibTdeId.Caption = "Trade"
        Me.colCmoPayLibTdeId.FieldName = "TdeId"
        Me.colCmoPayLibTdeId.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCmoPayLibTdeId.Name = "colCmoPayLibTdeId"
        Me.colCmoPayLibTdeId.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCmoPayLibTdeId.Visible = True
        Me.colCmoPayLibTdeId.VisibleIndex = 3
        Me.colCmoPayLibTdeId.Width = 290
        '
        'colCmoPayLibNotes
        '
        Me.colCmoPayLibNotes.Caption = "Notes"
        Me.colCmoPayLibNotes.FieldName = "CmoPayNotes"
        Me.colCmoPayLibNotes.Name = "colCmoPayLibNotes"
        Me.colCmoPayLibNotes.Visible = True
        Me.colCmoPayLibNotes.VisibleIndex = 5
        Me.colCmoPayLibNotes.Width = 778
        '
        'colCmoCosAccLibId
        '
        Me.colCmoCosAccLibId.Caption = "Cost Account"
        Me.colCmoCosAccLibId.FieldName = "CmoCosAccLibId"
        Me.colCmoCosAccLibId.Name = "colCmoCosAccLibId"
        Me.colCmoCosAccLibId.Visible = True
        Me.colCmoCosAccLibId.VisibleIndex = 4
        Me.colCmoCosAccLibId.Width = 238
        '
        'colPlanswiftFormula
        '
        Me.colPlanswiftFormula.Caption = "Planswift Formula"
        Me.colPlanswiftFormula.FieldName = "CmoPayPlanswiftFormula"
        Me.colPlanswiftFormula.Name = "colPlanswiftFormula"
        '
        'ribCmoPayCl
        '
        Me.ribCmoPayCl.ExpandCollapseItem.Id = 0
        Me.ribCmoPayCl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribCmoPayCl.ExpandCollapseItem, Me.btnDeletRows, Me.btnSyncPayItems, Me.btnCmoPayHistory, Me.btnPayLibLoadBidResults, Me.btnAnalyzeBidResults, Me.btnAddToPlanswift, Me.btnOK, Me.btnCancel, Me.btnBidResultReport, Me.btnUpdateTrades, Me.btnFindReplace, Me.btnFillDown, Me.btnRefresh, Me.btnGetTemplateItems, Me.btnImportExcel})
        Me.ribCmoPayCl.Location = New System.Drawing.Point(0, 0)
        Me.ribCmoPayCl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ribCmoPayCl.MaxItemId = 18
        Me.ribCmoPayCl.Name = "ribCmoPayCl"
        Me.ribCmoPayCl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgMain})
        Me.ribCmoPayCl.Size = New System.Drawing.Size(1118, 209)
        Me.ribCmoPayCl.StatusBar = Me.RibbonStatusBar
        '
        'btnDeletRows
        '
        Me.btnDeletRows.Caption = "Delete"
        Me.btnDeletRows.Id = 1
        Me.btnDeletRows.ImageOptions.SvgImage = CType(resources.GetObject("btnDeletRows.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDeletRows.Name = "btnDeletRows"
        '
        'btnSyncPayItems
        '
        Me.btnSyncPayItems.Caption = "Sync"
        Me.btnSyncPayItems.Id = 2
        Me.btnSyncPayItems.ImageOptions.SvgImage = CType(resources.GetObject("btnSyncPayItems.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSyncPayItems.Name = "btnSyncPayItems"
        Me.btnSyncPayItems.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnCmoPayHistory
        '
        Me.btnCmoPayHistory.Caption = "Pay Item History"
        Me.btnCmoPayHistory.Id = 3
        Me.btnCmoPayHistory.ImageOptions.SvgImage = CType(resources.GetObject("btnCmoPayHistory.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCmoPayHistory.Name = "btnCmoPayHistory"
        '
        'btnPayLibLoadBidResults
        '
        Me.btnPayLibLoadBidResults.Caption = "Load Bid Results"
        Me.btnPayLibLoadBidResults.Id = 4
        Me.btnPayLibLoadBidResults.ImageOptions.SvgImage = CType(resources.GetObject("btnPayLibLoadBidResults.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPayLibLoadBidResults.Name = "btnPayLibLoadBidResults"
        Me.btnPayLibLoadBidResults.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnAnalyzeBidResults
        '
        Me.btnAnalyzeBidResults.Caption = "Analyze Bid Results"
        Me.btnAnalyzeBidResults.Enabled = False
        Me.btnAnalyzeBidResults.Id = 5
        Me.btnAnalyzeBidResults.ImageOptions.SvgImage = CType(resources.GetObject("btnAnalyzeBidResults.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAnalyzeBidResults.Name = "btnAnalyzeBidResults"
        Me.btnAnalyzeBidResults.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInRuntime
        '
        'btnAddToPlanswift
        '
        Me.btnAddToPlanswift.Caption = "Planswift Sync"
        Me.btnAddToPlanswift.Id = 6
        Me.btnAddToPlanswift.ImageOptions.Image = CType(resources.GetObject("btnAddToPlanswift.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAddToPlanswift.Name = "btnAddToPlanswift"
        Me.btnAddToPlanswift.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnOK
        '
        Me.btnOK.Caption = "OK"
        Me.btnOK.Id = 7
        Me.btnOK.ImageOptions.SvgImage = CType(resources.GetObject("btnOK.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOK.Name = "btnOK"
        '
        'btnCancel
        '
        Me.btnCancel.Caption = "Cancel"
        Me.btnCancel.Id = 8
        Me.btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancel.Name = "btnCancel"
        '
        'btnBidResultReport
        '
        Me.btnBidResultReport.Caption = "Bid Results Report"
        Me.btnBidResultReport.Id = 9
        Me.btnBidResultReport.ImageOptions.SvgImage = CType(resources.GetObject("btnBidResultReport.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnBidResultReport.Name = "btnBidResultReport"
        '
        'btnUpdateTrades
        '
        Me.btnUpdateTrades.Caption = "Update Trades"
        Me.btnUpdateTrades.Id = 11
        Me.btnUpdateTrades.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateTrades.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateTrades.Name = "btnUpdateTrades"
        '
        'btnFindReplace
        '
        Me.btnFindReplace.Caption = "Find/Replace"
        Me.btnFindReplace.Id = 12
        Me.btnFindReplace.ImageOptions.SvgImage = CType(resources.GetObject("btnFindReplace.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnFindReplace.Name = "btnFindReplace"
        '
        'btnFillDown
        '
        Me.btnFillDown.Caption = "Fill Down"
        Me.btnFillDown.Id = 13
        Me.btnFillDown.ImageOptions.SvgImage = CType(resources.GetObject("btnFillDown.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnFillDown.Name = "btnFillDown"
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.Id = 14
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Name = "btnRefresh"
        '
        'btnGetTemplateItems
        '
        Me.btnGetTemplateItems.Caption = "Template Items"
        Me.btnGetTemplateItems.Id = 15
        Me.btnGetTemplateItems.ImageOptions.Image = CType(resources.GetObject("btnGetTemplateItems.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGetTemplateItems.Name = "btnGetTemplateItems"
        Me.btnGetTemplateItems.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnImportExcel
        '
        Me.btnImportExcel.Caption = "Import from Excel"
        Me.btnImportExcel.Id = 16
        Me.btnImportExcel.ImageOptions.SvgImage = CType(resources.GetObject("btnImportExcel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImportExcel.Name = "btnImportExcel"
        '
        'rpgMain
        '
        Me.rpgMain.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog, Me.rgrCmoPayClTools})
        Me.rpgMain.MergeOrder = 0
        Me.rpgMain.Name = "rpgMain"
        Me.rpgMain.Text = "Home"
        '
        'pgrDialog
        '
        Me.pgrDialog.ItemLinks.Add(Me.btnOK)
        Me.pgrDialog.ItemLinks.Add(Me.btnCancel)
        Me.pgrDialog.Name = "pgrDialog"
        Me.pgrDialog.Text = "Dialog"
        Me.pgrDialog.Visible = False
        '
        'rgrCmoPayClTools
        '
        Me.rgrCmoPayClTools.ItemLinks.Add(Me.btnDeletRows)
        Me.rgrCmoPayClTools.ItemLinks.Add(Me.btnSyncPayItems)
        Me.rgrCmoPayClTools.ItemLinks.Add(Me.btnCmoPayHistory)
        Me.rgrCmoPayClTools.ItemLinks.Add(Me.btnPayLibLoadBidResults)
        Me.rgrCmoPayClTools.ItemLinks.Add(Me.btnAnalyzeBidResults)
        Me.rgrCmoPayClTools.ItemLinks.Add(Me.btnBidResultReport)
        Me.rgrCmoPayClTools.ItemLinks.Add(Me.btnUpdateTrades)
        Me.rgrCmoPayClTools.ItemLinks.Add(Me.btnFindReplace)
        Me.rgrCmoPayClTools.ItemLinks.Add(Me.btnFillDown)
        Me.rgrCmoPayClTools.ItemLinks.Add(Me.btnRefresh)
        Me.rgrCmoPayClTools.ItemLinks.Add(Me.btnImportExcel)
        Me.rgrCmoPayClTools.ItemLinks.Add(Me.btnAddToPlanswift)
        Me.rgrCmoPayClTools.Name = "rgrCmoPayClTools"
        Me.rgrCmoPayClTools.Text = "Pay Item Library"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 514)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.ribCmoPayCl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1118, 39)
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.grcPayLibrary)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 209)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1118, 305)
        Me.PanelControl1.TabIndex = 11
        '
        'popPayItemLib
        '
        Me.popPayItemLib.ItemLinks.Add(Me.btnUpdateTrades)
        Me.popPayItemLib.ItemLinks.Add(Me.btnPayLibLoadBidResults)
        Me.popPayItemLib.ItemLinks.Add(Me.btnCmoPayHistory)
        Me.popPayItemLib.ItemLinks.Add(Me.btnDeletRows)
        Me.popPayItemLib.Name = "popPayItemLib"
        Me.popPayItemLib.Ribbon = Me.ribCmoPayCl
        '
        'frmCmoPayLib
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1118, 553)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.ribCmoPayCl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Icon = CType(resources.GetObject("frmCmoPayLib.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.Image = CType(resources.GetObject("frmCmoPayLib.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmCmoPayLib"
        Me.Ribbon = Me.ribCmoPayCl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Pay Item Library"
        CType(Me.dgvBidResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcPayLibrary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCmoPayLibAverages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPayLibrary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ritCmoPayLibCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribCmoPayCl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.popPayItemLib, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ribCmoPayCl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgMain As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgrCmoPayClTools As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents btnDeletRows As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSyncPayItems As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCmoPayHistory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents grcPayLibrary As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPayLibrary As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents colCmoPayLibId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayLibCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayLibDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayLibUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayLibUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayLibUc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayLibUcLab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayLibUcMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayLibUcEqp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayLibUcSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayLibUcOth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayLibTdeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayLibNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPayLibLoadBidResults As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents dgvBidResults As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPrjBidRes_Items_AddCoCn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidRes_Items_Bid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidRes_Items_Extension As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidRes_Items_No As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCl As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidResPl As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaBidDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAnalyzeBidResults As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddToPlanswift As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBidResultReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpdateTrades As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popPayItemLib As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnFindReplace As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ritCmoPayLibCode As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colCmoCosAccLibId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnFillDown As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGetTemplateItems As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPlanswiftFormula As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents dgvCmoPayLibAverages As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAvgUnitPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAvgUnitCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAvgUnitMargin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAvgLaborUnitCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAvgEquipUnitCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAvgMaterialUnitCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAvgSubUnitCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAvgOtherUnitCost As DevExpress.XtraGrid.Columns.GridColumn
End Class
