<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class diaSelectContacts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaSelectContacts))
        RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        btnNewContact = New DevExpress.XtraBars.BarButtonItem()
        btnDiaOK = New DevExpress.XtraBars.BarButtonItem()
        btnDiaCancel = New DevExpress.XtraBars.BarButtonItem()
        rpgContacts = New DevExpress.XtraBars.Ribbon.RibbonPage()
        RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrContacts = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        grcSelectContacts = New DevExpress.XtraGrid.GridControl()
        dgvSelectContacts = New DevExpress.XtraGrid.Views.Grid.GridView()
        colAddCoCnId = New DevExpress.XtraGrid.Columns.GridColumn()
        colAddCnFn = New DevExpress.XtraGrid.Columns.GridColumn()
        colAddCoName = New DevExpress.XtraGrid.Columns.GridColumn()
        colAddCnEm = New DevExpress.XtraGrid.Columns.GridColumn()
        colAddCnPhMob = New DevExpress.XtraGrid.Columns.GridColumn()
        colAddCoNu = New DevExpress.XtraGrid.Columns.GridColumn()
        RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        pnlBottom = New DevExpress.XtraEditors.PanelControl()
        btnOK = New DevExpress.XtraEditors.SimpleButton()
        btnCancel = New DevExpress.XtraEditors.SimpleButton()
        CType(RibbonControl1, ComponentModel.ISupportInitialize).BeginInit()
        CType(grcSelectContacts, ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvSelectContacts, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemCheckEdit1, ComponentModel.ISupportInitialize).BeginInit()
        CType(pnlBottom, ComponentModel.ISupportInitialize).BeginInit()
        pnlBottom.SuspendLayout()
        SuspendLayout()
        ' 
        ' RibbonControl1
        ' 
        RibbonControl1.ExpandCollapseItem.Id = 0
        RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {RibbonControl1.ExpandCollapseItem, btnRefresh, btnNewContact, btnDiaOK, btnDiaCancel})
        RibbonControl1.Location = New Point(0, 0)
        RibbonControl1.MaxItemId = 9
        RibbonControl1.Name = "RibbonControl1"
        RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {rpgContacts})
        RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        RibbonControl1.Size = New Size(991, 168)
        ' 
        ' btnRefresh
        ' 
        btnRefresh.Caption = "Refresh"
        btnRefresh.Id = 1
        btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnRefresh.Name = "btnRefresh"
        ' 
        ' btnNewContact
        ' 
        btnNewContact.Caption = "New Contact"
        btnNewContact.Id = 6
        btnNewContact.ImageOptions.SvgImage = CType(resources.GetObject("btnNewContact.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnNewContact.Name = "btnNewContact"
        ' 
        ' btnDiaOK
        ' 
        btnDiaOK.Caption = "OK"
        btnDiaOK.Id = 7
        btnDiaOK.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaOK.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDiaOK.Name = "btnDiaOK"
        ' 
        ' btnDiaCancel
        ' 
        btnDiaCancel.Caption = "Cancel"
        btnDiaCancel.Id = 8
        btnDiaCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDiaCancel.Name = "btnDiaCancel"
        ' 
        ' rpgContacts
        ' 
        rpgContacts.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroup1, pgrContacts})
        rpgContacts.Name = "rpgContacts"
        rpgContacts.Text = "Contacts"
        ' 
        ' RibbonPageGroup1
        ' 
        RibbonPageGroup1.ItemLinks.Add(btnDiaOK)
        RibbonPageGroup1.ItemLinks.Add(btnDiaCancel)
        RibbonPageGroup1.Name = "RibbonPageGroup1"
        RibbonPageGroup1.Text = "Dialog"
        ' 
        ' pgrContacts
        ' 
        pgrContacts.ItemLinks.Add(btnNewContact)
        pgrContacts.ItemLinks.Add(btnRefresh)
        pgrContacts.Name = "pgrContacts"
        pgrContacts.Text = "Contacts"
        ' 
        ' RibbonPage2
        ' 
        RibbonPage2.Name = "RibbonPage2"
        RibbonPage2.Text = "RibbonPage2"
        ' 
        ' grcSelectContacts
        ' 
        grcSelectContacts.DataMember = "addcocn"
        grcSelectContacts.Dock = DockStyle.Fill
        grcSelectContacts.Location = New Point(0, 168)
        grcSelectContacts.MainView = dgvSelectContacts
        grcSelectContacts.MenuManager = RibbonControl1
        grcSelectContacts.Name = "grcSelectContacts"
        grcSelectContacts.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {RepositoryItemCheckEdit1})
        grcSelectContacts.Size = New Size(991, 399)
        grcSelectContacts.TabIndex = 2
        grcSelectContacts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvSelectContacts})
        ' 
        ' dgvSelectContacts
        ' 
        dgvSelectContacts.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colAddCoCnId, colAddCnFn, colAddCoName, colAddCnEm, colAddCnPhMob, colAddCoNu})
        dgvSelectContacts.GridControl = grcSelectContacts
        dgvSelectContacts.Name = "dgvSelectContacts"
        dgvSelectContacts.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
        dgvSelectContacts.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.False
        dgvSelectContacts.OptionsFind.AlwaysVisible = True
        dgvSelectContacts.OptionsSelection.CheckBoxSelectorField = "Selected"
        dgvSelectContacts.OptionsSelection.MultiSelect = True
        dgvSelectContacts.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        dgvSelectContacts.OptionsView.ColumnAutoWidth = False
        dgvSelectContacts.OptionsView.ShowAutoFilterRow = True
        dgvSelectContacts.OptionsView.ShowGroupPanel = False
        dgvSelectContacts.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colAddCoName, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colAddCnFn, DevExpress.Data.ColumnSortOrder.Ascending)})
        ' 
        ' colAddCoCnId
        ' 
        colAddCoCnId.Caption = "Contact Id"
        colAddCoCnId.FieldName = "AddCoCnId"
        colAddCoCnId.Name = "colAddCoCnId"
        colAddCoCnId.OptionsColumn.AllowEdit = False
        ' 
        ' colAddCnFn
        ' 
        colAddCnFn.Caption = "Contact"
        colAddCnFn.FieldName = "AddCnFnLn"
        colAddCnFn.Name = "colAddCnFn"
        colAddCnFn.OptionsColumn.AllowEdit = False
        colAddCnFn.Visible = True
        colAddCnFn.VisibleIndex = 2
        colAddCnFn.Width = 298
        ' 
        ' colAddCoName
        ' 
        colAddCoName.Caption = "Company"
        colAddCoName.FieldName = "AddCoNm"
        colAddCoName.Name = "colAddCoName"
        colAddCoName.OptionsColumn.AllowEdit = False
        colAddCoName.Visible = True
        colAddCoName.VisibleIndex = 1
        colAddCoName.Width = 353
        ' 
        ' colAddCnEm
        ' 
        colAddCnEm.Caption = "Email"
        colAddCnEm.FieldName = "AddCnEm"
        colAddCnEm.Name = "colAddCnEm"
        colAddCnEm.OptionsColumn.AllowEdit = False
        colAddCnEm.Visible = True
        colAddCnEm.VisibleIndex = 3
        colAddCnEm.Width = 226
        ' 
        ' colAddCnPhMob
        ' 
        colAddCnPhMob.Caption = "Mobile Phone"
        colAddCnPhMob.FieldName = "AddCnPhMob"
        colAddCnPhMob.Name = "colAddCnPhMob"
        colAddCnPhMob.OptionsColumn.AllowEdit = False
        colAddCnPhMob.Visible = True
        colAddCnPhMob.VisibleIndex = 4
        colAddCnPhMob.Width = 180
        ' 
        ' colAddCoNu
        ' 
        colAddCoNu.Caption = "Company Id"
        colAddCoNu.FieldName = "AddCoNu"
        colAddCoNu.Name = "colAddCoNu"
        ' 
        ' RepositoryItemCheckEdit1
        ' 
        RepositoryItemCheckEdit1.AutoHeight = False
        RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        RepositoryItemCheckEdit1.ValueGrayed = ""
        ' 
        ' pnlBottom
        ' 
        pnlBottom.Controls.Add(btnOK)
        pnlBottom.Controls.Add(btnCancel)
        pnlBottom.Dock = DockStyle.Bottom
        pnlBottom.Location = New Point(0, 567)
        pnlBottom.Name = "pnlBottom"
        pnlBottom.Size = New Size(991, 12)
        pnlBottom.TabIndex = 5
        pnlBottom.Visible = False
        ' 
        ' btnOK
        ' 
        btnOK.Dock = DockStyle.Right
        btnOK.Location = New Point(795, 2)
        btnOK.Name = "btnOK"
        btnOK.Size = New Size(119, 8)
        btnOK.TabIndex = 1
        btnOK.Text = "Select and Close"
        ' 
        ' btnCancel
        ' 
        btnCancel.DialogResult = DialogResult.Cancel
        btnCancel.Dock = DockStyle.Right
        btnCancel.Location = New Point(914, 2)
        btnCancel.Name = "btnCancel"
        btnCancel.Size = New Size(75, 8)
        btnCancel.TabIndex = 0
        btnCancel.Text = "Cancel"
        ' 
        ' diaSelectContacts
        ' 
        AcceptButton = btnOK
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        CancelButton = btnCancel
        ClientSize = New Size(991, 579)
        Controls.Add(grcSelectContacts)
        Controls.Add(pnlBottom)
        Controls.Add(RibbonControl1)
        IconOptions.Image = CType(resources.GetObject("diaSelectContacts.IconOptions.Image"), Image)
        Name = "diaSelectContacts"
        Ribbon = RibbonControl1
        StartPosition = FormStartPosition.CenterParent
        Text = "Select Contacts"
        CType(RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(grcSelectContacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dgvSelectContacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(pnlBottom, System.ComponentModel.ISupportInitialize).EndInit()
        pnlBottom.ResumeLayout(False)
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgContacts As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrContacts As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents grcSelectContacts As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvSelectContacts As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAddCoCnId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnFn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnEm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnPhMob As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pnlBottom As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNewContact As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colAddCoNu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDiaOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDiaCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
