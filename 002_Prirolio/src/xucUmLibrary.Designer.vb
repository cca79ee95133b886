<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xucUmLibrary
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xucUmLibrary))
        Me.grcUm = New DevExpress.XtraGrid.GridControl()
        Me.dgvUm = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUmId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colUmDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUmTypeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUmPsType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPsConversion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrEditing = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.grcUm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvUm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grcUm
        '
        Me.grcUm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcUm.Location = New System.Drawing.Point(0, 157)
        Me.grcUm.MainView = Me.dgvUm
        Me.grcUm.Name = "grcUm"
        Me.grcUm.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.grcUm.Size = New System.Drawing.Size(698, 295)
        Me.grcUm.TabIndex = 0
        Me.grcUm.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvUm})
        '
        'dgvUm
        '
        Me.dgvUm.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUmId, Me.colUmDesc, Me.colAlvariaCrBy, Me.colAlvariaMoBy, Me.colUmTypeId, Me.colUmPsType, Me.colPsConversion})
        Me.dgvUm.GridControl = Me.grcUm
        Me.dgvUm.Name = "dgvUm"
        Me.dgvUm.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvUm.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvUm.OptionsView.ColumnAutoWidth = False
        Me.dgvUm.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvUm.OptionsView.ShowGroupPanel = False
        '
        'colUmId
        '
        Me.colUmId.Caption = "UM"
        Me.colUmId.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colUmId.FieldName = "UmId"
        Me.colUmId.Name = "colUmId"
        Me.colUmId.Visible = True
        Me.colUmId.VisibleIndex = 0
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.MaxLength = 4
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colUmDesc
        '
        Me.colUmDesc.Caption = "UM Description"
        Me.colUmDesc.FieldName = "UmDesc"
        Me.colUmDesc.Name = "colUmDesc"
        Me.colUmDesc.Visible = True
        Me.colUmDesc.VisibleIndex = 1
        Me.colUmDesc.Width = 334
        '
        'colAlvariaCrBy
        '
        Me.colAlvariaCrBy.Caption = "Created By"
        Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
        Me.colAlvariaCrBy.Width = 174
        '
        'colAlvariaMoBy
        '
        Me.colAlvariaMoBy.Caption = "Modified By"
        Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
        Me.colAlvariaMoBy.Width = 177
        '
        'colUmTypeId
        '
        Me.colUmTypeId.Caption = "Type"
        Me.colUmTypeId.FieldName = "UmTypeId"
        Me.colUmTypeId.Name = "colUmTypeId"
        Me.colUmTypeId.Visible = True
        Me.colUmTypeId.VisibleIndex = 2
        '
        'colUmPsType
        '
        Me.colUmPsType.Caption = "Planswift Type"
        Me.colUmPsType.FieldName = "UmPsType"
        Me.colUmPsType.Name = "colUmPsType"
        '
        'colPsConversion
        '
        Me.colPsConversion.Caption = "Planswift Formula"
        Me.colPsConversion.FieldName = "UmPsConversion"
        Me.colPsConversion.Name = "colPsConversion"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnDelete})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 2
        Me.RibbonControl1.MdiMergeStyle = DevExpress.XtraBars.Ribbon.RibbonMdiMergeStyle.Always
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl1.Size = New System.Drawing.Size(698, 157)
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 1
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrEditing})
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'pgrEditing
        '
        Me.pgrEditing.ItemLinks.Add(Me.btnDelete)
        Me.pgrEditing.MergeOrder = 0
        Me.pgrEditing.Name = "pgrEditing"
        Me.pgrEditing.Text = "Editing"
        '
        'xucUmLibrary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grcUm)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "xucUmLibrary"
        Me.Size = New System.Drawing.Size(698, 452)
        CType(Me.grcUm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvUm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents grcUm As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvUm As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUmId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUmDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrEditing As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colUmTypeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUmPsType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPsConversion As DevExpress.XtraGrid.Columns.GridColumn

End Class
