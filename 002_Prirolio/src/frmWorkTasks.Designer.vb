<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorkTasks
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkTasks))
        Me.dgvCostItemResources = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmoResLiId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiSequence = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcCostItemLibrary = New DevExpress.XtraGrid.GridControl()
        Me.dgvCostItemLibrary = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmoCosLibId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLibCc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLibDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colCmoCosLibUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSequence = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosSource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLibTde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProductionSource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLibQ1Hr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostLibCrew = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosCalcId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugLabUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugEqpUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugMatUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugSubUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugOthUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostItemUnitAvg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostItemUnitMax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostItemUnitMin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTakeoffItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostLibAddCoId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colActive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLibNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.tlcTradeId = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlcTdeCode = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlcTdeDesc = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlcMasterFormatId = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlcMasterFormatCode = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlcMasterFormatDesc = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnReCalcRows = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddResources = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateTrade = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSyncPlanswift = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFindReplace = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDiaOk = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDiaCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFillDown = New DevExpress.XtraBars.BarButtonItem()
        Me.btnResetLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExcelTemplate = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDuplicate = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExpandAll = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCollapseAll = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddNewWorkTask = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgCostLibrary = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrCostLibrary = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgLayout = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrLayout = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        CType(Me.dgvCostItemResources, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcCostItemLibrary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCostItemLibrary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBody.SuspendLayout()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvCostItemResources
        '
        Me.dgvCostItemResources.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoResLiId, Me.colCmoResLiSequence, Me.colCmoResLiDe, Me.colCmoResRate, Me.colCmoResQty, Me.colCmoResUm, Me.colCmoResMaNotes})
        Me.dgvCostItemResources.GridControl = Me.grcCostItemLibrary
        Me.dgvCostItemResources.Name = "dgvCostItemResources"
        Me.dgvCostItemResources.OptionsView.ColumnAutoWidth = False
        Me.dgvCostItemResources.OptionsView.ShowGroupPanel = False
        Me.dgvCostItemResources.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoResLiId, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvCostItemResources.ViewCaption = "Resources"
        '
        'colCmoResLiId
        '
        Me.colCmoResLiId.Caption = "Resource Id"
        Me.colCmoResLiId.FieldName = "ResourceId"
        Me.colCmoResLiId.Name = "colCmoResLiId"
        Me.colCmoResLiId.Visible = True
        Me.colCmoResLiId.VisibleIndex = 0
        Me.colCmoResLiId.Width = 114
        '
        'colCmoResLiSequence
        '
        Me.colCmoResLiSequence.Caption = "Sequence"
        Me.colCmoResLiSequence.Name = "colCmoResLiSequence"
        Me.colCmoResLiSequence.Visible = True
        Me.colCmoResLiSequence.VisibleIndex = 1
        Me.colCmoResLiSequence.Width = 83
        '
        'colCmoResLiDe
        '
        Me.colCmoResLiDe.Caption = "Resource"
        Me.colCmoResLiDe.FieldName = "CmoResLiDe"
        Me.colCmoResLiDe.Name = "colCmoResLiDe"
        Me.colCmoResLiDe.OptionsColumn.ReadOnly = True
        Me.colCmoResLiDe.Visible = True
        Me.colCmoResLiDe.VisibleIndex = 2
        Me.colCmoResLiDe.Width = 346
        '
        'colCmoResRate
        '
        Me.colCmoResRate.Caption = "Rate"
        Me.colCmoResRate.DisplayFormat.FormatString = "c2"
        Me.colCmoResRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResRate.FieldName = "CmoResLiBr"
        Me.colCmoResRate.Name = "colCmoResRate"
        Me.colCmoResRate.Visible = True
        Me.colCmoResRate.VisibleIndex = 5
        Me.colCmoResRate.Width = 110
        '
        'colCmoResQty
        '
        Me.colCmoResQty.Caption = "Qty"
        Me.colCmoResQty.DisplayFormat.FormatString = "n4"
        Me.colCmoResQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResQty.FieldName = "ResourceQty"
        Me.colCmoResQty.Name = "colCmoResQty"
        Me.colCmoResQty.Visible = True
        Me.colCmoResQty.VisibleIndex = 3
        Me.colCmoResQty.Width = 104
        '
        'colCmoResUm
        '
        Me.colCmoResUm.Caption = "UM"
        Me.colCmoResUm.FieldName = "CmoResLiUm"
        Me.colCmoResUm.Name = "colCmoResUm"
        Me.colCmoResUm.Visible = True
        Me.colCmoResUm.VisibleIndex = 4
        Me.colCmoResUm.Width = 61
        '
        'colCmoResMaNotes
        '
        Me.colCmoResMaNotes.Caption = "Notes"
        Me.colCmoResMaNotes.FieldName = "CmoResLiNotes"
        Me.colCmoResMaNotes.Name = "colCmoResMaNotes"
        Me.colCmoResMaNotes.Visible = True
        Me.colCmoResMaNotes.VisibleIndex = 6
        Me.colCmoResMaNotes.Width = 955
        '
        'grcCostItemLibrary
        '
        Me.grcCostItemLibrary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcCostItemLibrary.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        GridLevelNode1.LevelTemplate = Me.dgvCostItemResources
        GridLevelNode1.RelationName = "cmocoslib_cmoresma_lib"
        Me.grcCostItemLibrary.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grcCostItemLibrary.Location = New System.Drawing.Point(0, 0)
        Me.grcCostItemLibrary.MainView = Me.dgvCostItemLibrary
        Me.grcCostItemLibrary.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcCostItemLibrary.Name = "grcCostItemLibrary"
        Me.grcCostItemLibrary.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemMemoEdit1})
        Me.grcCostItemLibrary.Size = New System.Drawing.Size(1432, 682)
        Me.grcCostItemLibrary.TabIndex = 10
        Me.grcCostItemLibrary.UseEmbeddedNavigator = True
        Me.grcCostItemLibrary.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvCostItemLibrary, Me.dgvCostItemResources})
        '
        'dgvCostItemLibrary
        '
        Me.dgvCostItemLibrary.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoCosLibId, Me.colSequence, Me.colCmoCosLibCc, Me.colCmoCosLibDe, Me.colCmoCosLibUm, Me.colCmoCosSource, Me.colCmoCosLibTde, Me.colProductionSource, Me.colCmoCosLibQ1Hr, Me.colCmoCostLibCrew, Me.colCmoCostEqp, Me.colCmoCosCalcId, Me.colCmoCostPlugLabUp, Me.colCmoCostPlugEqpUp, Me.colCmoCostPlugMatUp, Me.colCmoCostPlugSubUp, Me.colCmoCostPlugOthUp, Me.colCostItemUnitAvg, Me.colCostItemUnitMax, Me.colCostItemUnitMin, Me.colTakeoffItem, Me.colCmoCostLibAddCoId, Me.colActive, Me.colCmoCosLibNo})
        Me.dgvCostItemLibrary.GridControl = Me.grcCostItemLibrary
        Me.dgvCostItemLibrary.Name = "dgvCostItemLibrary"
        Me.dgvCostItemLibrary.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvCostItemLibrary.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvCostItemLibrary.OptionsBehavior.KeepFocusedRowOnUpdate = False
        Me.dgvCostItemLibrary.OptionsEditForm.EditFormColumnCount = 2
        Me.dgvCostItemLibrary.OptionsSelection.MultiSelect = True
        Me.dgvCostItemLibrary.OptionsView.AllowHtmlDrawHeaders = True
        Me.dgvCostItemLibrary.OptionsView.ColumnAutoWidth = False
        Me.dgvCostItemLibrary.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvCostItemLibrary.OptionsView.RowAutoHeight = True
        Me.dgvCostItemLibrary.OptionsView.ShowAutoFilterRow = True
        Me.dgvCostItemLibrary.OptionsView.ShowDetailButtons = False
        Me.dgvCostItemLibrary.OptionsView.ShowGroupedColumns = True
        Me.dgvCostItemLibrary.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoCosLibCc, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSequence, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoCosLibDe, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvCostItemLibrary.ViewCaption = "Work Task Library"
        '
        'colCmoCosLibId
        '
        Me.colCmoCosLibId.Caption = "Work Task Id"
        Me.colCmoCosLibId.FieldName = "CmoCosLibId"
        Me.colCmoCosLibId.Name = "colCmoCosLibId"
        Me.colCmoCosLibId.OptionsColumn.ReadOnly = True
        Me.colCmoCosLibId.Visible = True
        Me.colCmoCosLibId.VisibleIndex = 0
        Me.colCmoCosLibId.Width = 143
        '
        'colCmoCosLibCc
        '
        Me.colCmoCosLibCc.Caption = "Work Task Code"
        Me.colCmoCosLibCc.FieldName = "CmoCosLibCc"
        Me.colCmoCosLibCc.Name = "colCmoCosLibCc"
        Me.colCmoCosLibCc.Width = 133
        '
        'colCmoCosLibDe
        '
        Me.colCmoCosLibDe.Caption = "Description"
        Me.colCmoCosLibDe.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colCmoCosLibDe.FieldName = "CmoCosLibDe"
        Me.colCmoCosLibDe.Name = "colCmoCosLibDe"
        Me.colCmoCosLibDe.Tag = "Required"
        Me.colCmoCosLibDe.Visible = True
        Me.colCmoCosLibDe.VisibleIndex = 2
        Me.colCmoCosLibDe.Width = 327
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colCmoCosLibUm
        '
        Me.colCmoCosLibUm.Caption = "UM"
        Me.colCmoCosLibUm.FieldName = "CmoCosLibUm"
        Me.colCmoCosLibUm.Name = "colCmoCosLibUm"
        Me.colCmoCosLibUm.Tag = "Required"
        Me.colCmoCosLibUm.Visible = True
        Me.colCmoCosLibUm.VisibleIndex = 4
        Me.colCmoCosLibUm.Width = 101
        '
        'colSequence
        '
        Me.colSequence.Caption = "Sequence"
        Me.colSequence.FieldName = "Sequence"
        Me.colSequence.Name = "colSequence"
        Me.colSequence.Visible = True
        Me.colSequence.VisibleIndex = 1
        '
        'colCmoCosSource
        '
        Me.colCmoCosSource.Caption = "Cost Source"
        Me.colCmoCosSource.FieldName = "CmoCosSource"
        Me.colCmoCosSource.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCmoCosSource.Name = "colCmoCosSource"
        Me.colCmoCosSource.Tag = "Required"
        Me.colCmoCosSource.Visible = True
        Me.colCmoCosSource.VisibleIndex = 5
        Me.colCmoCosSource.Width = 115
        '
        'colCmoCosLibTde
        '
        Me.colCmoCosLibTde.Caption = "Trade"
        Me.colCmoCosLibTde.FieldName = "CmoCosLibTde"
        Me.colCmoCosLibTde.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCmoCosLibTde.Name = "colCmoCosLibTde"
        Me.colCmoCosLibTde.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCmoCosLibTde.Tag = "Required"
        Me.colCmoCosLibTde.Visible = True
        Me.colCmoCosLibTde.VisibleIndex = 3
        Me.colCmoCosLibTde.Width = 315
        '
        'colProductionSource
        '
        Me.colProductionSource.Caption = "Production Source"
        Me.colProductionSource.FieldName = "ProductionSource"
        Me.colProductionSource.Name = "colProductionSource"
        Me.colProductionSource.Width = 250
        '
        'colCmoCosLibQ1Hr
        '
        Me.colCmoCosLibQ1Hr.Caption = "Qty/Hr"
        Me.colCmoCosLibQ1Hr.DisplayFormat.FormatString = "n2"
        Me.colCmoCosLibQ1Hr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosLibQ1Hr.FieldName = "CmoCosLibQ1Hr"
        Me.colCmoCosLibQ1Hr.Name = "colCmoCosLibQ1Hr"
        Me.colCmoCosLibQ1Hr.OptionsEditForm.StartNewRow = True
        Me.colCmoCosLibQ1Hr.Visible = True
        Me.colCmoCosLibQ1Hr.VisibleIndex = 6
        Me.colCmoCosLibQ1Hr.Width = 108
        '
        'colCmoCostLibCrew
        '
        Me.colCmoCostLibCrew.Caption = "Crew Size"
        Me.colCmoCostLibCrew.DisplayFormat.FormatString = "n2"
        Me.colCmoCostLibCrew.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostLibCrew.FieldName = "CmoCostLibCrew"
        Me.colCmoCostLibCrew.Name = "colCmoCostLibCrew"
        Me.colCmoCostLibCrew.Visible = True
        Me.colCmoCostLibCrew.VisibleIndex = 7
        Me.colCmoCostLibCrew.Width = 73
        '
        'colCmoCostEqp
        '
        Me.colCmoCostEqp.Caption = "Operated Equip"
        Me.colCmoCostEqp.DisplayFormat.FormatString = "n2"
        Me.colCmoCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostEqp.FieldName = "CmoCostEqp"
        Me.colCmoCostEqp.Name = "colCmoCostEqp"
        Me.colCmoCostEqp.Visible = True
        Me.colCmoCostEqp.VisibleIndex = 8
        Me.colCmoCostEqp.Width = 114
        '
        'colCmoCosCalcId
        '
        Me.colCmoCosCalcId.Caption = "Calculator"
        Me.colCmoCosCalcId.FieldName = "CmoCosCalcId"
        Me.colCmoCosCalcId.Name = "colCmoCosCalcId"
        '
        'colCmoCostPlugLabUp
        '
        Me.colCmoCostPlugLabUp.Caption = "Plug Labor Unit"
        Me.colCmoCostPlugLabUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugLabUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugLabUp.FieldName = "CmoCostPlugLabUp"
        Me.colCmoCostPlugLabUp.MinWidth = 125
        Me.colCmoCostPlugLabUp.Name = "colCmoCostPlugLabUp"
        Me.colCmoCostPlugLabUp.Visible = True
        Me.colCmoCostPlugLabUp.VisibleIndex = 10
        Me.colCmoCostPlugLabUp.Width = 125
        '
        'colCmoCostPlugEqpUp
        '
        Me.colCmoCostPlugEqpUp.Caption = "Plug Equip Unit"
        Me.colCmoCostPlugEqpUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugEqpUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugEqpUp.FieldName = "CmoCostPlugEqpUp"
        Me.colCmoCostPlugEqpUp.MinWidth = 125
        Me.colCmoCostPlugEqpUp.Name = "colCmoCostPlugEqpUp"
        Me.colCmoCostPlugEqpUp.Visible = True
        Me.colCmoCostPlugEqpUp.VisibleIndex = 11
        Me.colCmoCostPlugEqpUp.Width = 125
        '
        'colCmoCostPlugMatUp
        '
        Me.colCmoCostPlugMatUp.Caption = "Plug Material Unit"
        Me.colCmoCostPlugMatUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugMatUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugMatUp.FieldName = "CmoCostPlugMatUp"
        Me.colCmoCostPlugMatUp.MinWidth = 125
        Me.colCmoCostPlugMatUp.Name = "colCmoCostPlugMatUp"
        Me.colCmoCostPlugMatUp.Visible = True
        Me.colCmoCostPlugMatUp.VisibleIndex = 12
        Me.colCmoCostPlugMatUp.Width = 125
        '
        'colCmoCostPlugSubUp
        '
        Me.colCmoCostPlugSubUp.Caption = "Plug Sub Unit"
        Me.colCmoCostPlugSubUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugSubUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugSubUp.FieldName = "CmoCostPlugSubUp"
        Me.colCmoCostPlugSubUp.MinWidth = 125
        Me.colCmoCostPlugSubUp.Name = "colCmoCostPlugSubUp"
        Me.colCmoCostPlugSubUp.Visible = True
        Me.colCmoCostPlugSubUp.VisibleIndex = 13
        Me.colCmoCostPlugSubUp.Width = 125
        '
        'colCmoCostPlugOthUp
        '
        Me.colCmoCostPlugOthUp.Caption = "Plug Other Unit"
        Me.colCmoCostPlugOthUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugOthUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugOthUp.FieldName = "CmoCostPlugOthUp"
        Me.colCmoCostPlugOthUp.MinWidth = 125
        Me.colCmoCostPlugOthUp.Name = "colCmoCostPlugOthUp"
        Me.colCmoCostPlugOthUp.Visible = True
        Me.colCmoCostPlugOthUp.VisibleIndex = 14
        Me.colCmoCostPlugOthUp.Width = 125
        '
        'colCostItemUnitAvg
        '
        Me.colCostItemUnitAvg.Caption = "Historical Unit Avg"
        Me.colCostItemUnitAvg.FieldName = "CostItemUnitAvg"
        Me.colCostItemUnitAvg.Name = "colCostItemUnitAvg"
        '
        'colCostItemUnitMax
        '
        Me.colCostItemUnitMax.Caption = "Historical Unit Max"
        Me.colCostItemUnitMax.FieldName = "CostItemUnitMax"
        Me.colCostItemUnitMax.Name = "colCostItemUnitMax"
        '
        'colCostItemUnitMin
        '
        Me.colCostItemUnitMin.Caption = "Historical Unit Min"
        Me.colCostItemUnitMin.FieldName = "CostItemUnitMin"
        Me.colCostItemUnitMin.Name = "colCostItemUnitMin"
        '
        'colTakeoffItem
        '
        Me.colTakeoffItem.Caption = "Takeoff Item"
        Me.colTakeoffItem.FieldName = "TakeoffItem"
        Me.colTakeoffItem.Name = "colTakeoffItem"
        Me.colTakeoffItem.Visible = True
        Me.colTakeoffItem.VisibleIndex = 15
        '
        'colCmoCostLibAddCoId
        '
        Me.colCmoCostLibAddCoId.Caption = "Vendor"
        Me.colCmoCostLibAddCoId.FieldName = "CmoCostLibAddCoId"
        Me.colCmoCostLibAddCoId.Name = "colCmoCostLibAddCoId"
        '
        'colActive
        '
        Me.colActive.Caption = "Active"
        Me.colActive.FieldName = "Active"
        Me.colActive.Name = "colActive"
        Me.colActive.Visible = True
        Me.colActive.VisibleIndex = 16
        '
        'colCmoCosLibNo
        '
        Me.colCmoCosLibNo.Caption = "Notes"
        Me.colCmoCosLibNo.FieldName = "CmoCosLibNo"
        Me.colCmoCosLibNo.Name = "colCmoCosLibNo"
        Me.colCmoCosLibNo.Visible = True
        Me.colCmoCosLibNo.VisibleIndex = 9
        Me.colCmoCosLibNo.Width = 432
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.grcCostItemLibrary)
        Me.pnlBody.Controls.Add(Me.btnCancel)
        Me.pnlBody.Controls.Add(Me.btnOk)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(0, 168)
        Me.pnlBody.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(1432, 682)
        Me.pnlBody.TabIndex = 5
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(791, 140)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(648, 28)
        Me.btnOk.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 12
        Me.btnOk.Text = "OK"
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
        Me.tlcTdeCode.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Me.tlcTdeCode.Visible = True
        Me.tlcTdeCode.VisibleIndex = 0
        Me.tlcTdeCode.Width = 166
        '
        'tlcTdeDesc
        '
        Me.tlcTdeDesc.Caption = "Description"
        Me.tlcTdeDesc.FieldName = "TdeDesc"
        Me.tlcTdeDesc.Name = "tlcTdeDesc"
        Me.tlcTdeDesc.Visible = True
        Me.tlcTdeDesc.VisibleIndex = 1
        Me.tlcTdeDesc.Width = 369
        '
        'tlcMasterFormatId
        '
        Me.tlcMasterFormatId.Caption = "Id"
        Me.tlcMasterFormatId.FieldName = "MasterFormatId"
        Me.tlcMasterFormatId.Name = "tlcMasterFormatId"
        Me.tlcMasterFormatId.Width = 254
        '
        'tlcMasterFormatCode
        '
        Me.tlcMasterFormatCode.Caption = "Code"
        Me.tlcMasterFormatCode.FieldName = "MasterFormatCode"
        Me.tlcMasterFormatCode.Name = "tlcMasterFormatCode"
        Me.tlcMasterFormatCode.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Me.tlcMasterFormatCode.Visible = True
        Me.tlcMasterFormatCode.VisibleIndex = 0
        Me.tlcMasterFormatCode.Width = 166
        '
        'tlcMasterFormatDesc
        '
        Me.tlcMasterFormatDesc.Caption = "Description"
        Me.tlcMasterFormatDesc.FieldName = "MasterFormatDesc"
        Me.tlcMasterFormatDesc.Name = "tlcMasterFormatDesc"
        Me.tlcMasterFormatDesc.Visible = True
        Me.tlcMasterFormatDesc.VisibleIndex = 1
        Me.tlcMasterFormatDesc.Width = 369
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnReCalcRows, Me.btnAddResources, Me.btnUpdateTrade, Me.btnSyncPlanswift, Me.btnFindReplace, Me.btnDiaOk, Me.btnDiaCancel, Me.btnFillDown, Me.btnResetLayout, Me.btnImportExcel, Me.btnDelete, Me.btnExcelTemplate, Me.btnRefresh, Me.btnDuplicate, Me.btnExpandAll, Me.btnCollapseAll, Me.btnAddNewWorkTask})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.RibbonControl1.MaxItemId = 23
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgCostLibrary, Me.rpgLayout})
        Me.RibbonControl1.Size = New System.Drawing.Size(1432, 168)
        '
        'btnReCalcRows
        '
        Me.btnReCalcRows.Caption = "Re-Calc Rows"
        Me.btnReCalcRows.Id = 2
        Me.btnReCalcRows.ImageOptions.SvgImage = CType(resources.GetObject("btnReCalcRows.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnReCalcRows.Name = "btnReCalcRows"
        '
        'btnAddResources
        '
        Me.btnAddResources.Caption = "Add Resources"
        Me.btnAddResources.Id = 3
        Me.btnAddResources.ImageOptions.SvgImage = CType(resources.GetObject("btnAddResources.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddResources.Name = "btnAddResources"
        '
        'btnUpdateTrade
        '
        Me.btnUpdateTrade.Caption = "Update Trade"
        Me.btnUpdateTrade.Id = 4
        Me.btnUpdateTrade.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateTrade.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateTrade.Name = "btnUpdateTrade"
        '
        'btnSyncPlanswift
        '
        Me.btnSyncPlanswift.Caption = "Sync Planswift"
        Me.btnSyncPlanswift.Id = 5
        Me.btnSyncPlanswift.ImageOptions.Image = CType(resources.GetObject("btnSyncPlanswift.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSyncPlanswift.Name = "btnSyncPlanswift"
        Me.btnSyncPlanswift.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnFindReplace
        '
        Me.btnFindReplace.Caption = "Find Replace"
        Me.btnFindReplace.Id = 6
        Me.btnFindReplace.ImageOptions.SvgImage = CType(resources.GetObject("btnFindReplace.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnFindReplace.Name = "btnFindReplace"
        '
        'btnDiaOk
        '
        Me.btnDiaOk.Caption = "OK"
        Me.btnDiaOk.Id = 7
        Me.btnDiaOk.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaOk.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDiaOk.Name = "btnDiaOk"
        '
        'btnDiaCancel
        '
        Me.btnDiaCancel.Caption = "Cancel"
        Me.btnDiaCancel.Id = 8
        Me.btnDiaCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDiaCancel.Name = "btnDiaCancel"
        '
        'btnFillDown
        '
        Me.btnFillDown.Caption = "Fill Down"
        Me.btnFillDown.Id = 9
        Me.btnFillDown.ImageOptions.SvgImage = CType(resources.GetObject("btnFillDown.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnFillDown.Name = "btnFillDown"
        Me.btnFillDown.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnResetLayout
        '
        Me.btnResetLayout.Caption = "Reset Layout"
        Me.btnResetLayout.Id = 11
        Me.btnResetLayout.ImageOptions.SvgImage = CType(resources.GetObject("btnResetLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnResetLayout.Name = "btnResetLayout"
        '
        'btnImportExcel
        '
        Me.btnImportExcel.Caption = "Import from Excel"
        Me.btnImportExcel.Id = 12
        Me.btnImportExcel.ImageOptions.SvgImage = CType(resources.GetObject("btnImportExcel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImportExcel.Name = "btnImportExcel"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 13
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'btnExcelTemplate
        '
        Me.btnExcelTemplate.Caption = "Excel Template"
        Me.btnExcelTemplate.Id = 14
        Me.btnExcelTemplate.ImageOptions.SvgImage = CType(resources.GetObject("btnExcelTemplate.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnExcelTemplate.Name = "btnExcelTemplate"
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.Id = 15
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Name = "btnRefresh"
        '
        'btnDuplicate
        '
        Me.btnDuplicate.Caption = "Duplicate"
        Me.btnDuplicate.Id = 19
        Me.btnDuplicate.ImageOptions.SvgImage = CType(resources.GetObject("btnDuplicate.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDuplicate.Name = "btnDuplicate"
        '
        'btnExpandAll
        '
        Me.btnExpandAll.Caption = "Expand All"
        Me.btnExpandAll.Id = 20
        Me.btnExpandAll.ImageOptions.SvgImage = CType(resources.GetObject("btnExpandAll.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnExpandAll.Name = "btnExpandAll"
        '
        'btnCollapseAll
        '
        Me.btnCollapseAll.Caption = "Collapse All"
        Me.btnCollapseAll.Id = 21
        Me.btnCollapseAll.ImageOptions.SvgImage = CType(resources.GetObject("btnCollapseAll.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCollapseAll.Name = "btnCollapseAll"
        '
        'btnAddNewWorkTask
        '
        Me.btnAddNewWorkTask.Caption = "New Work Task"
        Me.btnAddNewWorkTask.Id = 22
        Me.btnAddNewWorkTask.ImageOptions.SvgImage = CType(resources.GetObject("btnAddNewWorkTask.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddNewWorkTask.Name = "btnAddNewWorkTask"
        '
        'rpgCostLibrary
        '
        Me.rpgCostLibrary.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog, Me.pgrCostLibrary, Me.RibbonPageGroup1})
        Me.rpgCostLibrary.MergeOrder = 0
        Me.rpgCostLibrary.Name = "rpgCostLibrary"
        Me.rpgCostLibrary.Text = "Home"
        '
        'pgrDialog
        '
        Me.pgrDialog.ItemLinks.Add(Me.btnDiaOk)
        Me.pgrDialog.ItemLinks.Add(Me.btnDiaCancel)
        Me.pgrDialog.Name = "pgrDialog"
        Me.pgrDialog.Text = "Dialog"
        Me.pgrDialog.Visible = False
        '
        'pgrCostLibrary
        '
        Me.pgrCostLibrary.ItemLinks.Add(Me.btnAddNewWorkTask)
        Me.pgrCostLibrary.ItemLinks.Add(Me.btnDuplicate)
        Me.pgrCostLibrary.ItemLinks.Add(Me.btnAddResources)
        Me.pgrCostLibrary.ItemLinks.Add(Me.btnRefresh)
        Me.pgrCostLibrary.ItemLinks.Add(Me.btnDelete)
        Me.pgrCostLibrary.MergeOrder = 0
        Me.pgrCostLibrary.Name = "pgrCostLibrary"
        Me.pgrCostLibrary.Text = "Work Task Library"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnReCalcRows)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnUpdateTrade)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnImportExcel)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSyncPlanswift)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnExcelTemplate)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnFindReplace)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnFillDown)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnExpandAll)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCollapseAll)
        Me.RibbonPageGroup1.MergeOrder = 0
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Work Task Tools"
        '
        'rpgLayout
        '
        Me.rpgLayout.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrLayout})
        Me.rpgLayout.Name = "rpgLayout"
        Me.rpgLayout.Text = "Layouts"
        '
        'pgrLayout
        '
        Me.pgrLayout.ItemLinks.Add(Me.btnResetLayout)
        Me.pgrLayout.Name = "pgrLayout"
        Me.pgrLayout.Text = "Work Task Library"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'frmWorkTasks
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1432, 850)
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmWorkTasks.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.Image = CType(resources.GetObject("frmWorkTasks.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmWorkTasks"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Cost Library"
        CType(Me.dgvCostItemResources, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcCostItemLibrary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCostItemLibrary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBody.ResumeLayout(False)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pnlBody As Panel
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgCostLibrary As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrCostLibrary As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnReCalcRows As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddResources As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents grcCostItemLibrary As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvCostItemLibrary As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoCosLibCc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLibDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLibUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLibQ1Hr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostLibCrew As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostEqp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLibTde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLibNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosCalcId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvCostItemResources As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoResLiId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResMaNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnUpdateTrade As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSyncPlanswift As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFindReplace As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDiaOk As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDiaCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFillDown As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnResetLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgLayout As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrLayout As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colCmoCostPlugLabUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugEqpUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugMatUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugSubUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugOthUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosSource As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProductionSource As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnImportExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colCmoCosLibId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnExcelTemplate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colCostItemUnitAvg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostItemUnitMax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostItemUnitMin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tlcMasterFormatId As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlcMasterFormatCode As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlcMasterFormatDesc As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlcTradeId As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlcTdeCode As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlcTdeDesc As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colTakeoffItem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colSequence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiSequence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDuplicate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExpandAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCollapseAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colActive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostLibAddCoId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAddNewWorkTask As DevExpress.XtraBars.BarButtonItem
End Class
