<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDisOrd
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDisOrd))
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.cmnRightClick = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmOrdItemAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddConditionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintPOToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.bmuOrder = New DevExpress.XtraBars.BarSubItem()
        Me.btnOrderAddItem = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOrderAddCondition = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOrderSendCalInvite = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRptSend = New DevExpress.XtraBars.BarButtonItem()
        Me.bmuReports = New DevExpress.XtraBars.BarSubItem()
        Me.btnReportsSchedOrders = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRptSchedOrdersByVendor = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRptOrdersByPrj = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRptOrdByPrjVendor = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRptOrdOnRent = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.grcDisOrd = New DevExpress.XtraGrid.GridControl()
        Me.dgvDisOrd = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colOrdMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdMaNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWhsStoreId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdMaVen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdMaVenContact = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdMaSt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdMaTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdMaItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdMaOrdDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdMaReqBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdMaOrdBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdMaVenNum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdMaApp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdMaAppBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgvOrdItem = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colOrdItemId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWhsStoreId_Item = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemStaus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemSchDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemSchDateTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemComDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemQtyRecd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemTax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colgen_led_Id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemReqBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemOrdBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemTakenBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemVenNum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemInvNu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemRentDur = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemRentUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgvOrdConditions = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colOrdCondNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdCondDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlBody.SuspendLayout()
        Me.cmnRightClick.SuspendLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcDisOrd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDisOrd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvOrdItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvOrdConditions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.grcDisOrd)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(0, 31)
        Me.pnlBody.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(708, 405)
        Me.pnlBody.TabIndex = 5
        '
        'cmnRightClick
        '
        Me.cmnRightClick.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cmnRightClick.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmOrdItemAdd, Me.AddConditionToolStripMenuItem1, Me.ToolStripSeparator3, Me.PrintPOToolStripMenuItem1, Me.ToolStripSeparator1, Me.tsmDelete})
        Me.cmnRightClick.Name = "cmnRightClick"
        Me.cmnRightClick.Size = New System.Drawing.Size(157, 104)
        '
        'tsmOrdItemAdd
        '
        Me.tsmOrdItemAdd.Name = "tsmOrdItemAdd"
        Me.tsmOrdItemAdd.Size = New System.Drawing.Size(156, 22)
        Me.tsmOrdItemAdd.Text = "Add Order Item"
        '
        'AddConditionToolStripMenuItem1
        '
        Me.AddConditionToolStripMenuItem1.Name = "AddConditionToolStripMenuItem1"
        Me.AddConditionToolStripMenuItem1.Size = New System.Drawing.Size(156, 22)
        Me.AddConditionToolStripMenuItem1.Text = "Add Condition"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(153, 6)
        '
        'PrintPOToolStripMenuItem1
        '
        Me.PrintPOToolStripMenuItem1.Name = "PrintPOToolStripMenuItem1"
        Me.PrintPOToolStripMenuItem1.Size = New System.Drawing.Size(156, 22)
        Me.PrintPOToolStripMenuItem1.Text = "Print PO"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(153, 6)
        '
        'tsmDelete
        '
        Me.tsmDelete.Name = "tsmDelete"
        Me.tsmDelete.Size = New System.Drawing.Size(156, 22)
        Me.tsmDelete.Text = "Delete"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnRptSend, Me.BarButtonItem1, Me.bmuOrder, Me.btnOrderAddItem, Me.btnOrderAddCondition, Me.btnOrderSendCalInvite, Me.bmuReports, Me.btnReportsSchedOrders, Me.btnRptSchedOrdersByVendor, Me.btnRptOrdersByPrj, Me.btnRptOrdByPrjVendor, Me.btnRptOrdOnRent})
        Me.BarManager1.MaxItemId = 12
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.bmuOrder), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRptSend), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.bmuReports)})
        Me.Bar1.Text = "Tools"
        '
        'bmuOrder
        '
        Me.bmuOrder.Caption = "Order"
        Me.bmuOrder.Id = 2
        Me.bmuOrder.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnOrderAddItem), New DevExpress.XtraBars.LinkPersistInfo(Me.btnOrderAddCondition), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.btnOrderSendCalInvite)})
        Me.bmuOrder.Name = "bmuOrder"
        '
        'btnOrderAddItem
        '
        Me.btnOrderAddItem.Caption = "Add Item"
        Me.btnOrderAddItem.Id = 3
        Me.btnOrderAddItem.Name = "btnOrderAddItem"
        '
        'btnOrderAddCondition
        '
        Me.btnOrderAddCondition.Caption = "Add Condition"
        Me.btnOrderAddCondition.Id = 4
        Me.btnOrderAddCondition.Name = "btnOrderAddCondition"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Print Preview"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btnOrderSendCalInvite
        '
        Me.btnOrderSendCalInvite.Caption = "Send Calendar Invite"
        Me.btnOrderSendCalInvite.Id = 5
        Me.btnOrderSendCalInvite.Name = "btnOrderSendCalInvite"
        '
        'btnRptSend
        '
        Me.btnRptSend.Caption = "Send"
        Me.btnRptSend.Id = 0
        Me.btnRptSend.ImageOptions.Image = CType(resources.GetObject("btnRptSend.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRptSend.ImageOptions.LargeImage = CType(resources.GetObject("btnRptSend.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRptSend.Name = "btnRptSend"
        '
        'bmuReports
        '
        Me.bmuReports.Caption = "Reports"
        Me.bmuReports.Id = 6
        Me.bmuReports.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnReportsSchedOrders), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRptSchedOrdersByVendor), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRptOrdersByPrj), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRptOrdByPrjVendor), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRptOrdOnRent)})
        Me.bmuReports.Name = "bmuReports"
        '
        'btnReportsSchedOrders
        '
        Me.btnReportsSchedOrders.Caption = "Scheduled Orders"
        Me.btnReportsSchedOrders.Id = 7
        Me.btnReportsSchedOrders.Name = "btnReportsSchedOrders"
        '
        'btnRptSchedOrdersByVendor
        '
        Me.btnRptSchedOrdersByVendor.Caption = "Sched Orders by Vendor"
        Me.btnRptSchedOrdersByVendor.Id = 8
        Me.btnRptSchedOrdersByVendor.Name = "btnRptSchedOrdersByVendor"
        '
        'btnRptOrdersByPrj
        '
        Me.btnRptOrdersByPrj.Caption = "Order by Project"
        Me.btnRptOrdersByPrj.Id = 9
        Me.btnRptOrdersByPrj.Name = "btnRptOrdersByPrj"
        '
        'btnRptOrdByPrjVendor
        '
        Me.btnRptOrdByPrjVendor.Caption = "Orders by Project and Vendor"
        Me.btnRptOrdByPrjVendor.Id = 10
        Me.btnRptOrdByPrjVendor.Name = "btnRptOrdByPrjVendor"
        '
        'btnRptOrdOnRent
        '
        Me.btnRptOrdOnRent.Caption = "Orders - On Rent"
        Me.btnRptOrdOnRent.Id = 11
        Me.btnRptOrdOnRent.Name = "btnRptOrdOnRent"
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(708, 31)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 436)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(708, 23)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 31)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 405)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(708, 31)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 405)
        '
        'grcDisOrd
        '
        Me.grcDisOrd.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.dgvOrdItem
        GridLevelNode1.RelationName = "ordma_orditem"
        GridLevelNode2.LevelTemplate = Me.dgvOrdConditions
        GridLevelNode2.RelationName = "ordma_ordcond"
        Me.grcDisOrd.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1, GridLevelNode2})
        Me.grcDisOrd.Location = New System.Drawing.Point(0, 0)
        Me.grcDisOrd.MainView = Me.dgvDisOrd
        Me.grcDisOrd.Name = "grcDisOrd"
        Me.grcDisOrd.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grcDisOrd.Size = New System.Drawing.Size(708, 405)
        Me.grcDisOrd.TabIndex = 2
        Me.grcDisOrd.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvDisOrd, Me.dgvOrdItem, Me.dgvOrdConditions})
        '
        'dgvDisOrd
        '
        Me.dgvDisOrd.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colOrdMaId, Me.colOrdMaNote, Me.colWhsStoreId, Me.colPrjMaId, Me.colOrdMaVen, Me.colOrdMaVenContact, Me.colOrdMaSt, Me.colOrdMaTotal, Me.colOrdMaItem, Me.colOrdMaOrdDate, Me.colOrdMaReqBy, Me.colOrdMaOrdBy, Me.colOrdMaVenNum, Me.colOrdMaApp, Me.colOrdMaAppBy})
        Me.dgvDisOrd.GridControl = Me.grcDisOrd
        Me.dgvDisOrd.Name = "dgvDisOrd"
        Me.dgvDisOrd.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvDisOrd.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvDisOrd.OptionsSelection.MultiSelect = True
        Me.dgvDisOrd.OptionsView.ColumnAutoWidth = False
        Me.dgvDisOrd.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvDisOrd.OptionsView.RowAutoHeight = True
        Me.dgvDisOrd.OptionsView.ShowAutoFilterRow = True
        Me.dgvDisOrd.OptionsView.ShowDetailButtons = False
        Me.dgvDisOrd.OptionsView.ShowGroupPanel = False
        '
        'colOrdMaId
        '
        Me.colOrdMaId.Caption = "PO Number"
        Me.colOrdMaId.FieldName = "OrdMaId"
        Me.colOrdMaId.Name = "colOrdMaId"
        Me.colOrdMaId.OptionsColumn.AllowEdit = False
        Me.colOrdMaId.Visible = True
        Me.colOrdMaId.VisibleIndex = 0
        '
        'colOrdMaNote
        '
        Me.colOrdMaNote.Caption = "Order Description"
        Me.colOrdMaNote.FieldName = "OrdMaNote"
        Me.colOrdMaNote.Name = "colOrdMaNote"
        Me.colOrdMaNote.Visible = True
        Me.colOrdMaNote.VisibleIndex = 1
        '
        'colWhsStoreId
        '
        Me.colWhsStoreId.Caption = "Warehouse"
        Me.colWhsStoreId.FieldName = "WhsStoreId"
        Me.colWhsStoreId.Name = "colWhsStoreId"
        Me.colWhsStoreId.Visible = True
        Me.colWhsStoreId.VisibleIndex = 2
        '
        'colPrjMaId
        '
        Me.colPrjMaId.Caption = "Project"
        Me.colPrjMaId.FieldName = "PrjMaId"
        Me.colPrjMaId.Name = "colPrjMaId"
        Me.colPrjMaId.Visible = True
        Me.colPrjMaId.VisibleIndex = 3
        '
        'colOrdMaVen
        '
        Me.colOrdMaVen.Caption = "Vendor"
        Me.colOrdMaVen.FieldName = "OrdMaVen"
        Me.colOrdMaVen.Name = "colOrdMaVen"
        Me.colOrdMaVen.Visible = True
        Me.colOrdMaVen.VisibleIndex = 4
        '
        'colOrdMaVenContact
        '
        Me.colOrdMaVenContact.Caption = "Vendor Contact"
        Me.colOrdMaVenContact.FieldName = "OrdMaVenContact"
        Me.colOrdMaVenContact.Name = "colOrdMaVenContact"
        Me.colOrdMaVenContact.Visible = True
        Me.colOrdMaVenContact.VisibleIndex = 5
        '
        'colOrdMaSt
        '
        Me.colOrdMaSt.Caption = "Order Status"
        Me.colOrdMaSt.FieldName = "OrdMaSt"
        Me.colOrdMaSt.Name = "colOrdMaSt"
        Me.colOrdMaSt.Visible = True
        Me.colOrdMaSt.VisibleIndex = 6
        '
        'colOrdMaTotal
        '
        Me.colOrdMaTotal.Caption = "Order Total"
        Me.colOrdMaTotal.DisplayFormat.FormatString = "c2"
        Me.colOrdMaTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOrdMaTotal.FieldName = "OrdMaTotal"
        Me.colOrdMaTotal.Name = "colOrdMaTotal"
        Me.colOrdMaTotal.OptionsColumn.AllowEdit = False
        Me.colOrdMaTotal.Visible = True
        Me.colOrdMaTotal.VisibleIndex = 7
        '
        'colOrdMaItem
        '
        Me.colOrdMaItem.Caption = "Order Item"
        Me.colOrdMaItem.FieldName = "OrdMaItem"
        Me.colOrdMaItem.Name = "colOrdMaItem"
        Me.colOrdMaItem.Visible = True
        Me.colOrdMaItem.VisibleIndex = 8
        '
        'colOrdMaOrdDate
        '
        Me.colOrdMaOrdDate.Caption = "Ordered Date"
        Me.colOrdMaOrdDate.FieldName = "OrdMaOrdDate"
        Me.colOrdMaOrdDate.Name = "colOrdMaOrdDate"
        Me.colOrdMaOrdDate.Visible = True
        Me.colOrdMaOrdDate.VisibleIndex = 9
        '
        'colOrdMaReqBy
        '
        Me.colOrdMaReqBy.Caption = "Requested By"
        Me.colOrdMaReqBy.FieldName = "OrdMaReqBy"
        Me.colOrdMaReqBy.Name = "colOrdMaReqBy"
        Me.colOrdMaReqBy.Visible = True
        Me.colOrdMaReqBy.VisibleIndex = 11
        '
        'colOrdMaOrdBy
        '
        Me.colOrdMaOrdBy.Caption = "Ordered By"
        Me.colOrdMaOrdBy.FieldName = "OrdMaOrdBy"
        Me.colOrdMaOrdBy.Name = "colOrdMaOrdBy"
        Me.colOrdMaOrdBy.Visible = True
        Me.colOrdMaOrdBy.VisibleIndex = 10
        '
        'colOrdMaVenNum
        '
        Me.colOrdMaVenNum.Caption = "Vendor Contract/Prj No."
        Me.colOrdMaVenNum.FieldName = "OrdMaVenNum"
        Me.colOrdMaVenNum.Name = "colOrdMaVenNum"
        Me.colOrdMaVenNum.Visible = True
        Me.colOrdMaVenNum.VisibleIndex = 12
        '
        'colOrdMaApp
        '
        Me.colOrdMaApp.Caption = "Approved Date"
        Me.colOrdMaApp.FieldName = "OrdMaApp"
        Me.colOrdMaApp.Name = "colOrdMaApp"
        Me.colOrdMaApp.Visible = True
        Me.colOrdMaApp.VisibleIndex = 13
        '
        'colOrdMaAppBy
        '
        Me.colOrdMaAppBy.Caption = "Approved By"
        Me.colOrdMaAppBy.FieldName = "OrdMaAppBy"
        Me.colOrdMaAppBy.Name = "colOrdMaAppBy"
        Me.colOrdMaAppBy.Visible = True
        Me.colOrdMaAppBy.VisibleIndex = 14
        '
        'dgvOrdItem
        '
        Me.dgvOrdItem.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colOrdItemId, Me.colWhsStoreId_Item, Me.colCmoResMaId, Me.colOrdItemDesc, Me.colOrdItemStaus, Me.colOrdItemSchDate, Me.colOrdItemSchDateTime, Me.colOrdItemComDate, Me.colOrdItemQtyRecd, Me.colOrdItemUm, Me.colOrdItemUp, Me.colOrdItemTot, Me.colOrdItemTax, Me.colCmoCosMaId, Me.colgen_led_Id, Me.colOrdItemReqBy, Me.colOrdItemOrdBy, Me.colOrdItemTakenBy, Me.colOrdItemVenNum, Me.colOrdItemInvNu, Me.colOrdItemType, Me.colOrdItemRentDur, Me.colOrdItemRentUm, Me.colOrdItemNotes})
        Me.dgvOrdItem.GridControl = Me.grcDisOrd
        Me.dgvOrdItem.Name = "dgvOrdItem"
        Me.dgvOrdItem.OptionsView.ColumnAutoWidth = False
        Me.dgvOrdItem.OptionsView.ShowGroupPanel = False
        '
        'colOrdItemId
        '
        Me.colOrdItemId.Caption = "Order Number"
        Me.colOrdItemId.Name = "colOrdItemId"
        Me.colOrdItemId.Visible = True
        Me.colOrdItemId.VisibleIndex = 0
        '
        'colWhsStoreId_Item
        '
        Me.colWhsStoreId_Item.Caption = "Warehouse"
        Me.colWhsStoreId_Item.FieldName = "WhsStoreId"
        Me.colWhsStoreId_Item.Name = "colWhsStoreId_Item"
        Me.colWhsStoreId_Item.Visible = True
        Me.colWhsStoreId_Item.VisibleIndex = 1
        '
        'colCmoResMaId
        '
        Me.colCmoResMaId.Caption = "Resource"
        Me.colCmoResMaId.FieldName = "CmoResMaId"
        Me.colCmoResMaId.Name = "colCmoResMaId"
        Me.colCmoResMaId.Visible = True
        Me.colCmoResMaId.VisibleIndex = 2
        '
        'colOrdItemDesc
        '
        Me.colOrdItemDesc.Caption = "Item Description"
        Me.colOrdItemDesc.FieldName = "OrdItemDesc"
        Me.colOrdItemDesc.Name = "colOrdItemDesc"
        Me.colOrdItemDesc.Visible = True
        Me.colOrdItemDesc.VisibleIndex = 3
        '
        'colOrdItemStaus
        '
        Me.colOrdItemStaus.Caption = "Item Status"
        Me.colOrdItemStaus.FieldName = "OrdItemStatus"
        Me.colOrdItemStaus.Name = "colOrdItemStaus"
        Me.colOrdItemStaus.Visible = True
        Me.colOrdItemStaus.VisibleIndex = 4
        '
        'colOrdItemSchDate
        '
        Me.colOrdItemSchDate.Caption = "Sched Date"
        Me.colOrdItemSchDate.FieldName = "OrdItemSchDate"
        Me.colOrdItemSchDate.Name = "colOrdItemSchDate"
        Me.colOrdItemSchDate.Visible = True
        Me.colOrdItemSchDate.VisibleIndex = 5
        '
        'colOrdItemSchDateTime
        '
        Me.colOrdItemSchDateTime.Caption = "Sched Time"
        Me.colOrdItemSchDateTime.FieldName = "OrdItemSchDateTime"
        Me.colOrdItemSchDateTime.Name = "colOrdItemSchDateTime"
        Me.colOrdItemSchDateTime.Visible = True
        Me.colOrdItemSchDateTime.VisibleIndex = 6
        '
        'colOrdItemComDate
        '
        Me.colOrdItemComDate.Caption = "Date Completed/Call Off"
        Me.colOrdItemComDate.FieldName = "OrdItemComDate"
        Me.colOrdItemComDate.Name = "colOrdItemComDate"
        Me.colOrdItemComDate.Visible = True
        Me.colOrdItemComDate.VisibleIndex = 7
        '
        'colOrdItemQtyRecd
        '
        Me.colOrdItemQtyRecd.Caption = "Qty Received"
        Me.colOrdItemQtyRecd.DisplayFormat.FormatString = "n2"
        Me.colOrdItemQtyRecd.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOrdItemQtyRecd.FieldName = "OrdItemQtyRecd"
        Me.colOrdItemQtyRecd.Name = "colOrdItemQtyRecd"
        Me.colOrdItemQtyRecd.OptionsColumn.AllowEdit = False
        Me.colOrdItemQtyRecd.Visible = True
        Me.colOrdItemQtyRecd.VisibleIndex = 8
        '
        'colOrdItemUm
        '
        Me.colOrdItemUm.Caption = "UM"
        Me.colOrdItemUm.FieldName = "OrdItemUm"
        Me.colOrdItemUm.Name = "colOrdItemUm"
        Me.colOrdItemUm.Visible = True
        Me.colOrdItemUm.VisibleIndex = 9
        '
        'colOrdItemUp
        '
        Me.colOrdItemUp.Caption = "Unit Price"
        Me.colOrdItemUp.DisplayFormat.FormatString = "c2"
        Me.colOrdItemUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOrdItemUp.FieldName = "OrdItemUp"
        Me.colOrdItemUp.Name = "colOrdItemUp"
        Me.colOrdItemUp.Visible = True
        Me.colOrdItemUp.VisibleIndex = 10
        '
        'colOrdItemTot
        '
        Me.colOrdItemTot.Caption = "Item Total"
        Me.colOrdItemTot.DisplayFormat.FormatString = "c2"
        Me.colOrdItemTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOrdItemTot.FieldName = "OrdItemTot"
        Me.colOrdItemTot.Name = "colOrdItemTot"
        Me.colOrdItemTot.Visible = True
        Me.colOrdItemTot.VisibleIndex = 11
        '
        'colOrdItemTax
        '
        Me.colOrdItemTax.Caption = "Tax"
        Me.colOrdItemTax.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colOrdItemTax.Name = "colOrdItemTax"
        Me.colOrdItemTax.Visible = True
        Me.colOrdItemTax.VisibleIndex = 12
        '
        'colCmoCosMaId
        '
        Me.colCmoCosMaId.Caption = "Work Task"
        Me.colCmoCosMaId.Name = "colCmoCosMaId"
        Me.colCmoCosMaId.Visible = True
        Me.colCmoCosMaId.VisibleIndex = 13
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
        '
        'colgen_led_Id
        '
        Me.colgen_led_Id.Caption = "Cost Type Account"
        Me.colgen_led_Id.FieldName = "gen_led_Id"
        Me.colgen_led_Id.Name = "colgen_led_Id"
        Me.colgen_led_Id.Visible = True
        Me.colgen_led_Id.VisibleIndex = 14
        '
        'colOrdItemReqBy
        '
        Me.colOrdItemReqBy.Caption = "Requested By"
        Me.colOrdItemReqBy.FieldName = "OrdItemReqBy"
        Me.colOrdItemReqBy.Name = "colOrdItemReqBy"
        Me.colOrdItemReqBy.Visible = True
        Me.colOrdItemReqBy.VisibleIndex = 15
        '
        'colOrdItemOrdBy
        '
        Me.colOrdItemOrdBy.Caption = "Ordered By"
        Me.colOrdItemOrdBy.FieldName = "OrdItemOrdBy"
        Me.colOrdItemOrdBy.Name = "colOrdItemOrdBy"
        Me.colOrdItemOrdBy.Visible = True
        Me.colOrdItemOrdBy.VisibleIndex = 16
        '
        'colOrdItemTakenBy
        '
        Me.colOrdItemTakenBy.Caption = "Order Taken By"
        Me.colOrdItemTakenBy.FieldName = "OrdItemTakenBy"
        Me.colOrdItemTakenBy.Name = "colOrdItemTakenBy"
        Me.colOrdItemTakenBy.Visible = True
        Me.colOrdItemTakenBy.VisibleIndex = 17
        '
        'colOrdItemVenNum
        '
        Me.colOrdItemVenNum.Caption = "Vendor Order No."
        Me.colOrdItemVenNum.Name = "colOrdItemVenNum"
        Me.colOrdItemVenNum.Visible = True
        Me.colOrdItemVenNum.VisibleIndex = 18
        '
        'colOrdItemInvNu
        '
        Me.colOrdItemInvNu.Caption = "Invoice No."
        Me.colOrdItemInvNu.FieldName = "OrdItemInvNu"
        Me.colOrdItemInvNu.Name = "colOrdItemInvNu"
        Me.colOrdItemInvNu.Visible = True
        Me.colOrdItemInvNu.VisibleIndex = 19
        '
        'colOrdItemType
        '
        Me.colOrdItemType.Caption = "Type"
        Me.colOrdItemType.FieldName = "OrdItemType"
        Me.colOrdItemType.Name = "colOrdItemType"
        Me.colOrdItemType.Visible = True
        Me.colOrdItemType.VisibleIndex = 20
        '
        'colOrdItemRentDur
        '
        Me.colOrdItemRentDur.Caption = "Rent Duration"
        Me.colOrdItemRentDur.FieldName = "OrdItemRentDur"
        Me.colOrdItemRentDur.Name = "colOrdItemRentDur"
        Me.colOrdItemRentDur.Visible = True
        Me.colOrdItemRentDur.VisibleIndex = 21
        '
        'colOrdItemRentUm
        '
        Me.colOrdItemRentUm.Caption = "Rent UM"
        Me.colOrdItemRentUm.FieldName = "OrdItemRentUm"
        Me.colOrdItemRentUm.Name = "colOrdItemRentUm"
        Me.colOrdItemRentUm.Visible = True
        Me.colOrdItemRentUm.VisibleIndex = 22
        '
        'colOrdItemNotes
        '
        Me.colOrdItemNotes.Caption = "Notes"
        Me.colOrdItemNotes.FieldName = "OrdItemNotes"
        Me.colOrdItemNotes.Name = "colOrdItemNotes"
        Me.colOrdItemNotes.Visible = True
        Me.colOrdItemNotes.VisibleIndex = 23
        '
        'dgvOrdConditions
        '
        Me.dgvOrdConditions.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colOrdCondNumber, Me.colOrdCondDesc})
        Me.dgvOrdConditions.GridControl = Me.grcDisOrd
        Me.dgvOrdConditions.Name = "dgvOrdConditions"
        Me.dgvOrdConditions.OptionsView.ColumnAutoWidth = False
        Me.dgvOrdConditions.OptionsView.ShowGroupPanel = False
        '
        'colOrdCondNumber
        '
        Me.colOrdCondNumber.Caption = "Number"
        Me.colOrdCondNumber.FieldName = "OrdCondNumber"
        Me.colOrdCondNumber.Name = "colOrdCondNumber"
        Me.colOrdCondNumber.Visible = True
        Me.colOrdCondNumber.VisibleIndex = 0
        '
        'colOrdCondDesc
        '
        Me.colOrdCondDesc.Caption = "Description"
        Me.colOrdCondDesc.FieldName = "OrdCondDesc"
        Me.colOrdCondDesc.Name = "colOrdCondDesc"
        Me.colOrdCondDesc.Visible = True
        Me.colOrdCondDesc.VisibleIndex = 1
        Me.colOrdCondDesc.Width = 694
        '
        'frmDisOrd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(708, 459)
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmDisOrd"
        Me.Text = "frmDisOrd"
        Me.pnlBody.ResumeLayout(False)
        Me.cmnRightClick.ResumeLayout(False)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcDisOrd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDisOrd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvOrdItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvOrdConditions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlBody As Panel
    Friend WithEvents cmnRightClick As ContextMenuStrip
    Friend WithEvents tsmOrdItemAdd As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents tsmDelete As ToolStripMenuItem
    Friend WithEvents AddConditionToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents PrintPOToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnRptSend As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bmuOrder As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnOrderAddItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOrderAddCondition As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOrderSendCalInvite As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bmuReports As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnReportsSchedOrders As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRptSchedOrdersByVendor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRptOrdersByPrj As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRptOrdByPrjVendor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRptOrdOnRent As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents grcDisOrd As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvDisOrd As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colOrdMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaNote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWhsStoreId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaVen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaVenContact As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaSt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvOrdItem As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colOrdMaTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaItem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaOrdDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaReqBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaOrdBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaVenNum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaApp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaAppBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWhsStoreId_Item As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemStaus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemSchDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemSchDateTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemComDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemQtyRecd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemTax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colCmoCosMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgen_led_Id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemReqBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemOrdBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemTakenBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemVenNum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemInvNu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemRentDur As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemRentUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvOrdConditions As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colOrdCondNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdCondDesc As DevExpress.XtraGrid.Columns.GridColumn
End Class
