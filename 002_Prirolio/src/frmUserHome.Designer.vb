<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmUserHome
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUserHome))
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement8 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement9 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement10 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TableColumnDefinition1 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition2 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition3 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableRowDefinition1 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition2 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition3 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableSpan1 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan2 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan3 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TileViewItemElement1 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement2 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement3 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement4 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement5 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement6 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim CustomHeaderButtonImageOptions1 As DevExpress.XtraBars.Docking.CustomHeaderButtonImageOptions = New DevExpress.XtraBars.Docking.CustomHeaderButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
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
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaId_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayMaId_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaId_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorMaId_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.tvcProjectName = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.tvcContractedTo = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.tvcOwner = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.tvcProjectId = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.tileHome = New DevExpress.XtraEditors.TileControl()
        Me.tgpProjects = New DevExpress.XtraEditors.TileGroup()
        Me.titMyProjects = New DevExpress.XtraEditors.TileItem()
        Me.itmNewProject = New DevExpress.XtraEditors.TileItem()
        Me.tgpOperations = New DevExpress.XtraEditors.TileGroup()
        Me.titNewInvoice = New DevExpress.XtraEditors.TileItem()
        Me.titInvoices = New DevExpress.XtraEditors.TileItem()
        Me.tgpAddressBook = New DevExpress.XtraEditors.TileGroup()
        Me.titContacts = New DevExpress.XtraEditors.TileItem()
        Me.titAddressBook = New DevExpress.XtraEditors.TileItem()
        Me.tgpReports = New DevExpress.XtraEditors.TileGroup()
        Me.TileItem1 = New DevExpress.XtraEditors.TileItem()
        Me.tgpTimeTracking = New DevExpress.XtraEditors.TileGroup()
        Me.titClockin = New DevExpress.XtraEditors.TileItem()
        Me.titClockout = New DevExpress.XtraEditors.TileItem()
        Me.titMyTimesheets = New DevExpress.XtraEditors.TileItem()
        Me.nfmHome = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.npgReports = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.tileReports = New DevExpress.XtraEditors.TileControl()
        Me.tgrReportItems = New DevExpress.XtraEditors.TileGroup()
        Me.tgrDashboardItems = New DevExpress.XtraEditors.TileGroup()
        Me.npgHome = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.grcMyProjects = New DevExpress.XtraGrid.GridControl()
        Me.tlvMyProjects = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.tvcStatus = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.tvcSequence = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.tvcBtnCostModel = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.btnCostModel = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.nvpProjectInfo = New DevExpress.XtraBars.Navigation.NavigationPane()
        Me.npgTasks = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.npgProposals = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.npgTeam = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.npgChangeOrders = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.npgBillings = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.npgScheduledOrders = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.colIssMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaDaDue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaDaCom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaCa = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.dgvIssItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcPrjTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvIssMa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rilWorkOrdersLocal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nfmHome, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.nfmHome.SuspendLayout()
        Me.npgReports.SuspendLayout()
        Me.npgHome.SuspendLayout()
        CType(Me.grcMyProjects, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tlvMyProjects, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCostModel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nvpProjectInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.nvpProjectInfo.SuspendLayout()
        Me.npgTasks.SuspendLayout()
        Me.npgProposals.SuspendLayout()
        Me.npgTeam.SuspendLayout()
        Me.npgChangeOrders.SuspendLayout()
        Me.npgBillings.SuspendLayout()
        Me.npgScheduledOrders.SuspendLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvIssItem
        '
        Me.dgvIssItem.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCorMaId_Itm, Me.colIssItemAct, Me.colIssItemDa, Me.colIssItemDe, Me.colIssItemId, Me.colIssItemRes, Me.colIssItemSt, Me.colIssMaId_Itm, Me.colmtg_ma_Id_Itm, Me.colPrjMaId_Itm, Me.colAlvariaCrBy_Itm, Me.colAlvariaCrByDa_Itm, Me.colAlvariaMoBy_Itm, Me.colAlvariaMoByDa_Itm})
        Me.dgvIssItem.GridControl = Me.grcPrjTasks
        Me.dgvIssItem.Name = "dgvIssItem"
        Me.dgvIssItem.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvIssItem.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvIssItem.OptionsSelection.MultiSelect = True
        Me.dgvIssItem.OptionsView.ColumnAutoWidth = False
        Me.dgvIssItem.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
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
        Me.colIssItemAct.Width = 101
        '
        'RepositoryItemCheckEdit5
        '
        Me.RepositoryItemCheckEdit5.AutoHeight = False
        Me.RepositoryItemCheckEdit5.Name = "RepositoryItemCheckEdit5"
        Me.RepositoryItemCheckEdit5.ValueChecked = CType("1", Object)
        Me.RepositoryItemCheckEdit5.ValueUnchecked = CType("0", Object)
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
        Me.grcPrjTasks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcPrjTasks.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        GridLevelNode1.LevelTemplate = Me.dgvIssItem
        GridLevelNode1.RelationName = "issma_issitem"
        Me.grcPrjTasks.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grcPrjTasks.Location = New System.Drawing.Point(0, 0)
        Me.grcPrjTasks.MainView = Me.dgvIssMa
        Me.grcPrjTasks.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcPrjTasks.Name = "grcPrjTasks"
        Me.grcPrjTasks.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit5, Me.RepositoryItemPictureEdit1, Me.RepositoryItemMemoEdit2, Me.rilWorkOrdersLocal, Me.RepositoryItemMemoExEdit1})
        Me.grcPrjTasks.Size = New System.Drawing.Size(726, 529)
        Me.grcPrjTasks.TabIndex = 9
        Me.grcPrjTasks.UseEmbeddedNavigator = True
        Me.grcPrjTasks.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvIssMa, Me.dgvIssItem})
        '
        'dgvIssMa
        '
        Me.dgvIssMa.AutoFillColumn = Me.GridColumn4
        Me.dgvIssMa.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoCosMaId_Iss, Me.colCmoPayMaId_Iss, Me.colCmoResMaId_Iss, Me.colCorMaId_Iss, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.colIssMaDwgId, Me.colIssMaId, Me.colIssMaImage, Me.colIssMaNo, Me.colIssMaRef, Me.colIssMaRes, Me.colIssMaStId, Me.colIssMaTyId, Me.colmtg_agenda_Id_Iss, Me.colmtg_ma_Id_Iss, Me.colPrjMaId_Iss, Me.colPrjPhId_Iss, Me.colAlvariaCrBy_Iss, Me.colAlvariaCrByDa_Iss, Me.colAlvariaMoBy_Iss, Me.colAlvariaMoByDa_Iss, Me.colTdeMaId_Iss, Me.colasset_ma_Id_Iss, Me.colIssMaPriority})
        Me.dgvIssMa.GridControl = Me.grcPrjTasks
        Me.dgvIssMa.Name = "dgvIssMa"
        Me.dgvIssMa.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvIssMa.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvIssMa.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvIssMa.OptionsBehavior.KeepFocusedRowOnUpdate = False
        Me.dgvIssMa.OptionsCustomization.AllowColumnMoving = False
        Me.dgvIssMa.OptionsCustomization.AllowColumnResizing = False
        Me.dgvIssMa.OptionsCustomization.AllowGroup = False
        Me.dgvIssMa.OptionsCustomization.UseAdvancedCustomizationForm = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvIssMa.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvIssMa.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvIssMa.OptionsSelection.MultiSelect = True
        Me.dgvIssMa.OptionsView.ColumnAutoWidth = False
        Me.dgvIssMa.OptionsView.RowAutoHeight = True
        Me.dgvIssMa.OptionsView.ShowDetailButtons = False
        Me.dgvIssMa.OptionsView.ShowGroupPanel = False
        Me.dgvIssMa.ViewCaption = "Tasks"
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.Caption = "Description"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn4.FieldName = "IssMaDe"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 423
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
        Me.colCmoResMaId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colCmoResMaId_Iss.Caption = "Resource"
        Me.colCmoResMaId_Iss.FieldName = "CmoResMaId"
        Me.colCmoResMaId_Iss.Name = "colCmoResMaId_Iss"
        Me.colCmoResMaId_Iss.OptionsColumn.AllowEdit = False
        '
        'colCorMaId_Iss
        '
        Me.colCorMaId_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colCorMaId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colCorMaId_Iss.Caption = "Work Order"
        Me.colCorMaId_Iss.FieldName = "CorMaId"
        Me.colCorMaId_Iss.Name = "colCorMaId_Iss"
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.Caption = "Category"
        Me.GridColumn1.FieldName = "IssMaCa"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Width = 176
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "Completed Date"
        Me.GridColumn2.FieldName = "IssMaDaCom"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Width = 104
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "Due Date"
        Me.GridColumn3.FieldName = "IssMaDaDue"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 110
        '
        'colIssMaDwgId
        '
        Me.colIssMaDwgId.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaDwgId.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colIssMaDwgId.Caption = "Drawing"
        Me.colIssMaDwgId.FieldName = "IssMaDwgId"
        Me.colIssMaDwgId.Name = "colIssMaDwgId"
        '
        'colIssMaId
        '
        Me.colIssMaId.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaId.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colIssMaId.Caption = "Task Id"
        Me.colIssMaId.FieldName = "IssMaId"
        Me.colIssMaId.Name = "colIssMaId"
        Me.colIssMaId.OptionsColumn.AllowEdit = False
        '
        'colIssMaImage
        '
        Me.colIssMaImage.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaImage.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colIssMaImage.Caption = "Image"
        Me.colIssMaImage.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.colIssMaImage.FieldName = "IssMaImage"
        Me.colIssMaImage.Name = "colIssMaImage"
        Me.colIssMaImage.Width = 115
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        '
        'colIssMaNo
        '
        Me.colIssMaNo.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaNo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colIssMaNo.Caption = "Notes"
        Me.colIssMaNo.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.colIssMaNo.FieldName = "IssMaNo"
        Me.colIssMaNo.Name = "colIssMaNo"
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
        Me.colIssMaRef.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colIssMaRef.Caption = "Reference"
        Me.colIssMaRef.FieldName = "IssMaRef"
        Me.colIssMaRef.Name = "colIssMaRef"
        '
        'colIssMaRes
        '
        Me.colIssMaRes.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaRes.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colIssMaRes.Caption = "Responsible"
        Me.colIssMaRes.FieldName = "IssMaRes"
        Me.colIssMaRes.Name = "colIssMaRes"
        Me.colIssMaRes.Width = 180
        '
        'colIssMaStId
        '
        Me.colIssMaStId.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaStId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIssMaStId.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colIssMaStId.AppearanceHeader.Options.UseTextOptions = True
        Me.colIssMaStId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaStId.Caption = "Status"
        Me.colIssMaStId.FieldName = "IssMaStId"
        Me.colIssMaStId.Name = "colIssMaStId"
        Me.colIssMaStId.Visible = True
        Me.colIssMaStId.VisibleIndex = 2
        Me.colIssMaStId.Width = 136
        '
        'colIssMaTyId
        '
        Me.colIssMaTyId.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaTyId.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colIssMaTyId.Caption = "Type"
        Me.colIssMaTyId.FieldName = "IssMaTyId"
        Me.colIssMaTyId.Name = "colIssMaTyId"
        Me.colIssMaTyId.Width = 194
        '
        'colmtg_agenda_Id_Iss
        '
        Me.colmtg_agenda_Id_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colmtg_agenda_Id_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmtg_agenda_Id_Iss.Caption = "Mtg Agenda"
        Me.colmtg_agenda_Id_Iss.FieldName = "mtg_agenda_Id"
        Me.colmtg_agenda_Id_Iss.Name = "colmtg_agenda_Id_Iss"
        Me.colmtg_agenda_Id_Iss.OptionsColumn.AllowEdit = False
        '
        'colmtg_ma_Id_Iss
        '
        Me.colmtg_ma_Id_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colmtg_ma_Id_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmtg_ma_Id_Iss.Caption = "Meeting"
        Me.colmtg_ma_Id_Iss.FieldName = "mtg_ma_Id"
        Me.colmtg_ma_Id_Iss.Name = "colmtg_ma_Id_Iss"
        Me.colmtg_ma_Id_Iss.OptionsColumn.AllowEdit = False
        '
        'colPrjMaId_Iss
        '
        Me.colPrjMaId_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colPrjMaId_Iss.Caption = "Project"
        Me.colPrjMaId_Iss.FieldName = "PrjMaId"
        Me.colPrjMaId_Iss.Name = "colPrjMaId_Iss"
        '
        'colPrjPhId_Iss
        '
        Me.colPrjPhId_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjPhId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colPrjPhId_Iss.Caption = "Phase"
        Me.colPrjPhId_Iss.FieldName = "PrjPhId"
        Me.colPrjPhId_Iss.Name = "colPrjPhId_Iss"
        '
        'colAlvariaCrBy_Iss
        '
        Me.colAlvariaCrBy_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaCrBy_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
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
        Me.colAlvariaCrByDa_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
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
        Me.colAlvariaMoBy_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colAlvariaMoBy_Iss.Caption = "Modified By"
        Me.colAlvariaMoBy_Iss.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Iss.Name = "colAlvariaMoBy_Iss"
        Me.colAlvariaMoBy_Iss.OptionsColumn.AllowEdit = False
        '
        'colAlvariaMoByDa_Iss
        '
        Me.colAlvariaMoByDa_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaMoByDa_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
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
        Me.colTdeMaId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colTdeMaId_Iss.Caption = "Trade"
        Me.colTdeMaId_Iss.FieldName = "TdeMaId"
        Me.colTdeMaId_Iss.Name = "colTdeMaId_Iss"
        '
        'colasset_ma_Id_Iss
        '
        Me.colasset_ma_Id_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colasset_ma_Id_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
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
        'tvcProjectName
        '
        Me.tvcProjectName.Caption = "Name"
        Me.tvcProjectName.FieldName = "PrjMaDe"
        Me.tvcProjectName.Name = "tvcProjectName"
        Me.tvcProjectName.Visible = True
        Me.tvcProjectName.VisibleIndex = 1
        '
        'tvcContractedTo
        '
        Me.tvcContractedTo.AppearanceCell.Options.UseTextOptions = True
        Me.tvcContractedTo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.tvcContractedTo.Caption = "Contracted to"
        Me.tvcContractedTo.FieldName = "ContractedTo"
        Me.tvcContractedTo.Name = "tvcContractedTo"
        Me.tvcContractedTo.Visible = True
        Me.tvcContractedTo.VisibleIndex = 3
        '
        'tvcOwner
        '
        Me.tvcOwner.Caption = "Owner"
        Me.tvcOwner.FieldName = "Owner"
        Me.tvcOwner.Name = "tvcOwner"
        Me.tvcOwner.Visible = True
        Me.tvcOwner.VisibleIndex = 4
        '
        'tvcProjectId
        '
        Me.tvcProjectId.Caption = "Project Id"
        Me.tvcProjectId.FieldName = "PrjMaId"
        Me.tvcProjectId.Name = "tvcProjectId"
        Me.tvcProjectId.Visible = True
        Me.tvcProjectId.VisibleIndex = 0
        '
        'tileHome
        '
        Me.tileHome.AllowDrag = False
        Me.tileHome.AllowDragTilesBetweenGroups = False
        Me.tileHome.AppearanceItem.Disabled.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tileHome.AppearanceItem.Disabled.Options.UseFont = True
        Me.tileHome.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tileHome.AppearanceItem.Normal.BorderColor = System.Drawing.Color.White
        Me.tileHome.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.tileHome.AppearanceItem.Normal.Options.UseBackColor = True
        Me.tileHome.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.tileHome.AppearanceItem.Normal.Options.UseFont = True
        Me.tileHome.ColumnCount = 5
        Me.tileHome.Dock = System.Windows.Forms.DockStyle.Top
        Me.tileHome.Groups.Add(Me.tgpProjects)
        Me.tileHome.Groups.Add(Me.tgpOperations)
        Me.tileHome.Groups.Add(Me.tgpAddressBook)
        Me.tileHome.Groups.Add(Me.tgpReports)
        Me.tileHome.Groups.Add(Me.tgpTimeTracking)
        Me.tileHome.HorizontalContentAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.tileHome.Location = New System.Drawing.Point(0, 0)
        Me.tileHome.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tileHome.MaxId = 12
        Me.tileHome.Name = "tileHome"
        Me.tileHome.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tileHome.RowCount = 2
        Me.tileHome.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.tileHome.ShowGroupText = True
        Me.tileHome.Size = New System.Drawing.Size(1492, 267)
        Me.tileHome.TabIndex = 3
        Me.tileHome.Tag = "Home"
        Me.tileHome.Text = "Prirolio Home"
        Me.tileHome.VerticalContentAlignment = DevExpress.Utils.VertAlignment.Top
        '
        'tgpProjects
        '
        Me.tgpProjects.Items.Add(Me.titMyProjects)
        Me.tgpProjects.Items.Add(Me.itmNewProject)
        Me.tgpProjects.Name = "tgpProjects"
        Me.tgpProjects.Text = "Projects"
        '
        'titMyProjects
        '
        TileItemElement1.ImageOptions.SvgImage = CType(resources.GetObject("TileItemElement1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        TileItemElement1.Text = "My Projects"
        Me.titMyProjects.Elements.Add(TileItemElement1)
        Me.titMyProjects.Id = 7
        Me.titMyProjects.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.titMyProjects.Name = "titMyProjects"
        '
        'itmNewProject
        '
        TileItemElement2.ImageOptions.SvgImage = CType(resources.GetObject("TileItemElement2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        TileItemElement2.Text = "New Project"
        Me.itmNewProject.Elements.Add(TileItemElement2)
        Me.itmNewProject.Id = 0
        Me.itmNewProject.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.itmNewProject.Name = "itmNewProject"
        '
        'tgpOperations
        '
        Me.tgpOperations.Items.Add(Me.titNewInvoice)
        Me.tgpOperations.Items.Add(Me.titInvoices)
        Me.tgpOperations.Name = "tgpOperations"
        Me.tgpOperations.Text = "Operations"
        '
        'titNewInvoice
        '
        TileItemElement3.ImageOptions.SvgImage = CType(resources.GetObject("TileItemElement3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        TileItemElement3.Text = "New Billing"
        Me.titNewInvoice.Elements.Add(TileItemElement3)
        Me.titNewInvoice.Id = 3
        Me.titNewInvoice.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.titNewInvoice.Name = "titNewInvoice"
        '
        'titInvoices
        '
        TileItemElement4.ImageOptions.SvgImage = CType(resources.GetObject("TileItemElement4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        TileItemElement4.Text = "Billings"
        Me.titInvoices.Elements.Add(TileItemElement4)
        Me.titInvoices.Id = 4
        Me.titInvoices.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.titInvoices.Name = "titInvoices"
        '
        'tgpAddressBook
        '
        Me.tgpAddressBook.Items.Add(Me.titContacts)
        Me.tgpAddressBook.Items.Add(Me.titAddressBook)
        Me.tgpAddressBook.Name = "tgpAddressBook"
        Me.tgpAddressBook.Text = "Address Book"
        '
        'titContacts
        '
        TileItemElement5.ImageOptions.SvgImage = CType(resources.GetObject("TileItemElement5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        TileItemElement5.Text = "Contacts"
        Me.titContacts.Elements.Add(TileItemElement5)
        Me.titContacts.Id = 1
        Me.titContacts.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.titContacts.Name = "titContacts"
        '
        'titAddressBook
        '
        TileItemElement6.ImageOptions.SvgImage = CType(resources.GetObject("TileItemElement6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        TileItemElement6.Text = "Address Book"
        Me.titAddressBook.Elements.Add(TileItemElement6)
        Me.titAddressBook.Id = 2
        Me.titAddressBook.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.titAddressBook.Name = "titAddressBook"
        '
        'tgpReports
        '
        Me.tgpReports.Items.Add(Me.TileItem1)
        Me.tgpReports.Name = "tgpReports"
        Me.tgpReports.Text = "Reports"
        '
        'TileItem1
        '
        TileItemElement7.ImageOptions.SvgImage = CType(resources.GetObject("TileItemElement7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        TileItemElement7.Text = "Reports"
        Me.TileItem1.Elements.Add(TileItemElement7)
        Me.TileItem1.Id = 6
        Me.TileItem1.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem1.Name = "TileItem1"
        '
        'tgpTimeTracking
        '
        Me.tgpTimeTracking.Items.Add(Me.titClockin)
        Me.tgpTimeTracking.Items.Add(Me.titClockout)
        Me.tgpTimeTracking.Items.Add(Me.titMyTimesheets)
        Me.tgpTimeTracking.Name = "tgpTimeTracking"
        Me.tgpTimeTracking.Text = "Time Tracking"
        '
        'titClockin
        '
        TileItemElement8.ImageOptions.SvgImage = CType(resources.GetObject("TileItemElement8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        TileItemElement8.Text = "Clock in"
        Me.titClockin.Elements.Add(TileItemElement8)
        Me.titClockin.Id = 8
        Me.titClockin.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.titClockin.Name = "titClockin"
        '
        'titClockout
        '
        TileItemElement9.ImageOptions.SvgImage = CType(resources.GetObject("TileItemElement9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        TileItemElement9.Text = "Clock out"
        Me.titClockout.Elements.Add(TileItemElement9)
        Me.titClockout.Id = 9
        Me.titClockout.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.titClockout.Name = "titClockout"
        '
        'titMyTimesheets
        '
        TileItemElement10.Text = "My Timesheets"
        Me.titMyTimesheets.Elements.Add(TileItemElement10)
        Me.titMyTimesheets.Id = 10
        Me.titMyTimesheets.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.titMyTimesheets.Name = "titMyTimesheets"
        '
        'nfmHome
        '
        Me.nfmHome.Controls.Add(Me.npgReports)
        Me.nfmHome.Controls.Add(Me.npgHome)
        Me.nfmHome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nfmHome.Location = New System.Drawing.Point(0, 267)
        Me.nfmHome.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.nfmHome.Name = "nfmHome"
        Me.nfmHome.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.npgHome, Me.npgReports})
        Me.nfmHome.SelectedPage = Me.npgHome
        Me.nfmHome.Size = New System.Drawing.Size(1492, 602)
        Me.nfmHome.TabIndex = 7
        Me.nfmHome.Text = "NavigationFrame1"
        '
        'npgReports
        '
        Me.npgReports.Controls.Add(Me.tileReports)
        Me.npgReports.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.npgReports.Name = "npgReports"
        Me.npgReports.Size = New System.Drawing.Size(1492, 602)
        '
        'tileReports
        '
        Me.tileReports.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tileReports.AppearanceItem.Normal.Options.UseBackColor = True
        Me.tileReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tileReports.Groups.Add(Me.tgrReportItems)
        Me.tileReports.Groups.Add(Me.tgrDashboardItems)
        Me.tileReports.HorizontalContentAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.tileReports.Location = New System.Drawing.Point(0, 0)
        Me.tileReports.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tileReports.MaxId = 6
        Me.tileReports.Name = "tileReports"
        Me.tileReports.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tileReports.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tileReports.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.tileReports.ShowGroupText = True
        Me.tileReports.Size = New System.Drawing.Size(1492, 602)
        Me.tileReports.TabIndex = 2
        Me.tileReports.Tag = "Home"
        Me.tileReports.Text = "Prirolio Home"
        Me.tileReports.VerticalContentAlignment = DevExpress.Utils.VertAlignment.Top
        '
        'tgrReportItems
        '
        Me.tgrReportItems.Name = "tgrReportItems"
        Me.tgrReportItems.Text = "Reports"
        '
        'tgrDashboardItems
        '
        Me.tgrDashboardItems.Name = "tgrDashboardItems"
        Me.tgrDashboardItems.Text = "Dashboards"
        '
        'npgHome
        '
        Me.npgHome.Controls.Add(Me.grcMyProjects)
        Me.npgHome.Controls.Add(Me.nvpProjectInfo)
        Me.npgHome.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.npgHome.Name = "npgHome"
        Me.npgHome.Size = New System.Drawing.Size(1492, 602)
        '
        'grcMyProjects
        '
        Me.grcMyProjects.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcMyProjects.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcMyProjects.Location = New System.Drawing.Point(0, 0)
        Me.grcMyProjects.MainView = Me.tlvMyProjects
        Me.grcMyProjects.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcMyProjects.Name = "grcMyProjects"
        Me.grcMyProjects.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btnCostModel})
        Me.grcMyProjects.Size = New System.Drawing.Size(608, 602)
        Me.grcMyProjects.TabIndex = 0
        Me.grcMyProjects.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.tlvMyProjects})
        '
        'tlvMyProjects
        '
        Me.tlvMyProjects.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.tvcProjectId, Me.tvcProjectName, Me.tvcStatus, Me.tvcContractedTo, Me.tvcOwner, Me.tvcSequence, Me.tvcBtnCostModel})
        Me.tlvMyProjects.ColumnSet.GroupColumn = Me.tvcStatus
        Me.tlvMyProjects.GridControl = Me.grcMyProjects
        Me.tlvMyProjects.Name = "tlvMyProjects"
        Me.tlvMyProjects.OptionsTiles.HorizontalContentAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.tlvMyProjects.OptionsTiles.ItemSize = New System.Drawing.Size(306, 120)
        Me.tlvMyProjects.OptionsTiles.LayoutMode = DevExpress.XtraGrid.Views.Tile.TileViewLayoutMode.Table
        Me.tlvMyProjects.OptionsTiles.RowCount = 0
        Me.tlvMyProjects.OptionsTiles.VerticalContentAlignment = DevExpress.Utils.VertAlignment.Top
        Me.tlvMyProjects.OptionsView.ShowViewCaption = True
        Me.tlvMyProjects.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.tvcStatus, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.tlvMyProjects.TileColumns.Add(TableColumnDefinition1)
        Me.tlvMyProjects.TileColumns.Add(TableColumnDefinition2)
        Me.tlvMyProjects.TileColumns.Add(TableColumnDefinition3)
        Me.tlvMyProjects.TileRows.Add(TableRowDefinition1)
        Me.tlvMyProjects.TileRows.Add(TableRowDefinition2)
        Me.tlvMyProjects.TileRows.Add(TableRowDefinition3)
        TableSpan1.ColumnIndex = 1
        TableSpan1.ColumnSpan = 2
        TableSpan2.ColumnIndex = 1
        TableSpan2.ColumnSpan = 2
        TableSpan2.RowIndex = 2
        TableSpan3.ColumnIndex = 1
        TableSpan3.ColumnSpan = 2
        TableSpan3.RowIndex = 1
        Me.tlvMyProjects.TileSpans.Add(TableSpan1)
        Me.tlvMyProjects.TileSpans.Add(TableSpan2)
        Me.tlvMyProjects.TileSpans.Add(TableSpan3)
        TileViewItemElement1.Appearance.Selected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement1.Appearance.Selected.Options.UseFont = True
        TileViewItemElement1.Column = Me.tvcProjectName
        TileViewItemElement1.ColumnIndex = 2
        TileViewItemElement1.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement1.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement1.Text = "tvcProjectName"
        TileViewItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileViewItemElement2.Column = Me.tvcContractedTo
        TileViewItemElement2.ColumnIndex = 1
        TileViewItemElement2.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement2.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement2.RowIndex = 2
        TileViewItemElement2.Text = "tvcContractedTo"
        TileViewItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileViewItemElement3.Column = Me.tvcOwner
        TileViewItemElement3.ColumnIndex = 1
        TileViewItemElement3.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement3.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement3.RowIndex = 1
        TileViewItemElement3.Text = "tvcOwner"
        TileViewItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileViewItemElement4.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement4.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement4.RowIndex = 1
        TileViewItemElement4.Text = "Owner:"
        TileViewItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleRight
        TileViewItemElement5.Appearance.Selected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement5.Appearance.Selected.Options.UseFont = True
        TileViewItemElement5.Column = Me.tvcProjectId
        TileViewItemElement5.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement5.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement5.Text = "tvcProjectId"
        TileViewItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleRight
        TileViewItemElement6.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement6.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement6.RowIndex = 2
        TileViewItemElement6.Text = "Contracted to:"
        TileViewItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleRight
        Me.tlvMyProjects.TileTemplate.Add(TileViewItemElement1)
        Me.tlvMyProjects.TileTemplate.Add(TileViewItemElement2)
        Me.tlvMyProjects.TileTemplate.Add(TileViewItemElement3)
        Me.tlvMyProjects.TileTemplate.Add(TileViewItemElement4)
        Me.tlvMyProjects.TileTemplate.Add(TileViewItemElement5)
        Me.tlvMyProjects.TileTemplate.Add(TileViewItemElement6)
        Me.tlvMyProjects.ViewCaption = "My Projects"
        '
        'tvcStatus
        '
        Me.tvcStatus.Caption = "Status"
        Me.tvcStatus.FieldName = "Status"
        Me.tvcStatus.GroupFormat.FormatString = "{0}: {1} ({2})"
        Me.tvcStatus.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.tvcStatus.Name = "tvcStatus"
        Me.tvcStatus.SortMode = DevExpress.XtraGrid.ColumnSortMode.Custom
        Me.tvcStatus.Visible = True
        Me.tvcStatus.VisibleIndex = 2
        '
        'tvcSequence
        '
        Me.tvcSequence.Caption = "Sequence"
        Me.tvcSequence.FieldName = "Sequence"
        Me.tvcSequence.Name = "tvcSequence"
        '
        'tvcBtnCostModel
        '
        Me.tvcBtnCostModel.Caption = "Cost Model"
        Me.tvcBtnCostModel.ColumnEdit = Me.btnCostModel
        Me.tvcBtnCostModel.Name = "tvcBtnCostModel"
        Me.tvcBtnCostModel.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.tvcBtnCostModel.Visible = True
        Me.tvcBtnCostModel.VisibleIndex = 5
        '
        'btnCostModel
        '
        Me.btnCostModel.AutoHeight = False
        Me.btnCostModel.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "Cost Model", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.btnCostModel.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnCostModel.Name = "btnCostModel"
        Me.btnCostModel.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'nvpProjectInfo
        '
        Me.nvpProjectInfo.Controls.Add(Me.npgTasks)
        Me.nvpProjectInfo.Controls.Add(Me.npgProposals)
        Me.nvpProjectInfo.Controls.Add(Me.npgTeam)
        Me.nvpProjectInfo.Controls.Add(Me.npgChangeOrders)
        Me.nvpProjectInfo.Controls.Add(Me.npgBillings)
        Me.nvpProjectInfo.Controls.Add(Me.npgScheduledOrders)
        Me.nvpProjectInfo.Dock = System.Windows.Forms.DockStyle.Right
        Me.nvpProjectInfo.Location = New System.Drawing.Point(608, 0)
        Me.nvpProjectInfo.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.nvpProjectInfo.Name = "nvpProjectInfo"
        Me.nvpProjectInfo.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.npgTasks, Me.npgProposals, Me.npgTeam, Me.npgChangeOrders, Me.npgBillings, Me.npgScheduledOrders})
        Me.nvpProjectInfo.PageProperties.AllowCustomHeaderButtonsGlyphSkinning = True
        Me.nvpProjectInfo.RegularSize = New System.Drawing.Size(884, 602)
        Me.nvpProjectInfo.SelectedPage = Me.npgTasks
        Me.nvpProjectInfo.Size = New System.Drawing.Size(884, 602)
        Me.nvpProjectInfo.TabIndex = 10
        '
        'npgTasks
        '
        Me.npgTasks.Caption = "My Tasks"
        Me.npgTasks.Controls.Add(Me.grcPrjTasks)
        Me.npgTasks.CustomHeaderButtons.AddRange(New DevExpress.XtraBars.Docking2010.IButton() {New DevExpress.XtraBars.Docking.CustomHeaderButton("Show All", True, CustomHeaderButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, SerializableAppearanceObject5, Nothing, -1)})
        Me.npgTasks.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.npgTasks.Name = "npgTasks"
        Me.npgTasks.Size = New System.Drawing.Size(726, 529)
        '
        'npgProposals
        '
        Me.npgProposals.Caption = "Proposals"
        Me.npgProposals.Controls.Add(Me.LabelControl1)
        Me.npgProposals.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.npgProposals.Name = "npgProposals"
        Me.npgProposals.Size = New System.Drawing.Size(698, 527)
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(145, 25)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Coming Soon!!!"
        '
        'npgTeam
        '
        Me.npgTeam.Caption = "Team"
        Me.npgTeam.Controls.Add(Me.LabelControl2)
        Me.npgTeam.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.npgTeam.Name = "npgTeam"
        Me.npgTeam.Size = New System.Drawing.Size(698, 527)
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(145, 25)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Coming Soon!!!"
        '
        'npgChangeOrders
        '
        Me.npgChangeOrders.Caption = "Change Orders"
        Me.npgChangeOrders.Controls.Add(Me.LabelControl3)
        Me.npgChangeOrders.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.npgChangeOrders.Name = "npgChangeOrders"
        Me.npgChangeOrders.Size = New System.Drawing.Size(698, 527)
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl3.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(145, 25)
        Me.LabelControl3.TabIndex = 1
        Me.LabelControl3.Text = "Coming Soon!!!"
        '
        'npgBillings
        '
        Me.npgBillings.Caption = "Billings"
        Me.npgBillings.Controls.Add(Me.LabelControl4)
        Me.npgBillings.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.npgBillings.Name = "npgBillings"
        Me.npgBillings.Size = New System.Drawing.Size(698, 527)
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl4.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(145, 25)
        Me.LabelControl4.TabIndex = 1
        Me.LabelControl4.Text = "Coming Soon!!!"
        '
        'npgScheduledOrders
        '
        Me.npgScheduledOrders.Caption = "Scheduled Orders"
        Me.npgScheduledOrders.Controls.Add(Me.LabelControl5)
        Me.npgScheduledOrders.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.npgScheduledOrders.Name = "npgScheduledOrders"
        Me.npgScheduledOrders.Size = New System.Drawing.Size(698, 527)
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl5.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(145, 25)
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = "Coming Soon!!!"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlTop.Size = New System.Drawing.Size(1492, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 869)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1492, 19)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 869)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1492, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 869)
        '
        'colIssMaDe
        '
        Me.colIssMaDe.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaDe.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colIssMaDe.Caption = "Description"
        Me.colIssMaDe.FieldName = "IssMaDe"
        Me.colIssMaDe.Name = "colIssMaDe"
        Me.colIssMaDe.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colIssMaDe.Width = 366
        '
        'colIssMaDaDue
        '
        Me.colIssMaDaDue.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaDaDue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaDaDue.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colIssMaDaDue.AppearanceHeader.Options.UseTextOptions = True
        Me.colIssMaDaDue.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaDaDue.Caption = "Due Date"
        Me.colIssMaDaDue.FieldName = "IssMaDaDue"
        Me.colIssMaDaDue.Name = "colIssMaDaDue"
        Me.colIssMaDaDue.Width = 110
        '
        'colIssMaDaCom
        '
        Me.colIssMaDaCom.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaDaCom.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaDaCom.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colIssMaDaCom.AppearanceHeader.Options.UseTextOptions = True
        Me.colIssMaDaCom.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaDaCom.Caption = "Completed Date"
        Me.colIssMaDaCom.FieldName = "IssMaDaCom"
        Me.colIssMaDaCom.Name = "colIssMaDaCom"
        Me.colIssMaDaCom.Width = 104
        '
        'colIssMaCa
        '
        Me.colIssMaCa.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaCa.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colIssMaCa.Caption = "Category"
        Me.colIssMaCa.FieldName = "IssMaCa"
        Me.colIssMaCa.Name = "colIssMaCa"
        Me.colIssMaCa.Width = 176
        '
        'frmUserHome
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1492, 888)
        Me.Controls.Add(Me.nfmHome)
        Me.Controls.Add(Me.tileHome)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Image = CType(resources.GetObject("frmUserHome.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "frmUserHome"
        Me.Text = "Home"
        CType(Me.dgvIssItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcPrjTasks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvIssMa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rilWorkOrdersLocal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nfmHome, System.ComponentModel.ISupportInitialize).EndInit()
        Me.nfmHome.ResumeLayout(False)
        Me.npgReports.ResumeLayout(False)
        Me.npgHome.ResumeLayout(False)
        CType(Me.grcMyProjects, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tlvMyProjects, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCostModel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nvpProjectInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.nvpProjectInfo.ResumeLayout(False)
        Me.npgTasks.ResumeLayout(False)
        Me.npgProposals.ResumeLayout(False)
        Me.npgProposals.PerformLayout()
        Me.npgTeam.ResumeLayout(False)
        Me.npgTeam.PerformLayout()
        Me.npgChangeOrders.ResumeLayout(False)
        Me.npgChangeOrders.PerformLayout()
        Me.npgBillings.ResumeLayout(False)
        Me.npgBillings.PerformLayout()
        Me.npgScheduledOrders.ResumeLayout(False)
        Me.npgScheduledOrders.PerformLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tileHome As DevExpress.XtraEditors.TileControl
    Friend WithEvents tgpProjects As DevExpress.XtraEditors.TileGroup
    Friend WithEvents titMyProjects As DevExpress.XtraEditors.TileItem
    Friend WithEvents itmNewProject As DevExpress.XtraEditors.TileItem
    Friend WithEvents tgpOperations As DevExpress.XtraEditors.TileGroup
    Friend WithEvents titNewInvoice As DevExpress.XtraEditors.TileItem
    Friend WithEvents titInvoices As DevExpress.XtraEditors.TileItem
    Friend WithEvents tgpAddressBook As DevExpress.XtraEditors.TileGroup
    Friend WithEvents titContacts As DevExpress.XtraEditors.TileItem
    Friend WithEvents titAddressBook As DevExpress.XtraEditors.TileItem
    Friend WithEvents tgpReports As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TileItem1 As DevExpress.XtraEditors.TileItem
    Friend WithEvents tgpTimeTracking As DevExpress.XtraEditors.TileGroup
    Friend WithEvents titClockin As DevExpress.XtraEditors.TileItem
    Friend WithEvents titClockout As DevExpress.XtraEditors.TileItem
    Friend WithEvents titMyTimesheets As DevExpress.XtraEditors.TileItem
    Friend WithEvents nfmHome As DevExpress.XtraBars.Navigation.NavigationFrame
    Friend WithEvents npgReports As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents tileReports As DevExpress.XtraEditors.TileControl
    Friend WithEvents tgrReportItems As DevExpress.XtraEditors.TileGroup
    Friend WithEvents npgHome As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents grcMyProjects As DevExpress.XtraGrid.GridControl
    Friend WithEvents tlvMyProjects As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents tvcProjectId As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents tvcProjectName As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents tvcStatus As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents tvcContractedTo As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents tvcOwner As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents tvcSequence As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents tvcBtnCostModel As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents btnCostModel As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents colIssMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaDaDue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaDaCom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaCa As DevExpress.XtraGrid.Columns.GridColumn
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
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaDwgId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaImage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents colIssMaNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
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
    Friend WithEvents colIssMaPriority As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rilWorkOrdersLocal As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents nvpProjectInfo As DevExpress.XtraBars.Navigation.NavigationPane
    Friend WithEvents npgTasks As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents npgProposals As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents npgTeam As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents npgChangeOrders As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents npgBillings As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents XucEstimates1 As Prirolio.xucEstimates
    Friend WithEvents XucEstimates2 As Prirolio.xucEstimates
    Friend WithEvents npgScheduledOrders As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents tgrDashboardItems As DevExpress.XtraEditors.TileGroup
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
End Class
