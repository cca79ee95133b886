<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGridLayouts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGridLayouts))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPriroLioLayouts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrLayouts = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrZenroVan = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcGridLayouts = New DevExpress.XtraGrid.GridControl()
        Me.dgvGridLayouts = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_alvaria_grid_Form = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaGridName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_alvaria_grid_Desc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_alvaria_grid_Global = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.col_alvaria_grid_Global_Default = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGlobalEdit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsei_grid_Id = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcGridLayouts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvGridLayouts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnRefresh, Me.btnDelete, Me.btnPriroLioLayouts, Me.btnImport, Me.btnCancel})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 6
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl.Size = New System.Drawing.Size(820, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.Id = 1
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Name = "btnRefresh"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 2
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'btnPriroLioLayouts
        '
        Me.btnPriroLioLayouts.Caption = "Prirolio Layouts"
        Me.btnPriroLioLayouts.Id = 3
        Me.btnPriroLioLayouts.ImageOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Me.btnPriroLioLayouts.Name = "btnPriroLioLayouts"
        '
        'btnImport
        '
        Me.btnImport.Caption = "Import Layouts"
        Me.btnImport.Id = 4
        Me.btnImport.ImageOptions.SvgImage = CType(resources.GetObject("btnImport.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImport.Name = "btnImport"
        '
        'btnCancel
        '
        Me.btnCancel.Caption = "Cancel"
        Me.btnCancel.Id = 5
        Me.btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancel.Name = "btnCancel"
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrLayouts, Me.pgrZenroVan})
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'pgrLayouts
        '
        Me.pgrLayouts.ItemLinks.Add(Me.btnRefresh)
        Me.pgrLayouts.ItemLinks.Add(Me.btnPriroLioLayouts)
        Me.pgrLayouts.MergeOrder = 0
        Me.pgrLayouts.Name = "pgrLayouts"
        Me.pgrLayouts.Text = "Layouts"
        '
        'pgrZenroVan
        '
        Me.pgrZenroVan.ItemLinks.Add(Me.btnImport)
        Me.pgrZenroVan.ItemLinks.Add(Me.btnCancel)
        Me.pgrZenroVan.MergeOrder = 0
        Me.pgrZenroVan.Name = "pgrZenroVan"
        Me.pgrZenroVan.Text = "Prirolio Layouts"
        Me.pgrZenroVan.Visible = False
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 505)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(820, 22)
        '
        'grcGridLayouts
        '
        Me.grcGridLayouts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcGridLayouts.Location = New System.Drawing.Point(0, 168)
        Me.grcGridLayouts.MainView = Me.dgvGridLayouts
        Me.grcGridLayouts.Name = "grcGridLayouts"
        Me.grcGridLayouts.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grcGridLayouts.Size = New System.Drawing.Size(820, 337)
        Me.grcGridLayouts.TabIndex = 2
        Me.grcGridLayouts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvGridLayouts})
        '
        'dgvGridLayouts
        '
        Me.dgvGridLayouts.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_alvaria_grid_Form, Me.colAlvariaGridName, Me.col_alvaria_grid_Desc, Me.col_alvaria_grid_Global, Me.col_alvaria_grid_Global_Default, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa, Me.colGlobalEdit, Me.colsei_grid_Id})
        Me.dgvGridLayouts.GridControl = Me.grcGridLayouts
        Me.dgvGridLayouts.Name = "dgvGridLayouts"
        Me.dgvGridLayouts.OptionsSelection.MultiSelect = True
        Me.dgvGridLayouts.OptionsView.ColumnAutoWidth = False
        Me.dgvGridLayouts.ViewCaption = "Grid Layouts"
        '
        'col_alvaria_grid_Form
        '
        Me.col_alvaria_grid_Form.Caption = "Form/Gridview"
        Me.col_alvaria_grid_Form.FieldName = "alvaria_grid_Form"
        Me.col_alvaria_grid_Form.Name = "col_alvaria_grid_Form"
        Me.col_alvaria_grid_Form.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_alvaria_grid_Form.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_alvaria_grid_Form.Width = 168
        '
        'colAlvariaGridName
        '
        Me.colAlvariaGridName.Caption = "Grid Name"
        Me.colAlvariaGridName.FieldName = "AlvariaGridName"
        Me.colAlvariaGridName.Name = "colAlvariaGridName"
        Me.colAlvariaGridName.OptionsColumn.ReadOnly = True
        Me.colAlvariaGridName.Visible = True
        Me.colAlvariaGridName.VisibleIndex = 0
        Me.colAlvariaGridName.Width = 265
        '
        'col_alvaria_grid_Desc
        '
        Me.col_alvaria_grid_Desc.Caption = "Layout Description"
        Me.col_alvaria_grid_Desc.FieldName = "alvaria_grid_Desc"
        Me.col_alvaria_grid_Desc.Name = "col_alvaria_grid_Desc"
        Me.col_alvaria_grid_Desc.Visible = True
        Me.col_alvaria_grid_Desc.VisibleIndex = 1
        Me.col_alvaria_grid_Desc.Width = 423
        '
        'col_alvaria_grid_Global
        '
        Me.col_alvaria_grid_Global.Caption = "Global "
        Me.col_alvaria_grid_Global.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.col_alvaria_grid_Global.FieldName = "alvaria_grid_Global"
        Me.col_alvaria_grid_Global.Name = "col_alvaria_grid_Global"
        Me.col_alvaria_grid_Global.Visible = True
        Me.col_alvaria_grid_Global.VisibleIndex = 2
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
        '
        'col_alvaria_grid_Global_Default
        '
        Me.col_alvaria_grid_Global_Default.Caption = "Default"
        Me.col_alvaria_grid_Global_Default.FieldName = "alvaria_grid_Global_Default"
        Me.col_alvaria_grid_Global_Default.Name = "col_alvaria_grid_Global_Default"
        Me.col_alvaria_grid_Global_Default.OptionsColumn.ShowInCustomizationForm = False
        Me.col_alvaria_grid_Global_Default.Width = 99
        '
        'colAlvariaCrBy
        '
        Me.colAlvariaCrBy.Caption = "Created By"
        Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
        Me.colAlvariaCrBy.OptionsColumn.ReadOnly = True
        Me.colAlvariaCrBy.Visible = True
        Me.colAlvariaCrBy.VisibleIndex = 4
        Me.colAlvariaCrBy.Width = 213
        '
        'colAlvariaCrByDa
        '
        Me.colAlvariaCrByDa.Caption = "Created"
        Me.colAlvariaCrByDa.DisplayFormat.FormatString = "G"
        Me.colAlvariaCrByDa.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        Me.colAlvariaCrByDa.OptionsColumn.ReadOnly = True
        Me.colAlvariaCrByDa.Visible = True
        Me.colAlvariaCrByDa.VisibleIndex = 5
        Me.colAlvariaCrByDa.Width = 193
        '
        'colAlvariaMoBy
        '
        Me.colAlvariaMoBy.Caption = "Modified By"
        Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
        Me.colAlvariaMoBy.OptionsColumn.ReadOnly = True
        Me.colAlvariaMoBy.Visible = True
        Me.colAlvariaMoBy.VisibleIndex = 6
        Me.colAlvariaMoBy.Width = 193
        '
        'colAlvariaMoByDa
        '
        Me.colAlvariaMoByDa.Caption = "Modified"
        Me.colAlvariaMoByDa.DisplayFormat.FormatString = "G"
        Me.colAlvariaMoByDa.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        Me.colAlvariaMoByDa.OptionsColumn.ReadOnly = True
        Me.colAlvariaMoByDa.Visible = True
        Me.colAlvariaMoByDa.VisibleIndex = 7
        Me.colAlvariaMoByDa.Width = 237
        '
        'colGlobalEdit
        '
        Me.colGlobalEdit.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colGlobalEdit.FieldName = "GlobalEdit"
        Me.colGlobalEdit.Name = "colGlobalEdit"
        Me.colGlobalEdit.Visible = True
        Me.colGlobalEdit.VisibleIndex = 3
        Me.colGlobalEdit.Width = 78
        '
        'colsei_grid_Id
        '
        Me.colsei_grid_Id.Caption = "Grid Id"
        Me.colsei_grid_Id.FieldName = "alvaria_grid_Id"
        Me.colsei_grid_Id.Name = "colsei_grid_Id"
        '
        'frmGridLayouts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 527)
        Me.Controls.Add(Me.grcGridLayouts)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Me.Name = "frmGridLayouts"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmGridLayouts"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcGridLayouts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvGridLayouts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrLayouts As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcGridLayouts As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvGridLayouts As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_alvaria_grid_Form As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_alvaria_grid_Desc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_alvaria_grid_Global As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents col_alvaria_grid_Global_Default As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGlobalEdit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPriroLioLayouts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrZenroVan As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colAlvariaGridName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsei_grid_Id As DevExpress.XtraGrid.Columns.GridColumn
End Class
