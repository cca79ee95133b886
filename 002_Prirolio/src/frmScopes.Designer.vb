<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScopes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScopes))
        RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        btnOK = New DevExpress.XtraBars.BarButtonItem()
        btnCancel = New DevExpress.XtraBars.BarButtonItem()
        btnRefreshScopeGroups = New DevExpress.XtraBars.BarButtonItem()
        btnDelete = New DevExpress.XtraBars.BarButtonItem()
        rpgScopes = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrScopeLibrary = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        grcScopes = New DevExpress.XtraGrid.GridControl()
        dgvScopes = New DevExpress.XtraGrid.Views.Grid.GridView()
        colPrjProScopeStdDe = New DevExpress.XtraGrid.Columns.GridColumn()
        RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        colPrjProScopeStdId = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjProScopeStdNu = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaCrBy_Sco = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaCrByDa_Sco = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaMoBy_Sco = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaMoByDa_Sco = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjProScopeStdDefault = New DevExpress.XtraGrid.Columns.GridColumn()
        RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        colPrjProScopeStdType = New DevExpress.XtraGrid.Columns.GridColumn()
        rilScopeGroupLocal = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(RibbonControl, ComponentModel.ISupportInitialize).BeginInit()
        CType(grcScopes, ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvScopes, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemMemoEdit1, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemCheckEdit2, ComponentModel.ISupportInitialize).BeginInit()
        CType(rilScopeGroupLocal, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemGridLookUpEdit1View, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' RibbonControl
        ' 
        ' 
        ' 
        ' 
        RibbonControl.ExpandCollapseItem.Id = 0
        RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {RibbonControl.ExpandCollapseItem, btnOK, btnCancel, btnRefreshScopeGroups, btnDelete})
        RibbonControl.Location = New Point(0, 0)
        RibbonControl.Margin = New Padding(4, 2, 4, 2)
        RibbonControl.MaxItemId = 7
        RibbonControl.Name = "RibbonControl"
        RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {rpgScopes})
        RibbonControl.Size = New Size(1118, 168)
        RibbonControl.StatusBar = RibbonStatusBar
        ' 
        ' btnOK
        ' 
        btnOK.Caption = "OK"
        btnOK.Id = 3
        btnOK.ImageOptions.SvgImage = CType(resources.GetObject("btnOK.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnOK.Name = "btnOK"
        ' 
        ' btnCancel
        ' 
        btnCancel.Caption = "Cancel"
        btnCancel.Id = 4
        btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnCancel.Name = "btnCancel"
        ' 
        ' btnRefreshScopeGroups
        ' 
        btnRefreshScopeGroups.Caption = "Refresh Scope Groups"
        btnRefreshScopeGroups.Id = 5
        btnRefreshScopeGroups.ImageOptions.SvgImage = CType(resources.GetObject("btnRefreshScopeGroups.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnRefreshScopeGroups.Name = "btnRefreshScopeGroups"
        ' 
        ' btnDelete
        ' 
        btnDelete.Caption = "Delete"
        btnDelete.Id = 6
        btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDelete.Name = "btnDelete"
        ' 
        ' rpgScopes
        ' 
        rpgScopes.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrDialog, pgrScopeLibrary})
        rpgScopes.MergeOrder = 0
        rpgScopes.Name = "rpgScopes"
        rpgScopes.Text = "Home"
        ' 
        ' pgrDialog
        ' 
        pgrDialog.ItemLinks.Add(btnOK)
        pgrDialog.ItemLinks.Add(btnCancel)
        pgrDialog.Name = "pgrDialog"
        pgrDialog.Text = "Dialog"
        pgrDialog.Visible = False
        ' 
        ' pgrScopeLibrary
        ' 
        pgrScopeLibrary.ItemLinks.Add(btnDelete)
        pgrScopeLibrary.ItemLinks.Add(btnRefreshScopeGroups)
        pgrScopeLibrary.MergeOrder = 0
        pgrScopeLibrary.Name = "pgrScopeLibrary"
        pgrScopeLibrary.Text = "Scope Library"
        ' 
        ' RibbonStatusBar
        ' 
        RibbonStatusBar.Location = New Point(0, 597)
        RibbonStatusBar.Margin = New Padding(4, 2, 4, 2)
        RibbonStatusBar.Name = "RibbonStatusBar"
        RibbonStatusBar.Ribbon = RibbonControl
        RibbonStatusBar.Size = New Size(1118, 22)
        ' 
        ' grcScopes
        ' 
        grcScopes.DataMember = "prjproscopesstd"
        grcScopes.Dock = DockStyle.Fill
        ' 
        ' 
        ' 
        grcScopes.EmbeddedNavigator.Margin = New Padding(4)
        grcScopes.Location = New Point(0, 168)
        grcScopes.MainView = dgvScopes
        grcScopes.Margin = New Padding(4)
        grcScopes.Name = "grcScopes"
        grcScopes.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {RepositoryItemCheckEdit2, RepositoryItemMemoEdit1, rilScopeGroupLocal})
        grcScopes.Size = New Size(1118, 429)
        grcScopes.TabIndex = 5
        grcScopes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvScopes})
        ' 
        ' dgvScopes
        ' 
        dgvScopes.AutoFillColumn = colPrjProScopeStdDe
        dgvScopes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colPrjProScopeStdId, colPrjProScopeStdNu, colPrjProScopeStdDe, colAlvariaCrBy_Sco, colAlvariaCrByDa_Sco, colAlvariaMoBy_Sco, colAlvariaMoByDa_Sco, colPrjProScopeStdDefault, colPrjProScopeStdType})
        dgvScopes.DetailHeight = 431
        dgvScopes.GridControl = grcScopes
        dgvScopes.GroupCount = 1
        dgvScopes.Name = "dgvScopes"
        dgvScopes.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.True
        dgvScopes.OptionsBehavior.AutoExpandAllGroups = True
        dgvScopes.OptionsNavigation.AutoFocusNewRow = True
        dgvScopes.OptionsSelection.MultiSelect = True
        dgvScopes.OptionsView.ColumnAutoWidth = False
        dgvScopes.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        dgvScopes.OptionsView.RowAutoHeight = True
        dgvScopes.OptionsView.ShowAutoFilterRow = True
        dgvScopes.OptionsView.ShowGroupedColumns = True
        dgvScopes.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colPrjProScopeStdType, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colPrjProScopeStdNu, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colPrjProScopeStdDe, DevExpress.Data.ColumnSortOrder.Ascending)})
        ' 
        ' colPrjProScopeStdDe
        ' 
        colPrjProScopeStdDe.AppearanceCell.Options.UseTextOptions = True
        colPrjProScopeStdDe.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        colPrjProScopeStdDe.Caption = "Description"
        colPrjProScopeStdDe.ColumnEdit = RepositoryItemMemoEdit1
        colPrjProScopeStdDe.FieldName = "PrjProScopeStdDe"
        colPrjProScopeStdDe.MinWidth = 23
        colPrjProScopeStdDe.Name = "colPrjProScopeStdDe"
        colPrjProScopeStdDe.Visible = True
        colPrjProScopeStdDe.VisibleIndex = 2
        colPrjProScopeStdDe.Width = 616
        ' 
        ' RepositoryItemMemoEdit1
        ' 
        RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        RepositoryItemMemoEdit1.NullText = "New Scope"
        ' 
        ' colPrjProScopeStdId
        ' 
        colPrjProScopeStdId.Caption = "Scope ID"
        colPrjProScopeStdId.FieldName = "PrjProScopeStdId"
        colPrjProScopeStdId.MinWidth = 23
        colPrjProScopeStdId.Name = "colPrjProScopeStdId"
        colPrjProScopeStdId.OptionsColumn.AllowEdit = False
        colPrjProScopeStdId.Width = 87
        ' 
        ' colPrjProScopeStdNu
        ' 
        colPrjProScopeStdNu.AppearanceCell.Options.UseTextOptions = True
        colPrjProScopeStdNu.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        colPrjProScopeStdNu.Caption = "No."
        colPrjProScopeStdNu.FieldName = "PrjProScopeStdNu"
        colPrjProScopeStdNu.MinWidth = 23
        colPrjProScopeStdNu.Name = "colPrjProScopeStdNu"
        colPrjProScopeStdNu.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        colPrjProScopeStdNu.Visible = True
        colPrjProScopeStdNu.VisibleIndex = 1
        colPrjProScopeStdNu.Width = 98
        ' 
        ' colAlvariaCrBy_Sco
        ' 
        colAlvariaCrBy_Sco.Caption = "Created By"
        colAlvariaCrBy_Sco.FieldName = "AlvariaCrBy"
        colAlvariaCrBy_Sco.MinWidth = 23
        colAlvariaCrBy_Sco.Name = "colAlvariaCrBy_Sco"
        colAlvariaCrBy_Sco.Width = 87
        ' 
        ' colAlvariaCrByDa_Sco
        ' 
        colAlvariaCrByDa_Sco.Caption = "Created"
        colAlvariaCrByDa_Sco.FieldName = "AlvariaCrByDa"
        colAlvariaCrByDa_Sco.MinWidth = 23
        colAlvariaCrByDa_Sco.Name = "colAlvariaCrByDa_Sco"
        colAlvariaCrByDa_Sco.Width = 87
        ' 
        ' colAlvariaMoBy_Sco
        ' 
        colAlvariaMoBy_Sco.Caption = "Modified By"
        colAlvariaMoBy_Sco.FieldName = "AlvariaMoBy"
        colAlvariaMoBy_Sco.MinWidth = 23
        colAlvariaMoBy_Sco.Name = "colAlvariaMoBy_Sco"
        colAlvariaMoBy_Sco.Width = 87
        ' 
        ' colAlvariaMoByDa_Sco
        ' 
        colAlvariaMoByDa_Sco.Caption = "Modified"
        colAlvariaMoByDa_Sco.FieldName = "AlvariaMoByDa"
        colAlvariaMoByDa_Sco.MinWidth = 23
        colAlvariaMoByDa_Sco.Name = "colAlvariaMoByDa_Sco"
        colAlvariaMoByDa_Sco.Width = 87
        ' 
        ' colPrjProScopeStdDefault
        ' 
        colPrjProScopeStdDefault.Caption = "Default"
        colPrjProScopeStdDefault.ColumnEdit = RepositoryItemCheckEdit2
        colPrjProScopeStdDefault.FieldName = "PrjProScopeStdDefault"
        colPrjProScopeStdDefault.Name = "colPrjProScopeStdDefault"
        colPrjProScopeStdDefault.Visible = True
        colPrjProScopeStdDefault.VisibleIndex = 3
        colPrjProScopeStdDefault.Width = 110
        ' 
        ' RepositoryItemCheckEdit2
        ' 
        RepositoryItemCheckEdit2.AutoHeight = False
        RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        RepositoryItemCheckEdit2.ValueChecked = 1
        RepositoryItemCheckEdit2.ValueUnchecked = 0
        ' 
        ' colPrjProScopeStdType
        ' 
        colPrjProScopeStdType.AppearanceCell.Options.UseTextOptions = True
        colPrjProScopeStdType.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        colPrjProScopeStdType.Caption = "Scope Type"
        colPrjProScopeStdType.ColumnEdit = rilScopeGroupLocal
        colPrjProScopeStdType.FieldName = "PrjProScopeStdType"
        colPrjProScopeStdType.Name = "colPrjProScopeStdType"
        colPrjProScopeStdType.Visible = True
        colPrjProScopeStdType.VisibleIndex = 0
        colPrjProScopeStdType.Width = 192
        ' 
        ' rilScopeGroupLocal
        ' 
        rilScopeGroupLocal.Appearance.Options.UseTextOptions = True
        rilScopeGroupLocal.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        rilScopeGroupLocal.AutoHeight = False
        rilScopeGroupLocal.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        rilScopeGroupLocal.Name = "rilScopeGroupLocal"
        rilScopeGroupLocal.PopupView = RepositoryItemGridLookUpEdit1View
        ' 
        ' RepositoryItemGridLookUpEdit1View
        ' 
        RepositoryItemGridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowSelected
        RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        RepositoryItemGridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        ' 
        ' frmScopes
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1118, 619)
        Controls.Add(grcScopes)
        Controls.Add(RibbonControl)
        Controls.Add(RibbonStatusBar)
        IconOptions.Image = CType(resources.GetObject("frmScopes.IconOptions.Image"), Image)
        Margin = New Padding(4, 2, 4, 2)
        Name = "frmScopes"
        Ribbon = RibbonControl
        StartPosition = FormStartPosition.CenterParent
        StatusBar = RibbonStatusBar
        Text = "Scopes"
        CType(RibbonControl, ComponentModel.ISupportInitialize).EndInit()
        CType(grcScopes, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvScopes, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemMemoEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemCheckEdit2, ComponentModel.ISupportInitialize).EndInit()
        CType(rilScopeGroupLocal, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemGridLookUpEdit1View, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgScopes As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcScopes As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvScopes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPrjProScopeStdDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjProScopeStdId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjProScopeStdNu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy_Sco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa_Sco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy_Sco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa_Sco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colPrjProScopeStdDefault As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjProScopeStdType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents btnRefreshScopeGroups As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrScopeLibrary As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rilScopeGroupLocal As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
End Class
