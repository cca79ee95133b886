<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class diaGrid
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaGrid))
        PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        btnOK = New DevExpress.XtraEditors.SimpleButton()
        btnCancel = New DevExpress.XtraEditors.SimpleButton()
        RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        btnDiaOK = New DevExpress.XtraBars.BarButtonItem()
        btnDiaCancel = New DevExpress.XtraBars.BarButtonItem()
        rpgDialog = New DevExpress.XtraBars.Ribbon.RibbonPage()
        RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        dgvGrid = New DevExpress.XtraGrid.Views.Grid.GridView()
        grcDialog = New DevExpress.XtraGrid.GridControl()
        pgrAdmin = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        rpgAdmin = New DevExpress.XtraBars.Ribbon.RibbonPage()
        btnCreateStagingTable = New DevExpress.XtraBars.BarButtonItem()
        CType(PanelControl1, ComponentModel.ISupportInitialize).BeginInit()
        PanelControl1.SuspendLayout()
        CType(RibbonControl1, ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvGrid, ComponentModel.ISupportInitialize).BeginInit()
        CType(grcDialog, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PanelControl1
        ' 
        PanelControl1.Controls.Add(btnOK)
        PanelControl1.Controls.Add(btnCancel)
        PanelControl1.Location = New Point(0, 409)
        PanelControl1.Margin = New Padding(4, 2, 4, 2)
        PanelControl1.Name = "PanelControl1"
        PanelControl1.Size = New Size(1184, 31)
        PanelControl1.TabIndex = 1
        ' 
        ' btnOK
        ' 
        btnOK.Dock = DockStyle.Right
        btnOK.Location = New Point(1032, 2)
        btnOK.Margin = New Padding(4, 2, 4, 2)
        btnOK.Name = "btnOK"
        btnOK.Size = New Size(75, 27)
        btnOK.TabIndex = 0
        btnOK.Text = "OK"
        ' 
        ' btnCancel
        ' 
        btnCancel.DialogResult = DialogResult.Cancel
        btnCancel.Dock = DockStyle.Right
        btnCancel.Location = New Point(1107, 2)
        btnCancel.Margin = New Padding(4, 2, 4, 2)
        btnCancel.Name = "btnCancel"
        btnCancel.Size = New Size(75, 27)
        btnCancel.TabIndex = 1
        btnCancel.Text = "Cancel"
        ' 
        ' RibbonControl1
        ' 
        RibbonControl1.ExpandCollapseItem.Id = 0
        RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {RibbonControl1.ExpandCollapseItem, btnDiaOK, btnDiaCancel, btnCreateStagingTable})
        RibbonControl1.Location = New Point(0, 0)
        RibbonControl1.Margin = New Padding(4, 2, 4, 2)
        RibbonControl1.MaxItemId = 4
        RibbonControl1.Name = "RibbonControl1"
        RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {rpgDialog, rpgAdmin})
        RibbonControl1.Size = New Size(1693, 168)
        RibbonControl1.StatusBar = RibbonStatusBar1
        ' 
        ' btnDiaOK
        ' 
        btnDiaOK.Caption = "OK"
        btnDiaOK.Id = 1
        btnDiaOK.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaOK.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDiaOK.Name = "btnDiaOK"
        ' 
        ' btnDiaCancel
        ' 
        btnDiaCancel.Caption = "Cancel"
        btnDiaCancel.Id = 2
        btnDiaCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDiaCancel.Name = "btnDiaCancel"
        ' 
        ' rpgDialog
        ' 
        rpgDialog.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroup1})
        rpgDialog.Name = "rpgDialog"
        rpgDialog.Text = "Dialog"
        ' 
        ' RibbonPageGroup1
        ' 
        RibbonPageGroup1.ItemLinks.Add(btnDiaOK)
        RibbonPageGroup1.ItemLinks.Add(btnDiaCancel)
        RibbonPageGroup1.Name = "RibbonPageGroup1"
        RibbonPageGroup1.Text = "Dialog"
        ' 
        ' RibbonStatusBar1
        ' 
        RibbonStatusBar1.Location = New Point(0, 801)
        RibbonStatusBar1.Margin = New Padding(4, 2, 4, 2)
        RibbonStatusBar1.Name = "RibbonStatusBar1"
        RibbonStatusBar1.Ribbon = RibbonControl1
        RibbonStatusBar1.Size = New Size(1693, 24)
        ' 
        ' RibbonPage2
        ' 
        RibbonPage2.Name = "RibbonPage2"
        RibbonPage2.Text = "RibbonPage2"
        ' 
        ' dgvGrid
        ' 
        dgvGrid.GridControl = grcDialog
        dgvGrid.Name = "dgvGrid"
        dgvGrid.OptionsView.ColumnAutoWidth = False
        ' 
        ' grcDialog
        ' 
        grcDialog.Dock = DockStyle.Fill
        grcDialog.EmbeddedNavigator.Margin = New Padding(4, 2, 4, 2)
        grcDialog.Location = New Point(0, 168)
        grcDialog.MainView = dgvGrid
        grcDialog.Margin = New Padding(4, 2, 4, 2)
        grcDialog.Name = "grcDialog"
        grcDialog.Size = New Size(1693, 633)
        grcDialog.TabIndex = 0
        grcDialog.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvGrid})
        ' 
        ' pgrAdmin
        ' 
        pgrAdmin.ItemLinks.Add(btnCreateStagingTable)
        pgrAdmin.Name = "pgrAdmin"
        pgrAdmin.Text = "Admin"
        ' 
        ' rpgAdmin
        ' 
        rpgAdmin.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrAdmin})
        rpgAdmin.Name = "rpgAdmin"
        rpgAdmin.Text = "Admin"
        ' 
        ' btnCreateStagingTable
        ' 
        btnCreateStagingTable.Caption = "Create Staging Table"
        btnCreateStagingTable.Id = 3
        btnCreateStagingTable.ImageOptions.SvgImage = CType(resources.GetObject("btnCreateStagingTable.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnCreateStagingTable.Name = "btnCreateStagingTable"
        ' 
        ' diaGrid
        ' 
        AcceptButton = btnOK
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        CancelButton = btnCancel
        ClientSize = New Size(1693, 825)
        Controls.Add(grcDialog)
        Controls.Add(PanelControl1)
        Controls.Add(RibbonControl1)
        Controls.Add(RibbonStatusBar1)
        Font = New Font("Tahoma", 9.75F)
        IconOptions.Image = CType(resources.GetObject("diaGrid.IconOptions.Image"), Image)
        Margin = New Padding(4, 2, 4, 2)
        Name = "diaGrid"
        Ribbon = RibbonControl1
        StartPosition = FormStartPosition.CenterParent
        StatusBar = RibbonStatusBar1
        Text = "diaGrid"
        CType(PanelControl1, ComponentModel.ISupportInitialize).EndInit()
        PanelControl1.ResumeLayout(False)
        CType(RibbonControl1, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvGrid, ComponentModel.ISupportInitialize).EndInit()
        CType(grcDialog, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgDialog As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnDiaOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDiaCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents dgvGrid As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grcDialog As DevExpress.XtraGrid.GridControl
    Friend WithEvents btnCreateStagingTable As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgAdmin As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrAdmin As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
