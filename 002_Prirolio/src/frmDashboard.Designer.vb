<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDashboard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDashboard))
        Me.dbvMaster = New DevExpress.DashboardWin.DashboardViewer(Me.components)
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnRefreshData = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportPdf = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDashboards = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        CType(Me.dbvMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dbvMaster
        '
        Me.dbvMaster.AsyncMode = True
        Me.dbvMaster.DataSourceOptions.ObjectDataSourceLoadingBehavior = DevExpress.DataAccess.DocumentLoadingBehavior.LoadAsIs
        Me.dbvMaster.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dbvMaster.Location = New System.Drawing.Point(0, 168)
        Me.dbvMaster.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.dbvMaster.Name = "dbvMaster"
        Me.dbvMaster.Size = New System.Drawing.Size(1011, 386)
        Me.dbvMaster.TabIndex = 2
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnRefreshData, Me.btnExportPdf})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonControl1.MaxItemId = 4
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.btnRefreshData)
        Me.RibbonControl1.Size = New System.Drawing.Size(1011, 168)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'btnRefreshData
        '
        Me.btnRefreshData.Caption = "Refresh Data"
        Me.btnRefreshData.Id = 2
        Me.btnRefreshData.ImageOptions.SvgImage = CType(resources.GetObject("btnRefreshData.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefreshData.Name = "btnRefreshData"
        '
        'btnExportPdf
        '
        Me.btnExportPdf.Caption = "Export Pdf"
        Me.btnExportPdf.Id = 3
        Me.btnExportPdf.ImageOptions.SvgImage = CType(resources.GetObject("btnExportPdf.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnExportPdf.Name = "btnExportPdf"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDashboards})
        Me.RibbonPage1.MergeOrder = 0
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Home"
        '
        'pgrDashboards
        '
        Me.pgrDashboards.ItemLinks.Add(Me.btnRefreshData)
        Me.pgrDashboards.ItemLinks.Add(Me.btnExportPdf)
        Me.pgrDashboards.MergeOrder = 0
        Me.pgrDashboards.Name = "pgrDashboards"
        Me.pgrDashboards.Text = "Dashboard Tools"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 554)
        Me.RibbonStatusBar1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1011, 24)
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'frmDashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1011, 578)
        Me.Controls.Add(Me.dbvMaster)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.IconOptions.Image = CType(resources.GetObject("frmDashboard.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "frmDashboard"
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Dashboard"
        CType(Me.dbvMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dbvMaster As DevExpress.DashboardWin.DashboardViewer
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrDashboards As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnRefreshData As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportPdf As DevExpress.XtraBars.BarButtonItem
End Class
