<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class xucPrjSetup
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xucPrjSetup))
        Me.ribPrjSetup = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnAddContacts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnContactList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEmailContacts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddMeeting = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEmailExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddCompany = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgPrjSetup = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrPrjSetup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.grcPrjContacts = New DevExpress.XtraGrid.GridControl()
        Me.dgvPrjContacts = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colContactId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContact = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompany = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoleId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectTeamNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoryId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTradeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByPrjContacts = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDaPrjContacts = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByPrjContacts = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDaPrjContacts = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.btnPrjContactNew = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.ribPrjSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcPrjContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrjContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ribPrjSetup
        '
        Me.ribPrjSetup.ExpandCollapseItem.Id = 0
        Me.ribPrjSetup.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribPrjSetup.ExpandCollapseItem, Me.btnAddContacts, Me.btnContactList, Me.btnEmailContacts, Me.btnAddMeeting, Me.btnDelete, Me.btnEmailExcel, Me.btnAddCompany})
        Me.ribPrjSetup.Location = New System.Drawing.Point(0, 0)
        Me.ribPrjSetup.MaxItemId = 9
        Me.ribPrjSetup.Name = "ribPrjSetup"
        Me.ribPrjSetup.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgPrjSetup})
        Me.ribPrjSetup.Size = New System.Drawing.Size(1240, 157)
        '
        'btnAddContacts
        '
        Me.btnAddContacts.Caption = "Add Contact"
        Me.btnAddContacts.Id = 1
        Me.btnAddContacts.ImageOptions.SvgImage = CType(resources.GetObject("btnAddContacts.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddContacts.Name = "btnAddContacts"
        '
        'btnContactList
        '
        Me.btnContactList.Caption = "Contact List"
        Me.btnContactList.Id = 2
        Me.btnContactList.ImageOptions.SvgImage = CType(resources.GetObject("btnContactList.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnContactList.Name = "btnContactList"
        '
        'btnEmailContacts
        '
        Me.btnEmailContacts.Caption = "Email Contacts"
        Me.btnEmailContacts.Enabled = False
        Me.btnEmailContacts.Id = 3
        Me.btnEmailContacts.ImageOptions.SvgImage = CType(resources.GetObject("btnEmailContacts.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEmailContacts.Name = "btnEmailContacts"
        '
        'btnAddMeeting
        '
        Me.btnAddMeeting.Caption = "Add Meeting"
        Me.btnAddMeeting.Id = 5
        Me.btnAddMeeting.ImageOptions.SvgImage = CType(resources.GetObject("btnAddMeeting.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddMeeting.Name = "btnAddMeeting"
        Me.btnAddMeeting.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 6
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'btnEmailExcel
        '
        Me.btnEmailExcel.Caption = "Export Emails"
        Me.btnEmailExcel.Id = 7
        Me.btnEmailExcel.ImageOptions.SvgImage = CType(resources.GetObject("btnEmailExcel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEmailExcel.Name = "btnEmailExcel"
        '
        'btnAddCompany
        '
        Me.btnAddCompany.Caption = "Add Company"
        Me.btnAddCompany.Id = 8
        Me.btnAddCompany.Name = "btnAddCompany"
        '
        'rpgPrjSetup
        '
        Me.rpgPrjSetup.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrPrjSetup})
        Me.rpgPrjSetup.MergeOrder = 0
        Me.rpgPrjSetup.Name = "rpgPrjSetup"
        Me.rpgPrjSetup.Text = "Home"
        '
        'pgrPrjSetup
        '
        Me.pgrPrjSetup.ItemLinks.Add(Me.btnAddCompany)
        Me.pgrPrjSetup.ItemLinks.Add(Me.btnAddContacts)
        Me.pgrPrjSetup.ItemLinks.Add(Me.btnEmailContacts)
        Me.pgrPrjSetup.ItemLinks.Add(Me.btnContactList)
        Me.pgrPrjSetup.ItemLinks.Add(Me.btnDelete)
        Me.pgrPrjSetup.ItemLinks.Add(Me.btnEmailExcel)
        Me.pgrPrjSetup.MergeOrder = 0
        Me.pgrPrjSetup.Name = "pgrPrjSetup"
        Me.pgrPrjSetup.Text = "Contacts"
        '
        'grcPrjContacts
        '
        Me.grcPrjContacts.DataMember = "prjcn"
        Me.grcPrjContacts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcPrjContacts.Location = New System.Drawing.Point(0, 157)
        Me.grcPrjContacts.MainView = Me.dgvPrjContacts
        Me.grcPrjContacts.Name = "grcPrjContacts"
        Me.grcPrjContacts.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grcPrjContacts.Size = New System.Drawing.Size(1240, 450)
        Me.grcPrjContacts.TabIndex = 2
        Me.grcPrjContacts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPrjContacts})
        '
        'dgvPrjContacts
        '
        Me.dgvPrjContacts.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colContactId, Me.colProjectId, Me.colContact, Me.colCompany, Me.colRoleId, Me.colProjectTeamNote, Me.colCategoryId, Me.colTradeId, Me.colAlvariaCrByPrjContacts, Me.colAlvariaCrByDaPrjContacts, Me.colAlvariaMoByPrjContacts, Me.colAlvariaMoByDaPrjContacts})
        Me.dgvPrjContacts.GridControl = Me.grcPrjContacts
        Me.dgvPrjContacts.Name = "dgvPrjContacts"
        Me.dgvPrjContacts.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvPrjContacts.OptionsSelection.MultiSelect = True
        Me.dgvPrjContacts.OptionsView.ColumnAutoWidth = False
        Me.dgvPrjContacts.OptionsView.ShowAutoFilterRow = True
        Me.dgvPrjContacts.OptionsView.ShowDetailButtons = False
        Me.dgvPrjContacts.OptionsView.ShowViewCaption = True
        Me.dgvPrjContacts.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colContact, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvPrjContacts.ViewCaption = "Contacts"
        Me.dgvPrjContacts.ViewCaptionHeight = 30
        '
        'colContactId
        '
        Me.colContactId.Caption = "Contact Id"
        Me.colContactId.FieldName = "ContactId"
        Me.colContactId.Name = "colContactId"
        Me.colContactId.OptionsColumn.ReadOnly = True
        '
        'colProjectId
        '
        Me.colProjectId.Caption = "Project Id"
        Me.colProjectId.FieldName = "ProjectId"
        Me.colProjectId.Name = "colProjectId"
        Me.colProjectId.OptionsColumn.ReadOnly = True
        '
        'colContact
        '
        Me.colContact.Caption = "Contact"
        Me.colContact.FieldName = "ContactId"
        Me.colContact.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colContact.Name = "colContact"
        Me.colContact.OptionsColumn.ReadOnly = True
        Me.colContact.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colContact.Visible = True
        Me.colContact.VisibleIndex = 1
        Me.colContact.Width = 407
        '
        'colCompany
        '
        Me.colCompany.Caption = "Company"
        Me.colCompany.FieldName = "CompanyId"
        Me.colCompany.Name = "colCompany"
        Me.colCompany.OptionsColumn.ReadOnly = True
        Me.colCompany.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCompany.Visible = True
        Me.colCompany.VisibleIndex = 0
        Me.colCompany.Width = 271
        '
        'colRoleId
        '
        Me.colRoleId.Caption = "Role"
        Me.colRoleId.FieldName = "RoleId"
        Me.colRoleId.Name = "colRoleId"
        Me.colRoleId.Visible = True
        Me.colRoleId.VisibleIndex = 3
        Me.colRoleId.Width = 301
        '
        'colProjectTeamNote
        '
        Me.colProjectTeamNote.Caption = "Note"
        Me.colProjectTeamNote.FieldName = "ProjectTeamNote"
        Me.colProjectTeamNote.Name = "colProjectTeamNote"
        Me.colProjectTeamNote.Visible = True
        Me.colProjectTeamNote.VisibleIndex = 4
        Me.colProjectTeamNote.Width = 554
        '
        'colCategoryId
        '
        Me.colCategoryId.Caption = "Category-Type"
        Me.colCategoryId.FieldName = "CategoryId"
        Me.colCategoryId.Name = "colCategoryId"
        Me.colCategoryId.Visible = True
        Me.colCategoryId.VisibleIndex = 2
        Me.colCategoryId.Width = 197
        '
        'colTradeId
        '
        Me.colTradeId.Caption = "Trade"
        Me.colTradeId.FieldName = "TradeId"
        Me.colTradeId.Name = "colTradeId"
        '
        'colAlvariaCrByPrjContacts
        '
        Me.colAlvariaCrByPrjContacts.Caption = "Created By"
        Me.colAlvariaCrByPrjContacts.FieldName = "CreatedBy"
        Me.colAlvariaCrByPrjContacts.Name = "colAlvariaCrByPrjContacts"
        Me.colAlvariaCrByPrjContacts.OptionsColumn.ReadOnly = True
        '
        'colAlvariaCrByDaPrjContacts
        '
        Me.colAlvariaCrByDaPrjContacts.Caption = "Created"
        Me.colAlvariaCrByDaPrjContacts.FieldName = "Created"
        Me.colAlvariaCrByDaPrjContacts.Name = "colAlvariaCrByDaPrjContacts"
        Me.colAlvariaCrByDaPrjContacts.OptionsColumn.ReadOnly = True
        '
        'colAlvariaMoByPrjContacts
        '
        Me.colAlvariaMoByPrjContacts.Caption = "Modified By"
        Me.colAlvariaMoByPrjContacts.FieldName = "ModifiedBy"
        Me.colAlvariaMoByPrjContacts.Name = "colAlvariaMoByPrjContacts"
        Me.colAlvariaMoByPrjContacts.OptionsColumn.ReadOnly = True
        '
        'colAlvariaMoByDaPrjContacts
        '
        Me.colAlvariaMoByDaPrjContacts.Caption = "Modified"
        Me.colAlvariaMoByDaPrjContacts.FieldName = "Modified"
        Me.colAlvariaMoByDaPrjContacts.Name = "colAlvariaMoByDaPrjContacts"
        Me.colAlvariaMoByDaPrjContacts.OptionsColumn.ReadOnly = True
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
        '
        'btnPrjContactNew
        '
        Me.btnPrjContactNew.Caption = "Add Contacts"
        Me.btnPrjContactNew.Id = 9
        Me.btnPrjContactNew.ImageOptions.Image = CType(resources.GetObject("btnPrjContactNew.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrjContactNew.ImageOptions.LargeImage = CType(resources.GetObject("btnPrjContactNew.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPrjContactNew.Name = "btnPrjContactNew"
        '
        'xucPrjSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grcPrjContacts)
        Me.Controls.Add(Me.ribPrjSetup)
        Me.Name = "xucPrjSetup"
        Me.Size = New System.Drawing.Size(1240, 607)
        CType(Me.ribPrjSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcPrjContacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPrjContacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ribPrjSetup As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgPrjSetup As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrPrjSetup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents grcPrjContacts As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPrjContacts As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colContactId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContact As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoleId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectTeamNote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoryId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTradeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByPrjContacts As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDaPrjContacts As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByPrjContacts As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDaPrjContacts As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrjContactNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddContacts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnContactList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEmailContacts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddMeeting As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEmailExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colCompany As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAddCompany As DevExpress.XtraBars.BarButtonItem
End Class
