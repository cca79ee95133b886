<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSageDbAssy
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
        Dim GridLevelNode8 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.dgvItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPhaseCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription_Item = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTakeoffUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcSageDbAssy = New DevExpress.XtraGrid.GridControl()
        Me.dgvSageDbAssy = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAssemblyId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCalculation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProdRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProdRateUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAttachNotesToItems = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHelpTypeCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHelpAttachment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAuditDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGlobalRowIdentifier = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        CType(Me.dgvItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcSageDbAssy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSageDbAssy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvItems
        '
        Me.dgvItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPhaseCode, Me.colItemCode, Me.colDescription_Item, Me.colTakeoffUnitName})
        Me.dgvItems.GridControl = Me.grcSageDbAssy
        Me.dgvItems.Name = "dgvItems"
        Me.dgvItems.OptionsView.ColumnAutoWidth = False
        '
        'colPhaseCode
        '
        Me.colPhaseCode.Caption = "Phase Code"
        Me.colPhaseCode.FieldName = "PhaseCode"
        Me.colPhaseCode.Name = "colPhaseCode"
        Me.colPhaseCode.Visible = True
        Me.colPhaseCode.VisibleIndex = 0
        Me.colPhaseCode.Width = 144
        '
        'colItemCode
        '
        Me.colItemCode.Caption = "Item Code"
        Me.colItemCode.FieldName = "ItemCode"
        Me.colItemCode.Name = "colItemCode"
        Me.colItemCode.Visible = True
        Me.colItemCode.VisibleIndex = 1
        Me.colItemCode.Width = 106
        '
        'colDescription_Item
        '
        Me.colDescription_Item.Caption = "Description"
        Me.colDescription_Item.FieldName = "Description"
        Me.colDescription_Item.Name = "colDescription_Item"
        Me.colDescription_Item.Visible = True
        Me.colDescription_Item.VisibleIndex = 2
        Me.colDescription_Item.Width = 351
        '
        'colTakeoffUnitName
        '
        Me.colTakeoffUnitName.Caption = "Takeoff UM"
        Me.colTakeoffUnitName.FieldName = "TakeoffUnitName"
        Me.colTakeoffUnitName.Name = "colTakeoffUnitName"
        Me.colTakeoffUnitName.Visible = True
        Me.colTakeoffUnitName.VisibleIndex = 3
        '
        'grcSageDbAssy
        '
        Me.grcSageDbAssy.Cursor = System.Windows.Forms.Cursors.Default
        Me.grcSageDbAssy.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode8.LevelTemplate = Me.dgvItems
        GridLevelNode8.RelationName = "AssyItems"
        Me.grcSageDbAssy.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode8})
        Me.grcSageDbAssy.Location = New System.Drawing.Point(0, 209)
        Me.grcSageDbAssy.MainView = Me.dgvSageDbAssy
        Me.grcSageDbAssy.MenuManager = Me.RibbonControl
        Me.grcSageDbAssy.Name = "grcSageDbAssy"
        Me.grcSageDbAssy.Size = New System.Drawing.Size(1018, 281)
        Me.grcSageDbAssy.TabIndex = 2
        Me.grcSageDbAssy.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvSageDbAssy, Me.dgvItems})
        '
        'dgvSageDbAssy
        '
        Me.dgvSageDbAssy.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAssemblyId, Me.colName, Me.colDescription, Me.colIsGroup, Me.colUnitName, Me.colNote, Me.colCalculation, Me.colProdRate, Me.colProdRateUnitName, Me.colAttachNotesToItems, Me.colHelpTypeCode, Me.colHelpAttachment, Me.colAuditDate, Me.colGlobalRowIdentifier})
        Me.dgvSageDbAssy.GridControl = Me.grcSageDbAssy
        Me.dgvSageDbAssy.Name = "dgvSageDbAssy"
        Me.dgvSageDbAssy.OptionsView.ColumnAutoWidth = False
        '
        'colAssemblyId
        '
        Me.colAssemblyId.FieldName = "AssemblyId"
        Me.colAssemblyId.Name = "colAssemblyId"
        Me.colAssemblyId.Visible = True
        Me.colAssemblyId.VisibleIndex = 0
        Me.colAssemblyId.Width = 112
        '
        'colName
        '
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 1
        Me.colName.Width = 112
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 2
        Me.colDescription.Width = 447
        '
        'colIsGroup
        '
        Me.colIsGroup.FieldName = "IsGroup"
        Me.colIsGroup.Name = "colIsGroup"
        Me.colIsGroup.Width = 55
        '
        'colUnitName
        '
        Me.colUnitName.FieldName = "UnitName"
        Me.colUnitName.Name = "colUnitName"
        Me.colUnitName.Width = 55
        '
        'colNote
        '
        Me.colNote.FieldName = "Note"
        Me.colNote.Name = "colNote"
        Me.colNote.Visible = True
        Me.colNote.VisibleIndex = 3
        Me.colNote.Width = 340
        '
        'colCalculation
        '
        Me.colCalculation.FieldName = "Calculation"
        Me.colCalculation.Name = "colCalculation"
        Me.colCalculation.Width = 55
        '
        'colProdRate
        '
        Me.colProdRate.FieldName = "ProdRate"
        Me.colProdRate.Name = "colProdRate"
        Me.colProdRate.Width = 55
        '
        'colProdRateUnitName
        '
        Me.colProdRateUnitName.FieldName = "ProdRateUnitName"
        Me.colProdRateUnitName.Name = "colProdRateUnitName"
        Me.colProdRateUnitName.Width = 55
        '
        'colAttachNotesToItems
        '
        Me.colAttachNotesToItems.FieldName = "AttachNotesToItems"
        Me.colAttachNotesToItems.Name = "colAttachNotesToItems"
        Me.colAttachNotesToItems.Width = 55
        '
        'colHelpTypeCode
        '
        Me.colHelpTypeCode.FieldName = "HelpTypeCode"
        Me.colHelpTypeCode.Name = "colHelpTypeCode"
        Me.colHelpTypeCode.Width = 55
        '
        'colHelpAttachment
        '
        Me.colHelpAttachment.FieldName = "HelpAttachment"
        Me.colHelpAttachment.Name = "colHelpAttachment"
        Me.colHelpAttachment.Width = 55
        '
        'colAuditDate
        '
        Me.colAuditDate.FieldName = "AuditDate"
        Me.colAuditDate.Name = "colAuditDate"
        Me.colAuditDate.Width = 55
        '
        'colGlobalRowIdentifier
        '
        Me.colGlobalRowIdentifier.FieldName = "GlobalRowIdentifier"
        Me.colGlobalRowIdentifier.Name = "colGlobalRowIdentifier"
        Me.colGlobalRowIdentifier.Width = 66
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 1
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(1018, 209)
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
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 490)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1018, 39)
        '
        'frmSageDbAssy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 529)
        Me.Controls.Add(Me.grcSageDbAssy)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Me.Name = "frmSageDbAssy"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmSageDbAssy"
        CType(Me.dgvItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcSageDbAssy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSageDbAssy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcSageDbAssy As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvSageDbAssy As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAssemblyId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCalculation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProdRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProdRateUnitName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAttachNotesToItems As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHelpTypeCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHelpAttachment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAuditDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGlobalRowIdentifier As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvItems As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPhaseCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription_Item As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTakeoffUnitName As DevExpress.XtraGrid.Columns.GridColumn
End Class
