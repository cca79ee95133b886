<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmLocations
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
        RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        ImageLayer1 = New DevExpress.XtraMap.ImageLayer()
        OpenStreetMapDataProvider1 = New DevExpress.XtraMap.OpenStreetMapDataProvider()
        map = New DevExpress.XtraMap.MapControl()
        CType(RibbonControl, ComponentModel.ISupportInitialize).BeginInit()
        CType(map, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' RibbonControl
        ' 
        RibbonControl.EmptyAreaImageOptions.ImagePadding = New Padding(35, 37, 35, 37)
        RibbonControl.ExpandCollapseItem.Id = 0
        RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {RibbonControl.ExpandCollapseItem})
        RibbonControl.Location = New Point(0, 0)
        RibbonControl.Margin = New Padding(4)
        RibbonControl.MaxItemId = 1
        RibbonControl.Name = "RibbonControl"
        RibbonControl.OptionsMenuMinWidth = 385
        RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {RibbonPage1})
        RibbonControl.Size = New Size(998, 168)
        RibbonControl.StatusBar = RibbonStatusBar
        ' 
        ' RibbonPage1
        ' 
        RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroup1})
        RibbonPage1.Name = "RibbonPage1"
        RibbonPage1.Text = "RibbonPage1"
        ' 
        ' RibbonPageGroup1
        ' 
        RibbonPageGroup1.Name = "RibbonPageGroup1"
        RibbonPageGroup1.Text = "RibbonPageGroup1"
        ' 
        ' RibbonStatusBar
        ' 
        RibbonStatusBar.Location = New Point(0, 750)
        RibbonStatusBar.Margin = New Padding(4)
        RibbonStatusBar.Name = "RibbonStatusBar"
        RibbonStatusBar.Ribbon = RibbonControl
        RibbonStatusBar.Size = New Size(998, 22)
        ' 
        ' OpenStreetMapDataProvider1
        ' 
        OpenStreetMapDataProvider1.Kind = CType(10, DevExpress.XtraMap.OpenStreetMapKind)
        OpenStreetMapDataProvider1.TileUriTemplate = "https://{0}.tile.INSERT_SERVER_NAME.com/{1}/{2}/{3}.png"
        ' 
        ' map
        ' 
        map.Dock = DockStyle.Fill
        map.Location = New Point(0, 168)
        map.Name = "map"
        map.Size = New Size(998, 582)
        map.TabIndex = 5
        ' 
        ' frmLocations
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(998, 772)
        Controls.Add(map)
        Controls.Add(RibbonControl)
        Controls.Add(RibbonStatusBar)
        Margin = New Padding(4)
        Name = "frmLocations"
        Ribbon = RibbonControl
        StatusBar = RibbonStatusBar
        Text = "frmLocations"
        CType(RibbonControl, ComponentModel.ISupportInitialize).EndInit()
        CType(map, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ImageLayer1 As DevExpress.XtraMap.ImageLayer
    Friend WithEvents OpenStreetMapDataProvider1 As DevExpress.XtraMap.OpenStreetMapDataProvider
    Friend WithEvents map As DevExpress.XtraMap.MapControl
End Class
