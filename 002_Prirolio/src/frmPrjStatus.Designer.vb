<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrjStatus
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrjStatus))
        pnlBody = New Panel()
        grcPrjStatus = New DevExpress.XtraGrid.GridControl()
        gvwPrjStatus = New DevExpress.XtraGrid.Views.Grid.GridView()
        colPrjStPhId = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjStPhDe = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjStId = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaGridViewId = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjStPhSequence = New DevExpress.XtraGrid.Columns.GridColumn()
        RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        btnDelete = New DevExpress.XtraBars.BarButtonItem()
        rpgPrjStatus = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrPrjStatus = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pnlBody.SuspendLayout()
        CType(grcPrjStatus, ComponentModel.ISupportInitialize).BeginInit()
        CType(gvwPrjStatus, ComponentModel.ISupportInitialize).BeginInit()
        CType(RibbonControl1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' pnlBody
        ' 
        pnlBody.Controls.Add(grcPrjStatus)
        pnlBody.Dock = DockStyle.Fill
        pnlBody.Location = New Point(0, 168)
        pnlBody.Margin = New Padding(3, 4, 3, 4)
        pnlBody.Name = "pnlBody"
        pnlBody.Size = New Size(955, 418)
        pnlBody.TabIndex = 5
        ' 
        ' grcPrjStatus
        ' 
        grcPrjStatus.DataMember = "prjstph"
        grcPrjStatus.Dock = DockStyle.Fill
        grcPrjStatus.EmbeddedNavigator.Margin = New Padding(2, 4, 2, 4)
        grcPrjStatus.Location = New Point(0, 0)
        grcPrjStatus.MainView = gvwPrjStatus
        grcPrjStatus.Margin = New Padding(2, 4, 2, 4)
        grcPrjStatus.Name = "grcPrjStatus"
        grcPrjStatus.Size = New Size(955, 418)
        grcPrjStatus.TabIndex = 0
        grcPrjStatus.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {gvwPrjStatus})
        ' 
        ' gvwPrjStatus
        ' 
        gvwPrjStatus.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colPrjStPhId, colPrjStPhDe, colPrjStId, colAlvariaCrBy, colAlvariaCrByDa, colAlvariaMoBy, colAlvariaMoByDa, colAlvariaGridViewId, colPrjStPhSequence})
        gvwPrjStatus.DetailHeight = 224
        gvwPrjStatus.FixedLineWidth = 1
        gvwPrjStatus.GridControl = grcPrjStatus
        gvwPrjStatus.LevelIndent = 0
        gvwPrjStatus.Name = "gvwPrjStatus"
        gvwPrjStatus.OptionsView.ColumnAutoWidth = False
        gvwPrjStatus.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        gvwPrjStatus.OptionsView.ShowGroupPanel = False
        gvwPrjStatus.PreviewIndent = 0
        ' 
        ' colPrjStPhId
        ' 
        colPrjStPhId.Caption = "Status Phase Id"
        colPrjStPhId.FieldName = "PrjStPhId"
        colPrjStPhId.MinWidth = 23
        colPrjStPhId.Name = "colPrjStPhId"
        colPrjStPhId.OptionsColumn.AllowEdit = False
        colPrjStPhId.Width = 87
        ' 
        ' colPrjStPhDe
        ' 
        colPrjStPhDe.Caption = "Description"
        colPrjStPhDe.FieldName = "PrjStPhDe"
        colPrjStPhDe.MinWidth = 23
        colPrjStPhDe.Name = "colPrjStPhDe"
        colPrjStPhDe.Visible = True
        colPrjStPhDe.VisibleIndex = 0
        colPrjStPhDe.Width = 460
        ' 
        ' colPrjStId
        ' 
        colPrjStId.Caption = "System Status"
        colPrjStId.FieldName = "PrjStId"
        colPrjStId.MinWidth = 23
        colPrjStId.Name = "colPrjStId"
        colPrjStId.Visible = True
        colPrjStId.VisibleIndex = 1
        colPrjStId.Width = 383
        ' 
        ' colAlvariaCrBy
        ' 
        colAlvariaCrBy.Caption = "Created By"
        colAlvariaCrBy.FieldName = "AlvariaCrBy"
        colAlvariaCrBy.MinWidth = 23
        colAlvariaCrBy.Name = "colAlvariaCrBy"
        colAlvariaCrBy.OptionsColumn.AllowEdit = False
        colAlvariaCrBy.Width = 87
        ' 
        ' colAlvariaCrByDa
        ' 
        colAlvariaCrByDa.Caption = "Created"
        colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        colAlvariaCrByDa.MinWidth = 23
        colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        colAlvariaCrByDa.OptionsColumn.AllowEdit = False
        colAlvariaCrByDa.Width = 87
        ' 
        ' colAlvariaMoBy
        ' 
        colAlvariaMoBy.Caption = "Modified By"
        colAlvariaMoBy.FieldName = "AlvariaMoBy"
        colAlvariaMoBy.MinWidth = 23
        colAlvariaMoBy.Name = "colAlvariaMoBy"
        colAlvariaMoBy.OptionsColumn.AllowEdit = False
        colAlvariaMoBy.Width = 87
        ' 
        ' colAlvariaMoByDa
        ' 
        colAlvariaMoByDa.Caption = "Modified"
        colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        colAlvariaMoByDa.MinWidth = 23
        colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        colAlvariaMoByDa.OptionsColumn.AllowEdit = False
        colAlvariaMoByDa.Width = 87
        ' 
        ' colAlvariaGridViewId
        ' 
        colAlvariaGridViewId.Caption = "Default Gridview"
        colAlvariaGridViewId.FieldName = "AlvariaGridViewId"
        colAlvariaGridViewId.MinWidth = 23
        colAlvariaGridViewId.Name = "colAlvariaGridViewId"
        colAlvariaGridViewId.OptionsColumn.AllowEdit = False
        colAlvariaGridViewId.Width = 87
        ' 
        ' colPrjStPhSequence
        ' 
        colPrjStPhSequence.Caption = "Sequence"
        colPrjStPhSequence.FieldName = "PrjStPhSequence"
        colPrjStPhSequence.Name = "colPrjStPhSequence"
        colPrjStPhSequence.Visible = True
        colPrjStPhSequence.VisibleIndex = 2
        ' 
        ' RibbonControl1
        ' 
        RibbonControl1.ExpandCollapseItem.Id = 0
        RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {RibbonControl1.ExpandCollapseItem, btnDelete})
        RibbonControl1.Location = New Point(0, 0)
        RibbonControl1.MaxItemId = 2
        RibbonControl1.Name = "RibbonControl1"
        RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {rpgPrjStatus})
        RibbonControl1.Size = New Size(955, 168)
        RibbonControl1.StatusBar = RibbonStatusBar1
        ' 
        ' btnDelete
        ' 
        btnDelete.Caption = "Delete"
        btnDelete.Id = 1
        btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDelete.Name = "btnDelete"
        ' 
        ' rpgPrjStatus
        ' 
        rpgPrjStatus.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrPrjStatus})
        rpgPrjStatus.Name = "rpgPrjStatus"
        rpgPrjStatus.Text = "Home"
        ' 
        ' pgrPrjStatus
        ' 
        pgrPrjStatus.ItemLinks.Add(btnDelete)
        pgrPrjStatus.MergeOrder = 0
        pgrPrjStatus.Name = "pgrPrjStatus"
        pgrPrjStatus.Text = "Prj Status"
        ' 
        ' RibbonStatusBar1
        ' 
        RibbonStatusBar1.Location = New Point(0, 586)
        RibbonStatusBar1.Name = "RibbonStatusBar1"
        RibbonStatusBar1.Ribbon = RibbonControl1
        RibbonStatusBar1.Size = New Size(955, 22)
        ' 
        ' RibbonPage2
        ' 
        RibbonPage2.Name = "RibbonPage2"
        RibbonPage2.Text = "RibbonPage2"
        ' 
        ' frmPrjStatus
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(955, 608)
        Controls.Add(pnlBody)
        Controls.Add(RibbonControl1)
        Controls.Add(RibbonStatusBar1)
        IconOptions.Image = CType(resources.GetObject("frmPrjStatus.IconOptions.Image"), Image)
        Margin = New Padding(2, 4, 2, 4)
        Name = "frmPrjStatus"
        Ribbon = RibbonControl1
        StatusBar = RibbonStatusBar1
        Text = "Project Status"
        pnlBody.ResumeLayout(False)
        CType(grcPrjStatus, ComponentModel.ISupportInitialize).EndInit()
        CType(gvwPrjStatus, ComponentModel.ISupportInitialize).EndInit()
        CType(RibbonControl1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents pnlBody As Panel
    Friend WithEvents grcPrjStatus As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvwPrjStatus As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPrjStPhId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjStPhDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjStId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaGridViewId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgPrjStatus As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrPrjStatus As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPrjStPhSequence As DevExpress.XtraGrid.Columns.GridColumn
End Class
