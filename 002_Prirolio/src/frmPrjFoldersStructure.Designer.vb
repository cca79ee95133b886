<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPrjFoldersStructure
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrjFoldersStructure))
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.grcPrjFolders = New DevExpress.XtraGrid.GridControl()
        Me.dgvPrjFolders = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colProjectFolderId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectFolderDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnPrjFolderAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgPrjFolders = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrPrjFolders = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pnlBody.SuspendLayout()
        CType(Me.grcPrjFolders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrjFolders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.grcPrjFolders)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(0, 168)
        Me.pnlBody.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(1164, 440)
        Me.pnlBody.TabIndex = 5
        '
        'grcPrjFolders
        '
        Me.grcPrjFolders.DataMember = "itfolstd"
        Me.grcPrjFolders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcPrjFolders.Location = New System.Drawing.Point(0, 0)
        Me.grcPrjFolders.MainView = Me.dgvPrjFolders
        Me.grcPrjFolders.MenuManager = Me.RibbonControl1
        Me.grcPrjFolders.Name = "grcPrjFolders"
        Me.grcPrjFolders.Size = New System.Drawing.Size(1164, 440)
        Me.grcPrjFolders.TabIndex = 0
        Me.grcPrjFolders.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPrjFolders})
        '
        'dgvPrjFolders
        '
        Me.dgvPrjFolders.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colProjectFolderId, Me.colProjectFolderDesc, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa})
        Me.dgvPrjFolders.GridControl = Me.grcPrjFolders
        Me.dgvPrjFolders.Name = "dgvPrjFolders"
        Me.dgvPrjFolders.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvPrjFolders.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.EditForm
        Me.dgvPrjFolders.OptionsSelection.MultiSelect = True
        Me.dgvPrjFolders.OptionsView.ColumnAutoWidth = False
        Me.dgvPrjFolders.OptionsView.ShowGroupPanel = False
        '
        'colProjectFolderId
        '
        Me.colProjectFolderId.Caption = "Folder Id"
        Me.colProjectFolderId.FieldName = "ProjectFolderId"
        Me.colProjectFolderId.Name = "colProjectFolderId"
        '
        'colProjectFolderDesc
        '
        Me.colProjectFolderDesc.Caption = "Description"
        Me.colProjectFolderDesc.FieldName = "ProjectFolderDesc"
        Me.colProjectFolderDesc.Name = "colProjectFolderDesc"
        Me.colProjectFolderDesc.Visible = True
        Me.colProjectFolderDesc.VisibleIndex = 0
        Me.colProjectFolderDesc.Width = 636
        '
        'colAlvariaCrBy
        '
        Me.colAlvariaCrBy.Caption = "Created By"
        Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
        '
        'colAlvariaCrByDa
        '
        Me.colAlvariaCrByDa.Caption = "Created"
        Me.colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        '
        'colAlvariaMoBy
        '
        Me.colAlvariaMoBy.Caption = "Modified By"
        Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
        '
        'colAlvariaMoByDa
        '
        Me.colAlvariaMoByDa.Caption = "Modified"
        Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnPrjFolderAddNew, Me.btnDelete, Me.btnAddNew, Me.btnEdit})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RibbonControl1.MaxItemId = 5
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgPrjFolders})
        Me.RibbonControl1.Size = New System.Drawing.Size(1164, 168)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'btnPrjFolderAddNew
        '
        Me.btnPrjFolderAddNew.Caption = "Add New"
        Me.btnPrjFolderAddNew.Id = 1
        Me.btnPrjFolderAddNew.ImageOptions.Image = CType(resources.GetObject("btnPrjFolderAddNew.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrjFolderAddNew.ImageOptions.LargeImage = CType(resources.GetObject("btnPrjFolderAddNew.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPrjFolderAddNew.Name = "btnPrjFolderAddNew"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 2
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'btnAddNew
        '
        Me.btnAddNew.Caption = "Add New"
        Me.btnAddNew.Id = 3
        Me.btnAddNew.ImageOptions.SvgImage = CType(resources.GetObject("btnAddNew.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddNew.Name = "btnAddNew"
        '
        'btnEdit
        '
        Me.btnEdit.Caption = "Edit"
        Me.btnEdit.Id = 4
        Me.btnEdit.ImageOptions.SvgImage = CType(resources.GetObject("btnEdit.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEdit.Name = "btnEdit"
        '
        'rpgPrjFolders
        '
        Me.rpgPrjFolders.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrPrjFolders})
        Me.rpgPrjFolders.Name = "rpgPrjFolders"
        Me.rpgPrjFolders.Text = "Home"
        '
        'pgrPrjFolders
        '
        Me.pgrPrjFolders.ItemLinks.Add(Me.btnAddNew)
        Me.pgrPrjFolders.ItemLinks.Add(Me.btnEdit)
        Me.pgrPrjFolders.ItemLinks.Add(Me.btnDelete)
        Me.pgrPrjFolders.MergeOrder = 0
        Me.pgrPrjFolders.Name = "pgrPrjFolders"
        Me.pgrPrjFolders.Text = "Folders"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 608)
        Me.RibbonStatusBar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1164, 22)
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'frmPrjFoldersStructure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1164, 630)
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.IconOptions.Image = CType(resources.GetObject("frmPrjFoldersStructure.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmPrjFoldersStructure"
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Project Folders"
        Me.pnlBody.ResumeLayout(False)
        CType(Me.grcPrjFolders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPrjFolders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlBody As Panel
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgPrjFolders As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrPrjFolders As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnPrjFolderAddNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents grcPrjFolders As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPrjFolders As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colProjectFolderId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectFolderDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEdit As DevExpress.XtraBars.BarButtonItem
End Class
