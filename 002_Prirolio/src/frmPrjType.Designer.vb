<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPrjType
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrjType))
        pnlBody = New Panel()
        grcPrjTypes = New DevExpress.XtraGrid.GridControl()
        dgvPrjTypes = New DevExpress.XtraGrid.Views.Grid.GridView()
        colPrjTyId = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjTyCode = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjTyDe = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        btnDelete = New DevExpress.XtraBars.BarButtonItem()
        rpgPrjType = New DevExpress.XtraBars.Ribbon.RibbonPage()
        RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pnlBody.SuspendLayout()
        CType(grcPrjTypes, ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvPrjTypes, ComponentModel.ISupportInitialize).BeginInit()
        CType(RibbonControl1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' pnlBody
        ' 
        pnlBody.Controls.Add(grcPrjTypes)
        pnlBody.Dock = DockStyle.Fill
        pnlBody.Location = New Point(0, 168)
        pnlBody.Margin = New Padding(3, 4, 3, 4)
        pnlBody.Name = "pnlBody"
        pnlBody.Size = New Size(551, 292)
        pnlBody.TabIndex = 8
        ' 
        ' grcPrjTypes
        ' 
        grcPrjTypes.DataMember = "prjty"
        grcPrjTypes.Dock = DockStyle.Fill
        grcPrjTypes.Location = New Point(0, 0)
        grcPrjTypes.MainView = dgvPrjTypes
        grcPrjTypes.MenuManager = RibbonControl1
        grcPrjTypes.Name = "grcPrjTypes"
        grcPrjTypes.Size = New Size(551, 292)
        grcPrjTypes.TabIndex = 1
        grcPrjTypes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvPrjTypes})
        ' 
        ' dgvPrjTypes
        ' 
        dgvPrjTypes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colPrjTyId, colPrjTyCode, colPrjTyDe, colAlvariaCrBy, colAlvariaCrByDa, colAlvariaMoBy, colAlvariaMoByDa})
        dgvPrjTypes.GridControl = grcPrjTypes
        dgvPrjTypes.Name = "dgvPrjTypes"
        dgvPrjTypes.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.True
        dgvPrjTypes.OptionsSelection.MultiSelect = True
        dgvPrjTypes.OptionsView.ColumnAutoWidth = False
        dgvPrjTypes.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        dgvPrjTypes.OptionsView.ShowGroupPanel = False
        ' 
        ' colPrjTyId
        ' 
        colPrjTyId.Caption = "Type Id"
        colPrjTyId.FieldName = "PrjTyId"
        colPrjTyId.Name = "colPrjTyId"
        ' 
        ' colPrjTyCode
        ' 
        colPrjTyCode.Caption = "Type Code"
        colPrjTyCode.FieldName = "PrjTyCode"
        colPrjTyCode.Name = "colPrjTyCode"
        colPrjTyCode.Visible = True
        colPrjTyCode.VisibleIndex = 0
        colPrjTyCode.Width = 126
        ' 
        ' colPrjTyDe
        ' 
        colPrjTyDe.Caption = "Description"
        colPrjTyDe.FieldName = "PrjTyDe"
        colPrjTyDe.Name = "colPrjTyDe"
        colPrjTyDe.Visible = True
        colPrjTyDe.VisibleIndex = 1
        colPrjTyDe.Width = 559
        ' 
        ' colAlvariaCrBy
        ' 
        colAlvariaCrBy.Caption = "Created By"
        colAlvariaCrBy.FieldName = "AlvariaCrBy"
        colAlvariaCrBy.Name = "colAlvariaCrBy"
        ' 
        ' colAlvariaCrByDa
        ' 
        colAlvariaCrByDa.Caption = "Created"
        colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        ' 
        ' colAlvariaMoBy
        ' 
        colAlvariaMoBy.Caption = "Modified By"
        colAlvariaMoBy.FieldName = "AlvariaMoBy"
        colAlvariaMoBy.Name = "colAlvariaMoBy"
        ' 
        ' colAlvariaMoByDa
        ' 
        colAlvariaMoByDa.Caption = "Modified"
        colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        ' 
        ' RibbonControl1
        ' 
        RibbonControl1.ExpandCollapseItem.Id = 0
        RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {RibbonControl1.ExpandCollapseItem, btnDelete})
        RibbonControl1.Location = New Point(0, 0)
        RibbonControl1.Margin = New Padding(3, 4, 3, 4)
        RibbonControl1.MaxItemId = 2
        RibbonControl1.Name = "RibbonControl1"
        RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {rpgPrjType})
        RibbonControl1.Size = New Size(551, 168)
        RibbonControl1.StatusBar = RibbonStatusBar1
        ' 
        ' btnDelete
        ' 
        btnDelete.Caption = "Delete"
        btnDelete.Id = 1
        btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDelete.Name = "btnDelete"
        ' 
        ' rpgPrjType
        ' 
        rpgPrjType.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroup1})
        rpgPrjType.Name = "rpgPrjType"
        rpgPrjType.Text = "Home"
        ' 
        ' RibbonPageGroup1
        ' 
        RibbonPageGroup1.ItemLinks.Add(btnDelete)
        RibbonPageGroup1.MergeOrder = 0
        RibbonPageGroup1.Name = "RibbonPageGroup1"
        RibbonPageGroup1.Text = "Project Types"
        ' 
        ' RibbonStatusBar1
        ' 
        RibbonStatusBar1.Location = New Point(0, 460)
        RibbonStatusBar1.Margin = New Padding(3, 4, 3, 4)
        RibbonStatusBar1.Name = "RibbonStatusBar1"
        RibbonStatusBar1.Ribbon = RibbonControl1
        RibbonStatusBar1.Size = New Size(551, 22)
        ' 
        ' RibbonPage2
        ' 
        RibbonPage2.Name = "RibbonPage2"
        RibbonPage2.Text = "RibbonPage2"
        ' 
        ' frmPrjType
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(551, 482)
        Controls.Add(pnlBody)
        Controls.Add(RibbonControl1)
        Controls.Add(RibbonStatusBar1)
        IconOptions.Image = CType(resources.GetObject("frmPrjType.IconOptions.Image"), Image)
        Margin = New Padding(2)
        Name = "frmPrjType"
        Ribbon = RibbonControl1
        StatusBar = RibbonStatusBar1
        Text = "Project Types"
        pnlBody.ResumeLayout(False)
        CType(grcPrjTypes, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvPrjTypes, ComponentModel.ISupportInitialize).EndInit()
        CType(RibbonControl1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents pnlBody As Panel
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgPrjType As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents grcPrjTypes As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPrjTypes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPrjTyId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjTyCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjTyDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
End Class
