<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrjQuantity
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrjQuantity))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnDiaOk = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDiaCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrPrjQuantity = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcPrjQuantity = New DevExpress.XtraGrid.GridControl()
        Me.dgvPrjQuantity = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentFactor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModifiedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModifiedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectId = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcPrjQuantity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrjQuantity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnDiaOk, Me.btnDiaCancel})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 3
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl.Size = New System.Drawing.Size(1040, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnDiaOk
        '
        Me.btnDiaOk.Caption = "OK"
        Me.btnDiaOk.Id = 1
        Me.btnDiaOk.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaOk.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDiaOk.Name = "btnDiaOk"
        '
        'btnDiaCancel
        '
        Me.btnDiaCancel.Caption = "Cancel"
        Me.btnDiaCancel.Id = 2
        Me.btnDiaCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDiaCancel.Name = "btnDiaCancel"
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog, Me.pgrPrjQuantity})
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'pgrDialog
        '
        Me.pgrDialog.ItemLinks.Add(Me.btnDiaOk)
        Me.pgrDialog.ItemLinks.Add(Me.btnDiaCancel)
        Me.pgrDialog.Name = "pgrDialog"
        Me.pgrDialog.Text = "Dialog"
        Me.pgrDialog.Visible = False
        '
        'pgrPrjQuantity
        '
        Me.pgrPrjQuantity.MergeOrder = 0
        Me.pgrPrjQuantity.Name = "pgrPrjQuantity"
        Me.pgrPrjQuantity.Text = "Project Quantities"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 630)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1040, 22)
        '
        'grcPrjQuantity
        '
        Me.grcPrjQuantity.DataMember = "Query"
        Me.grcPrjQuantity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcPrjQuantity.Location = New System.Drawing.Point(0, 168)
        Me.grcPrjQuantity.MainView = Me.dgvPrjQuantity
        Me.grcPrjQuantity.MenuManager = Me.RibbonControl
        Me.grcPrjQuantity.Name = "grcPrjQuantity"
        Me.grcPrjQuantity.Size = New System.Drawing.Size(1040, 462)
        Me.grcPrjQuantity.TabIndex = 2
        Me.grcPrjQuantity.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPrjQuantity})
        '
        'dgvPrjQuantity
        '
        Me.dgvPrjQuantity.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDescription, Me.colQuantity, Me.colUM, Me.colNotes, Me.colParentId, Me.colParentFactor, Me.colCreatedDate, Me.colCreatedBy, Me.colModifiedDate, Me.colModifiedBy, Me.colProjectId})
        Me.dgvPrjQuantity.GridControl = Me.grcPrjQuantity
        Me.dgvPrjQuantity.Name = "dgvPrjQuantity"
        Me.dgvPrjQuantity.OptionsView.ColumnAutoWidth = False
        Me.dgvPrjQuantity.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 0
        Me.colDescription.Width = 338
        '
        'colQuantity
        '
        Me.colQuantity.Caption = "Quantity"
        Me.colQuantity.DisplayFormat.FormatString = "n2"
        Me.colQuantity.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQuantity.FieldName = "Quantity"
        Me.colQuantity.Name = "colQuantity"
        Me.colQuantity.Visible = True
        Me.colQuantity.VisibleIndex = 1
        Me.colQuantity.Width = 143
        '
        'colUM
        '
        Me.colUM.FieldName = "UM"
        Me.colUM.Name = "colUM"
        Me.colUM.Visible = True
        Me.colUM.VisibleIndex = 2
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.Visible = True
        Me.colNotes.VisibleIndex = 3
        Me.colNotes.Width = 340
        '
        'colParentId
        '
        Me.colParentId.FieldName = "ParentId"
        Me.colParentId.Name = "colParentId"
        Me.colParentId.Width = 220
        '
        'colParentFactor
        '
        Me.colParentFactor.DisplayFormat.FormatString = "n4"
        Me.colParentFactor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colParentFactor.FieldName = "ParentFactor"
        Me.colParentFactor.Name = "colParentFactor"
        Me.colParentFactor.Width = 186
        '
        'colCreatedDate
        '
        Me.colCreatedDate.FieldName = "CreatedDate"
        Me.colCreatedDate.Name = "colCreatedDate"
        '
        'colCreatedBy
        '
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Name = "colCreatedBy"
        '
        'colModifiedDate
        '
        Me.colModifiedDate.FieldName = "ModifiedDate"
        Me.colModifiedDate.Name = "colModifiedDate"
        '
        'colModifiedBy
        '
        Me.colModifiedBy.FieldName = "ModifiedBy"
        Me.colModifiedBy.Name = "colModifiedBy"
        '
        'colProjectId
        '
        Me.colProjectId.Caption = "ProjectId"
        Me.colProjectId.FieldName = "ProjectId"
        Me.colProjectId.Name = "colProjectId"
        Me.colProjectId.OptionsColumn.ReadOnly = True
        '
        'frmPrjQuantity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1040, 652)
        Me.Controls.Add(Me.grcPrjQuantity)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = Global.Prirolio.My.Resources.Resources.PriroLio_Logo_P
        Me.Name = "frmPrjQuantity"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Principal Quantities"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcPrjQuantity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPrjQuantity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrPrjQuantity As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcPrjQuantity As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPrjQuantity As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParentId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParentFactor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModifiedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModifiedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDiaOk As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnDiaCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colQuantity As DevExpress.XtraGrid.Columns.GridColumn
End Class
