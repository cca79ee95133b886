<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRfqQuotes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRfqQuotes))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnOpenCostModel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUploadQuote = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewQuote = New DevExpress.XtraBars.BarButtonItem()
        Me.btnShowCheckboxes = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrQuotes = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcRfqCn = New DevExpress.XtraGrid.GridControl()
        Me.dgvRfqCn = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRfqMaCnId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoCnId_RfqCn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaCnStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaCnNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaCnQte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId_RfqCn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaId_RfqCn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaCnBid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqQteTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqQteAward = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colRfqMaCnRfqSent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaCnQteExp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.nbcStatus = New DevExpress.XtraNavBar.NavBarControl()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcRfqCn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRfqCn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nbcStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        '
        '
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.btnOpenCostModel, Me.btnUpdateStatus, Me.btnUploadQuote, Me.btnViewQuote, Me.btnShowCheckboxes})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 6
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl.Size = New System.Drawing.Size(1006, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnOpenCostModel
        '
        Me.btnOpenCostModel.Caption = "Open Cost Model"
        Me.btnOpenCostModel.Id = 1
        Me.btnOpenCostModel.ImageOptions.SvgImage = CType(resources.GetObject("btnOpenCostModel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOpenCostModel.Name = "btnOpenCostModel"
        '
        'btnUpdateStatus
        '
        Me.btnUpdateStatus.Caption = "Update Status"
        Me.btnUpdateStatus.Id = 2
        Me.btnUpdateStatus.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateStatus.Name = "btnUpdateStatus"
        '
        'btnUploadQuote
        '
        Me.btnUploadQuote.Caption = "Upload Quote"
        Me.btnUploadQuote.Id = 3
        Me.btnUploadQuote.ImageOptions.SvgImage = CType(resources.GetObject("btnUploadQuote.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUploadQuote.Name = "btnUploadQuote"
        '
        'btnViewQuote
        '
        Me.btnViewQuote.Caption = "View Quote"
        Me.btnViewQuote.Id = 4
        Me.btnViewQuote.ImageOptions.SvgImage = CType(resources.GetObject("btnViewQuote.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnViewQuote.Name = "btnViewQuote"
        '
        'btnShowCheckboxes
        '
        Me.btnShowCheckboxes.Caption = "Show Checkboxes"
        Me.btnShowCheckboxes.Id = 5
        Me.btnShowCheckboxes.ImageOptions.SvgImage = CType(resources.GetObject("btnShowCheckboxes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnShowCheckboxes.Name = "btnShowCheckboxes"
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrQuotes})
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'pgrQuotes
        '
        Me.pgrQuotes.ItemLinks.Add(Me.btnUpdateStatus)
        Me.pgrQuotes.ItemLinks.Add(Me.btnUploadQuote)
        Me.pgrQuotes.ItemLinks.Add(Me.btnViewQuote)
        Me.pgrQuotes.ItemLinks.Add(Me.btnShowCheckboxes)
        Me.pgrQuotes.Name = "pgrQuotes"
        Me.pgrQuotes.Text = "Quotes"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 668)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1006, 22)
        '
        'grcRfqCn
        '
        Me.grcRfqCn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcRfqCn.Location = New System.Drawing.Point(152, 168)
        Me.grcRfqCn.MainView = Me.dgvRfqCn
        Me.grcRfqCn.MenuManager = Me.RibbonControl
        Me.grcRfqCn.Name = "grcRfqCn"
        Me.grcRfqCn.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grcRfqCn.Size = New System.Drawing.Size(854, 500)
        Me.grcRfqCn.TabIndex = 3
        Me.grcRfqCn.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvRfqCn})
        '
        'dgvRfqCn
        '
        Me.dgvRfqCn.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRfqMaCnId, Me.colAddCoCnId_RfqCn, Me.colRfqMaCnStatus, Me.colRfqMaCnNo, Me.colRfqMaCnQte, Me.colPrjMaId_RfqCn, Me.colRfqMaId_RfqCn, Me.colRfqMaCnBid, Me.colAlvariaCrBy1, Me.colAlvariaCrByDa1, Me.colAlvariaMoBy1, Me.colAlvariaMoByDa1, Me.colRfqQteTot, Me.colRfqQteAward, Me.colRfqMaCnRfqSent, Me.colRfqMaCnQteExp})
        Me.dgvRfqCn.DetailHeight = 1500
        Me.dgvRfqCn.GridControl = Me.grcRfqCn
        Me.dgvRfqCn.Name = "dgvRfqCn"
        Me.dgvRfqCn.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvRfqCn.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvRfqCn.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvRfqCn.OptionsLayout.StoreFormatRules = True
        Me.dgvRfqCn.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvRfqCn.OptionsSelection.MultiSelect = True
        Me.dgvRfqCn.OptionsView.ColumnAutoWidth = False
        Me.dgvRfqCn.OptionsView.ShowDetailButtons = False
        Me.dgvRfqCn.OptionsView.ShowGroupPanel = False
        Me.dgvRfqCn.ViewCaption = "Vendors"
        '
        'colRfqMaCnId
        '
        Me.colRfqMaCnId.Caption = "Rfq Id"
        Me.colRfqMaCnId.FieldName = "RfqMaCnId"
        Me.colRfqMaCnId.Name = "colRfqMaCnId"
        Me.colRfqMaCnId.OptionsColumn.AllowEdit = False
        Me.colRfqMaCnId.Width = 294
        '
        'colAddCoCnId_RfqCn
        '
        Me.colAddCoCnId_RfqCn.Caption = "Vendor"
        Me.colAddCoCnId_RfqCn.FieldName = "AddCoCnId"
        Me.colAddCoCnId_RfqCn.Name = "colAddCoCnId_RfqCn"
        Me.colAddCoCnId_RfqCn.OptionsColumn.AllowEdit = False
        Me.colAddCoCnId_RfqCn.OptionsColumn.ReadOnly = True
        Me.colAddCoCnId_RfqCn.Visible = True
        Me.colAddCoCnId_RfqCn.VisibleIndex = 1
        Me.colAddCoCnId_RfqCn.Width = 277
        '
        'colRfqMaCnStatus
        '
        Me.colRfqMaCnStatus.Caption = "Status"
        Me.colRfqMaCnStatus.FieldName = "RfqMaCnStatus"
        Me.colRfqMaCnStatus.Name = "colRfqMaCnStatus"
        Me.colRfqMaCnStatus.Visible = True
        Me.colRfqMaCnStatus.VisibleIndex = 4
        Me.colRfqMaCnStatus.Width = 132
        '
        'colRfqMaCnNo
        '
        Me.colRfqMaCnNo.Caption = "Notes"
        Me.colRfqMaCnNo.FieldName = "RfqMaCnNo"
        Me.colRfqMaCnNo.Name = "colRfqMaCnNo"
        Me.colRfqMaCnNo.Visible = True
        Me.colRfqMaCnNo.VisibleIndex = 7
        Me.colRfqMaCnNo.Width = 479
        '
        'colRfqMaCnQte
        '
        Me.colRfqMaCnQte.AppearanceCell.Options.UseTextOptions = True
        Me.colRfqMaCnQte.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqMaCnQte.AppearanceHeader.Options.UseTextOptions = True
        Me.colRfqMaCnQte.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqMaCnQte.Caption = "Quoted"
        Me.colRfqMaCnQte.FieldName = "RfqMaCnQte"
        Me.colRfqMaCnQte.Name = "colRfqMaCnQte"
        Me.colRfqMaCnQte.Width = 70
        '
        'colPrjMaId_RfqCn
        '
        Me.colPrjMaId_RfqCn.Caption = "Project"
        Me.colPrjMaId_RfqCn.FieldName = "PrjMaId"
        Me.colPrjMaId_RfqCn.Name = "colPrjMaId_RfqCn"
        Me.colPrjMaId_RfqCn.OptionsColumn.AllowEdit = False
        Me.colPrjMaId_RfqCn.OptionsColumn.ReadOnly = True
        Me.colPrjMaId_RfqCn.Visible = True
        Me.colPrjMaId_RfqCn.VisibleIndex = 2
        Me.colPrjMaId_RfqCn.Width = 274
        '
        'colRfqMaId_RfqCn
        '
        Me.colRfqMaId_RfqCn.Caption = "RFQ"
        Me.colRfqMaId_RfqCn.FieldName = "RfqMaId"
        Me.colRfqMaId_RfqCn.Name = "colRfqMaId_RfqCn"
        Me.colRfqMaId_RfqCn.OptionsColumn.AllowEdit = False
        Me.colRfqMaId_RfqCn.OptionsColumn.ReadOnly = True
        Me.colRfqMaId_RfqCn.Visible = True
        Me.colRfqMaId_RfqCn.VisibleIndex = 0
        Me.colRfqMaId_RfqCn.Width = 239
        '
        'colRfqMaCnBid
        '
        Me.colRfqMaCnBid.FieldName = "RfqMaCnBid"
        Me.colRfqMaCnBid.Name = "colRfqMaCnBid"
        Me.colRfqMaCnBid.OptionsColumn.AllowEdit = False
        '
        'colAlvariaCrBy1
        '
        Me.colAlvariaCrBy1.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy1.Name = "colAlvariaCrBy1"
        Me.colAlvariaCrBy1.OptionsColumn.AllowEdit = False
        '
        'colAlvariaCrByDa1
        '
        Me.colAlvariaCrByDa1.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa1.Name = "colAlvariaCrByDa1"
        Me.colAlvariaCrByDa1.OptionsColumn.AllowEdit = False
        '
        'colAlvariaMoBy1
        '
        Me.colAlvariaMoBy1.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy1.Name = "colAlvariaMoBy1"
        Me.colAlvariaMoBy1.OptionsColumn.AllowEdit = False
        '
        'colAlvariaMoByDa1
        '
        Me.colAlvariaMoByDa1.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa1.Name = "colAlvariaMoByDa1"
        Me.colAlvariaMoByDa1.OptionsColumn.AllowEdit = False
        '
        'colRfqQteTot
        '
        Me.colRfqQteTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colRfqQteTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqQteTot.Caption = "Quote Total"
        Me.colRfqQteTot.DisplayFormat.FormatString = "c2"
        Me.colRfqQteTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRfqQteTot.FieldName = "RfqQteTot"
        Me.colRfqQteTot.Name = "colRfqQteTot"
        Me.colRfqQteTot.OptionsColumn.AllowEdit = False
        Me.colRfqQteTot.Visible = True
        Me.colRfqQteTot.VisibleIndex = 3
        Me.colRfqQteTot.Width = 205
        '
        'colRfqQteAward
        '
        Me.colRfqQteAward.AppearanceCell.Options.UseTextOptions = True
        Me.colRfqQteAward.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqQteAward.AppearanceHeader.Options.UseTextOptions = True
        Me.colRfqQteAward.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqQteAward.Caption = "Awarded"
        Me.colRfqQteAward.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colRfqQteAward.FieldName = "RfqQteAward"
        Me.colRfqQteAward.Name = "colRfqQteAward"
        Me.colRfqQteAward.OptionsColumn.AllowEdit = False
        Me.colRfqQteAward.Visible = True
        Me.colRfqQteAward.VisibleIndex = 6
        Me.colRfqQteAward.Width = 91
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
        '
        'colRfqMaCnRfqSent
        '
        Me.colRfqMaCnRfqSent.AppearanceCell.Options.UseTextOptions = True
        Me.colRfqMaCnRfqSent.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqMaCnRfqSent.AppearanceHeader.Options.UseTextOptions = True
        Me.colRfqMaCnRfqSent.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqMaCnRfqSent.Caption = "Sent"
        Me.colRfqMaCnRfqSent.FieldName = "RfqMaCnRfqSent"
        Me.colRfqMaCnRfqSent.Name = "colRfqMaCnRfqSent"
        Me.colRfqMaCnRfqSent.OptionsColumn.AllowEdit = False
        Me.colRfqMaCnRfqSent.Width = 58
        '
        'colRfqMaCnQteExp
        '
        Me.colRfqMaCnQteExp.AppearanceCell.Options.UseTextOptions = True
        Me.colRfqMaCnQteExp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqMaCnQteExp.AppearanceHeader.Options.UseTextOptions = True
        Me.colRfqMaCnQteExp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqMaCnQteExp.Caption = "Expiration Date"
        Me.colRfqMaCnQteExp.FieldName = "RfqMaCnQteExp"
        Me.colRfqMaCnQteExp.Name = "colRfqMaCnQteExp"
        Me.colRfqMaCnQteExp.Visible = True
        Me.colRfqMaCnQteExp.VisibleIndex = 5
        Me.colRfqMaCnQteExp.Width = 139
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
        Me.nbcStatus.Size = New System.Drawing.Size(152, 500)
        Me.nbcStatus.StoreDefaultPaintStyleName = True
        Me.nbcStatus.TabIndex = 9
        Me.nbcStatus.Text = "NavBarControl1"
        '
        'frmRfqQuotes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1006, 690)
        Me.Controls.Add(Me.grcRfqCn)
        Me.Controls.Add(Me.nbcStatus)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmRfqQuotes"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmRfqQuotes"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcRfqCn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvRfqCn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nbcStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrQuotes As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcRfqCn As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvRfqCn As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRfqMaCnId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoCnId_RfqCn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaCnStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaCnNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaCnQte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId_RfqCn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaId_RfqCn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaCnBid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqQteTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqQteAward As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colRfqMaCnRfqSent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaCnQteExp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents nbcStatus As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents btnOpenCostModel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpdateStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUploadQuote As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnViewQuote As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnShowCheckboxes As DevExpress.XtraBars.BarButtonItem
End Class
