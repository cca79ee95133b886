<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPdfToolSuite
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
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnOpenFile = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSaveAs = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgPdf = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrFile = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pdfViewer = New DevExpress.XtraPdfViewer.PdfViewer()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnOpenFile, Me.btnSaveAs})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 3
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgPdf})
        Me.RibbonControl.Size = New System.Drawing.Size(1063, 158)
        '
        'btnOpenFile
        '
        Me.btnOpenFile.Caption = "Open PDF"
        Me.btnOpenFile.Id = 1
        Me.btnOpenFile.Name = "btnOpenFile"
        '
        'btnSaveAs
        '
        Me.btnSaveAs.Caption = "Save As"
        Me.btnSaveAs.Id = 2
        Me.btnSaveAs.Name = "btnSaveAs"
        '
        'rpgPdf
        '
        Me.rpgPdf.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrFile})
        Me.rpgPdf.Name = "rpgPdf"
        Me.rpgPdf.Text = "PDF"
        '
        'pgrFile
        '
        Me.pgrFile.ItemLinks.Add(Me.btnOpenFile)
        Me.pgrFile.ItemLinks.Add(Me.btnSaveAs)
        Me.pgrFile.Name = "pgrFile"
        Me.pgrFile.Text = "File"
        '
        'pdfViewer
        '
        Me.pdfViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pdfViewer.Location = New System.Drawing.Point(0, 158)
        Me.pdfViewer.Name = "pdfViewer"
        Me.pdfViewer.Size = New System.Drawing.Size(1063, 462)
        Me.pdfViewer.TabIndex = 1
        '
        'frmPdfToolSuite
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1063, 620)
        Me.Controls.Add(Me.pdfViewer)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmPdfToolSuite"
        Me.Ribbon = Me.RibbonControl
        Me.Text = "PDF"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnOpenFile As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSaveAs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgPdf As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrFile As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents pdfViewer As DevExpress.XtraPdfViewer.PdfViewer
End Class
