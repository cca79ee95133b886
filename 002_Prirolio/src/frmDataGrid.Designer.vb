<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDataGrid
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
        grcData = New DevExpress.XtraGrid.GridControl()
        dgvData = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(grcData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvData, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' RibbonControl
        ' 
        RibbonControl.ExpandCollapseItem.Id = 0
        RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {RibbonControl.ExpandCollapseItem})
        RibbonControl.Location = New Point(0, 0)
        RibbonControl.MaxItemId = 1
        RibbonControl.Name = "RibbonControl"
        RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {RibbonPage1})
        RibbonControl.Size = New Size(1374, 168)
        RibbonControl.StatusBar = RibbonStatusBar
        ' 
        ' RibbonPage1
        ' 
        RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroup1})
        RibbonPage1.Name = "RibbonPage1"
        RibbonPage1.Text = "Home"
        ' 
        ' RibbonPageGroup1
        ' 
        RibbonPageGroup1.Name = "RibbonPageGroup1"
        RibbonPageGroup1.Text = "Data Grid"
        ' 
        ' RibbonStatusBar
        ' 
        RibbonStatusBar.Location = New Point(0, 865)
        RibbonStatusBar.Name = "RibbonStatusBar"
        RibbonStatusBar.Ribbon = RibbonControl
        RibbonStatusBar.Size = New Size(1374, 22)
        ' 
        ' grcData
        ' 
        grcData.Dock = DockStyle.Fill
        grcData.Location = New Point(0, 168)
        grcData.MainView = dgvData
        grcData.MenuManager = RibbonControl
        grcData.Name = "grcData"
        grcData.Size = New Size(1374, 697)
        grcData.TabIndex = 2
        grcData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvData})
        ' 
        ' dgvData
        ' 
        dgvData.GridControl = grcData
        dgvData.Name = "dgvData"
        ' 
        ' frmDataGrid
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1374, 887)
        Controls.Add(grcData)
        Controls.Add(RibbonControl)
        Controls.Add(RibbonStatusBar)
        IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P_32
        Name = "frmDataGrid"
        Ribbon = RibbonControl
        StatusBar = RibbonStatusBar
        Text = "frmDataGrid"
        CType(RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(grcData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dgvData, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcData As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvData As DevExpress.XtraGrid.Views.Grid.GridView
End Class
