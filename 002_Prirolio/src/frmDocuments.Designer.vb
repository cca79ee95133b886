<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDocuments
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocuments))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnUploadDoc = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOpenDoc = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUploadFromCamera = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddDocument = New DevExpress.XtraBars.BarButtonItem()
        Me.btnScan = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgDocuments = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDocuments = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrEditing = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcPrjDocs = New DevExpress.XtraGrid.GridControl()
        Me.dgvPrjDocs = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDocMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaHy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaLoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaTyId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoCnId_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcPrjDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrjDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        '
        '
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnUploadDoc, Me.btnOpenDoc, Me.btnDelete, Me.btnUploadFromCamera, Me.btnAddDocument, Me.btnScan, Me.btnRefresh})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 8
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgDocuments})
        Me.RibbonControl.Size = New System.Drawing.Size(1021, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnUploadDoc
        '
        Me.btnUploadDoc.Caption = "Upload Document"
        Me.btnUploadDoc.Id = 1
        Me.btnUploadDoc.ImageOptions.SvgImage = CType(resources.GetObject("btnUploadDoc.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUploadDoc.Name = "btnUploadDoc"
        Me.btnUploadDoc.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnOpenDoc
        '
        Me.btnOpenDoc.Caption = "Open Doc"
        Me.btnOpenDoc.Id = 2
        Me.btnOpenDoc.ImageOptions.SvgImage = CType(resources.GetObject("btnOpenDoc.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOpenDoc.Name = "btnOpenDoc"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 3
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'btnUploadFromCamera
        '
        Me.btnUploadFromCamera.Caption = "Upload From Camera"
        Me.btnUploadFromCamera.Id = 4
        Me.btnUploadFromCamera.ImageOptions.SvgImage = CType(resources.GetObject("btnUploadFromCamera.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUploadFromCamera.Name = "btnUploadFromCamera"
        Me.btnUploadFromCamera.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnAddDocument
        '
        Me.btnAddDocument.Caption = "Add Document"
        Me.btnAddDocument.Id = 5
        Me.btnAddDocument.ImageOptions.SvgImage = CType(resources.GetObject("btnAddDocument.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddDocument.Name = "btnAddDocument"
        '
        'btnScan
        '
        Me.btnScan.Caption = "Scan Image"
        Me.btnScan.Id = 6
        Me.btnScan.ImageOptions.SvgImage = CType(resources.GetObject("btnScan.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnScan.Name = "btnScan"
        Me.btnScan.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.Id = 7
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Name = "btnRefresh"
        '
        'rpgDocuments
        '
        Me.rpgDocuments.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDocuments, Me.pgrEditing})
        Me.rpgDocuments.MergeOrder = 0
        Me.rpgDocuments.Name = "rpgDocuments"
        Me.rpgDocuments.Text = "Home"
        '
        'pgrDocuments
        '
        Me.pgrDocuments.ItemLinks.Add(Me.btnOpenDoc)
        Me.pgrDocuments.MergeOrder = 0
        Me.pgrDocuments.Name = "pgrDocuments"
        Me.pgrDocuments.Text = "Documents"
        '
        'pgrEditing
        '
        Me.pgrEditing.ItemLinks.Add(Me.btnAddDocument)
        Me.pgrEditing.ItemLinks.Add(Me.btnUploadDoc)
        Me.pgrEditing.ItemLinks.Add(Me.btnUploadFromCamera)
        Me.pgrEditing.ItemLinks.Add(Me.btnDelete)
        Me.pgrEditing.ItemLinks.Add(Me.btnScan)
        Me.pgrEditing.ItemLinks.Add(Me.btnRefresh)
        Me.pgrEditing.MergeOrder = 0
        Me.pgrEditing.Name = "pgrEditing"
        Me.pgrEditing.Text = "Editing"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 636)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1021, 22)
        '
        'grcPrjDocs
        '
        Me.grcPrjDocs.DataMember = "docmaster"
        Me.grcPrjDocs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcPrjDocs.Location = New System.Drawing.Point(0, 168)
        Me.grcPrjDocs.MainView = Me.dgvPrjDocs
        Me.grcPrjDocs.Name = "grcPrjDocs"
        Me.grcPrjDocs.Size = New System.Drawing.Size(1021, 468)
        Me.grcPrjDocs.TabIndex = 2
        Me.grcPrjDocs.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPrjDocs})
        '
        'dgvPrjDocs
        '
        Me.dgvPrjDocs.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDocMaId, Me.colDocMaDe, Me.colDocMaHy, Me.colDocMaLoc, Me.colDocMaDa, Me.colDocMaNo, Me.colDocMaTyId, Me.colAlvariaCrBy_Doc, Me.colAlvariaCrByDa_Doc, Me.colAlvariaMoBy_Doc, Me.colAlvariaMoByDa_Doc, Me.colAddCoCnId_Doc})
        Me.dgvPrjDocs.GridControl = Me.grcPrjDocs
        Me.dgvPrjDocs.Name = "dgvPrjDocs"
        Me.dgvPrjDocs.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvPrjDocs.OptionsView.ColumnAutoWidth = False
        Me.dgvPrjDocs.OptionsView.ShowDetailButtons = False
        Me.dgvPrjDocs.OptionsView.ShowGroupPanel = False
        Me.dgvPrjDocs.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAlvariaMoByDa_Doc, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colDocMaId
        '
        Me.colDocMaId.Caption = "Document Id"
        Me.colDocMaId.FieldName = "DocMaId"
        Me.colDocMaId.Name = "colDocMaId"
        Me.colDocMaId.OptionsColumn.ReadOnly = True
        Me.colDocMaId.Visible = True
        Me.colDocMaId.VisibleIndex = 0
        Me.colDocMaId.Width = 93
        '
        'colDocMaDe
        '
        Me.colDocMaDe.Caption = "Description"
        Me.colDocMaDe.FieldName = "DocMaDe"
        Me.colDocMaDe.Name = "colDocMaDe"
        Me.colDocMaDe.Visible = True
        Me.colDocMaDe.VisibleIndex = 1
        Me.colDocMaDe.Width = 466
        '
        'colDocMaHy
        '
        Me.colDocMaHy.Caption = "Hyperlink"
        Me.colDocMaHy.FieldName = "DocMaHy"
        Me.colDocMaHy.Name = "colDocMaHy"
        Me.colDocMaHy.Visible = True
        Me.colDocMaHy.VisibleIndex = 2
        Me.colDocMaHy.Width = 301
        '
        'colDocMaLoc
        '
        Me.colDocMaLoc.Caption = "Location"
        Me.colDocMaLoc.FieldName = "DocMaLoc"
        Me.colDocMaLoc.Name = "colDocMaLoc"
        Me.colDocMaLoc.Width = 270
        '
        'colDocMaDa
        '
        Me.colDocMaDa.Caption = "Document Date"
        Me.colDocMaDa.FieldName = "DocMaDa"
        Me.colDocMaDa.Name = "colDocMaDa"
        Me.colDocMaDa.Width = 130
        '
        'colDocMaNo
        '
        Me.colDocMaNo.Caption = "Notes"
        Me.colDocMaNo.FieldName = "DocMaNo"
        Me.colDocMaNo.Name = "colDocMaNo"
        Me.colDocMaNo.Visible = True
        Me.colDocMaNo.VisibleIndex = 3
        Me.colDocMaNo.Width = 450
        '
        'colDocMaTyId
        '
        Me.colDocMaTyId.Caption = "Type"
        Me.colDocMaTyId.FieldName = "DocMaTyId"
        Me.colDocMaTyId.Name = "colDocMaTyId"
        '
        'colAlvariaCrBy_Doc
        '
        Me.colAlvariaCrBy_Doc.Caption = "Created By"
        Me.colAlvariaCrBy_Doc.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_Doc.Name = "colAlvariaCrBy_Doc"
        Me.colAlvariaCrBy_Doc.Width = 152
        '
        'colAlvariaCrByDa_Doc
        '
        Me.colAlvariaCrByDa_Doc.Caption = "Created"
        Me.colAlvariaCrByDa_Doc.DisplayFormat.FormatString = "g"
        Me.colAlvariaCrByDa_Doc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaCrByDa_Doc.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_Doc.Name = "colAlvariaCrByDa_Doc"
        Me.colAlvariaCrByDa_Doc.Width = 123
        '
        'colAlvariaMoBy_Doc
        '
        Me.colAlvariaMoBy_Doc.Caption = "Modified By"
        Me.colAlvariaMoBy_Doc.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Doc.Name = "colAlvariaMoBy_Doc"
        Me.colAlvariaMoBy_Doc.Width = 119
        '
        'colAlvariaMoByDa_Doc
        '
        Me.colAlvariaMoByDa_Doc.Caption = "Modified"
        Me.colAlvariaMoByDa_Doc.DisplayFormat.FormatString = "d"
        Me.colAlvariaMoByDa_Doc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaMoByDa_Doc.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_Doc.Name = "colAlvariaMoByDa_Doc"
        Me.colAlvariaMoByDa_Doc.Width = 125
        '
        'colAddCoCnId_Doc
        '
        Me.colAddCoCnId_Doc.Caption = "Document Owner"
        Me.colAddCoCnId_Doc.FieldName = "AddCoCnId"
        Me.colAddCoCnId_Doc.Name = "colAddCoCnId_Doc"
        Me.colAddCoCnId_Doc.Width = 197
        '
        'frmDocuments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1021, 658)
        Me.Controls.Add(Me.grcPrjDocs)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmDocuments.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "frmDocuments"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Documents"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcPrjDocs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPrjDocs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgDocuments As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrDocuments As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents btnUploadDoc As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOpenDoc As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents grcPrjDocs As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPrjDocs As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAddCoCnId_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaHy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaLoc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaTyId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrEditing As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnUploadFromCamera As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddDocument As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnScan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
End Class
