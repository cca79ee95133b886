<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xucItServices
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xucItServices))
        Me.grcPrjITServices = New DevExpress.XtraGrid.GridControl()
        Me.dgvPrjITServices = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colItAccCompany = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItAccContact = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItAccDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItAccLink = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItAccLogin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItAccNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItAccPw = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItAccUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItAccUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItAccVendorId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ribItServices = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnUserAccounts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAccountList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSendList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGoToWebsite = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgItServices = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrItServices = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.grcPrjITServices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrjITServices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribItServices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grcPrjITServices
        '
        Me.grcPrjITServices.DataMember = "itacc"
        Me.grcPrjITServices.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcPrjITServices.Location = New System.Drawing.Point(0, 157)
        Me.grcPrjITServices.MainView = Me.dgvPrjITServices
        Me.grcPrjITServices.Name = "grcPrjITServices"
        Me.grcPrjITServices.Size = New System.Drawing.Size(1070, 432)
        Me.grcPrjITServices.TabIndex = 1
        Me.grcPrjITServices.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPrjITServices})
        '
        'dgvPrjITServices
        '
        Me.dgvPrjITServices.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItAccCompany, Me.colItAccContact, Me.colItAccDesc, Me.colItAccLink, Me.colItAccLogin, Me.colItAccNotes, Me.colItAccPw, Me.colItAccUID, Me.colItAccUser, Me.colItAccVendorId, Me.colPrjMaId, Me.colAlvariaCrBy6, Me.colAlvariaCrByDa6, Me.colAlvariaMoBy6, Me.colAlvariaMoByDa6})
        Me.dgvPrjITServices.GridControl = Me.grcPrjITServices
        Me.dgvPrjITServices.Name = "dgvPrjITServices"
        Me.dgvPrjITServices.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvPrjITServices.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvPrjITServices.OptionsView.ColumnAutoWidth = False
        Me.dgvPrjITServices.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvPrjITServices.OptionsView.ShowGroupPanel = False
        '
        'colItAccCompany
        '
        Me.colItAccCompany.Caption = "Company"
        Me.colItAccCompany.FieldName = "ItAccCompany"
        Me.colItAccCompany.MinWidth = 250
        Me.colItAccCompany.Name = "colItAccCompany"
        Me.colItAccCompany.Width = 250
        '
        'colItAccContact
        '
        Me.colItAccContact.Caption = "Contact"
        Me.colItAccContact.FieldName = "ItAccContact"
        Me.colItAccContact.MinWidth = 200
        Me.colItAccContact.Name = "colItAccContact"
        Me.colItAccContact.Width = 200
        '
        'colItAccDesc
        '
        Me.colItAccDesc.Caption = "Account Description"
        Me.colItAccDesc.FieldName = "ItAccDesc"
        Me.colItAccDesc.MinWidth = 250
        Me.colItAccDesc.Name = "colItAccDesc"
        Me.colItAccDesc.Visible = True
        Me.colItAccDesc.VisibleIndex = 0
        Me.colItAccDesc.Width = 250
        '
        'colItAccLink
        '
        Me.colItAccLink.Caption = "Website"
        Me.colItAccLink.FieldName = "ItAccLink"
        Me.colItAccLink.Name = "colItAccLink"
        Me.colItAccLink.Visible = True
        Me.colItAccLink.VisibleIndex = 1
        Me.colItAccLink.Width = 327
        '
        'colItAccLogin
        '
        Me.colItAccLogin.Caption = "Login"
        Me.colItAccLogin.FieldName = "ItAccLogin"
        Me.colItAccLogin.MinWidth = 200
        Me.colItAccLogin.Name = "colItAccLogin"
        Me.colItAccLogin.Visible = True
        Me.colItAccLogin.VisibleIndex = 3
        Me.colItAccLogin.Width = 200
        '
        'colItAccNotes
        '
        Me.colItAccNotes.Caption = "Notes"
        Me.colItAccNotes.FieldName = "ItAccNotes"
        Me.colItAccNotes.MinWidth = 300
        Me.colItAccNotes.Name = "colItAccNotes"
        Me.colItAccNotes.Visible = True
        Me.colItAccNotes.VisibleIndex = 5
        Me.colItAccNotes.Width = 670
        '
        'colItAccPw
        '
        Me.colItAccPw.Caption = "Password"
        Me.colItAccPw.FieldName = "ItAccPw"
        Me.colItAccPw.MinWidth = 200
        Me.colItAccPw.Name = "colItAccPw"
        Me.colItAccPw.Visible = True
        Me.colItAccPw.VisibleIndex = 4
        Me.colItAccPw.Width = 200
        '
        'colItAccUID
        '
        Me.colItAccUID.Caption = "Account ID"
        Me.colItAccUID.FieldName = "ItAccUID"
        Me.colItAccUID.Name = "colItAccUID"
        '
        'colItAccUser
        '
        Me.colItAccUser.Caption = "User"
        Me.colItAccUser.FieldName = "ItAccUser"
        Me.colItAccUser.MinWidth = 200
        Me.colItAccUser.Name = "colItAccUser"
        Me.colItAccUser.Visible = True
        Me.colItAccUser.VisibleIndex = 2
        Me.colItAccUser.Width = 200
        '
        'colItAccVendorId
        '
        Me.colItAccVendorId.Caption = "Vendor"
        Me.colItAccVendorId.FieldName = "ItAccVendorId"
        Me.colItAccVendorId.MinWidth = 200
        Me.colItAccVendorId.Name = "colItAccVendorId"
        Me.colItAccVendorId.Width = 200
        '
        'colPrjMaId
        '
        Me.colPrjMaId.Caption = "Project"
        Me.colPrjMaId.FieldName = "PrjMaId"
        Me.colPrjMaId.Name = "colPrjMaId"
        '
        'colAlvariaCrBy6
        '
        Me.colAlvariaCrBy6.Caption = "Created By"
        Me.colAlvariaCrBy6.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy6.MinWidth = 200
        Me.colAlvariaCrBy6.Name = "colAlvariaCrBy6"
        Me.colAlvariaCrBy6.Width = 200
        '
        'colAlvariaCrByDa6
        '
        Me.colAlvariaCrByDa6.Caption = "Created"
        Me.colAlvariaCrByDa6.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa6.MinWidth = 100
        Me.colAlvariaCrByDa6.Name = "colAlvariaCrByDa6"
        Me.colAlvariaCrByDa6.Width = 100
        '
        'colAlvariaMoBy6
        '
        Me.colAlvariaMoBy6.Caption = "Modified By"
        Me.colAlvariaMoBy6.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy6.MinWidth = 200
        Me.colAlvariaMoBy6.Name = "colAlvariaMoBy6"
        Me.colAlvariaMoBy6.Width = 200
        '
        'colAlvariaMoByDa6
        '
        Me.colAlvariaMoByDa6.Caption = "Modified"
        Me.colAlvariaMoByDa6.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa6.MinWidth = 100
        Me.colAlvariaMoByDa6.Name = "colAlvariaMoByDa6"
        Me.colAlvariaMoByDa6.Width = 100
        '
        'ribItServices
        '
        Me.ribItServices.ExpandCollapseItem.Id = 0
        Me.ribItServices.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribItServices.ExpandCollapseItem, Me.btnUserAccounts, Me.btnAccountList, Me.btnSendList, Me.btnGoToWebsite})
        Me.ribItServices.Location = New System.Drawing.Point(0, 0)
        Me.ribItServices.MaxItemId = 5
        Me.ribItServices.Name = "ribItServices"
        Me.ribItServices.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgItServices})
        Me.ribItServices.Size = New System.Drawing.Size(1070, 157)
        '
        'btnUserAccounts
        '
        Me.btnUserAccounts.Caption = "User Accounts"
        Me.btnUserAccounts.Id = 1
        Me.btnUserAccounts.ImageOptions.Image = CType(resources.GetObject("btnUserAccounts.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUserAccounts.ImageOptions.LargeImage = CType(resources.GetObject("btnUserAccounts.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnUserAccounts.Name = "btnUserAccounts"
        '
        'btnAccountList
        '
        Me.btnAccountList.Caption = "Account List"
        Me.btnAccountList.Id = 2
        Me.btnAccountList.ImageOptions.Image = CType(resources.GetObject("btnAccountList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAccountList.ImageOptions.LargeImage = CType(resources.GetObject("btnAccountList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAccountList.Name = "btnAccountList"
        '
        'btnSendList
        '
        Me.btnSendList.Caption = "Send List"
        Me.btnSendList.Id = 3
        Me.btnSendList.ImageOptions.Image = CType(resources.GetObject("btnSendList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSendList.ImageOptions.LargeImage = CType(resources.GetObject("btnSendList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSendList.Name = "btnSendList"
        '
        'btnGoToWebsite
        '
        Me.btnGoToWebsite.Caption = "Go to Webite"
        Me.btnGoToWebsite.Id = 4
        Me.btnGoToWebsite.ImageOptions.Image = CType(resources.GetObject("btnGoToWebsite.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGoToWebsite.ImageOptions.LargeImage = CType(resources.GetObject("btnGoToWebsite.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnGoToWebsite.Name = "btnGoToWebsite"
        '
        'rpgItServices
        '
        Me.rpgItServices.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrItServices})
        Me.rpgItServices.MergeOrder = 0
        Me.rpgItServices.Name = "rpgItServices"
        Me.rpgItServices.Text = "Project Credentials"
        '
        'pgrItServices
        '
        Me.pgrItServices.ItemLinks.Add(Me.btnUserAccounts)
        Me.pgrItServices.ItemLinks.Add(Me.btnAccountList)
        Me.pgrItServices.ItemLinks.Add(Me.btnSendList)
        Me.pgrItServices.ItemLinks.Add(Me.btnGoToWebsite)
        Me.pgrItServices.MergeOrder = 0
        Me.pgrItServices.Name = "pgrItServices"
        Me.pgrItServices.Text = "IT Services"
        '
        'xucItServices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grcPrjITServices)
        Me.Controls.Add(Me.ribItServices)
        Me.Name = "xucItServices"
        Me.Size = New System.Drawing.Size(1070, 589)
        CType(Me.grcPrjITServices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPrjITServices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribItServices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grcPrjITServices As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPrjITServices As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colItAccCompany As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItAccContact As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItAccDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItAccLogin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItAccNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItAccPw As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItAccUID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItAccUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItAccVendorId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ribItServices As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgItServices As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrItServices As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnUserAccounts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAccountList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSendList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colItAccLink As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnGoToWebsite As DevExpress.XtraBars.BarButtonItem
End Class
