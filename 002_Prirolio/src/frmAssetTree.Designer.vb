<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAssetTree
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAssetTree))
        Me.grcAssets = New DevExpress.XtraGrid.GridControl()
        Me.dgvAssets = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAssetMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetMaDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetMaManf = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetMaModel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetMaSerNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetMaTypeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetMaNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetMaOrg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetMaLevel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetMaParent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetMaValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetMaPurPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gleEqp = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colResourceRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colAssetMaRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetMaCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrAssetManagement = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        CType(Me.grcAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gleEqp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grcAssets
        '
        Me.grcAssets.DataMember = "asset_ma"
        Me.grcAssets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcAssets.Location = New System.Drawing.Point(0, 168)
        Me.grcAssets.MainView = Me.dgvAssets
        Me.grcAssets.Name = "grcAssets"
        Me.grcAssets.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.gleEqp})
        Me.grcAssets.Size = New System.Drawing.Size(1081, 332)
        Me.grcAssets.TabIndex = 0
        Me.grcAssets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvAssets})
        '
        'dgvAssets
        '
        Me.dgvAssets.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAssetMaId, Me.colAssetMaDesc, Me.colAssetMaManf, Me.colAssetMaModel, Me.colAssetMaSerNo, Me.colPrjMaId, Me.colAssetMaTypeId, Me.colAssetMaNotes, Me.colAssetMaOrg, Me.colAssetMaLevel, Me.colAssetMaParent, Me.colAssetMaValue, Me.colAssetMaPurPrice, Me.colResourceId, Me.colResourceRate, Me.colAssetMaRate, Me.colAssetMaCode})
        Me.dgvAssets.DetailHeight = 1500
        Me.dgvAssets.GridControl = Me.grcAssets
        Me.dgvAssets.Name = "dgvAssets"
        Me.dgvAssets.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvAssets.OptionsView.ColumnAutoWidth = False
        Me.dgvAssets.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvAssets.OptionsView.ShowDetailButtons = False
        Me.dgvAssets.OptionsView.ShowGroupPanel = False
        Me.dgvAssets.Tag = "asset_ma"
        Me.dgvAssets.ViewCaption = "Equipment"
        '
        'colAssetMaId
        '
        Me.colAssetMaId.Caption = "Equip ID"
        Me.colAssetMaId.FieldName = "AssetMaId"
        Me.colAssetMaId.Name = "colAssetMaId"
        Me.colAssetMaId.OptionsColumn.AllowEdit = False
        Me.colAssetMaId.Visible = True
        Me.colAssetMaId.VisibleIndex = 0
        Me.colAssetMaId.Width = 130
        '
        'colAssetMaDesc
        '
        Me.colAssetMaDesc.Caption = "Asset Description"
        Me.colAssetMaDesc.FieldName = "AssetMaDesc"
        Me.colAssetMaDesc.Name = "colAssetMaDesc"
        Me.colAssetMaDesc.Visible = True
        Me.colAssetMaDesc.VisibleIndex = 2
        Me.colAssetMaDesc.Width = 325
        '
        'colAssetMaManf
        '
        Me.colAssetMaManf.FieldName = "AssetMaManf"
        Me.colAssetMaManf.Name = "colAssetMaManf"
        '
        'colAssetMaModel
        '
        Me.colAssetMaModel.FieldName = "AssetMaModel"
        Me.colAssetMaModel.Name = "colAssetMaModel"
        '
        'colAssetMaSerNo
        '
        Me.colAssetMaSerNo.Caption = "Serial Number"
        Me.colAssetMaSerNo.FieldName = "AssetMaSerNo"
        Me.colAssetMaSerNo.Name = "colAssetMaSerNo"
        '
        'colPrjMaId
        '
        Me.colPrjMaId.Caption = "Project"
        Me.colPrjMaId.FieldName = "PrjMaId"
        Me.colPrjMaId.Name = "colPrjMaId"
        '
        'colAssetMaTypeId
        '
        Me.colAssetMaTypeId.Caption = "Type"
        Me.colAssetMaTypeId.FieldName = "AssetMaTypeId"
        Me.colAssetMaTypeId.Name = "colAssetMaTypeId"
        Me.colAssetMaTypeId.Visible = True
        Me.colAssetMaTypeId.VisibleIndex = 3
        Me.colAssetMaTypeId.Width = 188
        '
        'colAssetMaNotes
        '
        Me.colAssetMaNotes.Caption = "Notes"
        Me.colAssetMaNotes.FieldName = "AssetMaNotes"
        Me.colAssetMaNotes.Name = "colAssetMaNotes"
        Me.colAssetMaNotes.Visible = True
        Me.colAssetMaNotes.VisibleIndex = 4
        Me.colAssetMaNotes.Width = 559
        '
        'colAssetMaOrg
        '
        Me.colAssetMaOrg.Caption = "Organization"
        Me.colAssetMaOrg.FieldName = "AssetMaOrg"
        Me.colAssetMaOrg.Name = "colAssetMaOrg"
        '
        'colAssetMaLevel
        '
        Me.colAssetMaLevel.Caption = "Level"
        Me.colAssetMaLevel.FieldName = "AssetMaLevel"
        Me.colAssetMaLevel.Name = "colAssetMaLevel"
        '
        'colAssetMaParent
        '
        Me.colAssetMaParent.FieldName = "AssetMaParent"
        Me.colAssetMaParent.Name = "colAssetMaParent"
        '
        'colAssetMaValue
        '
        Me.colAssetMaValue.Caption = "Value"
        Me.colAssetMaValue.FieldName = "AssetMaValue"
        Me.colAssetMaValue.Name = "colAssetMaValue"
        '
        'colAssetMaPurPrice
        '
        Me.colAssetMaPurPrice.Caption = "Purchase Price"
        Me.colAssetMaPurPrice.FieldName = "AssetMaPurPrice"
        Me.colAssetMaPurPrice.Name = "colAssetMaPurPrice"
        '
        'colResourceId
        '
        Me.colResourceId.Caption = "Resource"
        Me.colResourceId.ColumnEdit = Me.gleEqp
        Me.colResourceId.FieldName = "ResourceId"
        Me.colResourceId.Name = "colResourceId"
        Me.colResourceId.Visible = True
        Me.colResourceId.VisibleIndex = 5
        Me.colResourceId.Width = 131
        '
        'gleEqp
        '
        Me.gleEqp.AutoHeight = False
        Me.gleEqp.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.gleEqp.Name = "gleEqp"
        Me.gleEqp.NullText = ""
        Me.gleEqp.PopupView = Me.RepositoryItemGridLookUpEdit1View
        '
        'RepositoryItemGridLookUpEdit1View
        '
        Me.RepositoryItemGridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        Me.RepositoryItemGridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colResourceRate
        '
        Me.colResourceRate.Caption = "Use Resource Rate"
        Me.colResourceRate.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colResourceRate.FieldName = "ResourceRate"
        Me.colResourceRate.Name = "colResourceRate"
        Me.colResourceRate.Visible = True
        Me.colResourceRate.VisibleIndex = 6
        Me.colResourceRate.Width = 125
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
        '
        'colAssetMaRate
        '
        Me.colAssetMaRate.Caption = "Asset Rental Rate"
        Me.colAssetMaRate.DisplayFormat.FormatString = "c2"
        Me.colAssetMaRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAssetMaRate.FieldName = "AssetMaRate"
        Me.colAssetMaRate.Name = "colAssetMaRate"
        Me.colAssetMaRate.Visible = True
        Me.colAssetMaRate.VisibleIndex = 7
        '
        'colAssetMaCode
        '
        Me.colAssetMaCode.Caption = "Item Code"
        Me.colAssetMaCode.FieldName = "AssetMaCode"
        Me.colAssetMaCode.Name = "colAssetMaCode"
        Me.colAssetMaCode.Visible = True
        Me.colAssetMaCode.VisibleIndex = 1
        Me.colAssetMaCode.Width = 164
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 1
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl1.Size = New System.Drawing.Size(1081, 168)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrAssetManagement})
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'pgrAssetManagement
        '
        Me.pgrAssetManagement.MergeOrder = 0
        Me.pgrAssetManagement.Name = "pgrAssetManagement"
        Me.pgrAssetManagement.Text = "Asset Management"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 500)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1081, 22)
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'frmAssetTree
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1081, 522)
        Me.Controls.Add(Me.grcAssets)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.IconOptions.Image = CType(resources.GetObject("frmAssetTree.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "frmAssetTree"
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "frmAssetTree"
        CType(Me.grcAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gleEqp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grcAssets As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvAssets As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAssetMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetMaDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetMaManf As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetMaModel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetMaSerNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetMaTypeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetMaNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetMaOrg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetMaLevel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetMaParent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetMaValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetMaPurPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colAssetMaRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrAssetManagement As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents colAssetMaCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gleEqp As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
End Class
