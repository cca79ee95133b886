<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmViewLogs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewLogs))
        RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        btnRefreshLog = New DevExpress.XtraBars.BarButtonItem()
        btnOpenLogFolder = New DevExpress.XtraBars.BarButtonItem()
        rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrHome = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        CType(RibbonControl1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' RibbonControl1
        ' 
        RibbonControl1.ExpandCollapseItem.Id = 0
        RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {RibbonControl1.ExpandCollapseItem, btnRefreshLog, btnOpenLogFolder})
        RibbonControl1.Location = New Point(0, 0)
        RibbonControl1.Margin = New Padding(4, 2, 4, 2)
        RibbonControl1.MaxItemId = 3
        RibbonControl1.Name = "RibbonControl1"
        RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {rpgHome})
        RibbonControl1.Size = New Size(1099, 168)
        RibbonControl1.StatusBar = RibbonStatusBar
        ' 
        ' btnRefreshLog
        ' 
        btnRefreshLog.Caption = "Refresh"
        btnRefreshLog.Id = 1
        btnRefreshLog.ImageOptions.SvgImage = CType(resources.GetObject("btnRefreshLog.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnRefreshLog.Name = "btnRefreshLog"
        ' 
        ' btnOpenLogFolder
        ' 
        btnOpenLogFolder.Caption = "Open Log Folder"
        btnOpenLogFolder.Id = 2
        btnOpenLogFolder.ImageOptions.SvgImage = CType(resources.GetObject("btnOpenLogFolder.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnOpenLogFolder.Name = "btnOpenLogFolder"
        ' 
        ' rpgHome
        ' 
        rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrHome})
        rpgHome.Name = "rpgHome"
        rpgHome.Text = "Home"
        ' 
        ' pgrHome
        ' 
        pgrHome.ItemLinks.Add(btnRefreshLog)
        pgrHome.ItemLinks.Add(btnOpenLogFolder)
        pgrHome.MergeOrder = 0
        pgrHome.Name = "pgrHome"
        pgrHome.Text = "Home"
        ' 
        ' RibbonStatusBar
        ' 
        RibbonStatusBar.Location = New Point(0, 701)
        RibbonStatusBar.Margin = New Padding(4, 2, 4, 2)
        RibbonStatusBar.Name = "RibbonStatusBar"
        RibbonStatusBar.Ribbon = RibbonControl1
        RibbonStatusBar.Size = New Size(1099, 22)
        ' 
        ' frmViewLogs
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1099, 723)
        Controls.Add(RibbonControl1)
        Controls.Add(RibbonStatusBar)
        IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P_32
        Margin = New Padding(4, 2, 4, 2)
        Name = "frmViewLogs"
        Ribbon = RibbonControl1
        StatusBar = RibbonStatusBar
        Text = "Application Logs"
        CType(RibbonControl1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrHome As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents btnRefreshLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOpenLogFolder As DevExpress.XtraBars.BarButtonItem
End Class
