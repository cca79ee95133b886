<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmTasks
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
        components = New ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmTasks))
        Me.dgvIssItem = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCorMaId_Itm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssItemAct = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colIssItemDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssItemDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colIssItemId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssItemRes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssItemSt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaId_Itm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmtg_ma_Id_Itm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId_Itm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_Itm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_Itm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_Itm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_Itm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcPrjTasks = New DevExpress.XtraGrid.GridControl()
        Me.dgvIssMa = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmoCosMaId_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayMaId_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaId_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorMaId_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaCa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaDaCom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaDaDue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaDwgId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaImage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.colIssMaNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.colIssMaRef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaRes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaStId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaTyId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmtg_agenda_Id_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmtg_ma_Id_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjPhId_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTdeMaId_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colasset_ma_Id_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaPriority = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rilWorkOrdersLocal = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ribTasks = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnMoveTask = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateDueDates = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewImage = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPasteImage = New DevExpress.XtraBars.BarButtonItem()
        Me.beiLayouts = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.btnSave = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSaveNewLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMyDefault = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMakeGlobal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefreshLayouts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTakeImage = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMultiSelect = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTaskBoard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGrid = New DevExpress.XtraBars.BarButtonItem()
        Me.btnResetLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSendSummary = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPreviewTaskSummary = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportTasks = New DevExpress.XtraBars.BarButtonItem()
        Me.bsiImport = New DevExpress.XtraBars.BarSubItem()
        Me.btnImportFromProject = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgTasks = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrTaskTools = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrView = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrNotifications = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrReports = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgLayouts = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrLayouts = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.nbcStatus = New DevExpress.XtraNavBar.NavBarControl()
        Me.popTasks = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.nfmTasks = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.npgGrid = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.npgBoard = New DevExpress.XtraBars.Navigation.NavigationPage()
        CType(Me.dgvIssItem, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit5, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcPrjTasks, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvIssMa, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rilWorkOrdersLocal, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribTasks, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nbcStatus, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popTasks, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nfmTasks, ComponentModel.ISupportInitialize).BeginInit()
        Me.nfmTasks.SuspendLayout()
        Me.npgGrid.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvIssItem
        '
        Me.dgvIssItem.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCorMaId_Itm, Me.colIssItemAct, Me.colIssItemDa, Me.colIssItemDe, Me.colIssItemId, Me.colIssItemRes, Me.colIssItemSt, Me.colIssMaId_Itm, Me.colmtg_ma_Id_Itm, Me.colPrjMaId_Itm, Me.colAlvariaCrBy_Itm, Me.colAlvariaCrByDa_Itm, Me.colAlvariaMoBy_Itm, Me.colAlvariaMoByDa_Itm})
        Me.dgvIssItem.GridControl = Me.grcPrjTasks
        Me.dgvIssItem.Name = "dgvIssItem"
        Me.dgvIssItem.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvIssItem.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvIssItem.OptionsSelection.MultiSelect = True
        Me.dgvIssItem.OptionsView.ColumnAutoWidth = False
        Me.dgvIssItem.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvIssItem.OptionsView.RowAutoHeight = True
        Me.dgvIssItem.OptionsView.ShowDetailButtons = False
        Me.dgvIssItem.OptionsView.ShowGroupPanel = False
        Me.dgvIssItem.ViewCaption = "Task Comments"
        '
        'colCorMaId_Itm
        '
        Me.colCorMaId_Itm.Caption = "Change Order"
        Me.colCorMaId_Itm.FieldName = "CorMaId"
        Me.colCorMaId_Itm.Name = "colCorMaId_Itm"
        '
        'colIssItemAct
        '
        Me.colIssItemAct.AppearanceCell.Options.UseTextOptions = True
        Me.colIssItemAct.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssItemAct.AppearanceHeader.Options.UseTextOptions = True
        Me.colIssItemAct.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssItemAct.Caption = "Action Required"
        Me.colIssItemAct.ColumnEdit = Me.RepositoryItemCheckEdit5
        Me.colIssItemAct.FieldName = "IssItemAct"
        Me.colIssItemAct.Name = "colIssItemAct"
        Me.colIssItemAct.Visible = True
        Me.colIssItemAct.VisibleIndex = 2
        Me.colIssItemAct.Width = 102
        '
        'RepositoryItemCheckEdit5
        '
        Me.RepositoryItemCheckEdit5.AutoHeight = False
        Me.RepositoryItemCheckEdit5.Name = "RepositoryItemCheckEdit5"
        Me.RepositoryItemCheckEdit5.ValueChecked = "1"
        Me.RepositoryItemCheckEdit5.ValueUnchecked = "0"
        '
        'colIssItemDa
        '
        Me.colIssItemDa.AppearanceCell.Options.UseTextOptions = True
        Me.colIssItemDa.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssItemDa.AppearanceHeader.Options.UseTextOptions = True
        Me.colIssItemDa.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssItemDa.Caption = "Date"
        Me.colIssItemDa.FieldName = "IssItemDa"
        Me.colIssItemDa.Name = "colIssItemDa"
        Me.colIssItemDa.Visible = True
        Me.colIssItemDa.VisibleIndex = 4
        '
        'colIssItemDe
        '
        Me.colIssItemDe.Caption = "Description"
        Me.colIssItemDe.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.colIssItemDe.FieldName = "IssItemDe"
        Me.colIssItemDe.Name = "colIssItemDe"
        Me.colIssItemDe.Visible = True
        Me.colIssItemDe.VisibleIndex = 1
        Me.colIssItemDe.Width = 490
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'colIssItemId
        '
        Me.colIssItemId.Caption = "Comment Id"
        Me.colIssItemId.FieldName = "IssItemId"
        Me.colIssItemId.Name = "colIssItemId"
        Me.colIssItemId.OptionsColumn.AllowEdit = False
        Me.colIssItemId.Visible = True
        Me.colIssItemId.VisibleIndex = 0
        Me.colIssItemId.Width = 94
        '
        'colIssItemRes
        '
        Me.colIssItemRes.Caption = "Responsible"
        Me.colIssItemRes.FieldName = "IssItemRes"
        Me.colIssItemRes.Name = "colIssItemRes"
        Me.colIssItemRes.Visible = True
        Me.colIssItemRes.VisibleIndex = 3
        Me.colIssItemRes.Width = 385
        '
        'colIssItemSt
        '
        Me.colIssItemSt.AppearanceCell.Options.UseTextOptions = True
        Me.colIssItemSt.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssItemSt.AppearanceHeader.Options.UseTextOptions = True
        Me.colIssItemSt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssItemSt.Caption = "Status"
        Me.colIssItemSt.ColumnEdit = Me.RepositoryItemCheckEdit5
        Me.colIssItemSt.FieldName = "IssItemSt"
        Me.colIssItemSt.Name = "colIssItemSt"
        Me.colIssItemSt.Width = 112
        '
        'colIssMaId_Itm
        '
        Me.colIssMaId_Itm.Caption = "Task Id"
        Me.colIssMaId_Itm.FieldName = "IssMaId"
        Me.colIssMaId_Itm.Name = "colIssMaId_Itm"
        Me.colIssMaId_Itm.OptionsColumn.AllowEdit = False
        '
        'colmtg_ma_Id_Itm
        '
        Me.colmtg_ma_Id_Itm.Caption = "Meeting"
        Me.colmtg_ma_Id_Itm.FieldName = "mtg_ma_Id"
        Me.colmtg_ma_Id_Itm.Name = "colmtg_ma_Id_Itm"
        Me.colmtg_ma_Id_Itm.OptionsColumn.AllowEdit = False
        '
        'colPrjMaId_Itm
        '
        Me.colPrjMaId_Itm.Caption = "Project"
        Me.colPrjMaId_Itm.FieldName = "PrjMaId"
        Me.colPrjMaId_Itm.Name = "colPrjMaId_Itm"
        Me.colPrjMaId_Itm.OptionsColumn.AllowEdit = False
        '
        'colAlvariaCrBy_Itm
        '
        Me.colAlvariaCrBy_Itm.Caption = "Created By"
        Me.colAlvariaCrBy_Itm.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_Itm.Name = "colAlvariaCrBy_Itm"
        Me.colAlvariaCrBy_Itm.OptionsColumn.AllowEdit = False
        '
        'colAlvariaCrByDa_Itm
        '
        Me.colAlvariaCrByDa_Itm.Caption = "Created"
        Me.colAlvariaCrByDa_Itm.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_Itm.Name = "colAlvariaCrByDa_Itm"
        Me.colAlvariaCrByDa_Itm.OptionsColumn.AllowEdit = False
        '
        'colAlvariaMoBy_Itm
        '
        Me.colAlvariaMoBy_Itm.Caption = "Modified By"
        Me.colAlvariaMoBy_Itm.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Itm.Name = "colAlvariaMoBy_Itm"
        Me.colAlvariaMoBy_Itm.OptionsColumn.AllowEdit = False
        '
        'colAlvariaMoByDa_Itm
        '
        Me.colAlvariaMoByDa_Itm.Caption = "Modified"
        Me.colAlvariaMoByDa_Itm.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_Itm.Name = "colAlvariaMoByDa_Itm"
        Me.colAlvariaMoByDa_Itm.OptionsColumn.AllowEdit = False
        '
        'grcPrjTasks
        '
        Me.grcPrjTasks.DataMember = "issma"
        Me.grcPrjTasks.Dock = DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.dgvIssItem
        GridLevelNode1.RelationName = "issma_issitem"
        Me.grcPrjTasks.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grcPrjTasks.Location = New Point(0, 0)
        Me.grcPrjTasks.MainView = Me.dgvIssMa
        Me.grcPrjTasks.Name = "grcPrjTasks"
        Me.grcPrjTasks.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit5, Me.RepositoryItemPictureEdit1, Me.RepositoryItemMemoEdit2, Me.rilWorkOrdersLocal, Me.RepositoryItemMemoExEdit1})
        Me.grcPrjTasks.Size = New Size(1794, 621)
        Me.grcPrjTasks.TabIndex = 8
        Me.grcPrjTasks.UseEmbeddedNavigator = True
        Me.grcPrjTasks.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvIssMa, Me.dgvIssItem})
        '
        'dgvIssMa
        '
        Me.dgvIssMa.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoCosMaId_Iss, Me.colCmoPayMaId_Iss, Me.colCmoResMaId_Iss, Me.colCorMaId_Iss, Me.colIssMaCa, Me.colIssMaDaCom, Me.colIssMaDaDue, Me.colIssMaDe, Me.colIssMaDwgId, Me.colIssMaId, Me.colIssMaImage, Me.colIssMaNo, Me.colIssMaRef, Me.colIssMaRes, Me.colIssMaStId, Me.colIssMaTyId, Me.colmtg_agenda_Id_Iss, Me.colmtg_ma_Id_Iss, Me.colPrjMaId_Iss, Me.colPrjPhId_Iss, Me.colAlvariaCrBy_Iss, Me.colAlvariaCrByDa_Iss, Me.colAlvariaMoBy_Iss, Me.colAlvariaMoByDa_Iss, Me.colTdeMaId_Iss, Me.colasset_ma_Id_Iss, Me.colIssMaPriority})
        Me.dgvIssMa.GridControl = Me.grcPrjTasks
        Me.dgvIssMa.Name = "dgvIssMa"
        Me.dgvIssMa.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvIssMa.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvIssMa.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvIssMa.OptionsBehavior.KeepFocusedRowOnUpdate = False
        Me.dgvIssMa.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvIssMa.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvIssMa.OptionsSelection.MultiSelect = True
        Me.dgvIssMa.OptionsView.ColumnAutoWidth = False
        Me.dgvIssMa.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvIssMa.OptionsView.RowAutoHeight = True
        Me.dgvIssMa.OptionsView.ShowAutoFilterRow = True
        Me.dgvIssMa.OptionsView.ShowDetailButtons = False
        Me.dgvIssMa.ViewCaption = "Tasks"
        '
        'colCmoCosMaId_Iss
        '
        Me.colCmoCosMaId_Iss.Caption = "Work Task"
        Me.colCmoCosMaId_Iss.FieldName = "CmoCosMaId"
        Me.colCmoCosMaId_Iss.Name = "colCmoCosMaId_Iss"
        Me.colCmoCosMaId_Iss.OptionsColumn.AllowEdit = False
        '
        'colCmoPayMaId_Iss
        '
        Me.colCmoPayMaId_Iss.Caption = "Pay Item"
        Me.colCmoPayMaId_Iss.FieldName = "CmoPayMaId"
        Me.colCmoPayMaId_Iss.Name = "colCmoPayMaId_Iss"
        Me.colCmoPayMaId_Iss.OptionsColumn.AllowEdit = False
        '
        'colCmoResMaId_Iss
        '
        Me.colCmoResMaId_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colCmoResMaId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colCmoResMaId_Iss.Caption = "Resource"
        Me.colCmoResMaId_Iss.FieldName = "CmoResMaId"
        Me.colCmoResMaId_Iss.Name = "colCmoResMaId_Iss"
        Me.colCmoResMaId_Iss.OptionsColumn.AllowEdit = False
        '
        'colCorMaId_Iss
        '
        Me.colCorMaId_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colCorMaId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colCorMaId_Iss.Caption = "Work Order"
        Me.colCorMaId_Iss.FieldName = "CorMaId"
        Me.colCorMaId_Iss.Name = "colCorMaId_Iss"
        '
        'colIssMaCa
        '
        Me.colIssMaCa.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaCa.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaCa.Caption = "Category"
        Me.colIssMaCa.FieldName = "IssMaCa"
        Me.colIssMaCa.Name = "colIssMaCa"
        Me.colIssMaCa.Visible = True
        Me.colIssMaCa.VisibleIndex = 7
        Me.colIssMaCa.Width = 176
        '
        'colIssMaDaCom
        '
        Me.colIssMaDaCom.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaDaCom.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaDaCom.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaDaCom.AppearanceHeader.Options.UseTextOptions = True
        Me.colIssMaDaCom.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaDaCom.Caption = "Completed Date"
        Me.colIssMaDaCom.FieldName = "IssMaDaCom"
        Me.colIssMaDaCom.Name = "colIssMaDaCom"
        Me.colIssMaDaCom.Width = 104
        '
        'colIssMaDaDue
        '
        Me.colIssMaDaDue.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaDaDue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaDaDue.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaDaDue.AppearanceHeader.Options.UseTextOptions = True
        Me.colIssMaDaDue.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaDaDue.Caption = "Due Date"
        Me.colIssMaDaDue.FieldName = "IssMaDaDue"
        Me.colIssMaDaDue.Name = "colIssMaDaDue"
        Me.colIssMaDaDue.Visible = True
        Me.colIssMaDaDue.VisibleIndex = 5
        Me.colIssMaDaDue.Width = 110
        '
        'colIssMaDe
        '
        Me.colIssMaDe.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaDe.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaDe.Caption = "Description"
        Me.colIssMaDe.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.colIssMaDe.FieldName = "IssMaDe"
        Me.colIssMaDe.Name = "colIssMaDe"
        Me.colIssMaDe.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colIssMaDe.Visible = True
        Me.colIssMaDe.VisibleIndex = 1
        Me.colIssMaDe.Width = 366
        '
        'colIssMaDwgId
        '
        Me.colIssMaDwgId.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaDwgId.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaDwgId.Caption = "Drawing"
        Me.colIssMaDwgId.FieldName = "IssMaDwgId"
        Me.colIssMaDwgId.Name = "colIssMaDwgId"
        '
        'colIssMaId
        '
        Me.colIssMaId.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaId.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaId.Caption = "Task Id"
        Me.colIssMaId.FieldName = "IssMaId"
        Me.colIssMaId.Name = "colIssMaId"
        Me.colIssMaId.OptionsColumn.AllowEdit = False
        Me.colIssMaId.Visible = True
        Me.colIssMaId.VisibleIndex = 0
        '
        'colIssMaImage
        '
        Me.colIssMaImage.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaImage.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaImage.Caption = "Image"
        Me.colIssMaImage.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.colIssMaImage.FieldName = "IssMaImage"
        Me.colIssMaImage.Name = "colIssMaImage"
        Me.colIssMaImage.Width = 116
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        '
        'colIssMaNo
        '
        Me.colIssMaNo.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaNo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaNo.Caption = "Notes"
        Me.colIssMaNo.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.colIssMaNo.FieldName = "IssMaNo"
        Me.colIssMaNo.Name = "colIssMaNo"
        Me.colIssMaNo.Visible = True
        Me.colIssMaNo.VisibleIndex = 8
        Me.colIssMaNo.Width = 470
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'colIssMaRef
        '
        Me.colIssMaRef.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaRef.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaRef.Caption = "Reference"
        Me.colIssMaRef.FieldName = "IssMaRef"
        Me.colIssMaRef.Name = "colIssMaRef"
        '
        'colIssMaRes
        '
        Me.colIssMaRes.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaRes.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaRes.Caption = "Responsible"
        Me.colIssMaRes.FieldName = "IssMaRes"
        Me.colIssMaRes.Name = "colIssMaRes"
        Me.colIssMaRes.Visible = True
        Me.colIssMaRes.VisibleIndex = 4
        Me.colIssMaRes.Width = 180
        '
        'colIssMaStId
        '
        Me.colIssMaStId.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaStId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colIssMaStId.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaStId.AppearanceHeader.Options.UseTextOptions = True
        Me.colIssMaStId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaStId.Caption = "Status"
        Me.colIssMaStId.FieldName = "IssMaStId"
        Me.colIssMaStId.Name = "colIssMaStId"
        Me.colIssMaStId.Visible = True
        Me.colIssMaStId.VisibleIndex = 2
        Me.colIssMaStId.Width = 137
        '
        'colIssMaTyId
        '
        Me.colIssMaTyId.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaTyId.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaTyId.Caption = "Type"
        Me.colIssMaTyId.FieldName = "IssMaTyId"
        Me.colIssMaTyId.Name = "colIssMaTyId"
        Me.colIssMaTyId.Visible = True
        Me.colIssMaTyId.VisibleIndex = 6
        Me.colIssMaTyId.Width = 194
        '
        'colmtg_agenda_Id_Iss
        '
        Me.colmtg_agenda_Id_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colmtg_agenda_Id_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colmtg_agenda_Id_Iss.Caption = "Mtg Agenda"
        Me.colmtg_agenda_Id_Iss.FieldName = "mtg_agenda_Id"
        Me.colmtg_agenda_Id_Iss.Name = "colmtg_agenda_Id_Iss"
        Me.colmtg_agenda_Id_Iss.OptionsColumn.AllowEdit = False
        '
        'colmtg_ma_Id_Iss
        '
        Me.colmtg_ma_Id_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colmtg_ma_Id_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colmtg_ma_Id_Iss.Caption = "Meeting"
        Me.colmtg_ma_Id_Iss.FieldName = "mtg_ma_Id"
        Me.colmtg_ma_Id_Iss.Name = "colmtg_ma_Id_Iss"
        Me.colmtg_ma_Id_Iss.OptionsColumn.AllowEdit = False
        '
        'colPrjMaId_Iss
        '
        Me.colPrjMaId_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colPrjMaId_Iss.Caption = "Project"
        Me.colPrjMaId_Iss.FieldName = "PrjMaId"
        Me.colPrjMaId_Iss.Name = "colPrjMaId_Iss"
        '
        'colPrjPhId_Iss
        '
        Me.colPrjPhId_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjPhId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colPrjPhId_Iss.Caption = "Phase"
        Me.colPrjPhId_Iss.FieldName = "PrjPhId"
        Me.colPrjPhId_Iss.Name = "colPrjPhId_Iss"
        '
        'colAlvariaCrBy_Iss
        '
        Me.colAlvariaCrBy_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaCrBy_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colAlvariaCrBy_Iss.Caption = "Created By"
        Me.colAlvariaCrBy_Iss.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_Iss.Name = "colAlvariaCrBy_Iss"
        Me.colAlvariaCrBy_Iss.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrBy_Iss.Width = 176
        '
        'colAlvariaCrByDa_Iss
        '
        Me.colAlvariaCrByDa_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaCrByDa_Iss.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaCrByDa_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colAlvariaCrByDa_Iss.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaCrByDa_Iss.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaCrByDa_Iss.Caption = "Created"
        Me.colAlvariaCrByDa_Iss.DisplayFormat.FormatString = "g"
        Me.colAlvariaCrByDa_Iss.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaCrByDa_Iss.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_Iss.Name = "colAlvariaCrByDa_Iss"
        Me.colAlvariaCrByDa_Iss.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrByDa_Iss.Width = 112
        '
        'colAlvariaMoBy_Iss
        '
        Me.colAlvariaMoBy_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaMoBy_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colAlvariaMoBy_Iss.Caption = "Modified By"
        Me.colAlvariaMoBy_Iss.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Iss.Name = "colAlvariaMoBy_Iss"
        Me.colAlvariaMoBy_Iss.OptionsColumn.AllowEdit = False
        '
        'colAlvariaMoByDa_Iss
        '
        Me.colAlvariaMoByDa_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaMoByDa_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colAlvariaMoByDa_Iss.Caption = "Modified"
        Me.colAlvariaMoByDa_Iss.DisplayFormat.FormatString = "g"
        Me.colAlvariaMoByDa_Iss.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaMoByDa_Iss.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_Iss.Name = "colAlvariaMoByDa_Iss"
        Me.colAlvariaMoByDa_Iss.OptionsColumn.AllowEdit = False
        '
        'colTdeMaId_Iss
        '
        Me.colTdeMaId_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colTdeMaId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colTdeMaId_Iss.Caption = "Trade"
        Me.colTdeMaId_Iss.FieldName = "TdeMaId"
        Me.colTdeMaId_Iss.Name = "colTdeMaId_Iss"
        '
        'colasset_ma_Id_Iss
        '
        Me.colasset_ma_Id_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colasset_ma_Id_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colasset_ma_Id_Iss.Caption = "Asset"
        Me.colasset_ma_Id_Iss.FieldName = "asset_ma_id"
        Me.colasset_ma_Id_Iss.Name = "colasset_ma_Id_Iss"
        Me.colasset_ma_Id_Iss.Width = 391
        '
        'colIssMaPriority
        '
        Me.colIssMaPriority.Caption = "Priority"
        Me.colIssMaPriority.FieldName = "IssMaPriority"
        Me.colIssMaPriority.Name = "colIssMaPriority"
        Me.colIssMaPriority.Visible = True
        Me.colIssMaPriority.VisibleIndex = 3
        Me.colIssMaPriority.Width = 125
        '
        'rilWorkOrdersLocal
        '
        Me.rilWorkOrdersLocal.AutoHeight = False
        Me.rilWorkOrdersLocal.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.rilWorkOrdersLocal.Name = "rilWorkOrdersLocal"
        Me.rilWorkOrdersLocal.PopupView = Me.RepositoryItemGridLookUpEdit1View
        '
        'RepositoryItemGridLookUpEdit1View
        '
        Me.RepositoryItemGridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        Me.RepositoryItemGridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'ribTasks
        '
        Me.ribTasks.ExpandCollapseItem.Id = 0
        Me.ribTasks.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribTasks.ExpandCollapseItem, Me.btnMoveTask, Me.btnUpdateDueDates, Me.btnViewImage, Me.btnDelete, Me.btnRefresh, Me.btnPasteImage, Me.beiLayouts, Me.btnSave, Me.btnSaveNewLayout, Me.btnMyDefault, Me.btnMakeGlobal, Me.btnRefreshLayouts, Me.btnTakeImage, Me.btnUpdateStatus, Me.btnMultiSelect, Me.btnTaskBoard, Me.btnGrid, Me.btnResetLayout, Me.btnSendSummary, Me.btnPreviewTaskSummary, Me.btnImportTasks, Me.bsiImport, Me.btnImportFromProject})
        Me.ribTasks.Location = New Point(0, 0)
        Me.ribTasks.MaxItemId = 29
        Me.ribTasks.MdiMergeStyle = DevExpress.XtraBars.Ribbon.RibbonMdiMergeStyle.Always
        Me.ribTasks.Name = "ribTasks"
        Me.ribTasks.PageHeaderItemLinks.Add(Me.beiLayouts)
        Me.ribTasks.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgTasks, Me.rpgLayouts})
        Me.ribTasks.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.ribTasks.Size = New Size(1946, 168)
        '
        'btnMoveTask
        '
        Me.btnMoveTask.Caption = "Move Task to WO"
        Me.btnMoveTask.Id = 4
        Me.btnMoveTask.ImageOptions.SvgImage = CType(resources.GetObject("btnMoveTask.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnMoveTask.Name = "btnMoveTask"
        '
        'btnUpdateDueDates
        '
        Me.btnUpdateDueDates.Caption = "Update Due Dates"
        Me.btnUpdateDueDates.Id = 5
        Me.btnUpdateDueDates.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateDueDates.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateDueDates.Name = "btnUpdateDueDates"
        '
        'btnViewImage
        '
        Me.btnViewImage.Caption = "View Image"
        Me.btnViewImage.Id = 6
        Me.btnViewImage.ImageOptions.SvgImage = CType(resources.GetObject("btnViewImage.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnViewImage.Name = "btnViewImage"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 7
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.Id = 8
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Name = "btnRefresh"
        '
        'btnPasteImage
        '
        Me.btnPasteImage.Caption = "Paste Image"
        Me.btnPasteImage.Id = 9
        Me.btnPasteImage.ImageOptions.SvgImage = CType(resources.GetObject("btnPasteImage.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPasteImage.Name = "btnPasteImage"
        '
        'beiLayouts
        '
        Me.beiLayouts.Caption = "Layouts"
        Me.beiLayouts.Edit = Me.RepositoryItemLookUpEdit1
        Me.beiLayouts.EditWidth = 200
        Me.beiLayouts.Id = 10
        Me.beiLayouts.Name = "beiLayouts"
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        '
        'btnSave
        '
        Me.btnSave.Caption = "Save"
        Me.btnSave.Id = 11
        Me.btnSave.ImageOptions.SvgImage = CType(resources.GetObject("btnSave.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnSaveNewLayout
        '
        Me.btnSaveNewLayout.Caption = "Save New"
        Me.btnSaveNewLayout.Id = 12
        Me.btnSaveNewLayout.ImageOptions.SvgImage = CType(resources.GetObject("btnSaveNewLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSaveNewLayout.Name = "btnSaveNewLayout"
        Me.btnSaveNewLayout.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnMyDefault
        '
        Me.btnMyDefault.Caption = "Set My Default"
        Me.btnMyDefault.Id = 13
        Me.btnMyDefault.ImageOptions.SvgImage = CType(resources.GetObject("btnMyDefault.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnMyDefault.Name = "btnMyDefault"
        '
        'btnMakeGlobal
        '
        Me.btnMakeGlobal.Caption = "Make Global"
        Me.btnMakeGlobal.Id = 14
        Me.btnMakeGlobal.ImageOptions.SvgImage = CType(resources.GetObject("btnMakeGlobal.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnMakeGlobal.Name = "btnMakeGlobal"
        '
        'btnRefreshLayouts
        '
        Me.btnRefreshLayouts.Caption = "Refresh Layouts"
        Me.btnRefreshLayouts.Id = 15
        Me.btnRefreshLayouts.ImageOptions.SvgImage = CType(resources.GetObject("btnRefreshLayouts.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefreshLayouts.Name = "btnRefreshLayouts"
        '
        'btnTakeImage
        '
        Me.btnTakeImage.Caption = "Take Image"
        Me.btnTakeImage.Id = 17
        Me.btnTakeImage.ImageOptions.SvgImage = CType(resources.GetObject("btnTakeImage.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnTakeImage.Name = "btnTakeImage"
        '
        'btnUpdateStatus
        '
        Me.btnUpdateStatus.Caption = "Update Status"
        Me.btnUpdateStatus.Id = 18
        Me.btnUpdateStatus.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateStatus.Name = "btnUpdateStatus"
        '
        'btnMultiSelect
        '
        Me.btnMultiSelect.Caption = "Multi Select"
        Me.btnMultiSelect.Id = 19
        Me.btnMultiSelect.ImageOptions.SvgImage = CType(resources.GetObject("btnMultiSelect.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnMultiSelect.Name = "btnMultiSelect"
        '
        'btnTaskBoard
        '
        Me.btnTaskBoard.Caption = "Task Board"
        Me.btnTaskBoard.Id = 20
        Me.btnTaskBoard.ImageOptions.SvgImage = CType(resources.GetObject("btnTaskBoard.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnTaskBoard.Name = "btnTaskBoard"
        Me.btnTaskBoard.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnGrid
        '
        Me.btnGrid.Caption = "Grid"
        Me.btnGrid.Id = 21
        Me.btnGrid.ImageOptions.SvgImage = CType(resources.GetObject("btnGrid.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnGrid.Name = "btnGrid"
        '
        'btnResetLayout
        '
        Me.btnResetLayout.Caption = "Reset Layout"
        Me.btnResetLayout.Id = 22
        Me.btnResetLayout.ImageOptions.SvgImage = CType(resources.GetObject("btnResetLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnResetLayout.Name = "btnResetLayout"
        '
        'btnSendSummary
        '
        Me.btnSendSummary.Caption = "Send Summary"
        Me.btnSendSummary.Id = 23
        Me.btnSendSummary.ImageOptions.SvgImage = CType(resources.GetObject("btnSendSummary.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSendSummary.Name = "btnSendSummary"
        '
        'btnPreviewTaskSummary
        '
        Me.btnPreviewTaskSummary.Caption = "Preview Task Summary"
        Me.btnPreviewTaskSummary.Id = 24
        Me.btnPreviewTaskSummary.ImageOptions.SvgImage = CType(resources.GetObject("btnPreviewTaskSummary.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPreviewTaskSummary.Name = "btnPreviewTaskSummary"
        '
        'btnImportTasks
        '
        Me.btnImportTasks.Caption = "Import from Template"
        Me.btnImportTasks.Id = 25
        Me.btnImportTasks.ImageOptions.SvgImage = CType(resources.GetObject("btnImportTasks.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImportTasks.Name = "btnImportTasks"
        '
        'bsiImport
        '
        Me.bsiImport.Caption = "Import"
        Me.bsiImport.Id = 27
        Me.bsiImport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportTasks), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportFromProject)})
        Me.bsiImport.Name = "bsiImport"
        Me.bsiImport.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnImportFromProject
        '
        Me.btnImportFromProject.Caption = "Import From Project"
        Me.btnImportFromProject.Id = 28
        Me.btnImportFromProject.ImageOptions.SvgImage = CType(resources.GetObject("btnImportFromProject.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImportFromProject.Name = "btnImportFromProject"
        '
        'rpgTasks
        '
        Me.rpgTasks.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrTaskTools, Me.pgrView, Me.pgrNotifications, Me.pgrReports})
        Me.rpgTasks.MergeOrder = 0
        Me.rpgTasks.Name = "rpgTasks"
        Me.rpgTasks.Text = "Home"
        '
        'pgrTaskTools
        '
        Me.pgrTaskTools.ItemLinks.Add(Me.btnUpdateStatus)
        Me.pgrTaskTools.ItemLinks.Add(Me.btnUpdateDueDates)
        Me.pgrTaskTools.ItemLinks.Add(Me.btnTakeImage)
        Me.pgrTaskTools.ItemLinks.Add(Me.btnPasteImage)
        Me.pgrTaskTools.ItemLinks.Add(Me.btnViewImage)
        Me.pgrTaskTools.ItemLinks.Add(Me.btnMoveTask)
        Me.pgrTaskTools.ItemLinks.Add(Me.btnRefresh)
        Me.pgrTaskTools.ItemLinks.Add(Me.btnDelete)
        Me.pgrTaskTools.ItemLinks.Add(Me.bsiImport)
        Me.pgrTaskTools.MergeOrder = 0
        Me.pgrTaskTools.Name = "pgrTaskTools"
        Me.pgrTaskTools.Text = "Tools"
        '
        'pgrView
        '
        Me.pgrView.ItemLinks.Add(Me.btnTaskBoard)
        Me.pgrView.ItemLinks.Add(Me.btnGrid)
        Me.pgrView.MergeOrder = 0
        Me.pgrView.Name = "pgrView"
        Me.pgrView.Text = "View"
        '
        'pgrNotifications
        '
        Me.pgrNotifications.ItemLinks.Add(Me.btnPreviewTaskSummary)
        Me.pgrNotifications.ItemLinks.Add(Me.btnSendSummary)
        Me.pgrNotifications.MergeOrder = 0
        Me.pgrNotifications.Name = "pgrNotifications"
        Me.pgrNotifications.Text = "Notifications"
        '
        'pgrReports
        '
        Me.pgrReports.Name = "pgrReports"
        Me.pgrReports.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Collapsed
        Me.pgrReports.Text = "Reports"
        '
        'rpgLayouts
        '
        Me.rpgLayouts.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrLayouts})
        Me.rpgLayouts.Name = "rpgLayouts"
        Me.rpgLayouts.Text = "Appearance"
        '
        'pgrLayouts
        '
        Me.pgrLayouts.ItemLinks.Add(Me.beiLayouts)
        Me.pgrLayouts.ItemLinks.Add(Me.btnSave)
        Me.pgrLayouts.ItemLinks.Add(Me.btnSaveNewLayout)
        Me.pgrLayouts.ItemLinks.Add(Me.btnMyDefault)
        Me.pgrLayouts.ItemLinks.Add(Me.btnMakeGlobal)
        Me.pgrLayouts.ItemLinks.Add(Me.btnRefreshLayouts)
        Me.pgrLayouts.ItemLinks.Add(Me.btnMultiSelect)
        Me.pgrLayouts.ItemLinks.Add(Me.btnResetLayout)
        Me.pgrLayouts.Name = "pgrLayouts"
        Me.pgrLayouts.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Collapsed
        Me.pgrLayouts.Text = "Task Layouts"
        '
        'nbcStatus
        '
        Me.nbcStatus.Dock = DockStyle.Left
        Me.nbcStatus.Location = New Point(0, 168)
        Me.nbcStatus.Margin = New Padding(5, 4, 5, 4)
        Me.nbcStatus.Name = "nbcStatus"
        Me.nbcStatus.OptionsNavPane.ExpandedWidth = 152
        Me.nbcStatus.OptionsNavPane.ShowExpandButton = False
        Me.nbcStatus.OptionsNavPane.ShowOverflowButton = False
        Me.nbcStatus.OptionsNavPane.ShowOverflowPanel = False
        Me.nbcStatus.OptionsNavPane.ShowSplitter = False
        Me.nbcStatus.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.nbcStatus.Size = New Size(152, 621)
        Me.nbcStatus.StoreDefaultPaintStyleName = True
        Me.nbcStatus.TabIndex = 7
        Me.nbcStatus.Text = "NavBarControl1"
        '
        'popTasks
        '
        Me.popTasks.ItemLinks.Add(Me.btnMoveTask)
        Me.popTasks.ItemLinks.Add(Me.btnUpdateDueDates)
        Me.popTasks.ItemLinks.Add(Me.btnViewImage)
        Me.popTasks.ItemLinks.Add(Me.btnDelete)
        Me.popTasks.Name = "popTasks"
        Me.popTasks.Ribbon = Me.ribTasks
        '
        'nfmTasks
        '
        Me.nfmTasks.Controls.Add(Me.npgGrid)
        Me.nfmTasks.Controls.Add(Me.npgBoard)
        Me.nfmTasks.Dock = DockStyle.Fill
        Me.nfmTasks.Location = New Point(152, 168)
        Me.nfmTasks.Name = "nfmTasks"
        Me.nfmTasks.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.npgGrid, Me.npgBoard})
        Me.nfmTasks.SelectedPage = Me.npgGrid
        Me.nfmTasks.Size = New Size(1794, 621)
        Me.nfmTasks.TabIndex = 10
        Me.nfmTasks.Text = "NavigationFrame1"
        '
        'npgGrid
        '
        Me.npgGrid.Caption = "npgGrid"
        Me.npgGrid.Controls.Add(Me.grcPrjTasks)
        Me.npgGrid.Name = "npgGrid"
        Me.npgGrid.Size = New Size(1794, 621)
        '
        'npgBoard
        '
        Me.npgBoard.Caption = "npgBoard"
        Me.npgBoard.Name = "npgBoard"
        Me.npgBoard.Size = New Size(1794, 621)
        '
        'frmTasks
        '
        Me.AutoScaleDimensions = New SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(1946, 789)
        Me.Controls.Add(Me.nfmTasks)
        Me.Controls.Add(Me.nbcStatus)
        Me.Controls.Add(Me.ribTasks)
        Me.IconOptions.Image = CType(resources.GetObject("frmTasks.IconOptions.Image"), Image)
        Me.Name = "frmTasks"
        Me.Ribbon = Me.ribTasks
        Me.Text = "frmTasks"
        CType(Me.dgvIssItem, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit5, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcPrjTasks, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvIssMa, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rilWorkOrdersLocal, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribTasks, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nbcStatus, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popTasks, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nfmTasks, ComponentModel.ISupportInitialize).EndInit()
        Me.nfmTasks.ResumeLayout(False)
        Me.npgGrid.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ribTasks As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnMoveTask As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpdateDueDates As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnViewImage As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgTasks As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrTaskTools As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents nbcStatus As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents grcPrjTasks As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvIssItem As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCorMaId_Itm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssItemAct As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colIssItemDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssItemDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colIssItemId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssItemRes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssItemSt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaId_Itm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmtg_ma_Id_Itm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId_Itm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy_Itm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa_Itm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy_Itm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa_Itm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvIssMa As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoCosMaId_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayMaId_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResMaId_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaId_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaCa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaDaCom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaDaDue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaDwgId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaImage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents colIssMaNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaRef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaRes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaStId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaTyId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmtg_agenda_Id_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmtg_ma_Id_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPhId_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTdeMaId_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colasset_ma_Id_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popTasks As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPasteImage As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colIssMaPriority As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rpgLayouts As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrLayouts As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents beiLayouts As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btnSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSaveNewLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMyDefault As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMakeGlobal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRefreshLayouts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTakeImage As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpdateStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMultiSelect As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rilWorkOrdersLocal As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnTaskBoard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents nfmTasks As DevExpress.XtraBars.Navigation.NavigationFrame
    Friend WithEvents npgGrid As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents npgBoard As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents btnGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrView As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnResetLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSendSummary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPreviewTaskSummary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrNotifications As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnImportTasks As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bsiImport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnImportFromProject As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents pgrReports As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
