<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class diaTakeoffImport
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(diaTakeoffImport))
        pnlBody = New Panel
        grcPrjTakImport = New DevExpress.XtraGrid.GridControl
        dgvPrjTakImport = New DevExpress.XtraGrid.Views.Grid.GridView
        colCmoPayCl = New DevExpress.XtraGrid.Columns.GridColumn
        colCmoPayDe = New DevExpress.XtraGrid.Columns.GridColumn
        RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        colCmoPayQt = New DevExpress.XtraGrid.Columns.GridColumn
        colCmoPayUm = New DevExpress.XtraGrid.Columns.GridColumn
        colLocation = New DevExpress.XtraGrid.Columns.GridColumn
        colImportType = New DevExpress.XtraGrid.Columns.GridColumn
        RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        btnCancel = New DevExpress.XtraEditors.SimpleButton
        btnOK = New DevExpress.XtraEditors.SimpleButton
        cmsTakeoffRightClick = New ContextMenuStrip(components)
        UncheckSelectedToolStripMenuItem = New ToolStripMenuItem
        CheckSelectedToolStripMenuItem = New ToolStripMenuItem
        RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl
        btnRibOk = New DevExpress.XtraBars.BarButtonItem
        btnRibCancel = New DevExpress.XtraBars.BarButtonItem
        rpgDialog = New DevExpress.XtraBars.Ribbon.RibbonPage
        pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar
        RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage
        pnlBody.SuspendLayout()
        CType(grcPrjTakImport, ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvPrjTakImport, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemMemoEdit1, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemCheckEdit1, ComponentModel.ISupportInitialize).BeginInit()
        cmsTakeoffRightClick.SuspendLayout()
        CType(RibbonControl1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        '
        'pnlBody
        '
        pnlBody.Controls.Add(grcPrjTakImport)
        pnlBody.Controls.Add(btnCancel)
        pnlBody.Controls.Add(btnOK)
        pnlBody.Dock = DockStyle.Fill
        pnlBody.Location = New Point(0, 168)
        pnlBody.Margin = New Padding(3, 4, 3, 4)
        pnlBody.Name = "pnlBody"
        pnlBody.Size = New Size(1398, 809)
        pnlBody.TabIndex = 5
        '
        'grcPrjTakImport
        '
        grcPrjTakImport.Dock = DockStyle.Fill
        grcPrjTakImport.Location = New Point(0, 0)
        grcPrjTakImport.MainView = dgvPrjTakImport
        grcPrjTakImport.Name = "grcPrjTakImport"
        grcPrjTakImport.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {RepositoryItemCheckEdit1, RepositoryItemMemoEdit1})
        grcPrjTakImport.Size = New Size(1398, 809)
        grcPrjTakImport.TabIndex = 2
        grcPrjTakImport.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvPrjTakImport})
        '
        'dgvPrjTakImport
        '
        dgvPrjTakImport.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colCmoPayCl, colCmoPayDe, colCmoPayQt, colCmoPayUm, colLocation, colImportType})
        dgvPrjTakImport.GridControl = grcPrjTakImport
        dgvPrjTakImport.GroupCount = 1
        dgvPrjTakImport.Name = "dgvPrjTakImport"
        dgvPrjTakImport.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        dgvPrjTakImport.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.True
        dgvPrjTakImport.OptionsSelection.CheckBoxSelectorField = "Import"
        dgvPrjTakImport.OptionsSelection.MultiSelect = True
        dgvPrjTakImport.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        dgvPrjTakImport.OptionsSelection.ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.True
        dgvPrjTakImport.OptionsView.ColumnAutoWidth = False
        dgvPrjTakImport.OptionsView.RowAutoHeight = True
        dgvPrjTakImport.OptionsView.ShowDetailButtons = False
        dgvPrjTakImport.OptionsView.ShowGroupPanel = False
        dgvPrjTakImport.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colImportType, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCmoPayCl
        '
        colCmoPayCl.Caption = "Client No."
        colCmoPayCl.FieldName = "CmoPayCl"
        colCmoPayCl.Name = "colCmoPayCl"
        colCmoPayCl.Visible = True
        colCmoPayCl.VisibleIndex = 1
        colCmoPayCl.Width = 159
        '
        'colCmoPayDe
        '
        colCmoPayDe.Caption = "Description"
        colCmoPayDe.ColumnEdit = RepositoryItemMemoEdit1
        colCmoPayDe.FieldName = "CmoPayDe"
        colCmoPayDe.Name = "colCmoPayDe"
        colCmoPayDe.Visible = True
        colCmoPayDe.VisibleIndex = 2
        colCmoPayDe.Width = 407
        '
        'RepositoryItemMemoEdit1
        '
        RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colCmoPayQt
        '
        colCmoPayQt.Caption = "Qty"
        colCmoPayQt.DisplayFormat.FormatString = "n0"
        colCmoPayQt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayQt.FieldName = "CmoPayQt"
        colCmoPayQt.Name = "colCmoPayQt"
        colCmoPayQt.Visible = True
        colCmoPayQt.VisibleIndex = 3
        colCmoPayQt.Width = 130
        '
        'colCmoPayUm
        '
        colCmoPayUm.Caption = "UM"
        colCmoPayUm.FieldName = "CmoPayUm"
        colCmoPayUm.Name = "colCmoPayUm"
        colCmoPayUm.Visible = True
        colCmoPayUm.VisibleIndex = 4
        '
        'colLocation
        '
        colLocation.Caption = "Location/Phase"
        colLocation.FieldName = "Location"
        colLocation.Name = "colLocation"
        colLocation.Visible = True
        colLocation.VisibleIndex = 5
        colLocation.Width = 454
        '
        'colImportType
        '
        colImportType.Caption = "Item Type"
        colImportType.FieldName = "ItemType"
        colImportType.Name = "colImportType"
        colImportType.Visible = True
        colImportType.VisibleIndex = 5
        '
        'RepositoryItemCheckEdit1
        '
        RepositoryItemCheckEdit1.AutoHeight = False
        RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'btnCancel
        '
        btnCancel.DialogResult = DialogResult.Cancel
        btnCancel.Location = New Point(324, 121)
        btnCancel.Name = "btnCancel"
        btnCancel.Size = New Size(92, 24)
        btnCancel.TabIndex = 8
        btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        btnOK.Location = New Point(324, 219)
        btnOK.Name = "btnOK"
        btnOK.Size = New Size(92, 31)
        btnOK.TabIndex = 9
        btnOK.Text = "OK"
        '
        'cmsTakeoffRightClick
        '
        cmsTakeoffRightClick.Items.AddRange(New ToolStripItem() {UncheckSelectedToolStripMenuItem, CheckSelectedToolStripMenuItem})
        cmsTakeoffRightClick.Name = "cmsTakeoffRightClick"
        cmsTakeoffRightClick.Size = New Size(173, 48)
        '
        'UncheckSelectedToolStripMenuItem
        '
        UncheckSelectedToolStripMenuItem.Name = "UncheckSelectedToolStripMenuItem"
        UncheckSelectedToolStripMenuItem.Size = New Size(172, 22)
        UncheckSelectedToolStripMenuItem.Text = "Un-check Selected"
        '
        'CheckSelectedToolStripMenuItem
        '
        CheckSelectedToolStripMenuItem.Name = "CheckSelectedToolStripMenuItem"
        CheckSelectedToolStripMenuItem.Size = New Size(172, 22)
        CheckSelectedToolStripMenuItem.Text = "Check Selected"
        '
        'RibbonControl1
        '
        RibbonControl1.ExpandCollapseItem.Id = 0
        RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {RibbonControl1.ExpandCollapseItem, btnRibOk, btnRibCancel})
        RibbonControl1.Location = New Point(0, 0)
        RibbonControl1.MaxItemId = 4
        RibbonControl1.Name = "RibbonControl1"
        RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {rpgDialog})
        RibbonControl1.Size = New Size(1398, 168)
        RibbonControl1.StatusBar = RibbonStatusBar1
        '
        'btnRibOk
        '
        btnRibOk.Caption = "OK"
        btnRibOk.Id = 1
        btnRibOk.ImageOptions.SvgImage = CType(resources.GetObject("btnRibOk.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnRibOk.Name = "btnRibOk"
        '
        'btnRibCancel
        '
        btnRibCancel.Caption = "Cancel"
        btnRibCancel.Id = 2
        btnRibCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnRibCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnRibCancel.Name = "btnRibCancel"
        '
        'rpgDialog
        '
        rpgDialog.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrDialog})
        rpgDialog.Name = "rpgDialog"
        rpgDialog.Text = "Dialog"
        '
        'pgrDialog
        '
        pgrDialog.ItemLinks.Add(btnRibOk)
        pgrDialog.ItemLinks.Add(btnRibCancel)
        pgrDialog.Name = "pgrDialog"
        pgrDialog.Text = "Dialog"
        '
        'RibbonStatusBar1
        '
        RibbonStatusBar1.Location = New Point(0, 977)
        RibbonStatusBar1.Name = "RibbonStatusBar1"
        RibbonStatusBar1.Ribbon = RibbonControl1
        RibbonStatusBar1.Size = New Size(1398, 22)
        '
        'RibbonPage2
        '
        RibbonPage2.Name = "RibbonPage2"
        RibbonPage2.Text = "RibbonPage2"
        '
        'diaTakeoffImport
        '
        AcceptButton = btnOK
        AutoScaleDimensions = New SizeF(7.0!, 16.0!)
        AutoScaleMode = AutoScaleMode.Font
        CancelButton = btnCancel
        ClientSize = New Size(1398, 999)
        Controls.Add(pnlBody)
        Controls.Add(RibbonControl1)
        Controls.Add(RibbonStatusBar1)
        IconOptions.Image = CType(resources.GetObject("diaTakeoffImport.IconOptions.Image"), Image)
        Margin = New Padding(2)
        Name = "diaTakeoffImport"
        Ribbon = RibbonControl1
        StartPosition = FormStartPosition.CenterParent
        StatusBar = RibbonStatusBar1
        Text = "Import Summary"
        pnlBody.ResumeLayout(False)
        CType(grcPrjTakImport, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvPrjTakImport, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemMemoEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemCheckEdit1, ComponentModel.ISupportInitialize).EndInit()
        cmsTakeoffRightClick.ResumeLayout(False)
        CType(RibbonControl1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()

    End Sub
    Friend WithEvents pnlBody As System.Windows.Forms.Panel
    Friend WithEvents cmsTakeoffRightClick As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents UncheckSelectedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckSelectedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grcPrjTakImport As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPrjTakImport As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colCmoPayCl As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayQt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colCmoPayUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImportType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgDialog As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnRibOk As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRibCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
End Class
