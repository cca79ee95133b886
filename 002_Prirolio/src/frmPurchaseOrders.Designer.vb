<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchaseOrders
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
        Me.rpgPurchaseOrders = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrPurchaseOrders = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.nbcStatus = New DevExpress.XtraNavBar.NavBarControl()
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
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.dgvOrdConditions = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colOrdCondNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdCondDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nbcStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcDisOrd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDisOrd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvOrdConditions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 1
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgPurchaseOrders})
        Me.RibbonControl.Size = New System.Drawing.Size(1799, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'rpgPurchaseOrders
        '
        Me.rpgPurchaseOrders.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrPurchaseOrders})
        Me.rpgPurchaseOrders.MergeOrder = 0
        Me.rpgPurchaseOrders.Name = "rpgPurchaseOrders"
        Me.rpgPurchaseOrders.Text = "Home"
        '
        'pgrPurchaseOrders
        '
        Me.pgrPurchaseOrders.MergeOrder = 0
        Me.pgrPurchaseOrders.Name = "pgrPurchaseOrders"
        Me.pgrPurchaseOrders.Text = "Purchase Orders"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 831)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1799, 22)
        '
        'nbcStatus
        '
        Me.nbcStatus.Dock = System.Windows.Forms.DockStyle.Left
        Me.nbcStatus.Location = New System.Drawing.Point(0, 168)
        Me.nbcStatus.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.nbcStatus.Name = "nbcStatus"
        Me.nbcStatus.OptionsNavPane.ExpandedWidth = 152
        Me.nbcStatus.OptionsNavPane.ShowExpandButton = False
        Me.nbcStatus.OptionsNavPane.ShowOverflowButton = False
        Me.nbcStatus.OptionsNavPane.ShowOverflowPanel = False
        Me.nbcStatus.OptionsNavPane.ShowSplitter = False
        Me.nbcStatus.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.nbcStatus.Size = New System.Drawing.Size(152, 663)
        Me.nbcStatus.StoreDefaultPaintStyleName = True
        Me.nbcStatus.TabIndex = 8
        Me.nbcStatus.Text = "NavBarControl1"
        '
        'grcDisOrd
        '
        Me.grcDisOrd.Cursor = System.Windows.Forms.Cursors.Default
        Me.grcDisOrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcDisOrd.Location = New System.Drawing.Point(152, 168)
        Me.grcDisOrd.MainView = Me.dgvDisOrd
        Me.grcDisOrd.Name = "grcDisOrd"
        Me.grcDisOrd.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grcDisOrd.Size = New System.Drawing.Size(1647, 663)
        Me.grcDisOrd.TabIndex = 9
        Me.grcDisOrd.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvDisOrd, Me.dgvOrdConditions})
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
        Me.colOrdMaId.Width = 113
        '
        'colOrdMaNote
        '
        Me.colOrdMaNote.Caption = "Order Description"
        Me.colOrdMaNote.FieldName = "OrdMaNote"
        Me.colOrdMaNote.Name = "colOrdMaNote"
        Me.colOrdMaNote.Visible = True
        Me.colOrdMaNote.VisibleIndex = 1
        Me.colOrdMaNote.Width = 425
        '
        'colWhsStoreId
        '
        Me.colWhsStoreId.Caption = "Warehouse"
        Me.colWhsStoreId.FieldName = "WhsStoreId"
        Me.colWhsStoreId.Name = "colWhsStoreId"
        Me.colWhsStoreId.Width = 261
        '
        'colPrjMaId
        '
        Me.colPrjMaId.Caption = "Project"
        Me.colPrjMaId.FieldName = "PrjMaId"
        Me.colPrjMaId.Name = "colPrjMaId"
        Me.colPrjMaId.Visible = True
        Me.colPrjMaId.VisibleIndex = 2
        Me.colPrjMaId.Width = 153
        '
        'colOrdMaVen
        '
        Me.colOrdMaVen.Caption = "Vendor"
        Me.colOrdMaVen.FieldName = "OrdMaVen"
        Me.colOrdMaVen.Name = "colOrdMaVen"
        Me.colOrdMaVen.Visible = True
        Me.colOrdMaVen.VisibleIndex = 3
        Me.colOrdMaVen.Width = 236
        '
        'colOrdMaVenContact
        '
        Me.colOrdMaVenContact.Caption = "Vendor Contact"
        Me.colOrdMaVenContact.FieldName = "OrdMaVenContact"
        Me.colOrdMaVenContact.Name = "colOrdMaVenContact"
        Me.colOrdMaVenContact.Visible = True
        Me.colOrdMaVenContact.VisibleIndex = 4
        Me.colOrdMaVenContact.Width = 244
        '
        'colOrdMaSt
        '
        Me.colOrdMaSt.Caption = "Order Status"
        Me.colOrdMaSt.FieldName = "OrdMaSt"
        Me.colOrdMaSt.Name = "colOrdMaSt"
        Me.colOrdMaSt.Visible = True
        Me.colOrdMaSt.VisibleIndex = 5
        Me.colOrdMaSt.Width = 141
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
        Me.colOrdMaTotal.VisibleIndex = 6
        Me.colOrdMaTotal.Width = 154
        '
        'colOrdMaItem
        '
        Me.colOrdMaItem.Caption = "Order Item"
        Me.colOrdMaItem.FieldName = "OrdMaItem"
        Me.colOrdMaItem.Name = "colOrdMaItem"
        Me.colOrdMaItem.Width = 127
        '
        'colOrdMaOrdDate
        '
        Me.colOrdMaOrdDate.Caption = "Ordered Date"
        Me.colOrdMaOrdDate.FieldName = "OrdMaOrdDate"
        Me.colOrdMaOrdDate.Name = "colOrdMaOrdDate"
        Me.colOrdMaOrdDate.Visible = True
        Me.colOrdMaOrdDate.VisibleIndex = 7
        Me.colOrdMaOrdDate.Width = 126
        '
        'colOrdMaReqBy
        '
        Me.colOrdMaReqBy.Caption = "Requested By"
        Me.colOrdMaReqBy.FieldName = "OrdMaReqBy"
        Me.colOrdMaReqBy.Name = "colOrdMaReqBy"
        Me.colOrdMaReqBy.Visible = True
        Me.colOrdMaReqBy.VisibleIndex = 9
        '
        'colOrdMaOrdBy
        '
        Me.colOrdMaOrdBy.Caption = "Ordered By"
        Me.colOrdMaOrdBy.FieldName = "OrdMaOrdBy"
        Me.colOrdMaOrdBy.Name = "colOrdMaOrdBy"
        Me.colOrdMaOrdBy.Visible = True
        Me.colOrdMaOrdBy.VisibleIndex = 8
        '
        'colOrdMaVenNum
        '
        Me.colOrdMaVenNum.Caption = "Vendor Contract/Prj No."
        Me.colOrdMaVenNum.FieldName = "OrdMaVenNum"
        Me.colOrdMaVenNum.Name = "colOrdMaVenNum"
        Me.colOrdMaVenNum.Visible = True
        Me.colOrdMaVenNum.VisibleIndex = 10
        '
        'colOrdMaApp
        '
        Me.colOrdMaApp.Caption = "Approved Date"
        Me.colOrdMaApp.FieldName = "OrdMaApp"
        Me.colOrdMaApp.Name = "colOrdMaApp"
        Me.colOrdMaApp.Visible = True
        Me.colOrdMaApp.VisibleIndex = 11
        '
        'colOrdMaAppBy
        '
        Me.colOrdMaAppBy.Caption = "Approved By"
        Me.colOrdMaAppBy.FieldName = "OrdMaAppBy"
        Me.colOrdMaAppBy.Name = "colOrdMaAppBy"
        Me.colOrdMaAppBy.Visible = True
        Me.colOrdMaAppBy.VisibleIndex = 12
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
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
        'frmPurchaseOrders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1799, 853)
        Me.Controls.Add(Me.grcDisOrd)
        Me.Controls.Add(Me.nbcStatus)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Name = "frmPurchaseOrders"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmPurchaseOrders"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nbcStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcDisOrd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDisOrd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvOrdConditions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgPurchaseOrders As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrPurchaseOrders As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents nbcStatus As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents grcDisOrd As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvDisOrd As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colOrdMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaNote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWhsStoreId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaVen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaVenContact As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaSt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaItem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaOrdDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaReqBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaOrdBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaVenNum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaApp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaAppBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents dgvOrdConditions As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colOrdCondNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdCondDesc As DevExpress.XtraGrid.Columns.GridColumn
End Class
