<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDataConnections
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDataConnections))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnTestConnection = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDiaOk = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDiaCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddAccessConnection = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewData = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateConnection = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddConnection = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrAddConnections = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrIxverentions = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcDataConn = New DevExpress.XtraGrid.GridControl()
        Me.dgvDataConn = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colConnectionId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colConnectionDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colConnectionString = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colServer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPort = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProvider = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDefaultDatabase = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEncrypt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAuthenticationMode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPassword = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTimeout = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreated = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModified = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModifiedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcDataConn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDataConn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        '
        'RibbonControl.ExpandCollapseItem
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnTestConnection, Me.btnDiaOk, Me.btnDiaCancel, Me.btnAddAccessConnection, Me.btnViewData, Me.btnUpdateConnection, Me.btnAddConnection})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonControl.MaxItemId = 8
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl.Size = New System.Drawing.Size(1055, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnTestConnection
        '
        Me.btnTestConnection.Caption = "Test Connection"
        Me.btnTestConnection.Id = 1
        Me.btnTestConnection.ImageOptions.SvgImage = CType(resources.GetObject("btnTestConnection.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnTestConnection.Name = "btnTestConnection"
        '
        'btnDiaOk
        '
        Me.btnDiaOk.Caption = "OK"
        Me.btnDiaOk.Id = 2
        Me.btnDiaOk.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaOk.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDiaOk.Name = "btnDiaOk"
        '
        'btnDiaCancel
        '
        Me.btnDiaCancel.Caption = "Cancel"
        Me.btnDiaCancel.Id = 3
        Me.btnDiaCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDiaCancel.Name = "btnDiaCancel"
        '
        'btnAddAccessConnection
        '
        Me.btnAddAccessConnection.Caption = "Access Connection"
        Me.btnAddAccessConnection.Id = 4
        Me.btnAddAccessConnection.ImageOptions.SvgImage = CType(resources.GetObject("btnAddAccessConnection.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddAccessConnection.Name = "btnAddAccessConnection"
        Me.btnAddAccessConnection.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnViewData
        '
        Me.btnViewData.Caption = "View Data"
        Me.btnViewData.Id = 5
        Me.btnViewData.ImageOptions.SvgImage = CType(resources.GetObject("btnViewData.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnViewData.Name = "btnViewData"
        '
        'btnUpdateConnection
        '
        Me.btnUpdateConnection.Caption = "Update Connection"
        Me.btnUpdateConnection.Id = 6
        Me.btnUpdateConnection.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateConnection.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateConnection.Name = "btnUpdateConnection"
        '
        'btnAddConnection
        '
        Me.btnAddConnection.Caption = "Add Connection"
        Me.btnAddConnection.Id = 7
        Me.btnAddConnection.ImageOptions.SvgImage = CType(resources.GetObject("btnAddConnection.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddConnection.Name = "btnAddConnection"
        Me.btnAddConnection.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog, Me.pgrAddConnections, Me.pgrIxverentions})
        Me.rpgHome.MergeOrder = 0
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
        'pgrAddConnections
        '
        Me.pgrAddConnections.ItemLinks.Add(Me.btnAddAccessConnection)
        Me.pgrAddConnections.ItemLinks.Add(Me.btnAddConnection)
        Me.pgrAddConnections.Name = "pgrAddConnections"
        Me.pgrAddConnections.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Collapsed
        Me.pgrAddConnections.Text = "Add Connection"
        '
        'pgrIxverentions
        '
        Me.pgrIxverentions.ItemLinks.Add(Me.btnTestConnection)
        Me.pgrIxverentions.ItemLinks.Add(Me.btnViewData)
        Me.pgrIxverentions.ItemLinks.Add(Me.btnUpdateConnection)
        Me.pgrIxverentions.MergeOrder = 0
        Me.pgrIxverentions.Name = "pgrIxverentions"
        Me.pgrIxverentions.Text = "Ixverentions"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 586)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1055, 24)
        '
        'grcDataConn
        '
        Me.grcDataConn.DataMember = "itdataconn"
        Me.grcDataConn.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.grcDataConn.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcDataConn.Location = New System.Drawing.Point(0, 168)
        Me.grcDataConn.MainView = Me.dgvDataConn
        Me.grcDataConn.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcDataConn.MenuManager = Me.RibbonControl
        Me.grcDataConn.Name = "grcDataConn"
        Me.grcDataConn.Size = New System.Drawing.Size(1055, 418)
        Me.grcDataConn.TabIndex = 2
        Me.grcDataConn.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvDataConn})
        '
        'dgvDataConn
        '
        Me.dgvDataConn.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colConnectionId, Me.colConnectionDescription, Me.colConnectionString, Me.colServer, Me.colPort, Me.colProvider, Me.colDefaultDatabase, Me.colEncrypt, Me.colAuthenticationMode, Me.colUser, Me.colPassword, Me.colTimeout, Me.colCreated, Me.colCreatedBy, Me.colModified, Me.colModifiedBy, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa})
        Me.dgvDataConn.GridControl = Me.grcDataConn
        Me.dgvDataConn.Name = "dgvDataConn"
        Me.dgvDataConn.OptionsView.ColumnAutoWidth = False
        Me.dgvDataConn.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        '
        'colConnectionId
        '
        Me.colConnectionId.FieldName = "ConnectionId"
        Me.colConnectionId.Name = "colConnectionId"
        '
        'colConnectionDescription
        '
        Me.colConnectionDescription.FieldName = "ConnectionDescription"
        Me.colConnectionDescription.Name = "colConnectionDescription"
        Me.colConnectionDescription.Visible = True
        Me.colConnectionDescription.VisibleIndex = 0
        Me.colConnectionDescription.Width = 343
        '
        'colConnectionString
        '
        Me.colConnectionString.FieldName = "ConnectionString"
        Me.colConnectionString.Name = "colConnectionString"
        Me.colConnectionString.Visible = True
        Me.colConnectionString.VisibleIndex = 1
        Me.colConnectionString.Width = 287
        '
        'colServer
        '
        Me.colServer.FieldName = "Server"
        Me.colServer.Name = "colServer"
        Me.colServer.Visible = True
        Me.colServer.VisibleIndex = 2
        Me.colServer.Width = 89
        '
        'colPort
        '
        Me.colPort.FieldName = "Port"
        Me.colPort.Name = "colPort"
        Me.colPort.Visible = True
        Me.colPort.VisibleIndex = 3
        Me.colPort.Width = 89
        '
        'colProvider
        '
        Me.colProvider.FieldName = "Provider"
        Me.colProvider.Name = "colProvider"
        Me.colProvider.Visible = True
        Me.colProvider.VisibleIndex = 4
        Me.colProvider.Width = 89
        '
        'colDefaultDatabase
        '
        Me.colDefaultDatabase.FieldName = "DefaultDatabase"
        Me.colDefaultDatabase.Name = "colDefaultDatabase"
        Me.colDefaultDatabase.Visible = True
        Me.colDefaultDatabase.VisibleIndex = 5
        Me.colDefaultDatabase.Width = 156
        '
        'colEncrypt
        '
        Me.colEncrypt.FieldName = "Encrypt"
        Me.colEncrypt.Name = "colEncrypt"
        Me.colEncrypt.Visible = True
        Me.colEncrypt.VisibleIndex = 6
        Me.colEncrypt.Width = 89
        '
        'colAuthenticationMode
        '
        Me.colAuthenticationMode.FieldName = "AuthenticationMode"
        Me.colAuthenticationMode.Name = "colAuthenticationMode"
        Me.colAuthenticationMode.Visible = True
        Me.colAuthenticationMode.VisibleIndex = 7
        Me.colAuthenticationMode.Width = 171
        '
        'colUser
        '
        Me.colUser.FieldName = "User"
        Me.colUser.Name = "colUser"
        Me.colUser.Visible = True
        Me.colUser.VisibleIndex = 8
        Me.colUser.Width = 115
        '
        'colPassword
        '
        Me.colPassword.FieldName = "Password"
        Me.colPassword.Name = "colPassword"
        Me.colPassword.Visible = True
        Me.colPassword.VisibleIndex = 9
        Me.colPassword.Width = 89
        '
        'colTimeout
        '
        Me.colTimeout.FieldName = "Timeout"
        Me.colTimeout.Name = "colTimeout"
        Me.colTimeout.Visible = True
        Me.colTimeout.VisibleIndex = 10
        Me.colTimeout.Width = 89
        '
        'colCreated
        '
        Me.colCreated.FieldName = "Created"
        Me.colCreated.Name = "colCreated"
        Me.colCreated.Width = 89
        '
        'colCreatedBy
        '
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Name = "colCreatedBy"
        Me.colCreatedBy.Width = 89
        '
        'colModified
        '
        Me.colModified.FieldName = "Modified"
        Me.colModified.Name = "colModified"
        Me.colModified.Width = 89
        '
        'colModifiedBy
        '
        Me.colModifiedBy.FieldName = "ModifiedBy"
        Me.colModifiedBy.Name = "colModifiedBy"
        Me.colModifiedBy.Width = 105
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
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(51, 23)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(51, 62)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnCancel)
        Me.PanelControl1.Controls.Add(Me.btnOK)
        Me.PanelControl1.Location = New System.Drawing.Point(169, 367)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(162, 112)
        Me.PanelControl1.TabIndex = 5
        '
        'frmDataConnections
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(1055, 610)
        Me.Controls.Add(Me.grcDataConn)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.IconOptions.Image = CType(resources.GetObject("frmDataConnections.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "frmDataConnections"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Data Connections"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcDataConn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDataConn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrIxverentions As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcDataConn As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvDataConn As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnTestConnection As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colConnectionId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConnectionDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConnectionString As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colServer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPort As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProvider As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDefaultDatabase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEncrypt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAuthenticationMode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPassword As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTimeout As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreated As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModified As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModifiedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDiaOk As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDiaCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnAddAccessConnection As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnViewData As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpdateConnection As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrAddConnections As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAddConnection As DevExpress.XtraBars.BarButtonItem

End Class
