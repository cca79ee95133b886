<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class diaCostDBFuel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaCostDBFuel))
        RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        btnSaveAndClose = New DevExpress.XtraBars.BarButtonItem()
        RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        grcCostDBFuel = New DevExpress.XtraGrid.GridControl()
        dgvCostDBFuel = New DevExpress.XtraGrid.Views.Grid.GridView()
        colFuelId = New DevExpress.XtraGrid.Columns.GridColumn()
        colFuelRate = New DevExpress.XtraGrid.Columns.GridColumn()
        colRateUm = New DevExpress.XtraGrid.Columns.GridColumn()
        RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        CType(RibbonControl, ComponentModel.ISupportInitialize).BeginInit()
        CType(grcCostDBFuel, ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvCostDBFuel, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemTextEdit1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' RibbonControl
        ' 
        RibbonControl.ExpandCollapseItem.Id = 0
        RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {RibbonControl.ExpandCollapseItem, btnSaveAndClose})
        RibbonControl.Location = New Point(0, 0)
        RibbonControl.MaxItemId = 2
        RibbonControl.Name = "RibbonControl"
        RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {RibbonPage1})
        RibbonControl.Size = New Size(783, 168)
        RibbonControl.StatusBar = RibbonStatusBar
        ' 
        ' btnSaveAndClose
        ' 
        btnSaveAndClose.Caption = "Save and Close"
        btnSaveAndClose.Id = 1
        btnSaveAndClose.ImageOptions.SvgImage = CType(resources.GetObject("btnSaveAndClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnSaveAndClose.Name = "btnSaveAndClose"
        ' 
        ' RibbonPage1
        ' 
        RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroup1})
        RibbonPage1.Name = "RibbonPage1"
        RibbonPage1.Text = "Library Fuel"
        ' 
        ' RibbonPageGroup1
        ' 
        RibbonPageGroup1.ItemLinks.Add(btnSaveAndClose)
        RibbonPageGroup1.Name = "RibbonPageGroup1"
        RibbonPageGroup1.Text = "Library Fuel"
        ' 
        ' RibbonStatusBar
        ' 
        RibbonStatusBar.Location = New Point(0, 572)
        RibbonStatusBar.Name = "RibbonStatusBar"
        RibbonStatusBar.Ribbon = RibbonControl
        RibbonStatusBar.Size = New Size(783, 22)
        ' 
        ' grcCostDBFuel
        ' 
        grcCostDBFuel.DataMember = "cmoreslifuel"
        grcCostDBFuel.Dock = DockStyle.Fill
        grcCostDBFuel.EmbeddedNavigator.Margin = New Padding(5, 48, 5, 48)
        grcCostDBFuel.Location = New Point(0, 168)
        grcCostDBFuel.MainView = dgvCostDBFuel
        grcCostDBFuel.Margin = New Padding(5, 48, 5, 48)
        grcCostDBFuel.Name = "grcCostDBFuel"
        grcCostDBFuel.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {RepositoryItemTextEdit1})
        grcCostDBFuel.Size = New Size(783, 404)
        grcCostDBFuel.TabIndex = 5
        grcCostDBFuel.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvCostDBFuel})
        ' 
        ' dgvCostDBFuel
        ' 
        dgvCostDBFuel.ColumnPanelRowHeight = 0
        dgvCostDBFuel.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colFuelId, colFuelRate, colRateUm})
        dgvCostDBFuel.DetailHeight = 18176
        dgvCostDBFuel.FooterPanelHeight = 0
        dgvCostDBFuel.GridControl = grcCostDBFuel
        dgvCostDBFuel.GroupRowHeight = 0
        dgvCostDBFuel.LevelIndent = 0
        dgvCostDBFuel.Name = "dgvCostDBFuel"
        dgvCostDBFuel.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
        dgvCostDBFuel.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.False
        dgvCostDBFuel.OptionsEditForm.PopupEditFormWidth = 117
        dgvCostDBFuel.OptionsSelection.MultiSelect = True
        dgvCostDBFuel.OptionsView.ColumnAutoWidth = False
        dgvCostDBFuel.OptionsView.RowAutoHeight = True
        dgvCostDBFuel.OptionsView.ShowDetailButtons = False
        dgvCostDBFuel.OptionsView.ShowFooter = True
        dgvCostDBFuel.OptionsView.ShowGroupPanel = False
        dgvCostDBFuel.PreviewIndent = 0
        dgvCostDBFuel.RowHeight = 0
        dgvCostDBFuel.ViewCaptionHeight = 0
        ' 
        ' colFuelId
        ' 
        colFuelId.Caption = "Fuel"
        colFuelId.FieldName = "CmoResLiFuelId"
        colFuelId.Name = "colFuelId"
        colFuelId.Visible = True
        colFuelId.VisibleIndex = 0
        colFuelId.Width = 303
        ' 
        ' colFuelRate
        ' 
        colFuelRate.Caption = "Rate"
        colFuelRate.ColumnEdit = RepositoryItemTextEdit1
        colFuelRate.DisplayFormat.FormatString = "c2"
        colFuelRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colFuelRate.FieldName = "CmoResLiFuelRate"
        colFuelRate.MinWidth = 100
        colFuelRate.Name = "colFuelRate"
        colFuelRate.Visible = True
        colFuelRate.VisibleIndex = 1
        colFuelRate.Width = 125
        ' 
        ' colRateUm
        ' 
        colRateUm.Caption = "UM"
        colRateUm.FieldName = "CmoResLiFuelUm"
        colRateUm.Name = "colRateUm"
        colRateUm.Visible = True
        colRateUm.VisibleIndex = 2
        ' 
        ' RepositoryItemTextEdit1
        ' 
        RepositoryItemTextEdit1.AutoHeight = False
        RepositoryItemTextEdit1.EditFormat.FormatString = "n3"
        RepositoryItemTextEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        ' 
        ' diaCostDBFuel
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(783, 594)
        Controls.Add(grcCostDBFuel)
        Controls.Add(RibbonControl)
        Controls.Add(RibbonStatusBar)
        IconOptions.Image = CType(resources.GetObject("diaCostDBFuel.IconOptions.Image"), Image)
        Name = "diaCostDBFuel"
        Ribbon = RibbonControl
        StatusBar = RibbonStatusBar
        Text = "Cost DB Fuel"
        CType(RibbonControl, ComponentModel.ISupportInitialize).EndInit()
        CType(grcCostDBFuel, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvCostDBFuel, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemTextEdit1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents btnSaveAndClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents grcCostDBFuel As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvCostDBFuel As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colFuelRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFuelId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRateUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
End Class
