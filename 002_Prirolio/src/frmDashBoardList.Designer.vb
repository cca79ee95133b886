<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDashBoardList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDashBoardList))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnDbDesigner = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewDashboard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEditDashboard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUploadDashboard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDialogOK = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDialogCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLoadAssociatedDocuments = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSetMyDefault = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDashboards = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgDialog = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcDbdList = New DevExpress.XtraGrid.GridControl()
        Me.dgvDbdList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDashboardId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDashboardDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDashboardNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModifiedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModifiedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldbd_xml_data = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModule = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDashboardDataSource = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcDbdList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDbdList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.EmptyAreaImageOptions.ImagePadding = New System.Windows.Forms.Padding(26, 24, 26, 24)
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnDbDesigner, Me.btnViewDashboard, Me.btnEditDashboard, Me.btnRefresh, Me.btnUploadDashboard, Me.btnDialogOK, Me.btnDialogCancel, Me.btnLoadAssociatedDocuments, Me.btnSetMyDefault, Me.btnDelete})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RibbonControl.MaxItemId = 14
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.OptionsMenuMinWidth = 283
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome, Me.rpgDialog})
        Me.RibbonControl.Size = New System.Drawing.Size(1050, 158)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnDbDesigner
        '
        Me.btnDbDesigner.Caption = "Dashboard Designer"
        Me.btnDbDesigner.Id = 3
        Me.btnDbDesigner.ImageOptions.SvgImage = CType(resources.GetObject("btnDbDesigner.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDbDesigner.Name = "btnDbDesigner"
        '
        'btnViewDashboard
        '
        Me.btnViewDashboard.Caption = "View Dashboard"
        Me.btnViewDashboard.Id = 4
        Me.btnViewDashboard.ImageOptions.SvgImage = CType(resources.GetObject("btnViewDashboard.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnViewDashboard.Name = "btnViewDashboard"
        '
        'btnEditDashboard
        '
        Me.btnEditDashboard.Caption = "Edit Dashboard"
        Me.btnEditDashboard.Id = 6
        Me.btnEditDashboard.ImageOptions.SvgImage = CType(resources.GetObject("btnEditDashboard.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEditDashboard.Name = "btnEditDashboard"
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.Id = 7
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Name = "btnRefresh"
        '
        'btnUploadDashboard
        '
        Me.btnUploadDashboard.Caption = "Upload Dashboard"
        Me.btnUploadDashboard.Id = 8
        Me.btnUploadDashboard.ImageOptions.SvgImage = CType(resources.GetObject("btnUploadDashboard.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUploadDashboard.Name = "btnUploadDashboard"
        Me.btnUploadDashboard.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnDialogOK
        '
        Me.btnDialogOK.Caption = "OK"
        Me.btnDialogOK.Id = 9
        Me.btnDialogOK.ImageOptions.SvgImage = CType(resources.GetObject("btnDialogOK.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDialogOK.Name = "btnDialogOK"
        '
        'btnDialogCancel
        '
        Me.btnDialogCancel.Caption = "Cancel"
        Me.btnDialogCancel.Id = 10
        Me.btnDialogCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnDialogCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDialogCancel.Name = "btnDialogCancel"
        '
        'btnLoadAssociatedDocuments
        '
        Me.btnLoadAssociatedDocuments.Caption = "Load Associated Documents"
        Me.btnLoadAssociatedDocuments.Id = 11
        Me.btnLoadAssociatedDocuments.ImageOptions.SvgImage = CType(resources.GetObject("btnLoadAssociatedDocuments.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnLoadAssociatedDocuments.Name = "btnLoadAssociatedDocuments"
        '
        'btnSetMyDefault
        '
        Me.btnSetMyDefault.Caption = "Set  My Default"
        Me.btnSetMyDefault.Id = 12
        Me.btnSetMyDefault.ImageOptions.SvgImage = CType(resources.GetObject("btnSetMyDefault.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSetMyDefault.Name = "btnSetMyDefault"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 13
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDashboards})
        Me.rpgHome.MergeOrder = 0
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'pgrDashboards
        '
        Me.pgrDashboards.ItemLinks.Add(Me.btnViewDashboard)
        Me.pgrDashboards.ItemLinks.Add(Me.btnEditDashboard)
        Me.pgrDashboards.ItemLinks.Add(Me.btnDbDesigner)
        Me.pgrDashboards.ItemLinks.Add(Me.btnRefresh)
        Me.pgrDashboards.ItemLinks.Add(Me.btnUploadDashboard)
        Me.pgrDashboards.ItemLinks.Add(Me.btnLoadAssociatedDocuments)
        Me.pgrDashboards.ItemLinks.Add(Me.btnSetMyDefault)
        Me.pgrDashboards.ItemLinks.Add(Me.btnDelete)
        Me.pgrDashboards.MergeOrder = 0
        Me.pgrDashboards.Name = "pgrDashboards"
        Me.pgrDashboards.Text = "Dashboards"
        '
        'rpgDialog
        '
        Me.rpgDialog.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog})
        Me.rpgDialog.Name = "rpgDialog"
        Me.rpgDialog.Text = "Dialog"
        Me.rpgDialog.Visible = False
        '
        'pgrDialog
        '
        Me.pgrDialog.ItemLinks.Add(Me.btnDialogOK)
        Me.pgrDialog.ItemLinks.Add(Me.btnDialogCancel)
        Me.pgrDialog.Name = "pgrDialog"
        Me.pgrDialog.Text = "Dialog"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 526)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1050, 24)
        '
        'grcDbdList
        '
        Me.grcDbdList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcDbdList.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.grcDbdList.Location = New System.Drawing.Point(0, 158)
        Me.grcDbdList.MainView = Me.dgvDbdList
        Me.grcDbdList.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.grcDbdList.MenuManager = Me.RibbonControl
        Me.grcDbdList.Name = "grcDbdList"
        Me.grcDbdList.Size = New System.Drawing.Size(1050, 368)
        Me.grcDbdList.TabIndex = 2
        Me.grcDbdList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvDbdList})
        '
        'dgvDbdList
        '
        Me.dgvDbdList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDashboardId, Me.colDashboardDesc, Me.colDashboardNotes, Me.colCreatedDate, Me.colCreatedBy, Me.colModifiedDate, Me.colModifiedBy, Me.coldbd_xml_data, Me.colModule, Me.colDashboardDataSource})
        Me.dgvDbdList.DetailHeight = 284
        Me.dgvDbdList.GridControl = Me.grcDbdList
        Me.dgvDbdList.Name = "dgvDbdList"
        Me.dgvDbdList.OptionsEditForm.PopupEditFormWidth = 686
        Me.dgvDbdList.OptionsView.ColumnAutoWidth = False
        Me.dgvDbdList.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvDbdList.OptionsView.ShowAutoFilterRow = True
        Me.dgvDbdList.OptionsView.ShowGroupPanel = False
        '
        'colDashboardId
        '
        Me.colDashboardId.Caption = "Dashboard Id"
        Me.colDashboardId.FieldName = "DashboardId"
        Me.colDashboardId.MinWidth = 17
        Me.colDashboardId.Name = "colDashboardId"
        Me.colDashboardId.OptionsColumn.AllowEdit = False
        Me.colDashboardId.OptionsColumn.ReadOnly = True
        Me.colDashboardId.Visible = True
        Me.colDashboardId.VisibleIndex = 0
        Me.colDashboardId.Width = 111
        '
        'colDashboardDesc
        '
        Me.colDashboardDesc.Caption = "Dashboard"
        Me.colDashboardDesc.FieldName = "DashboardDesc"
        Me.colDashboardDesc.MinWidth = 17
        Me.colDashboardDesc.Name = "colDashboardDesc"
        Me.colDashboardDesc.Visible = True
        Me.colDashboardDesc.VisibleIndex = 1
        Me.colDashboardDesc.Width = 297
        '
        'colDashboardNotes
        '
        Me.colDashboardNotes.Caption = "Notes"
        Me.colDashboardNotes.FieldName = "DashboardNotes"
        Me.colDashboardNotes.MinWidth = 17
        Me.colDashboardNotes.Name = "colDashboardNotes"
        Me.colDashboardNotes.Visible = True
        Me.colDashboardNotes.VisibleIndex = 2
        Me.colDashboardNotes.Width = 423
        '
        'colCreatedDate
        '
        Me.colCreatedDate.Caption = "Created Date"
        Me.colCreatedDate.DisplayFormat.FormatString = "d"
        Me.colCreatedDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colCreatedDate.FieldName = "CreatedDate"
        Me.colCreatedDate.MinWidth = 17
        Me.colCreatedDate.Name = "colCreatedDate"
        Me.colCreatedDate.OptionsColumn.AllowEdit = False
        Me.colCreatedDate.OptionsColumn.ReadOnly = True
        Me.colCreatedDate.Width = 64
        '
        'colCreatedBy
        '
        Me.colCreatedBy.Caption = "Created By"
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.MinWidth = 17
        Me.colCreatedBy.Name = "colCreatedBy"
        Me.colCreatedBy.OptionsColumn.AllowEdit = False
        Me.colCreatedBy.OptionsColumn.ReadOnly = True
        Me.colCreatedBy.Width = 64
        '
        'colModifiedDate
        '
        Me.colModifiedDate.FieldName = "ModifiedDate"
        Me.colModifiedDate.MinWidth = 17
        Me.colModifiedDate.Name = "colModifiedDate"
        Me.colModifiedDate.OptionsColumn.AllowEdit = False
        Me.colModifiedDate.OptionsColumn.ReadOnly = True
        Me.colModifiedDate.Width = 64
        '
        'colModifiedBy
        '
        Me.colModifiedBy.FieldName = "ModifiedBy"
        Me.colModifiedBy.MinWidth = 17
        Me.colModifiedBy.Name = "colModifiedBy"
        Me.colModifiedBy.OptionsColumn.AllowEdit = False
        Me.colModifiedBy.OptionsColumn.ReadOnly = True
        Me.colModifiedBy.Width = 64
        '
        'coldbd_xml_data
        '
        Me.coldbd_xml_data.FieldName = "dbd_xml_data"
        Me.coldbd_xml_data.MinWidth = 17
        Me.coldbd_xml_data.Name = "coldbd_xml_data"
        Me.coldbd_xml_data.Width = 64
        '
        'colModule
        '
        Me.colModule.Caption = "Module"
        Me.colModule.FieldName = "Module"
        Me.colModule.MinWidth = 17
        Me.colModule.Name = "colModule"
        Me.colModule.Visible = True
        Me.colModule.VisibleIndex = 3
        Me.colModule.Width = 64
        '
        'colDashboardDataSource
        '
        Me.colDashboardDataSource.Caption = "DataSource"
        Me.colDashboardDataSource.FieldName = "DashboardDataSource"
        Me.colDashboardDataSource.MinWidth = 17
        Me.colDashboardDataSource.Name = "colDashboardDataSource"
        Me.colDashboardDataSource.Visible = True
        Me.colDashboardDataSource.VisibleIndex = 4
        Me.colDashboardDataSource.Width = 105
        '
        'frmDashBoardList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1050, 550)
        Me.Controls.Add(Me.grcDbdList)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmDashBoardList.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frmDashBoardList"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Dashboards"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcDbdList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDbdList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrDashboards As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcDbdList As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvDbdList As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDashboardId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDashboardDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDashboardNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModifiedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModifiedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldbd_xml_data As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDbDesigner As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnViewDashboard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEditDashboard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUploadDashboard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDialogOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDialogCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgDialog As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnLoadAssociatedDocuments As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSetMyDefault As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colModule As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDashboardDataSource As DevExpress.XtraGrid.Columns.GridColumn
End Class
