<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmFileDirectory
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
        Me.components = New System.ComponentModel.Container()
        Dim EnvironmentSpecialFolderNode5 As DevExpress.XtraDialogs.FileExplorerExtensions.EnvironmentSpecialFolderNode = New DevExpress.XtraDialogs.FileExplorerExtensions.EnvironmentSpecialFolderNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFileDirectory))
        Dim NavigationBinding1 As DevExpress.XtraDialogs.NavigationBinding = New DevExpress.XtraDialogs.NavigationBinding()
        Dim NavigationBinding2 As DevExpress.XtraDialogs.NavigationBinding = New DevExpress.XtraDialogs.NavigationBinding()
        Dim NavigationBinding3 As DevExpress.XtraDialogs.NavigationBinding = New DevExpress.XtraDialogs.NavigationBinding()
        Dim NavigationBinding4 As DevExpress.XtraDialogs.NavigationBinding = New DevExpress.XtraDialogs.NavigationBinding()
        Dim EnvironmentSpecialFolderNode1 As DevExpress.XtraDialogs.FileExplorerExtensions.EnvironmentSpecialFolderNode = New DevExpress.XtraDialogs.FileExplorerExtensions.EnvironmentSpecialFolderNode()
        Me.TreeListExtension1 = New DevExpress.XtraDialogs.FileExplorerExtensions.TreeListExtension()
        Me.GridControlExtension1 = New DevExpress.XtraDialogs.FileExplorerExtensions.GridControlExtension()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BreadCrumbExtension1 = New DevExpress.XtraDialogs.FileExplorerExtensions.BreadCrumbExtension()
        Me.BreadCrumbEdit1 = New DevExpress.XtraEditors.BreadCrumbEdit()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnUp = New DevExpress.XtraBars.BarButtonItem()
        Me.btnHome = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGoBack = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgFileDirectory = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrFiles = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.FileExplorerAssistant1 = New DevExpress.XtraDialogs.FileExplorerAssistant(Me.components)
        Me.TreeListExtension2 = New DevExpress.XtraDialogs.FileExplorerExtensions.TreeListExtension()
        Me.SidePanel2 = New DevExpress.XtraEditors.SidePanel()
        CType(Me.TreeListExtension1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlExtension1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BreadCrumbExtension1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BreadCrumbEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileExplorerAssistant1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreeListExtension2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SidePanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TreeListExtension1
        '
        Me.TreeListExtension1.CurrentPath = "C:\Users\demo\OneDrive\Documents"
        Me.TreeListExtension1.IconSize = New System.Drawing.Size(16, 16)
        Me.TreeListExtension1.RootNodes.Add(EnvironmentSpecialFolderNode5)
        '
        'GridControlExtension1
        '
        Me.GridControlExtension1.Control = Me.GridControl1
        Me.GridControlExtension1.CurrentPath = "C:\Users\demo\OneDrive\Documents"
        Me.GridControlExtension1.IconSize = New System.Drawing.Size(16, 16)
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 194)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1069, 550)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'BreadCrumbExtension1
        '
        Me.BreadCrumbExtension1.Control = Me.BreadCrumbEdit1
        Me.BreadCrumbExtension1.CurrentPath = "C:\Users\demo\OneDrive\Documents"
        '
        'BreadCrumbEdit1
        '
        Me.BreadCrumbEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BreadCrumbEdit1.Location = New System.Drawing.Point(0, 3)
        Me.BreadCrumbEdit1.Name = "BreadCrumbEdit1"
        Me.BreadCrumbEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BreadCrumbEdit1.Size = New System.Drawing.Size(1069, 20)
        Me.BreadCrumbEdit1.TabIndex = 0
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnUp, Me.btnHome, Me.btnGoBack})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 4
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgFileDirectory})
        Me.RibbonControl.Size = New System.Drawing.Size(1069, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonControl.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnUp
        '
        Me.btnUp.Caption = "Up"
        Me.btnUp.Id = 1
        Me.btnUp.ImageOptions.SvgImage = CType(resources.GetObject("btnUp.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUp.Name = "btnUp"
        '
        'btnHome
        '
        Me.btnHome.Caption = "Home"
        Me.btnHome.Id = 2
        Me.btnHome.ImageOptions.SvgImage = CType(resources.GetObject("btnHome.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnHome.Name = "btnHome"
        '
        'btnGoBack
        '
        Me.btnGoBack.Caption = "Back"
        Me.btnGoBack.Id = 3
        Me.btnGoBack.ImageOptions.SvgImage = CType(resources.GetObject("btnGoBack.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnGoBack.Name = "btnGoBack"
        '
        'rpgFileDirectory
        '
        Me.rpgFileDirectory.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrFiles})
        Me.rpgFileDirectory.Name = "rpgFileDirectory"
        Me.rpgFileDirectory.Text = "Home"
        '
        'pgrFiles
        '
        Me.pgrFiles.ItemLinks.Add(Me.btnHome)
        Me.pgrFiles.ItemLinks.Add(Me.btnUp)
        Me.pgrFiles.ItemLinks.Add(Me.btnGoBack)
        Me.pgrFiles.MergeOrder = 0
        Me.pgrFiles.Name = "pgrFiles"
        Me.pgrFiles.Text = "Home"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 744)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1069, 22)
        '
        'FileExplorerAssistant1
        '
        Me.FileExplorerAssistant1.Extensions.Add(Me.BreadCrumbExtension1)
        Me.FileExplorerAssistant1.Extensions.Add(Me.TreeListExtension1)
        Me.FileExplorerAssistant1.Extensions.Add(Me.GridControlExtension1)
        Me.FileExplorerAssistant1.Extensions.Add(Me.TreeListExtension2)
        Me.FileExplorerAssistant1.Form = Me
        NavigationBinding1.Source = CType(Me.TreeListExtension1, DevExpress.XtraDialogs.INavigationBindingSource)
        NavigationBinding1.Target = CType(Me.GridControlExtension1, DevExpress.XtraDialogs.INavigationBindingTarget)
        NavigationBinding2.Source = CType(Me.GridControlExtension1, DevExpress.XtraDialogs.INavigationBindingSource)
        NavigationBinding2.Target = CType(Me.TreeListExtension1, DevExpress.XtraDialogs.INavigationBindingTarget)
        NavigationBinding3.Source = CType(Me.BreadCrumbExtension1, DevExpress.XtraDialogs.INavigationBindingSource)
        NavigationBinding3.Target = CType(Me.GridControlExtension1, DevExpress.XtraDialogs.INavigationBindingTarget)
        NavigationBinding4.Source = CType(Me.GridControlExtension1, DevExpress.XtraDialogs.INavigationBindingSource)
        NavigationBinding4.Target = CType(Me.BreadCrumbExtension1, DevExpress.XtraDialogs.INavigationBindingTarget)
        Me.FileExplorerAssistant1.NavigationBindings.Add(NavigationBinding1)
        Me.FileExplorerAssistant1.NavigationBindings.Add(NavigationBinding2)
        Me.FileExplorerAssistant1.NavigationBindings.Add(NavigationBinding3)
        Me.FileExplorerAssistant1.NavigationBindings.Add(NavigationBinding4)
        '
        'TreeListExtension2
        '
        Me.TreeListExtension2.CurrentPath = "C:\Users\demo\OneDrive\Documents"
        Me.TreeListExtension2.IconSize = New System.Drawing.Size(16, 16)
        Me.TreeListExtension2.RootNodes.Add(EnvironmentSpecialFolderNode1)
        '
        'SidePanel2
        '
        Me.SidePanel2.AllowResize = False
        Me.SidePanel2.Controls.Add(Me.BreadCrumbEdit1)
        Me.SidePanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SidePanel2.Location = New System.Drawing.Point(0, 168)
        Me.SidePanel2.Name = "SidePanel2"
        Me.SidePanel2.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.SidePanel2.Size = New System.Drawing.Size(1069, 26)
        Me.SidePanel2.TabIndex = 3
        '
        'frmFileDirectory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1069, 766)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.SidePanel2)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmFileDirectory.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "frmFileDirectory"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmFileDirectory"
        CType(Me.TreeListExtension1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlExtension1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BreadCrumbExtension1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BreadCrumbEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileExplorerAssistant1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreeListExtension2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SidePanel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgFileDirectory As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrFiles As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents btnUp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnHome As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FileExplorerAssistant1 As DevExpress.XtraDialogs.FileExplorerAssistant
    Friend WithEvents BreadCrumbExtension1 As DevExpress.XtraDialogs.FileExplorerExtensions.BreadCrumbExtension
    Friend WithEvents BreadCrumbEdit1 As DevExpress.XtraEditors.BreadCrumbEdit
    Friend WithEvents TreeListExtension1 As DevExpress.XtraDialogs.FileExplorerExtensions.TreeListExtension
    Friend WithEvents GridControlExtension1 As DevExpress.XtraDialogs.FileExplorerExtensions.GridControlExtension
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SidePanel2 As DevExpress.XtraEditors.SidePanel
    Friend WithEvents btnGoBack As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TreeListExtension2 As DevExpress.XtraDialogs.FileExplorerExtensions.TreeListExtension
End Class
