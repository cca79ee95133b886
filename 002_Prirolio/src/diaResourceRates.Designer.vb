<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class diaResourceRates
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaResourceRates))
        RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        btnSaveAndClose = New DevExpress.XtraBars.BarButtonItem()
        btnCancel = New DevExpress.XtraBars.BarButtonItem()
        RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        grcResourceRates = New DevExpress.XtraGrid.GridControl()
        dgvResourceRates = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(grcResourceRates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvResourceRates, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' RibbonControl
        ' 
        RibbonControl.ExpandCollapseItem.Id = 0
        RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {RibbonControl.ExpandCollapseItem, btnSaveAndClose, btnCancel})
        RibbonControl.Location = New Point(0, 0)
        RibbonControl.Margin = New Padding(4, 2, 4, 2)
        RibbonControl.MaxItemId = 3
        RibbonControl.Name = "RibbonControl"
        RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {RibbonPage1})
        RibbonControl.Size = New Size(1498, 168)
        RibbonControl.StatusBar = RibbonStatusBar
        ' 
        ' btnSaveAndClose
        ' 
        btnSaveAndClose.Caption = "Save and Close"
        btnSaveAndClose.Id = 1
        btnSaveAndClose.ImageOptions.SvgImage = CType(resources.GetObject("btnSaveAndClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnSaveAndClose.Name = "btnSaveAndClose"
        ' 
        ' btnCancel
        ' 
        btnCancel.Caption = "Cancel"
        btnCancel.Id = 2
        btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnCancel.Name = "btnCancel"
        ' 
        ' RibbonPage1
        ' 
        RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroup1})
        RibbonPage1.Name = "RibbonPage1"
        RibbonPage1.Text = "Home"
        ' 
        ' RibbonPageGroup1
        ' 
        RibbonPageGroup1.ItemLinks.Add(btnSaveAndClose)
        RibbonPageGroup1.ItemLinks.Add(btnCancel)
        RibbonPageGroup1.Name = "RibbonPageGroup1"
        RibbonPageGroup1.Text = "Resource Rates"
        ' 
        ' RibbonStatusBar
        ' 
        RibbonStatusBar.Location = New Point(0, 633)
        RibbonStatusBar.Margin = New Padding(4, 2, 4, 2)
        RibbonStatusBar.Name = "RibbonStatusBar"
        RibbonStatusBar.Ribbon = RibbonControl
        RibbonStatusBar.Size = New Size(1498, 22)
        ' 
        ' grcResourceRates
        ' 
        grcResourceRates.Dock = DockStyle.Fill
        grcResourceRates.EmbeddedNavigator.Margin = New Padding(4, 2, 4, 2)
        grcResourceRates.Location = New Point(0, 168)
        grcResourceRates.MainView = dgvResourceRates
        grcResourceRates.Margin = New Padding(4, 2, 4, 2)
        grcResourceRates.MenuManager = RibbonControl
        grcResourceRates.Name = "grcResourceRates"
        grcResourceRates.Size = New Size(1498, 465)
        grcResourceRates.TabIndex = 2
        grcResourceRates.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvResourceRates})
        ' 
        ' dgvResourceRates
        ' 
        dgvResourceRates.GridControl = grcResourceRates
        dgvResourceRates.Name = "dgvResourceRates"
        ' 
        ' diaResourceRates
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1498, 655)
        Controls.Add(grcResourceRates)
        Controls.Add(RibbonControl)
        Controls.Add(RibbonStatusBar)
        IconOptions.Image = CType(resources.GetObject("diaResourceRates.IconOptions.Image"), Image)
        Margin = New Padding(4, 2, 4, 2)
        Name = "diaResourceRates"
        Ribbon = RibbonControl
        StartPosition = FormStartPosition.CenterParent
        StatusBar = RibbonStatusBar
        Text = "Resource Rates"
        CType(RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(grcResourceRates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dgvResourceRates, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcResourceRates As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvResourceRates As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnSaveAndClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
End Class
