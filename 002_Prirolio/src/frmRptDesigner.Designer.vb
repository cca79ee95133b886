<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRptDesigner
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
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnSaveDb = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgDesigner = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrReport = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ReportDesigner1 = New DevExpress.XtraReports.UserDesigner.XRDesignMdiController(Me.components)
        Me.splReport = New System.Windows.Forms.SplitContainer()
        Me.lstParts = New System.Windows.Forms.ListBox()
        Me.prgPart = New System.Windows.Forms.PropertyGrid()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splReport.Panel1.SuspendLayout()
        Me.splReport.Panel2.SuspendLayout()
        Me.splReport.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnSaveDb, Me.btnPreview, Me.btnClose})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 4
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgDesigner})
        Me.RibbonControl.Size = New System.Drawing.Size(1063, 158)
        '
        'btnSaveDb
        '
        Me.btnSaveDb.Caption = "Save to Database"
        Me.btnSaveDb.Id = 1
        Me.btnSaveDb.Name = "btnSaveDb"
        Me.btnSaveDb.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnPreview
        '
        Me.btnPreview.Caption = "Preview"
        Me.btnPreview.Id = 2
        Me.btnPreview.Name = "btnPreview"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.Id = 3
        Me.btnClose.Name = "btnClose"
        '
        'rpgDesigner
        '
        Me.rpgDesigner.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrReport})
        Me.rpgDesigner.Name = "rpgDesigner"
        Me.rpgDesigner.Text = "Report Designer"
        '
        'pgrReport
        '
        Me.pgrReport.ItemLinks.Add(Me.btnSaveDb)
        Me.pgrReport.ItemLinks.Add(Me.btnPreview)
        Me.pgrReport.ItemLinks.Add(Me.btnClose)
        Me.pgrReport.Name = "pgrReport"
        Me.pgrReport.Text = "Report"
        '
        'splReport
        '
        Me.splReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splReport.Location = New System.Drawing.Point(0, 158)
        Me.splReport.Name = "splReport"
        Me.splReport.Panel1.Controls.Add(Me.lstParts)
        Me.splReport.Panel2.Controls.Add(Me.prgPart)
        Me.splReport.Size = New System.Drawing.Size(1063, 462)
        Me.splReport.SplitterDistance = 300
        Me.splReport.TabIndex = 1
        '
        'lstParts
        '
        Me.lstParts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstParts.Name = "lstParts"
        Me.lstParts.TabIndex = 0
        '
        'prgPart
        '
        Me.prgPart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prgPart.Name = "prgPart"
        Me.prgPart.TabIndex = 0
        '
        'frmRptDesigner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1063, 620)
        Me.Controls.Add(Me.splReport)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmRptDesigner"
        Me.Ribbon = Me.RibbonControl
        Me.Text = "Report Designer"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splReport.Panel1.ResumeLayout(False)
        Me.splReport.Panel2.ResumeLayout(False)
        CType(Me.splReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splReport.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnSaveDb As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgDesigner As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrReport As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ReportDesigner1 As DevExpress.XtraReports.UserDesigner.XRDesignMdiController
    Friend WithEvents splReport As System.Windows.Forms.SplitContainer
    Friend WithEvents lstParts As System.Windows.Forms.ListBox
    Friend WithEvents prgPart As System.Windows.Forms.PropertyGrid
End Class
