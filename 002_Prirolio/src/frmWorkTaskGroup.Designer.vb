<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmWorkTaskGroup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkTaskGroup))
        Me.dgvWorkTask = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmoCosLibId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLibCc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLibDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLibUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosSource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLibQ1Hr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colParentQtyRatio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostLibCrew = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLibTde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLibNo = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.colSequence = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWorkTaskGroupNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcWorkTaskGroup = New DevExpress.XtraGrid.GridControl()
        Me.dgvWorkTaskGroup = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnUpdateTrade = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSaveAndClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddWorkTask = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDuplicate = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSyncPlanswift = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDialogOK = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDialogCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrPlanswift = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        CType(Me.dgvWorkTask, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcWorkTaskGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvWorkTaskGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvWorkTask
        '
        Me.dgvWorkTask.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoCosLibId, Me.colCmoCosLibCc, Me.colCmoCosLibDe, Me.colCmoCosLibUm, Me.colCmoCosSource, Me.colCmoCosLibQ1Hr, Me.colParentQtyRatio, Me.colCmoCostLibCrew, Me.colCmoCostEqp, Me.colCmoCosLibTde, Me.colCmoCosLibNo, Me.colCmoCosCalcId, Me.colCmoCostPlugLabUp, Me.colCmoCostPlugEqpUp, Me.colCmoCostPlugMatUp, Me.colCmoCostPlugSubUp, Me.colCmoCostPlugOthUp, Me.colCostItemUnitAvg, Me.colCostItemUnitMax, Me.colCostItemUnitMin, Me.colTakeoffItem, Me.colSequence, Me.colWorkTaskGroupNotes})
        Me.dgvWorkTask.GridControl = Me.grcWorkTaskGroup
        Me.dgvWorkTask.Name = "dgvWorkTask"
        Me.dgvWorkTask.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvWorkTask.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvWorkTask.OptionsBehavior.KeepFocusedRowOnUpdate = False
        Me.dgvWorkTask.OptionsSelection.MultiSelect = True
        Me.dgvWorkTask.OptionsView.ColumnAutoWidth = False
        Me.dgvWorkTask.OptionsView.RowAutoHeight = True
        Me.dgvWorkTask.OptionsView.ShowDetailButtons = False
        Me.dgvWorkTask.OptionsView.ShowGroupedColumns = True
        Me.dgvWorkTask.OptionsView.ShowGroupPanel = False
        Me.dgvWorkTask.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoCosLibCc, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSequence, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvWorkTask.ViewCaption = "Work Tasks"
        '
        'colCmoCosLibId
        '
        Me.colCmoCosLibId.Caption = "Work Task Id"
        Me.colCmoCosLibId.FieldName = "WorkTaskId"
        Me.colCmoCosLibId.Name = "colCmoCosLibId"
        Me.colCmoCosLibId.OptionsColumn.ReadOnly = True
        Me.colCmoCosLibId.Visible = True
        Me.colCmoCosLibId.VisibleIndex = 0
        Me.colCmoCosLibId.Width = 94
        '
        'colCmoCosLibCc
        '
        Me.colCmoCosLibCc.Caption = "Work Task Code"
        Me.colCmoCosLibCc.FieldName = "CmoCosLibCc"
        Me.colCmoCosLibCc.Name = "colCmoCosLibCc"
        Me.colCmoCosLibCc.OptionsColumn.ReadOnly = True
        Me.colCmoCosLibCc.Width = 133
        '
        'colCmoCosLibDe
        '
        Me.colCmoCosLibDe.Caption = "Description"
        Me.colCmoCosLibDe.FieldName = "CmoCosLibDe"
        Me.colCmoCosLibDe.Name = "colCmoCosLibDe"
        Me.colCmoCosLibDe.OptionsColumn.ReadOnly = True
        Me.colCmoCosLibDe.Tag = "Required"
        Me.colCmoCosLibDe.Visible = True
        Me.colCmoCosLibDe.VisibleIndex = 2
        Me.colCmoCosLibDe.Width = 456
        '
        'colCmoCosLibUm
        '
        Me.colCmoCosLibUm.Caption = "UM"
        Me.colCmoCosLibUm.FieldName = "CmoCosLibUm"
        Me.colCmoCosLibUm.Name = "colCmoCosLibUm"
        Me.colCmoCosLibUm.OptionsColumn.ReadOnly = True
        Me.colCmoCosLibUm.Tag = "Required"
        Me.colCmoCosLibUm.Visible = True
        Me.colCmoCosLibUm.VisibleIndex = 3
        Me.colCmoCosLibUm.Width = 85
        '
        'colCmoCosSource
        '
        Me.colCmoCosSource.Caption = "Cost Source"
        Me.colCmoCosSource.FieldName = "CmoCosSource"
        Me.colCmoCosSource.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCmoCosSource.Name = "colCmoCosSource"
        Me.colCmoCosSource.OptionsColumn.ReadOnly = True
        Me.colCmoCosSource.Tag = "Required"
        Me.colCmoCosSource.Visible = True
        Me.colCmoCosSource.VisibleIndex = 8
        Me.colCmoCosSource.Width = 115
        '
        'colCmoCosLibQ1Hr
        '
        Me.colCmoCosLibQ1Hr.Caption = "Qty/Hr"
        Me.colCmoCosLibQ1Hr.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colCmoCosLibQ1Hr.DisplayFormat.FormatString = "n2"
        Me.colCmoCosLibQ1Hr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosLibQ1Hr.FieldName = "CmoCosLibQ1Hr"
        Me.colCmoCosLibQ1Hr.Name = "colCmoCosLibQ1Hr"
        Me.colCmoCosLibQ1Hr.OptionsColumn.ReadOnly = True
        Me.colCmoCosLibQ1Hr.Visible = True
        Me.colCmoCosLibQ1Hr.VisibleIndex = 4
        Me.colCmoCosLibQ1Hr.Width = 108
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatString = "n4"
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colParentQtyRatio
        '
        Me.colParentQtyRatio.Caption = "Parent Qty Ratio"
        Me.colParentQtyRatio.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colParentQtyRatio.FieldName = "ParentQtyRatio"
        Me.colParentQtyRatio.Name = "colParentQtyRatio"
        Me.colParentQtyRatio.Visible = True
        Me.colParentQtyRatio.VisibleIndex = 5
        Me.colParentQtyRatio.Width = 129
        '
        'colCmoCostLibCrew
        '
        Me.colCmoCostLibCrew.Caption = "Crew Size"
        Me.colCmoCostLibCrew.DisplayFormat.FormatString = "n2"
        Me.colCmoCostLibCrew.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostLibCrew.FieldName = "CmoCostLibCrew"
        Me.colCmoCostLibCrew.Name = "colCmoCostLibCrew"
        Me.colCmoCostLibCrew.OptionsColumn.ReadOnly = True
        Me.colCmoCostLibCrew.Visible = True
        Me.colCmoCostLibCrew.VisibleIndex = 6
        Me.colCmoCostLibCrew.Width = 73
        '
        'colCmoCostEqp
        '
        Me.colCmoCostEqp.Caption = "Operated Equip"
        Me.colCmoCostEqp.DisplayFormat.FormatString = "n2"
        Me.colCmoCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostEqp.FieldName = "CmoCostEqp"
        Me.colCmoCostEqp.Name = "colCmoCostEqp"
        Me.colCmoCostEqp.OptionsColumn.ReadOnly = True
        Me.colCmoCostEqp.Visible = True
        Me.colCmoCostEqp.VisibleIndex = 7
        Me.colCmoCostEqp.Width = 114
        '
        'colCmoCosLibTde
        '
        Me.colCmoCosLibTde.Caption = "Trade"
        Me.colCmoCosLibTde.FieldName = "CmoCosLibTde"
        Me.colCmoCosLibTde.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCmoCosLibTde.Name = "colCmoCosLibTde"
        Me.colCmoCosLibTde.OptionsColumn.ReadOnly = True
        Me.colCmoCosLibTde.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCmoCosLibTde.Tag = "Required"
        Me.colCmoCosLibTde.Visible = True
        Me.colCmoCosLibTde.VisibleIndex = 9
        Me.colCmoCosLibTde.Width = 315
        '
        'colCmoCosLibNo
        '
        Me.colCmoCosLibNo.Caption = "Work Task Notes"
        Me.colCmoCosLibNo.FieldName = "CmoCosLibNo"
        Me.colCmoCosLibNo.Name = "colCmoCosLibNo"
        Me.colCmoCosLibNo.OptionsColumn.ReadOnly = True
        Me.colCmoCosLibNo.Visible = True
        Me.colCmoCosLibNo.VisibleIndex = 11
        Me.colCmoCosLibNo.Width = 432
        '
        'colCmoCosCalcId
        '
        Me.colCmoCosCalcId.Caption = "Calculator"
        Me.colCmoCosCalcId.FieldName = "CmoCosCalcId"
        Me.colCmoCosCalcId.Name = "colCmoCosCalcId"
        Me.colCmoCosCalcId.OptionsColumn.ReadOnly = True
        '
        'colCmoCostPlugLabUp
        '
        Me.colCmoCostPlugLabUp.Caption = "Plug Labor Unit"
        Me.colCmoCostPlugLabUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugLabUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugLabUp.FieldName = "CmoCostPlugLabUp"
        Me.colCmoCostPlugLabUp.MinWidth = 125
        Me.colCmoCostPlugLabUp.Name = "colCmoCostPlugLabUp"
        Me.colCmoCostPlugLabUp.OptionsColumn.ReadOnly = True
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
        Me.colCmoCostPlugEqpUp.OptionsColumn.ReadOnly = True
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
        Me.colCmoCostPlugMatUp.OptionsColumn.ReadOnly = True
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
        Me.colCmoCostPlugSubUp.OptionsColumn.ReadOnly = True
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
        Me.colCmoCostPlugOthUp.OptionsColumn.ReadOnly = True
        Me.colCmoCostPlugOthUp.Width = 125
        '
        'colCostItemUnitAvg
        '
        Me.colCostItemUnitAvg.Caption = "Historical Unit Avg"
        Me.colCostItemUnitAvg.FieldName = "CostItemUnitAvg"
        Me.colCostItemUnitAvg.Name = "colCostItemUnitAvg"
        Me.colCostItemUnitAvg.OptionsColumn.ReadOnly = True
        '
        'colCostItemUnitMax
        '
        Me.colCostItemUnitMax.Caption = "Historical Unit Max"
        Me.colCostItemUnitMax.FieldName = "CostItemUnitMax"
        Me.colCostItemUnitMax.Name = "colCostItemUnitMax"
        Me.colCostItemUnitMax.OptionsColumn.ReadOnly = True
        '
        'colCostItemUnitMin
        '
        Me.colCostItemUnitMin.Caption = "Historical Unit Min"
        Me.colCostItemUnitMin.FieldName = "CostItemUnitMin"
        Me.colCostItemUnitMin.Name = "colCostItemUnitMin"
        Me.colCostItemUnitMin.OptionsColumn.ReadOnly = True
        '
        'colTakeoffItem
        '
        Me.colTakeoffItem.Caption = "Takeoff Item"
        Me.colTakeoffItem.FieldName = "TakeoffItem"
        Me.colTakeoffItem.Name = "colTakeoffItem"
        Me.colTakeoffItem.OptionsColumn.ReadOnly = True
        '
        'colSequence
        '
        Me.colSequence.Caption = "Sequence"
        Me.colSequence.FieldName = "Sequence"
        Me.colSequence.Name = "colSequence"
        Me.colSequence.Visible = True
        Me.colSequence.VisibleIndex = 1
        '
        'colWorkTaskGroupNotes
        '
        Me.colWorkTaskGroupNotes.Caption = "Work Task Group Notes"
        Me.colWorkTaskGroupNotes.FieldName = "Notes"
        Me.colWorkTaskGroupNotes.Name = "colWorkTaskGroupNotes"
        Me.colWorkTaskGroupNotes.Visible = True
        Me.colWorkTaskGroupNotes.VisibleIndex = 10
        Me.colWorkTaskGroupNotes.Width = 439
        '
        'grcWorkTaskGroup
        '
        Me.grcWorkTaskGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcWorkTaskGroup.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        GridLevelNode1.LevelTemplate = Me.dgvWorkTask
        GridLevelNode1.RelationName = "worktasks"
        Me.grcWorkTaskGroup.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grcWorkTaskGroup.Location = New System.Drawing.Point(0, 168)
        Me.grcWorkTaskGroup.MainView = Me.dgvWorkTaskGroup
        Me.grcWorkTaskGroup.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcWorkTaskGroup.MenuManager = Me.RibbonControl
        Me.grcWorkTaskGroup.Name = "grcWorkTaskGroup"
        Me.grcWorkTaskGroup.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.grcWorkTaskGroup.Size = New System.Drawing.Size(1363, 852)
        Me.grcWorkTaskGroup.TabIndex = 2
        Me.grcWorkTaskGroup.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvWorkTaskGroup, Me.dgvWorkTask})
        '
        'dgvWorkTaskGroup
        '
        Me.dgvWorkTaskGroup.GridControl = Me.grcWorkTaskGroup
        Me.dgvWorkTaskGroup.Name = "dgvWorkTaskGroup"
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnUpdateTrade, Me.btnRefresh, Me.btnSaveAndClose, Me.btnAddWorkTask, Me.btnDelete, Me.btnDuplicate, Me.btnSyncPlanswift, Me.btnDialogOK, Me.btnDialogCancel})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonControl.MaxItemId = 10
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(1363, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnUpdateTrade
        '
        Me.btnUpdateTrade.Caption = "Update Trade"
        Me.btnUpdateTrade.Id = 1
        Me.btnUpdateTrade.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateTrade.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateTrade.Name = "btnUpdateTrade"
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.Id = 2
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Name = "btnRefresh"
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Caption = "Save and Close"
        Me.btnSaveAndClose.Id = 3
        Me.btnSaveAndClose.ImageOptions.SvgImage = CType(resources.GetObject("btnSaveAndClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSaveAndClose.MergeOrder = -1
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        '
        'btnAddWorkTask
        '
        Me.btnAddWorkTask.Caption = "Add Work Task"
        Me.btnAddWorkTask.Id = 4
        Me.btnAddWorkTask.ImageOptions.SvgImage = CType(resources.GetObject("btnAddWorkTask.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddWorkTask.Name = "btnAddWorkTask"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 5
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'btnDuplicate
        '
        Me.btnDuplicate.Caption = "Duplicate"
        Me.btnDuplicate.Id = 6
        Me.btnDuplicate.ImageOptions.SvgImage = CType(resources.GetObject("btnDuplicate.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDuplicate.Name = "btnDuplicate"
        '
        'btnSyncPlanswift
        '
        Me.btnSyncPlanswift.Caption = "Sync Planswift"
        Me.btnSyncPlanswift.Id = 7
        Me.btnSyncPlanswift.ImageOptions.Image = CType(resources.GetObject("btnSyncPlanswift.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSyncPlanswift.Name = "btnSyncPlanswift"
        Me.btnSyncPlanswift.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnDialogOK
        '
        Me.btnDialogOK.Caption = "OK"
        Me.btnDialogOK.Id = 8
        Me.btnDialogOK.ImageOptions.SvgImage = CType(resources.GetObject("btnDialogOK.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDialogOK.Name = "btnDialogOK"
        '
        'btnDialogCancel
        '
        Me.btnDialogCancel.Caption = "Cancel"
        Me.btnDialogCancel.Id = 9
        Me.btnDialogCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnDialogCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDialogCancel.Name = "btnDialogCancel"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog, Me.RibbonPageGroup1, Me.pgrPlanswift})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Home"
        '
        'pgrDialog
        '
        Me.pgrDialog.ItemLinks.Add(Me.btnDialogOK)
        Me.pgrDialog.ItemLinks.Add(Me.btnDialogCancel)
        Me.pgrDialog.Name = "pgrDialog"
        Me.pgrDialog.Text = "Dialog"
        Me.pgrDialog.Visible = False
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSaveAndClose)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnAddWorkTask)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnDuplicate)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnDelete)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnUpdateTrade)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRefresh)
        Me.RibbonPageGroup1.MergeOrder = 0
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Home"
        '
        'pgrPlanswift
        '
        Me.pgrPlanswift.ItemLinks.Add(Me.btnSyncPlanswift)
        Me.pgrPlanswift.Name = "pgrPlanswift"
        Me.pgrPlanswift.Text = "Planswift"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 1020)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1363, 24)
        '
        'frmWorkTaskGroup
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1363, 1044)
        Me.Controls.Add(Me.grcWorkTaskGroup)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.IconOptions.Image = CType(resources.GetObject("frmWorkTaskGroup.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "frmWorkTaskGroup"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmWorkTaskGroup"
        CType(Me.dgvWorkTask, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcWorkTaskGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvWorkTaskGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcWorkTaskGroup As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvWorkTaskGroup As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnUpdateTrade As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents dgvWorkTask As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoCosLibId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLibCc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLibDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLibUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosSource As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLibQ1Hr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostLibCrew As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostEqp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLibTde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLibNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosCalcId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugLabUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugEqpUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugMatUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugSubUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugOthUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostItemUnitAvg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostItemUnitMax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostItemUnitMin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTakeoffItem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSequence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colParentQtyRatio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWorkTaskGroupNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSaveAndClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddWorkTask As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDuplicate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSyncPlanswift As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrPlanswift As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnDialogOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDialogCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
