<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAlvariaUserList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAlvariaUserList))
        pnlBody = New Panel()
        grcUsers = New DevExpress.XtraGrid.GridControl()
        dgvUsers = New DevExpress.XtraGrid.Views.Grid.GridView()
        colUserFullName = New DevExpress.XtraGrid.Columns.GridColumn()
        colUserId = New DevExpress.XtraGrid.Columns.GridColumn()
        ribUsers = New DevExpress.XtraBars.Ribbon.RibbonControl()
        btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        beiLayout = New DevExpress.XtraBars.BarEditItem()
        RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        btnSaveNewLayout = New DevExpress.XtraBars.BarButtonItem()
        btnSaveLayout = New DevExpress.XtraBars.BarButtonItem()
        btnDiaOK = New DevExpress.XtraBars.BarButtonItem()
        btnDiaCancel = New DevExpress.XtraBars.BarButtonItem()
        btnEditUser = New DevExpress.XtraBars.BarButtonItem()
        RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrUserSettings = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrPrjLayouts = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pnlBody.SuspendLayout()
        CType(grcUsers, ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvUsers, ComponentModel.ISupportInitialize).BeginInit()
        CType(ribUsers, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemLookUpEdit1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' pnlBody
        ' 
        pnlBody.Controls.Add(grcUsers)
        pnlBody.Dock = DockStyle.Fill
        pnlBody.Location = New Point(0, 168)
        pnlBody.Margin = New Padding(3, 4, 3, 4)
        pnlBody.Name = "pnlBody"
        pnlBody.Size = New Size(909, 650)
        pnlBody.TabIndex = 2
        ' 
        ' grcUsers
        ' 
        grcUsers.Dock = DockStyle.Fill
        grcUsers.Location = New Point(0, 0)
        grcUsers.MainView = dgvUsers
        grcUsers.MenuManager = ribUsers
        grcUsers.Name = "grcUsers"
        grcUsers.Size = New Size(909, 650)
        grcUsers.TabIndex = 0
        grcUsers.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvUsers})
        ' 
        ' dgvUsers
        ' 
        dgvUsers.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colUserFullName, colUserId})
        dgvUsers.GridControl = grcUsers
        dgvUsers.Name = "dgvUsers"
        dgvUsers.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
        dgvUsers.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.False
        dgvUsers.OptionsBehavior.Editable = False
        dgvUsers.OptionsView.ColumnAutoWidth = False
        ' 
        ' colUserFullName
        ' 
        colUserFullName.Caption = "Name"
        colUserFullName.FieldName = "UserFullName"
        colUserFullName.Name = "colUserFullName"
        colUserFullName.Visible = True
        colUserFullName.VisibleIndex = 0
        colUserFullName.Width = 380
        ' 
        ' colUserId
        ' 
        colUserId.Caption = "User"
        colUserId.FieldName = "UserId"
        colUserId.Name = "colUserId"
        colUserId.Visible = True
        colUserId.VisibleIndex = 1
        colUserId.Width = 492
        ' 
        ' ribUsers
        ' 
        ribUsers.ExpandCollapseItem.Id = 0
        ribUsers.Items.AddRange(New DevExpress.XtraBars.BarItem() {ribUsers.ExpandCollapseItem, btnRefresh, beiLayout, btnSaveNewLayout, btnSaveLayout, btnDiaOK, btnDiaCancel, btnEditUser})
        ribUsers.Location = New Point(0, 0)
        ribUsers.Margin = New Padding(3, 4, 3, 4)
        ribUsers.MaxItemId = 16
        ribUsers.Name = "ribUsers"
        ribUsers.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {RibbonPage1})
        ribUsers.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {RepositoryItemLookUpEdit1})
        ribUsers.Size = New Size(909, 168)
        ribUsers.StatusBar = RibbonStatusBar1
        ' 
        ' btnRefresh
        ' 
        btnRefresh.Caption = "Refresh"
        btnRefresh.Id = 5
        btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnRefresh.Name = "btnRefresh"
        ' 
        ' beiLayout
        ' 
        beiLayout.Caption = "Layouts"
        beiLayout.Edit = RepositoryItemLookUpEdit1
        beiLayout.EditWidth = 200
        beiLayout.Id = 7
        beiLayout.Name = "beiLayout"
        ' 
        ' RepositoryItemLookUpEdit1
        ' 
        RepositoryItemLookUpEdit1.AutoHeight = False
        RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        RepositoryItemLookUpEdit1.NullText = ""
        ' 
        ' btnSaveNewLayout
        ' 
        btnSaveNewLayout.Caption = "Save New Layout"
        btnSaveNewLayout.Id = 8
        btnSaveNewLayout.ImageOptions.SvgImage = CType(resources.GetObject("btnSaveNewLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnSaveNewLayout.Name = "btnSaveNewLayout"
        ' 
        ' btnSaveLayout
        ' 
        btnSaveLayout.Caption = "Save Layout"
        btnSaveLayout.Id = 9
        btnSaveLayout.ImageOptions.SvgImage = CType(resources.GetObject("btnSaveLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnSaveLayout.Name = "btnSaveLayout"
        ' 
        ' btnDiaOK
        ' 
        btnDiaOK.Caption = "OK"
        btnDiaOK.Id = 13
        btnDiaOK.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaOK.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDiaOK.Name = "btnDiaOK"
        ' 
        ' btnDiaCancel
        ' 
        btnDiaCancel.Caption = "Cancel"
        btnDiaCancel.Id = 14
        btnDiaCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDiaCancel.Name = "btnDiaCancel"
        ' 
        ' btnEditUser
        ' 
        btnEditUser.Caption = "Edit User"
        btnEditUser.Id = 15
        btnEditUser.ImageOptions.SvgImage = CType(resources.GetObject("btnEditUser.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnEditUser.Name = "btnEditUser"
        ' 
        ' RibbonPage1
        ' 
        RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrDialog, pgrUserSettings})
        RibbonPage1.MergeOrder = 0
        RibbonPage1.Name = "RibbonPage1"
        RibbonPage1.Text = "Home"
        ' 
        ' pgrDialog
        ' 
        pgrDialog.ItemLinks.Add(btnDiaOK)
        pgrDialog.ItemLinks.Add(btnDiaCancel)
        pgrDialog.Name = "pgrDialog"
        pgrDialog.Text = "Dialog"
        pgrDialog.Visible = False
        ' 
        ' pgrUserSettings
        ' 
        pgrUserSettings.ItemLinks.Add(btnEditUser)
        pgrUserSettings.ItemLinks.Add(btnRefresh)
        pgrUserSettings.MergeOrder = 0
        pgrUserSettings.Name = "pgrUserSettings"
        pgrUserSettings.Text = "User Settings"
        ' 
        ' RibbonStatusBar1
        ' 
        RibbonStatusBar1.Location = New Point(0, 818)
        RibbonStatusBar1.Margin = New Padding(3, 4, 3, 4)
        RibbonStatusBar1.Name = "RibbonStatusBar1"
        RibbonStatusBar1.Ribbon = ribUsers
        RibbonStatusBar1.Size = New Size(909, 22)
        ' 
        ' RibbonPage2
        ' 
        RibbonPage2.Name = "RibbonPage2"
        RibbonPage2.Text = "RibbonPage2"
        ' 
        ' pgrPrjLayouts
        ' 
        pgrPrjLayouts.Name = "pgrPrjLayouts"
        pgrPrjLayouts.Text = "Project Layouts"
        ' 
        ' frmAlvariaUserList
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(909, 840)
        Controls.Add(pnlBody)
        Controls.Add(ribUsers)
        Controls.Add(RibbonStatusBar1)
        IconOptions.Image = CType(resources.GetObject("frmAlvariaUserList.IconOptions.Image"), Image)
        Margin = New Padding(3, 4, 3, 4)
        Name = "frmAlvariaUserList"
        Ribbon = ribUsers
        StartPosition = FormStartPosition.CenterParent
        StatusBar = RibbonStatusBar1
        Text = "Select Users"
        pnlBody.ResumeLayout(False)
        CType(grcUsers, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvUsers, ComponentModel.ISupportInitialize).EndInit()
        CType(ribUsers, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemLookUpEdit1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents pnlBody As Panel
    Friend WithEvents ribUsers As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrUserSettings As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrPrjLayouts As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents beiLayout As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btnSaveNewLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSaveLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDiaOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDiaCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents grcUsers As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvUsers As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnEditUser As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colUserId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserFullName As DevExpress.XtraGrid.Columns.GridColumn
End Class
