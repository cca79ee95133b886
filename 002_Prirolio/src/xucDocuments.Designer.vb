<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class xucDocuments
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xucDocuments))
        Me.grcPrjDocs = New DevExpress.XtraGrid.GridControl()
        Me.dgvPrjDocs = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAddCoCnId_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colasset_ma_Id_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluMaId_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorMaId_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaHy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaLoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaTyId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdItemId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjProId_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfiMaId_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubMaId_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ribDocuments = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnDocUpload = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOpenDocument = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgDocuments = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDocuments = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.grcPrjDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrjDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grcPrjDocs
        '
        Me.grcPrjDocs.DataMember = "docmaster"
        Me.grcPrjDocs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcPrjDocs.Location = New System.Drawing.Point(0, 0)
        Me.grcPrjDocs.MainView = Me.dgvPrjDocs
        Me.grcPrjDocs.Name = "grcPrjDocs"
        Me.grcPrjDocs.Size = New System.Drawing.Size(964, 548)
        Me.grcPrjDocs.TabIndex = 1
        Me.grcPrjDocs.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPrjDocs})
        '
        'dgvPrjDocs
        '
        Me.dgvPrjDocs.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAddCoCnId_Doc, Me.colasset_ma_Id_Doc, Me.colBluMaId_Doc, Me.colCorMaId_Doc, Me.colDocMaDa, Me.colDocMaDe, Me.colDocMaHy, Me.colDocMaId, Me.colDocMaLoc, Me.colDocMaNo, Me.colDocMaTyId, Me.colOrdItemId, Me.colOrdMaId, Me.colPrjMaId_Doc, Me.colPrjProId_Doc, Me.colRfiMaId_Doc, Me.colAlvariaCrBy_Doc, Me.colAlvariaCrByDa_Doc, Me.colAlvariaMoBy_Doc, Me.colAlvariaMoByDa_Doc, Me.colSubMaId_Doc})
        Me.dgvPrjDocs.GridControl = Me.grcPrjDocs
        Me.dgvPrjDocs.Name = "dgvPrjDocs"
        Me.dgvPrjDocs.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvPrjDocs.OptionsView.ColumnAutoWidth = False
        Me.dgvPrjDocs.OptionsView.ShowDetailButtons = False
        Me.dgvPrjDocs.OptionsView.ShowGroupPanel = False
        '
        'colAddCoCnId_Doc
        '
        Me.colAddCoCnId_Doc.Caption = "Document Owner"
        Me.colAddCoCnId_Doc.FieldName = "AddCoCnId"
        Me.colAddCoCnId_Doc.Name = "colAddCoCnId_Doc"
        Me.colAddCoCnId_Doc.Visible = True
        Me.colAddCoCnId_Doc.VisibleIndex = 2
        Me.colAddCoCnId_Doc.Width = 197
        '
        'colasset_ma_Id_Doc
        '
        Me.colasset_ma_Id_Doc.Caption = "Asset"
        Me.colasset_ma_Id_Doc.FieldName = "asset_ma_Id"
        Me.colasset_ma_Id_Doc.Name = "colasset_ma_Id_Doc"
        '
        'colBluMaId_Doc
        '
        Me.colBluMaId_Doc.Caption = "Bluestake"
        Me.colBluMaId_Doc.FieldName = "BluMaId"
        Me.colBluMaId_Doc.Name = "colBluMaId_Doc"
        '
        'colCorMaId_Doc
        '
        Me.colCorMaId_Doc.Caption = "Work Order"
        Me.colCorMaId_Doc.FieldName = "CorMaId"
        Me.colCorMaId_Doc.Name = "colCorMaId_Doc"
        '
        'colDocMaDa
        '
        Me.colDocMaDa.Caption = "Document Date"
        Me.colDocMaDa.FieldName = "DocMaDa"
        Me.colDocMaDa.Name = "colDocMaDa"
        Me.colDocMaDa.Visible = True
        Me.colDocMaDa.VisibleIndex = 3
        Me.colDocMaDa.Width = 106
        '
        'colDocMaDe
        '
        Me.colDocMaDe.Caption = "Description"
        Me.colDocMaDe.FieldName = "DocMaDe"
        Me.colDocMaDe.Name = "colDocMaDe"
        Me.colDocMaDe.Visible = True
        Me.colDocMaDe.VisibleIndex = 1
        Me.colDocMaDe.Width = 378
        '
        'colDocMaHy
        '
        Me.colDocMaHy.Caption = "Hyperlink"
        Me.colDocMaHy.FieldName = "DocMaHy"
        Me.colDocMaHy.Name = "colDocMaHy"
        Me.colDocMaHy.Visible = True
        Me.colDocMaHy.VisibleIndex = 5
        Me.colDocMaHy.Width = 301
        '
        'colDocMaId
        '
        Me.colDocMaId.Caption = "Document Id"
        Me.colDocMaId.FieldName = "DocMaId"
        Me.colDocMaId.Name = "colDocMaId"
        Me.colDocMaId.OptionsColumn.AllowEdit = False
        Me.colDocMaId.Visible = True
        Me.colDocMaId.VisibleIndex = 0
        Me.colDocMaId.Width = 93
        '
        'colDocMaLoc
        '
        Me.colDocMaLoc.Caption = "Location"
        Me.colDocMaLoc.FieldName = "DocMaLoc"
        Me.colDocMaLoc.Name = "colDocMaLoc"
        Me.colDocMaLoc.Visible = True
        Me.colDocMaLoc.VisibleIndex = 4
        Me.colDocMaLoc.Width = 270
        '
        'colDocMaNo
        '
        Me.colDocMaNo.Caption = "Notes"
        Me.colDocMaNo.FieldName = "DocMaNo"
        Me.colDocMaNo.Name = "colDocMaNo"
        Me.colDocMaNo.Visible = True
        Me.colDocMaNo.VisibleIndex = 6
        Me.colDocMaNo.Width = 450
        '
        'colDocMaTyId
        '
        Me.colDocMaTyId.Caption = "Type"
        Me.colDocMaTyId.FieldName = "DocMaTyId"
        Me.colDocMaTyId.Name = "colDocMaTyId"
        '
        'colOrdItemId
        '
        Me.colOrdItemId.Caption = "Order Item"
        Me.colOrdItemId.FieldName = "OrdItemId"
        Me.colOrdItemId.Name = "colOrdItemId"
        '
        'colOrdMaId
        '
        Me.colOrdMaId.Caption = "Order"
        Me.colOrdMaId.FieldName = "OrdMaId"
        Me.colOrdMaId.Name = "colOrdMaId"
        '
        'colPrjMaId_Doc
        '
        Me.colPrjMaId_Doc.Caption = "Project"
        Me.colPrjMaId_Doc.FieldName = "PrjMaId"
        Me.colPrjMaId_Doc.Name = "colPrjMaId_Doc"
        '
        'colPrjProId_Doc
        '
        Me.colPrjProId_Doc.Caption = "Proposal"
        Me.colPrjProId_Doc.FieldName = "PrjProId"
        Me.colPrjProId_Doc.Name = "colPrjProId_Doc"
        '
        'colRfiMaId_Doc
        '
        Me.colRfiMaId_Doc.Caption = "RFI"
        Me.colRfiMaId_Doc.FieldName = "RfiMaId"
        Me.colRfiMaId_Doc.Name = "colRfiMaId_Doc"
        '
        'colAlvariaCrBy_Doc
        '
        Me.colAlvariaCrBy_Doc.Caption = "Created By"
        Me.colAlvariaCrBy_Doc.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_Doc.Name = "colAlvariaCrBy_Doc"
        '
        'colAlvariaCrByDa_Doc
        '
        Me.colAlvariaCrByDa_Doc.Caption = "Created"
        Me.colAlvariaCrByDa_Doc.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_Doc.Name = "colAlvariaCrByDa_Doc"
        '
        'colAlvariaMoBy_Doc
        '
        Me.colAlvariaMoBy_Doc.Caption = "Modified By"
        Me.colAlvariaMoBy_Doc.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Doc.Name = "colAlvariaMoBy_Doc"
        '
        'colAlvariaMoByDa_Doc
        '
        Me.colAlvariaMoByDa_Doc.Caption = "Modified"
        Me.colAlvariaMoByDa_Doc.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_Doc.Name = "colAlvariaMoByDa_Doc"
        '
        'colSubMaId_Doc
        '
        Me.colSubMaId_Doc.Caption = "Submittal"
        Me.colSubMaId_Doc.FieldName = "SubMaId"
        Me.colSubMaId_Doc.Name = "colSubMaId_Doc"
        '
        'ribDocuments
        '
        Me.ribDocuments.ExpandCollapseItem.Id = 0
        Me.ribDocuments.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribDocuments.ExpandCollapseItem, Me.btnDocUpload, Me.btnOpenDocument})
        Me.ribDocuments.Location = New System.Drawing.Point(0, 0)
        Me.ribDocuments.MaxItemId = 3
        Me.ribDocuments.Name = "ribDocuments"
        Me.ribDocuments.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgDocuments})
        Me.ribDocuments.Size = New System.Drawing.Size(964, 133)
        Me.ribDocuments.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnDocUpload
        '
        Me.btnDocUpload.Caption = "Upload Document"
        Me.btnDocUpload.Id = 1
        Me.btnDocUpload.ImageOptions.Image = CType(resources.GetObject("btnDocUpload.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDocUpload.ImageOptions.LargeImage = CType(resources.GetObject("btnDocUpload.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDocUpload.Name = "btnDocUpload"
        '
        'btnOpenDocument
        '
        Me.btnOpenDocument.Caption = "Open Document"
        Me.btnOpenDocument.Id = 2
        Me.btnOpenDocument.ImageOptions.Image = CType(resources.GetObject("btnOpenDocument.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOpenDocument.ImageOptions.LargeImage = CType(resources.GetObject("btnOpenDocument.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnOpenDocument.Name = "btnOpenDocument"
        '
        'rpgDocuments
        '
        Me.rpgDocuments.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDocuments})
        Me.rpgDocuments.Name = "rpgDocuments"
        Me.rpgDocuments.Text = "Home"
        '
        'pgrDocuments
        '
        Me.pgrDocuments.ItemLinks.Add(Me.btnDocUpload)
        Me.pgrDocuments.ItemLinks.Add(Me.btnOpenDocument)
        Me.pgrDocuments.MergeOrder = 0
        Me.pgrDocuments.Name = "pgrDocuments"
        Me.pgrDocuments.Text = "Documents"
        '
        'xucDocuments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ribDocuments)
        Me.Controls.Add(Me.grcPrjDocs)
        Me.Name = "xucDocuments"
        Me.Size = New System.Drawing.Size(964, 548)
        CType(Me.grcPrjDocs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPrjDocs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grcPrjDocs As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPrjDocs As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAddCoCnId_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colasset_ma_Id_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluMaId_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaId_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaHy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaLoc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaTyId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdItemId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjProId_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfiMaId_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubMaId_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ribDocuments As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgDocuments As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrDocuments As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnDocUpload As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOpenDocument As DevExpress.XtraBars.BarButtonItem
End Class
