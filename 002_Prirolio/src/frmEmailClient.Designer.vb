<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmEmailClient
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
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmEmailClient))
        RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        btnEmailSend = New DevExpress.XtraBars.BarButtonItem()
        btnAttach = New DevExpress.XtraBars.BarButtonItem()
        btnDelete = New DevExpress.XtraBars.BarButtonItem()
        RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrEmail = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrContacts = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pnlEmailInfo = New DevExpress.XtraEditors.PanelControl()
        txtEmailSubject = New DevExpress.XtraEditors.TextEdit()
        grcEmailTo = New DevExpress.XtraGrid.GridControl()
        dgvEmailTo = New DevExpress.XtraGrid.Views.Grid.GridView()
        colEmailTo = New DevExpress.XtraGrid.Columns.GridColumn()
        btnEmailAttach = New DevExpress.XtraEditors.SimpleButton()
        grcEmailCc = New DevExpress.XtraGrid.GridControl()
        dgvEmailCc = New DevExpress.XtraGrid.Views.Grid.GridView()
        colEmailCc = New DevExpress.XtraGrid.Columns.GridColumn()
        grcAttachments = New DevExpress.XtraGrid.GridControl()
        dgvAttachments = New DevExpress.XtraGrid.Views.Grid.GridView()
        colAttachment = New DevExpress.XtraGrid.Columns.GridColumn()
        btnEmailCc = New DevExpress.XtraEditors.SimpleButton()
        btnEmailTo = New DevExpress.XtraEditors.SimpleButton()
        LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(components)
        popContacts = New DevExpress.XtraBars.PopupMenu(components)
        txtEmailBody = New DevExpress.XtraRichEdit.RichEditControl()
        CType(RibbonControl1, ComponentModel.ISupportInitialize).BeginInit()
        CType(pnlEmailInfo, ComponentModel.ISupportInitialize).BeginInit()
        pnlEmailInfo.SuspendLayout()
        CType(txtEmailSubject.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(grcEmailTo, ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvEmailTo, ComponentModel.ISupportInitialize).BeginInit()
        CType(grcEmailCc, ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvEmailCc, ComponentModel.ISupportInitialize).BeginInit()
        CType(grcAttachments, ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvAttachments, ComponentModel.ISupportInitialize).BeginInit()
        CType(popContacts, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' RibbonControl1
        ' 
        RibbonControl1.AllowMinimizeRibbon = False
        RibbonControl1.ExpandCollapseItem.Id = 0
        RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {RibbonControl1.ExpandCollapseItem, btnEmailSend, btnAttach, btnDelete})
        RibbonControl1.Location = New Point(0, 0)
        RibbonControl1.MaxItemId = 4
        RibbonControl1.Name = "RibbonControl1"
        RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {RibbonPage1})
        RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        RibbonControl1.Size = New Size(1406, 209)
        ' 
        ' btnEmailSend
        ' 
        btnEmailSend.Caption = "Send"
        btnEmailSend.Id = 1
        btnEmailSend.ImageOptions.SvgImage = CType(resources.GetObject("btnEmailSend.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnEmailSend.Name = "btnEmailSend"
        ' 
        ' btnAttach
        ' 
        btnAttach.Caption = "Attach"
        btnAttach.Id = 2
        btnAttach.ImageOptions.SvgImage = CType(resources.GetObject("btnAttach.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnAttach.Name = "btnAttach"
        ' 
        ' btnDelete
        ' 
        btnDelete.Caption = "Delete"
        btnDelete.Id = 3
        btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDelete.Name = "btnDelete"
        ' 
        ' RibbonPage1
        ' 
        RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrEmail, pgrContacts})
        RibbonPage1.Name = "RibbonPage1"
        RibbonPage1.Text = "Home"
        ' 
        ' pgrEmail
        ' 
        pgrEmail.ItemLinks.Add(btnEmailSend)
        pgrEmail.ItemLinks.Add(btnAttach)
        pgrEmail.Name = "pgrEmail"
        pgrEmail.Text = "Email"
        ' 
        ' pgrContacts
        ' 
        pgrContacts.ItemLinks.Add(btnDelete)
        pgrContacts.Name = "pgrContacts"
        pgrContacts.Text = "Contacts"
        ' 
        ' RibbonPage2
        ' 
        RibbonPage2.Name = "RibbonPage2"
        RibbonPage2.Text = "RibbonPage2"
        ' 
        ' pnlEmailInfo
        ' 
        pnlEmailInfo.Controls.Add(txtEmailSubject)
        pnlEmailInfo.Controls.Add(grcEmailTo)
        pnlEmailInfo.Controls.Add(btnEmailAttach)
        pnlEmailInfo.Controls.Add(grcEmailCc)
        pnlEmailInfo.Controls.Add(grcAttachments)
        pnlEmailInfo.Controls.Add(btnEmailCc)
        pnlEmailInfo.Controls.Add(btnEmailTo)
        pnlEmailInfo.Controls.Add(LabelControl3)
        pnlEmailInfo.Dock = DockStyle.Top
        pnlEmailInfo.Location = New Point(0, 209)
        pnlEmailInfo.Name = "pnlEmailInfo"
        pnlEmailInfo.Size = New Size(1406, 138)
        pnlEmailInfo.TabIndex = 2
        ' 
        ' txtEmailSubject
        ' 
        txtEmailSubject.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        txtEmailSubject.Location = New Point(93, 106)
        txtEmailSubject.MenuManager = RibbonControl1
        txtEmailSubject.Name = "txtEmailSubject"
        txtEmailSubject.Size = New Size(862, 30)
        txtEmailSubject.TabIndex = 13
        ' 
        ' grcEmailTo
        ' 
        grcEmailTo.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        grcEmailTo.Location = New Point(93, 6)
        grcEmailTo.MainView = dgvEmailTo
        grcEmailTo.MenuManager = RibbonControl1
        grcEmailTo.Name = "grcEmailTo"
        grcEmailTo.Size = New Size(405, 92)
        grcEmailTo.TabIndex = 12
        grcEmailTo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvEmailTo})
        ' 
        ' dgvEmailTo
        ' 
        dgvEmailTo.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colEmailTo})
        dgvEmailTo.GridControl = grcEmailTo
        dgvEmailTo.Name = "dgvEmailTo"
        dgvEmailTo.OptionsView.ShowGroupPanel = False
        ' 
        ' colEmailTo
        ' 
        colEmailTo.Caption = "To:"
        colEmailTo.FieldName = "Email"
        colEmailTo.Name = "colEmailTo"
        colEmailTo.Visible = True
        colEmailTo.VisibleIndex = 0
        ' 
        ' btnEmailAttach
        ' 
        btnEmailAttach.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        btnEmailAttach.Location = New Point(961, 6)
        btnEmailAttach.Name = "btnEmailAttach"
        btnEmailAttach.Size = New Size(75, 23)
        btnEmailAttach.TabIndex = 11
        btnEmailAttach.Text = "Attach"
        ' 
        ' grcEmailCc
        ' 
        grcEmailCc.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        grcEmailCc.Location = New Point(585, 6)
        grcEmailCc.MainView = dgvEmailCc
        grcEmailCc.MenuManager = RibbonControl1
        grcEmailCc.Name = "grcEmailCc"
        grcEmailCc.Size = New Size(370, 92)
        grcEmailCc.TabIndex = 9
        grcEmailCc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvEmailCc})
        ' 
        ' dgvEmailCc
        ' 
        dgvEmailCc.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colEmailCc})
        dgvEmailCc.GridControl = grcEmailCc
        dgvEmailCc.Name = "dgvEmailCc"
        dgvEmailCc.OptionsView.ShowGroupPanel = False
        ' 
        ' colEmailCc
        ' 
        colEmailCc.Caption = "CC:"
        colEmailCc.FieldName = "Email"
        colEmailCc.Name = "colEmailCc"
        colEmailCc.Visible = True
        colEmailCc.VisibleIndex = 0
        ' 
        ' grcAttachments
        ' 
        grcAttachments.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        grcAttachments.Location = New Point(1042, 6)
        grcAttachments.MainView = dgvAttachments
        grcAttachments.MenuManager = RibbonControl1
        grcAttachments.Name = "grcAttachments"
        grcAttachments.Size = New Size(353, 122)
        grcAttachments.TabIndex = 8
        grcAttachments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvAttachments})
        ' 
        ' dgvAttachments
        ' 
        dgvAttachments.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colAttachment})
        dgvAttachments.GridControl = grcAttachments
        dgvAttachments.Name = "dgvAttachments"
        dgvAttachments.OptionsView.ShowGroupPanel = False
        ' 
        ' colAttachment
        ' 
        colAttachment.Caption = "Attachments"
        colAttachment.FieldName = "fileName"
        colAttachment.Name = "colAttachment"
        colAttachment.Visible = True
        colAttachment.VisibleIndex = 0
        ' 
        ' btnEmailCc
        ' 
        btnEmailCc.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        btnEmailCc.Location = New Point(504, 6)
        btnEmailCc.Name = "btnEmailCc"
        btnEmailCc.Size = New Size(75, 23)
        btnEmailCc.TabIndex = 4
        btnEmailCc.Text = "Cc:"
        ' 
        ' btnEmailTo
        ' 
        btnEmailTo.Location = New Point(12, 6)
        btnEmailTo.Name = "btnEmailTo"
        btnEmailTo.Size = New Size(75, 23)
        btnEmailTo.TabIndex = 3
        btnEmailTo.Text = "To:"
        ' 
        ' LabelControl3
        ' 
        LabelControl3.Appearance.Options.UseTextOptions = True
        LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl3.Location = New Point(5, 102)
        LabelControl3.Name = "LabelControl3"
        LabelControl3.Size = New Size(75, 30)
        LabelControl3.TabIndex = 2
        LabelControl3.Text = "Subject:"
        ' 
        ' SqlDataSource1
        ' 
        SqlDataSource1.Name = "SqlDataSource1"
        ' 
        ' popContacts
        ' 
        popContacts.ItemLinks.Add(btnDelete)
        popContacts.Name = "popContacts"
        popContacts.Ribbon = RibbonControl1
        ' 
        ' txtEmailBody
        ' 
        txtEmailBody.Dock = DockStyle.Fill
        txtEmailBody.Location = New Point(0, 347)
        txtEmailBody.MenuManager = RibbonControl1
        txtEmailBody.Name = "txtEmailBody"
        txtEmailBody.Options.DocumentSaveOptions.CurrentFormat = DevExpress.XtraRichEdit.DocumentFormat.PlainText
        txtEmailBody.Options.HorizontalRuler.ShowTabs = False
        txtEmailBody.Options.HorizontalRuler.Visibility = DevExpress.XtraRichEdit.RichEditRulerVisibility.Hidden
        txtEmailBody.Options.VerticalRuler.Visibility = DevExpress.XtraRichEdit.RichEditRulerVisibility.Hidden
        txtEmailBody.Size = New Size(1406, 213)
        txtEmailBody.TabIndex = 5
        txtEmailBody.Text = "RichEditControl1"
        ' 
        ' frmEmailClient
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1406, 560)
        Controls.Add(txtEmailBody)
        Controls.Add(pnlEmailInfo)
        Controls.Add(RibbonControl1)
        IconOptions.Image = CType(resources.GetObject("frmEmailClient.IconOptions.Image"), Image)
        MinimumSize = New Size(1400, 500)
        Name = "frmEmailClient"
        Ribbon = RibbonControl1
        StartPosition = FormStartPosition.CenterParent
        Text = "Email"
        CType(RibbonControl1, ComponentModel.ISupportInitialize).EndInit()
        CType(pnlEmailInfo, ComponentModel.ISupportInitialize).EndInit()
        pnlEmailInfo.ResumeLayout(False)
        CType(txtEmailSubject.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(grcEmailTo, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvEmailTo, ComponentModel.ISupportInitialize).EndInit()
        CType(grcEmailCc, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvEmailCc, ComponentModel.ISupportInitialize).EndInit()
        CType(grcAttachments, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvAttachments, ComponentModel.ISupportInitialize).EndInit()
        CType(popContacts, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrEmail As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pnlEmailInfo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnEmailCc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEmailTo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEmailSend As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAttach As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents grcAttachments As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvAttachments As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAttachment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grcEmailTo As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvEmailTo As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnEmailAttach As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grcEmailCc As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvEmailCc As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtEmailSubject As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colEmailTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmailCc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrContacts As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents popContacts As DevExpress.XtraBars.PopupMenu
    Friend WithEvents txtEmailBody As DevExpress.XtraRichEdit.RichEditControl
End Class
