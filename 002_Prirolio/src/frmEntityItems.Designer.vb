<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmEntityItems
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEntityItems))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDiaOK = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDiaCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrEntitiesEdit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcEntityItems = New DevExpress.XtraGrid.GridControl()
        Me.dgvEntityItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colEntityItemId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntityItemSequence = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntityItemCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntityItemDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntityInActive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntityItemNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntityId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcEntityItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvEntityItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnDelete, Me.btnDiaOK, Me.btnDiaCancel})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 4
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(1281, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 1
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'btnDiaOK
        '
        Me.btnDiaOK.Caption = "OK"
        Me.btnDiaOK.Id = 2
        Me.btnDiaOK.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaOK.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDiaOK.Name = "btnDiaOK"
        '
        'btnDiaCancel
        '
        Me.btnDiaCancel.Caption = "Cancel"
        Me.btnDiaCancel.Id = 3
        Me.btnDiaCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDiaCancel.Name = "btnDiaCancel"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog, Me.pgrEntitiesEdit})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Home"
        '
        'pgrDialog
        '
        Me.pgrDialog.ItemLinks.Add(Me.btnDiaOK)
        Me.pgrDialog.ItemLinks.Add(Me.btnDiaCancel)
        Me.pgrDialog.Name = "pgrDialog"
        Me.pgrDialog.Text = "Dialog"
        Me.pgrDialog.Visible = False
        '
        'pgrEntitiesEdit
        '
        Me.pgrEntitiesEdit.ItemLinks.Add(Me.btnDelete)
        Me.pgrEntitiesEdit.MergeOrder = 0
        Me.pgrEntitiesEdit.Name = "pgrEntitiesEdit"
        Me.pgrEntitiesEdit.Text = "Entities"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 478)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1281, 22)
        '
        'grcEntityItems
        '
        Me.grcEntityItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcEntityItems.Location = New System.Drawing.Point(0, 168)
        Me.grcEntityItems.MainView = Me.dgvEntityItems
        Me.grcEntityItems.MenuManager = Me.RibbonControl
        Me.grcEntityItems.Name = "grcEntityItems"
        Me.grcEntityItems.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grcEntityItems.Size = New System.Drawing.Size(1281, 310)
        Me.grcEntityItems.TabIndex = 8
        Me.grcEntityItems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvEntityItems})
        '
        'dgvEntityItems
        '
        Me.dgvEntityItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEntityItemId, Me.colEntityItemSequence, Me.colEntityItemCode, Me.colEntityItemDesc, Me.colEntityInActive, Me.colEntityItemNotes, Me.colEntityId})
        Me.dgvEntityItems.GridControl = Me.grcEntityItems
        Me.dgvEntityItems.Name = "dgvEntityItems"
        Me.dgvEntityItems.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvEntityItems.OptionsSelection.MultiSelect = True
        Me.dgvEntityItems.OptionsView.ColumnAutoWidth = False
        Me.dgvEntityItems.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvEntityItems.OptionsView.ShowGroupPanel = False
        Me.dgvEntityItems.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colEntityItemSequence, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colEntityItemCode, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colEntityItemDesc, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvEntityItems.ViewCaption = "Entity Items"
        '
        'colEntityItemId
        '
        Me.colEntityItemId.Caption = "ID"
        Me.colEntityItemId.FieldName = "EntityItemId"
        Me.colEntityItemId.Name = "colEntityItemId"
        Me.colEntityItemId.OptionsColumn.ReadOnly = True
        Me.colEntityItemId.Tag = "0"
        Me.colEntityItemId.Width = 58
        '
        'colEntityItemSequence
        '
        Me.colEntityItemSequence.FieldName = "EntityItemSequence"
        Me.colEntityItemSequence.Name = "colEntityItemSequence"
        Me.colEntityItemSequence.Tag = "0"
        Me.colEntityItemSequence.Visible = True
        Me.colEntityItemSequence.VisibleIndex = 0
        Me.colEntityItemSequence.Width = 132
        '
        'colEntityItemCode
        '
        Me.colEntityItemCode.Caption = "Code"
        Me.colEntityItemCode.FieldName = "EntityItemCode"
        Me.colEntityItemCode.Name = "colEntityItemCode"
        Me.colEntityItemCode.Tag = "0"
        Me.colEntityItemCode.Visible = True
        Me.colEntityItemCode.VisibleIndex = 1
        Me.colEntityItemCode.Width = 91
        '
        'colEntityItemDesc
        '
        Me.colEntityItemDesc.Caption = "Description"
        Me.colEntityItemDesc.FieldName = "EntityItemDesc"
        Me.colEntityItemDesc.Name = "colEntityItemDesc"
        Me.colEntityItemDesc.Visible = True
        Me.colEntityItemDesc.VisibleIndex = 2
        Me.colEntityItemDesc.Width = 366
        '
        'colEntityInActive
        '
        Me.colEntityInActive.Caption = "In-Active"
        Me.colEntityInActive.FieldName = "EntityInActive"
        Me.colEntityInActive.Name = "colEntityInActive"
        Me.colEntityInActive.Tag = "0"
        Me.colEntityInActive.Visible = True
        Me.colEntityInActive.VisibleIndex = 3
        '
        'colEntityItemNotes
        '
        Me.colEntityItemNotes.Caption = "Notes"
        Me.colEntityItemNotes.FieldName = "EntityItemNotes"
        Me.colEntityItemNotes.Name = "colEntityItemNotes"
        Me.colEntityItemNotes.Tag = "0"
        Me.colEntityItemNotes.Visible = True
        Me.colEntityItemNotes.VisibleIndex = 4
        Me.colEntityItemNotes.Width = 568
        '
        'colEntityId
        '
        Me.colEntityId.Caption = "Entity ID"
        Me.colEntityId.FieldName = "EntityId"
        Me.colEntityId.Name = "colEntityId"
        Me.colEntityId.OptionsColumn.ReadOnly = True
        Me.colEntityId.Tag = "0"
        Me.colEntityId.Width = 92
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
        '
        'frmEntityItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1281, 500)
        Me.Controls.Add(Me.grcEntityItems)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmEntityItems.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "frmEntityItems"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmEntityItems"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcEntityItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvEntityItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrEntitiesEdit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcEntityItems As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvEntityItems As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colEntityItemId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntityItemCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntityItemDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntityInActive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntityItemNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colEntityItemSequence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntityId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDiaOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDiaCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
