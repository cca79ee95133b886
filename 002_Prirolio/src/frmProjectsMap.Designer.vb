<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProjectsMap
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
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmProjectsMap))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.AzureMapDataProvider1 = New DevExpress.XtraMap.AzureMapDataProvider()
        Me.ImageLayer2 = New DevExpress.XtraMap.ImageLayer()
        Me.MapControl1 = New DevExpress.XtraMap.MapControl()
        Me.AzureMapDataProvider2 = New DevExpress.XtraMap.AzureMapDataProvider()
        Me.ImageLayer1 = New DevExpress.XtraMap.ImageLayer()
        CType(Me.RibbonControl, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MapControl1, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem})
        Me.RibbonControl.Location = New Point(0, 0)
        Me.RibbonControl.Margin = New Padding(4, 2, 4, 2)
        Me.RibbonControl.MaxItemId = 1
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New Size(1718, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Home"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Map Tools"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New Point(0, 1007)
        Me.RibbonStatusBar.Margin = New Padding(4, 2, 4, 2)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New Size(1718, 22)
        '
        'MapControl1
        '
        Me.MapControl1.Dock = DockStyle.Fill
        Me.MapControl1.Layers.Add(Me.ImageLayer1)
        Me.MapControl1.Location = New Point(0, 168)
        Me.MapControl1.Name = "MapControl1"
        Me.MapControl1.NavigationPanelOptions.CoordinatesStyle.Font = New Drawing.Font("Tahoma", 8.25!)
        Me.MapControl1.NavigationPanelOptions.ScaleStyle.Font = New Drawing.Font("Tahoma", 8.25!)
        Me.MapControl1.Size = New Size(1718, 839)
        Me.MapControl1.TabIndex = 5
        '
        'ImageLayer1
        '
        Me.ImageLayer1.DataProvider = Me.AzureMapDataProvider2
        '
        'frmProjectsMap
        '
        Me.AutoScaleDimensions = New SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(1718, 1029)
        Me.Controls.Add(Me.MapControl1)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmProjectsMap.IconOptions.Image"), Drawing.Image)
        Me.Margin = New Padding(4, 2, 4, 2)
        Me.Name = "frmProjectsMap"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmProjectsMap"
        CType(Me.RibbonControl, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MapControl1, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents AzureMapDataProvider1 As DevExpress.XtraMap.AzureMapDataProvider
    Friend WithEvents ImageLayer2 As DevExpress.XtraMap.ImageLayer
    Friend WithEvents MapControl1 As DevExpress.XtraMap.MapControl
    Friend WithEvents ImageLayer1 As DevExpress.XtraMap.ImageLayer
    Friend WithEvents AzureMapDataProvider2 As DevExpress.XtraMap.AzureMapDataProvider
End Class
