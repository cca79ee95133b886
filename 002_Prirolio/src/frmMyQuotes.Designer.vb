<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMyQuotes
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
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcMyQuotes = New DevExpress.XtraGrid.GridControl()
        Me.dgvMyQuotes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRfqMaCnId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoCnId_RfqCn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaCnStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaCnNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId_RfqCn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaId_RfqCn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqQteTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqQteAward = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaCnQteExp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgvQteItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.RibbonControl, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcMyQuotes, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvMyQuotes, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvQteItems, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        '
        '
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 1
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(923, 243)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 690)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(923, 36)
        '
        'grcMyQuotes
        '
        Me.grcMyQuotes.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.dgvQteItems
        GridLevelNode1.RelationName = "rfqmacn_qtema"
        Me.grcMyQuotes.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grcMyQuotes.Location = New System.Drawing.Point(0, 243)
        Me.grcMyQuotes.MainView = Me.dgvMyQuotes
        Me.grcMyQuotes.MenuManager = Me.RibbonControl
        Me.grcMyQuotes.Name = "grcMyQuotes"
        Me.grcMyQuotes.Size = New System.Drawing.Size(923, 447)
        Me.grcMyQuotes.TabIndex = 2
        Me.grcMyQuotes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvMyQuotes, Me.dgvQteItems})
        '
        'dgvMyQuotes
        '
        Me.dgvMyQuotes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRfqMaCnId, Me.colAddCoCnId_RfqCn, Me.colRfqMaCnStatus, Me.colRfqMaCnNo, Me.colPrjMaId_RfqCn, Me.colRfqMaId_RfqCn, Me.colAlvariaCrBy1, Me.colAlvariaCrByDa1, Me.colAlvariaMoBy1, Me.colAlvariaMoByDa1, Me.colRfqQteTot, Me.colRfqQteAward, Me.colRfqMaCnQteExp})
        Me.dgvMyQuotes.DetailHeight = 2250
        Me.dgvMyQuotes.FixedLineWidth = 1
        Me.dgvMyQuotes.GridControl = Me.grcMyQuotes
        Me.dgvMyQuotes.Name = "dgvMyQuotes"
        Me.dgvMyQuotes.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvMyQuotes.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvMyQuotes.OptionsView.ColumnAutoWidth = False
        Me.dgvMyQuotes.OptionsView.ShowDetailButtons = False
        Me.dgvMyQuotes.OptionsView.ShowGroupPanel = False
        Me.dgvMyQuotes.ViewCaption = "Vendors"
        '
        'colRfqMaCnId
        '
        Me.colRfqMaCnId.Caption = "Rfq Vendor Id"
        Me.colRfqMaCnId.FieldName = "RfqMaCnId"
        Me.colRfqMaCnId.Name = "colRfqMaCnId"
        Me.colRfqMaCnId.OptionsColumn.AllowEdit = False
        '
        'colAddCoCnId_RfqCn
        '
        Me.colAddCoCnId_RfqCn.Caption = "Vendor"
        Me.colAddCoCnId_RfqCn.FieldName = "AddCoCnId"
        Me.colAddCoCnId_RfqCn.Name = "colAddCoCnId_RfqCn"
        Me.colAddCoCnId_RfqCn.Visible = True
        Me.colAddCoCnId_RfqCn.VisibleIndex = 0
        Me.colAddCoCnId_RfqCn.Width = 440
        '
        'colRfqMaCnStatus
        '
        Me.colRfqMaCnStatus.Caption = "Status"
        Me.colRfqMaCnStatus.FieldName = "RfqMaCnStatus"
        Me.colRfqMaCnStatus.Name = "colRfqMaCnStatus"
        Me.colRfqMaCnStatus.Visible = True
        Me.colRfqMaCnStatus.VisibleIndex = 2
        Me.colRfqMaCnStatus.Width = 132
        '
        'colRfqMaCnNo
        '
        Me.colRfqMaCnNo.Caption = "Notes"
        Me.colRfqMaCnNo.FieldName = "RfqMaCnNo"
        Me.colRfqMaCnNo.Name = "colRfqMaCnNo"
        Me.colRfqMaCnNo.Visible = True
        Me.colRfqMaCnNo.VisibleIndex = 5
        Me.colRfqMaCnNo.Width = 479
        '
        'colPrjMaId_RfqCn
        '
        Me.colPrjMaId_RfqCn.FieldName = "PrjMaId"
        Me.colPrjMaId_RfqCn.Name = "colPrjMaId_RfqCn"
        Me.colPrjMaId_RfqCn.OptionsColumn.AllowEdit = False
        '
        'colRfqMaId_RfqCn
        '
        Me.colRfqMaId_RfqCn.FieldName = "RfqMaId"
        Me.colRfqMaId_RfqCn.Name = "colRfqMaId_RfqCn"
        Me.colRfqMaId_RfqCn.OptionsColumn.AllowEdit = False
        Me.colRfqMaId_RfqCn.Width = 144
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
        Me.colRfqQteTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRfqQteTot.Caption = "Quote Total"
        Me.colRfqQteTot.DisplayFormat.FormatString = "c2"
        Me.colRfqQteTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRfqQteTot.FieldName = "RfqQteTot"
        Me.colRfqQteTot.Name = "colRfqQteTot"
        Me.colRfqQteTot.OptionsColumn.AllowEdit = False
        Me.colRfqQteTot.Visible = True
        Me.colRfqQteTot.VisibleIndex = 1
        Me.colRfqQteTot.Width = 205
        '
        'colRfqQteAward
        '
        Me.colRfqQteAward.AppearanceCell.Options.UseTextOptions = True
        Me.colRfqQteAward.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRfqQteAward.AppearanceHeader.Options.UseTextOptions = True
        Me.colRfqQteAward.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRfqQteAward.Caption = "Awarded"
        Me.colRfqQteAward.FieldName = "RfqQteAward"
        Me.colRfqQteAward.Name = "colRfqQteAward"
        Me.colRfqQteAward.OptionsColumn.AllowEdit = False
        Me.colRfqQteAward.Visible = True
        Me.colRfqQteAward.VisibleIndex = 3
        Me.colRfqQteAward.Width = 91
        '
        'colRfqMaCnQteExp
        '
        Me.colRfqMaCnQteExp.AppearanceCell.Options.UseTextOptions = True
        Me.colRfqMaCnQteExp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRfqMaCnQteExp.AppearanceHeader.Options.UseTextOptions = True
        Me.colRfqMaCnQteExp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRfqMaCnQteExp.Caption = "Expiration Date"
        Me.colRfqMaCnQteExp.FieldName = "RfqMaCnQteExp"
        Me.colRfqMaCnQteExp.Name = "colRfqMaCnQteExp"
        Me.colRfqMaCnQteExp.Visible = True
        Me.colRfqMaCnQteExp.VisibleIndex = 4
        Me.colRfqMaCnQteExp.Width = 139
        '
        'dgvQteItems
        '
        Me.dgvQteItems.GridControl = Me.grcMyQuotes
        Me.dgvQteItems.Name = "dgvQteItems"
        '
        'frmMyQuotes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(923, 726)
        Me.Controls.Add(Me.grcMyQuotes)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmMyQuotes"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmMyQuotes"
        CType(Me.RibbonControl, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcMyQuotes, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvMyQuotes, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvQteItems, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcMyQuotes As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvMyQuotes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgvQteItems As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRfqMaCnId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoCnId_RfqCn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaCnStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaCnNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId_RfqCn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaId_RfqCn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqQteTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqQteAward As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaCnQteExp As DevExpress.XtraGrid.Columns.GridColumn
End Class
