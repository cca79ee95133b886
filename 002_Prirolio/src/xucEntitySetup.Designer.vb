<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class xucEntitySetup
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xucEntitySetup))
        Me.dgvAlvariaEntityItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colEntityId_Sys = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntityItemId_Sys = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntityItemCode_Sys = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntityItemDesc_Sys = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntityInActive_Sys = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colEntityItemNotes_Sys = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntityItemSequence_Sys = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntityItemSystem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcEntity = New DevExpress.XtraGrid.GridControl()
        Me.dgvEntity = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_alvaria_entity_notes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntityId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntityTable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntityCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntityDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntitySystem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgEntityHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrEntities = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.dgvAlvariaEntityItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcEntity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvEntity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvAlvariaEntityItems
        '
        Me.dgvAlvariaEntityItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEntityId_Sys, Me.colEntityItemId_Sys, Me.colEntityItemCode_Sys, Me.colEntityItemDesc_Sys, Me.colEntityInActive_Sys, Me.colEntityItemNotes_Sys, Me.colEntityItemSequence_Sys, Me.colEntityItemSystem})
        Me.dgvAlvariaEntityItems.GridControl = Me.grcEntity
        Me.dgvAlvariaEntityItems.Name = "dgvAlvariaEntityItems"
        Me.dgvAlvariaEntityItems.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvAlvariaEntityItems.OptionsView.ColumnAutoWidth = False
        Me.dgvAlvariaEntityItems.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvAlvariaEntityItems.OptionsView.ShowGroupPanel = False
        Me.dgvAlvariaEntityItems.ViewCaption = "System Entity Items"
        '
        'colEntityId_Sys
        '
        Me.colEntityId_Sys.Caption = "Parent ID"
        Me.colEntityId_Sys.FieldName = "EntityId"
        Me.colEntityId_Sys.Name = "colEntityId_Sys"
        '
        'colEntityItemId_Sys
        '
        Me.colEntityItemId_Sys.Caption = "ID"
        Me.colEntityItemId_Sys.FieldName = "EntityItemId"
        Me.colEntityItemId_Sys.Name = "colEntityItemId_Sys"
        Me.colEntityItemId_Sys.Visible = True
        Me.colEntityItemId_Sys.VisibleIndex = 0
        Me.colEntityItemId_Sys.Width = 58
        '
        'colEntityItemCode_Sys
        '
        Me.colEntityItemCode_Sys.Caption = "Code"
        Me.colEntityItemCode_Sys.FieldName = "EntityItemCode"
        Me.colEntityItemCode_Sys.Name = "colEntityItemCode_Sys"
        Me.colEntityItemCode_Sys.Visible = True
        Me.colEntityItemCode_Sys.VisibleIndex = 2
        Me.colEntityItemCode_Sys.Width = 91
        '
        'colEntityItemDesc_Sys
        '
        Me.colEntityItemDesc_Sys.Caption = "Description"
        Me.colEntityItemDesc_Sys.FieldName = "EntityItemDesc"
        Me.colEntityItemDesc_Sys.Name = "colEntityItemDesc_Sys"
        Me.colEntityItemDesc_Sys.Visible = True
        Me.colEntityItemDesc_Sys.VisibleIndex = 3
        Me.colEntityItemDesc_Sys.Width = 513
        '
        'colEntityInActive_Sys
        '
        Me.colEntityInActive_Sys.Caption = "In-Active"
        Me.colEntityInActive_Sys.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colEntityInActive_Sys.FieldName = "EntityInActive"
        Me.colEntityInActive_Sys.Name = "colEntityInActive_Sys"
        Me.colEntityInActive_Sys.Visible = True
        Me.colEntityInActive_Sys.VisibleIndex = 4
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
        '
        'colEntityItemNotes_Sys
        '
        Me.colEntityItemNotes_Sys.Caption = "Notes"
        Me.colEntityItemNotes_Sys.FieldName = "EntityItemNotes"
        Me.colEntityItemNotes_Sys.Name = "colEntityItemNotes_Sys"
        Me.colEntityItemNotes_Sys.Visible = True
        Me.colEntityItemNotes_Sys.VisibleIndex = 6
        Me.colEntityItemNotes_Sys.Width = 450
        '
        'colEntityItemSequence_Sys
        '
        Me.colEntityItemSequence_Sys.FieldName = "EntityItemSequence"
        Me.colEntityItemSequence_Sys.Name = "colEntityItemSequence_Sys"
        Me.colEntityItemSequence_Sys.Visible = True
        Me.colEntityItemSequence_Sys.VisibleIndex = 1
        Me.colEntityItemSequence_Sys.Width = 133
        '
        'colEntityItemSystem
        '
        Me.colEntityItemSystem.Caption = "System"
        Me.colEntityItemSystem.FieldName = "EntityItemSystem"
        Me.colEntityItemSystem.Name = "colEntityItemSystem"
        Me.colEntityItemSystem.Visible = True
        Me.colEntityItemSystem.VisibleIndex = 5
        '
        'grcEntity
        '
        Me.grcEntity.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.dgvAlvariaEntityItems
        GridLevelNode1.RelationName = "EntityItems"
        Me.grcEntity.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grcEntity.Location = New System.Drawing.Point(0, 157)
        Me.grcEntity.MainView = Me.dgvEntity
        Me.grcEntity.MenuManager = Me.RibbonControl1
        Me.grcEntity.Name = "grcEntity"
        Me.grcEntity.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grcEntity.Size = New System.Drawing.Size(796, 460)
        Me.grcEntity.TabIndex = 1
        Me.grcEntity.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvEntity, Me.dgvAlvariaEntityItems})
        '
        'dgvEntity
        '
        Me.dgvEntity.AutoFillColumn = Me.col_alvaria_entity_notes
        Me.dgvEntity.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEntityId, Me.colEntityTable, Me.colEntityCode, Me.col_alvaria_entity_notes, Me.colEntityDescription, Me.colEntitySystem})
        Me.dgvEntity.GridControl = Me.grcEntity
        Me.dgvEntity.Name = "dgvEntity"
        Me.dgvEntity.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvEntity.OptionsView.ColumnAutoWidth = False
        Me.dgvEntity.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvEntity.OptionsView.ShowDetailButtons = False
        Me.dgvEntity.OptionsView.ShowGroupPanel = False
        '
        'col_alvaria_entity_notes
        '
        Me.col_alvaria_entity_notes.Caption = "Notes"
        Me.col_alvaria_entity_notes.FieldName = "EntityNotes"
        Me.col_alvaria_entity_notes.Name = "col_alvaria_entity_notes"
        Me.col_alvaria_entity_notes.Visible = True
        Me.col_alvaria_entity_notes.VisibleIndex = 4
        Me.col_alvaria_entity_notes.Width = 646
        '
        'colEntityId
        '
        Me.colEntityId.Caption = "ID"
        Me.colEntityId.FieldName = "EntityId"
        Me.colEntityId.Name = "colEntityId"
        Me.colEntityId.OptionsColumn.ReadOnly = True
        Me.colEntityId.Visible = True
        Me.colEntityId.VisibleIndex = 0
        '
        'colEntityTable
        '
        Me.colEntityTable.Caption = "Entity Table"
        Me.colEntityTable.FieldName = "EntityTable"
        Me.colEntityTable.Name = "colEntityTable"
        Me.colEntityTable.Visible = True
        Me.colEntityTable.VisibleIndex = 1
        Me.colEntityTable.Width = 190
        '
        'colEntityCode
        '
        Me.colEntityCode.Caption = "Field"
        Me.colEntityCode.FieldName = "EntityCode"
        Me.colEntityCode.Name = "colEntityCode"
        Me.colEntityCode.Visible = True
        Me.colEntityCode.VisibleIndex = 2
        Me.colEntityCode.Width = 140
        '
        'colEntityDescription
        '
        Me.colEntityDescription.Caption = "Description"
        Me.colEntityDescription.FieldName = "EntityDescription"
        Me.colEntityDescription.Name = "colEntityDescription"
        Me.colEntityDescription.Visible = True
        Me.colEntityDescription.VisibleIndex = 3
        Me.colEntityDescription.Width = 454
        '
        'colEntitySystem
        '
        Me.colEntitySystem.Caption = "System"
        Me.colEntitySystem.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colEntitySystem.FieldName = "EntitySystem"
        Me.colEntitySystem.Name = "colEntitySystem"
        Me.colEntitySystem.Visible = True
        Me.colEntitySystem.VisibleIndex = 5
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnRefresh})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 2
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgEntityHome})
        Me.RibbonControl1.Size = New System.Drawing.Size(796, 157)
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.Id = 1
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Name = "btnRefresh"
        '
        'rpgEntityHome
        '
        Me.rpgEntityHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrEntities})
        Me.rpgEntityHome.Name = "rpgEntityHome"
        Me.rpgEntityHome.Text = "Home"
        '
        'pgrEntities
        '
        Me.pgrEntities.ItemLinks.Add(Me.btnRefresh)
        Me.pgrEntities.MergeOrder = 0
        Me.pgrEntities.Name = "pgrEntities"
        Me.pgrEntities.Text = "Entities"
        '
        'xucEntitySetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grcEntity)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "xucEntitySetup"
        Me.Size = New System.Drawing.Size(796, 617)
        CType(Me.dgvAlvariaEntityItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcEntity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvEntity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgEntityHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrEntities As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents grcEntity As DevExpress.XtraGrid.GridControl
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents dgvEntity As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_alvaria_entity_notes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntityId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntityCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntityDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntityTable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntitySystem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvAlvariaEntityItems As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colEntityId_Sys As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntityItemId_Sys As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntityItemCode_Sys As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntityItemDesc_Sys As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntityInActive_Sys As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntityItemNotes_Sys As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntityItemSequence_Sys As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colEntityItemSystem As DevExpress.XtraGrid.Columns.GridColumn
End Class
