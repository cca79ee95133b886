<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContacts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContacts))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnCreateResource = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSendEmail = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrContacts = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcContacts = New DevExpress.XtraGrid.GridControl()
        Me.dgvContacts = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAddCoCnId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddEmpId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnFn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnLn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoNu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnEm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnPhMob = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnPhDirect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnTi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnInAct = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnPhFax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnSupv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceTracking = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnCreateResource, Me.btnSendEmail})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 3
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl.Size = New System.Drawing.Size(981, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnCreateResource
        '
        Me.btnCreateResource.Caption = "Create Resource"
        Me.btnCreateResource.Id = 1
        Me.btnCreateResource.ImageOptions.SvgImage = CType(resources.GetObject("btnCreateResource.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCreateResource.Name = "btnCreateResource"
        '
        'btnSendEmail
        '
        Me.btnSendEmail.Caption = "Send Email"
        Me.btnSendEmail.Id = 2
        Me.btnSendEmail.ImageOptions.SvgImage = CType(resources.GetObject("btnSendEmail.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSendEmail.Name = "btnSendEmail"
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrContacts})
        Me.rpgHome.MergeOrder = 0
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'pgrContacts
        '
        Me.pgrContacts.ItemLinks.Add(Me.btnSendEmail)
        Me.pgrContacts.ItemLinks.Add(Me.btnCreateResource)
        Me.pgrContacts.MergeOrder = 0
        Me.pgrContacts.Name = "pgrContacts"
        Me.pgrContacts.Text = "Contacts"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 520)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(981, 22)
        '
        'grcContacts
        '
        Me.grcContacts.DataMember = "Query"
        Me.grcContacts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcContacts.Location = New System.Drawing.Point(0, 168)
        Me.grcContacts.MainView = Me.dgvContacts
        Me.grcContacts.MenuManager = Me.RibbonControl
        Me.grcContacts.Name = "grcContacts"
        Me.grcContacts.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grcContacts.Size = New System.Drawing.Size(981, 352)
        Me.grcContacts.TabIndex = 2
        Me.grcContacts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvContacts})
        '
        'dgvContacts
        '
        Me.dgvContacts.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAddCoCnId, Me.colAddEmpId, Me.colAddCnFn, Me.colAddCnLn, Me.colAddCoNu, Me.colAddCnEm, Me.colAddCnPhMob, Me.colAddCnPhDirect, Me.colAddCnTi, Me.colAddCnNo, Me.colAlvariaUser, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa, Me.colAddCnInAct, Me.colAddCnPhFax, Me.colAddCnSupv, Me.colResourceId, Me.colResourceTracking})
        Me.dgvContacts.GridControl = Me.grcContacts
        Me.dgvContacts.Name = "dgvContacts"
        Me.dgvContacts.OptionsFind.AlwaysVisible = True
        Me.dgvContacts.OptionsView.ColumnAutoWidth = False
        Me.dgvContacts.OptionsView.ShowGroupPanel = False
        '
        'colAddCoCnId
        '
        Me.colAddCoCnId.Caption = "Contact Id"
        Me.colAddCoCnId.FieldName = "AddCoCnId"
        Me.colAddCoCnId.Name = "colAddCoCnId"
        Me.colAddCoCnId.OptionsColumn.ReadOnly = True
        Me.colAddCoCnId.Width = 118
        '
        'colAddEmpId
        '
        Me.colAddEmpId.Caption = "Employee Id"
        Me.colAddEmpId.FieldName = "AddEmpId"
        Me.colAddEmpId.Name = "colAddEmpId"
        Me.colAddEmpId.OptionsColumn.ReadOnly = True
        Me.colAddEmpId.Tag = "1"
        '
        'colAddCnFn
        '
        Me.colAddCnFn.Caption = "First Name"
        Me.colAddCnFn.FieldName = "AddCnFn"
        Me.colAddCnFn.Name = "colAddCnFn"
        Me.colAddCnFn.Visible = True
        Me.colAddCnFn.VisibleIndex = 0
        Me.colAddCnFn.Width = 179
        '
        'colAddCnLn
        '
        Me.colAddCnLn.Caption = "Last Name"
        Me.colAddCnLn.FieldName = "AddCnLn"
        Me.colAddCnLn.Name = "colAddCnLn"
        Me.colAddCnLn.Visible = True
        Me.colAddCnLn.VisibleIndex = 1
        Me.colAddCnLn.Width = 192
        '
        'colAddCoNu
        '
        Me.colAddCoNu.Caption = "Company"
        Me.colAddCoNu.FieldName = "AddCoNu"
        Me.colAddCoNu.Name = "colAddCoNu"
        Me.colAddCoNu.OptionsColumn.ReadOnly = True
        Me.colAddCoNu.Visible = True
        Me.colAddCoNu.VisibleIndex = 2
        Me.colAddCoNu.Width = 185
        '
        'colAddCnEm
        '
        Me.colAddCnEm.Caption = "Email"
        Me.colAddCnEm.FieldName = "AddCnEm"
        Me.colAddCnEm.Name = "colAddCnEm"
        Me.colAddCnEm.Visible = True
        Me.colAddCnEm.VisibleIndex = 3
        Me.colAddCnEm.Width = 221
        '
        'colAddCnPhMob
        '
        Me.colAddCnPhMob.Caption = "Mobile Phone"
        Me.colAddCnPhMob.FieldName = "AddCnPhMob"
        Me.colAddCnPhMob.Name = "colAddCnPhMob"
        Me.colAddCnPhMob.Visible = True
        Me.colAddCnPhMob.VisibleIndex = 4
        Me.colAddCnPhMob.Width = 144
        '
        'colAddCnPhDirect
        '
        Me.colAddCnPhDirect.Caption = "Direct Phone"
        Me.colAddCnPhDirect.FieldName = "AddCnPhDirect"
        Me.colAddCnPhDirect.Name = "colAddCnPhDirect"
        Me.colAddCnPhDirect.Visible = True
        Me.colAddCnPhDirect.VisibleIndex = 5
        Me.colAddCnPhDirect.Width = 151
        '
        'colAddCnTi
        '
        Me.colAddCnTi.Caption = "Title"
        Me.colAddCnTi.FieldName = "AddCnTi"
        Me.colAddCnTi.Name = "colAddCnTi"
        '
        'colAddCnNo
        '
        Me.colAddCnNo.Caption = "Notes"
        Me.colAddCnNo.FieldName = "AddCnNo"
        Me.colAddCnNo.Name = "colAddCnNo"
        Me.colAddCnNo.Visible = True
        Me.colAddCnNo.VisibleIndex = 6
        Me.colAddCnNo.Width = 394
        '
        'colAlvariaUser
        '
        Me.colAlvariaUser.Caption = "PriroLio User"
        Me.colAlvariaUser.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colAlvariaUser.FieldName = "AlvariaUser"
        Me.colAlvariaUser.Name = "colAlvariaUser"
        Me.colAlvariaUser.OptionsColumn.ReadOnly = True
        Me.colAlvariaUser.Tag = "1"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
        '
        'colAlvariaCrBy
        '
        Me.colAlvariaCrBy.Caption = "Created By"
        Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
        Me.colAlvariaCrBy.OptionsColumn.ReadOnly = True
        '
        'colAlvariaCrByDa
        '
        Me.colAlvariaCrByDa.Caption = "Created"
        Me.colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        Me.colAlvariaCrByDa.OptionsColumn.ReadOnly = True
        '
        'colAlvariaMoBy
        '
        Me.colAlvariaMoBy.Caption = "Modified"
        Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
        Me.colAlvariaMoBy.OptionsColumn.ReadOnly = True
        '
        'colAlvariaMoByDa
        '
        Me.colAlvariaMoByDa.Caption = "Modified By"
        Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        Me.colAlvariaMoByDa.OptionsColumn.ReadOnly = True
        '
        'colAddCnInAct
        '
        Me.colAddCnInAct.Caption = "In-active"
        Me.colAddCnInAct.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colAddCnInAct.FieldName = "AddCnInAct"
        Me.colAddCnInAct.Name = "colAddCnInAct"
        Me.colAddCnInAct.OptionsColumn.ReadOnly = True
        Me.colAddCnInAct.Tag = "1"
        '
        'colAddCnPhFax
        '
        Me.colAddCnPhFax.Caption = "Fax Direct"
        Me.colAddCnPhFax.FieldName = "AddCnPhFax"
        Me.colAddCnPhFax.Name = "colAddCnPhFax"
        '
        'colAddCnSupv
        '
        Me.colAddCnSupv.Caption = "Supervisor"
        Me.colAddCnSupv.FieldName = "AddCnSupv"
        Me.colAddCnSupv.Name = "colAddCnSupv"
        Me.colAddCnSupv.OptionsColumn.ReadOnly = True
        Me.colAddCnSupv.Tag = "1"
        '
        'colResourceId
        '
        Me.colResourceId.Caption = "Resource"
        Me.colResourceId.FieldName = "ResourceId"
        Me.colResourceId.Name = "colResourceId"
        Me.colResourceId.OptionsColumn.ReadOnly = True
        Me.colResourceId.Tag = "1"
        '
        'colResourceTracking
        '
        Me.colResourceTracking.Caption = "Resource Tracking"
        Me.colResourceTracking.FieldName = "ResourceTracking"
        Me.colResourceTracking.Name = "colResourceTracking"
        Me.colResourceTracking.OptionsColumn.ReadOnly = True
        Me.colResourceTracking.Tag = "1"
        '
        'frmContacts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(981, 542)
        Me.Controls.Add(Me.grcContacts)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmContacts.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "frmContacts"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmContacts"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcContacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvContacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrContacts As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcContacts As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvContacts As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAddCoCnId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddEmpId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoNu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnFn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnLn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnEm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnTi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnInAct As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnPhMob As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnPhDirect As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnPhFax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnSupv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceTracking As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnCreateResource As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSendEmail As DevExpress.XtraBars.BarButtonItem
End Class
