<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmReportMaster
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReportMaster))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnRptDesigner = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEditReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRunReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOK = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRunAndEmail = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRunAndExport = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgReports = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrReports = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcReports = New DevExpress.XtraGrid.GridControl()
        Me.dgvReports = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colrptId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colrptDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colrptNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRptDataSourceType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReportModule = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnRptDesigner, Me.btnEditReport, Me.btnRunReport, Me.btnOK, Me.btnCancel, Me.btnRunAndEmail, Me.btnRunAndExport})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonControl.MaxItemId = 8
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgReports})
        Me.RibbonControl.Size = New System.Drawing.Size(1064, 209)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnRptDesigner
        '
        Me.btnRptDesigner.Caption = "Report Designer"
        Me.btnRptDesigner.Id = 1
        Me.btnRptDesigner.ImageOptions.SvgImage = CType(resources.GetObject("btnRptDesigner.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRptDesigner.Name = "btnRptDesigner"
        '
        'btnEditReport
        '
        Me.btnEditReport.Caption = "Edit Report"
        Me.btnEditReport.Id = 2
        Me.btnEditReport.ImageOptions.SvgImage = CType(resources.GetObject("btnEditReport.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEditReport.Name = "btnEditReport"
        '
        'btnRunReport
        '
        Me.btnRunReport.Caption = "Run Report"
        Me.btnRunReport.Id = 3
        Me.btnRunReport.ImageOptions.SvgImage = CType(resources.GetObject("btnRunReport.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRunReport.Name = "btnRunReport"
        '
        'btnOK
        '
        Me.btnOK.Caption = "OK"
        Me.btnOK.Id = 4
        Me.btnOK.ImageOptions.SvgImage = CType(resources.GetObject("btnOK.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOK.Name = "btnOK"
        '
        'btnCancel
        '
        Me.btnCancel.Caption = "Cancel"
        Me.btnCancel.Id = 5
        Me.btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancel.Name = "btnCancel"
        '
        'btnRunAndEmail
        '
        Me.btnRunAndEmail.Caption = "Run and Email"
        Me.btnRunAndEmail.Id = 6
        Me.btnRunAndEmail.Name = "btnRunAndEmail"
        '
        'btnRunAndExport
        '
        Me.btnRunAndExport.Caption = "Run and Export"
        Me.btnRunAndExport.Id = 7
        Me.btnRunAndExport.Name = "btnRunAndExport"
        '
        'rpgReports
        '
        Me.rpgReports.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog, Me.pgrReports})
        Me.rpgReports.MergeOrder = 0
        Me.rpgReports.Name = "rpgReports"
        Me.rpgReports.Text = "Home"
        '
        'pgrDialog
        '
        Me.pgrDialog.ItemLinks.Add(Me.btnOK)
        Me.pgrDialog.ItemLinks.Add(Me.btnCancel)
        Me.pgrDialog.Name = "pgrDialog"
        Me.pgrDialog.Text = "Dialog"
        Me.pgrDialog.Visible = False
        '
        'pgrReports
        '
        Me.pgrReports.ItemLinks.Add(Me.btnRptDesigner)
        Me.pgrReports.ItemLinks.Add(Me.btnEditReport)
        Me.pgrReports.ItemLinks.Add(Me.btnRunReport)
        Me.pgrReports.ItemLinks.Add(Me.btnRunAndEmail)
        Me.pgrReports.ItemLinks.Add(Me.btnRunAndExport)
        Me.pgrReports.MergeOrder = 0
        Me.pgrReports.Name = "pgrReports"
        Me.pgrReports.Text = "Report Manager"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 590)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1064, 39)
        '
        'grcReports
        '
        Me.grcReports.DataMember = "rptmaster"
        Me.grcReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcReports.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcReports.Location = New System.Drawing.Point(0, 209)
        Me.grcReports.MainView = Me.dgvReports
        Me.grcReports.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcReports.MenuManager = Me.RibbonControl
        Me.grcReports.Name = "grcReports"
        Me.grcReports.Size = New System.Drawing.Size(1064, 381)
        Me.grcReports.TabIndex = 2
        Me.grcReports.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvReports})
        '
        'dgvReports
        '
        Me.dgvReports.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colrptId, Me.colrptDescription, Me.colrptNotes, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa, Me.colRptDataSourceType, Me.colReportModule})
        Me.dgvReports.GridControl = Me.grcReports
        Me.dgvReports.Name = "dgvReports"
        Me.dgvReports.OptionsView.ColumnAutoWidth = False
        '
        'colrptId
        '
        Me.colrptId.Caption = "Report ID"
        Me.colrptId.FieldName = "rptId"
        Me.colrptId.Name = "colrptId"
        Me.colrptId.Visible = True
        Me.colrptId.VisibleIndex = 0
        Me.colrptId.Width = 108
        '
        'colrptDescription
        '
        Me.colrptDescription.Caption = "Description"
        Me.colrptDescription.FieldName = "rptDescription"
        Me.colrptDescription.Name = "colrptDescription"
        Me.colrptDescription.Visible = True
        Me.colrptDescription.VisibleIndex = 1
        Me.colrptDescription.Width = 379
        '
        'colrptNotes
        '
        Me.colrptNotes.Caption = "Notes"
        Me.colrptNotes.FieldName = "rptNotes"
        Me.colrptNotes.Name = "colrptNotes"
        Me.colrptNotes.Visible = True
        Me.colrptNotes.VisibleIndex = 3
        Me.colrptNotes.Width = 605
        '
        'colAlvariaCrBy
        '
        Me.colAlvariaCrBy.Caption = "Created By"
        Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
        '
        'colAlvariaCrByDa
        '
        Me.colAlvariaCrByDa.Caption = "Created"
        Me.colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        '
        'colAlvariaMoBy
        '
        Me.colAlvariaMoBy.Caption = "Modified By"
        Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
        '
        'colAlvariaMoByDa
        '
        Me.colAlvariaMoByDa.Caption = "Modified By"
        Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        '
        'colRptDataSourceType
        '
        Me.colRptDataSourceType.Caption = "Data Source Type"
        Me.colRptDataSourceType.FieldName = "rptDataSourceType"
        Me.colRptDataSourceType.Name = "colRptDataSourceType"
        Me.colRptDataSourceType.Visible = True
        Me.colRptDataSourceType.VisibleIndex = 2
        Me.colRptDataSourceType.Width = 139
        '
        'colReportModule
        '
        Me.colReportModule.Caption = "Module"
        Me.colReportModule.FieldName = "Module"
        Me.colReportModule.Name = "colReportModule"
        Me.colReportModule.Visible = True
        Me.colReportModule.VisibleIndex = 4
        '
        'frmReportMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1064, 629)
        Me.Controls.Add(Me.grcReports)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.IconOptions.Image = CType(resources.GetObject("frmReportMaster.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "frmReportMaster"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "PriroLio Reporting"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgReports As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrReports As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcReports As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvReports As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colrptId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colrptDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colrptNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRptDesigner As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEditReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRunReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRptDataSourceType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colReportModule As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRunAndEmail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRunAndExport As DevExpress.XtraBars.BarButtonItem
End Class
