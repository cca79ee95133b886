<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class diaPrjQteTdeSel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaPrjQteTdeSel))
        pnlBody = New Panel()
        grcTradeSelection = New DevExpress.XtraGrid.GridControl()
        dgvTradeSelection = New DevExpress.XtraGrid.Views.Grid.GridView()
        colTdeDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        colTdeCode = New DevExpress.XtraGrid.Columns.GridColumn()
        tlcTradeId = New DevExpress.XtraGrid.Columns.GridColumn()
        colTdeDivision = New DevExpress.XtraGrid.Columns.GridColumn()
        colTdeSection = New DevExpress.XtraGrid.Columns.GridColumn()
        colTdePhase = New DevExpress.XtraGrid.Columns.GridColumn()
        RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        btnOk = New DevExpress.XtraEditors.SimpleButton()
        btnCancel = New DevExpress.XtraEditors.SimpleButton()
        pnlTop = New Panel()
        RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        btnDiaOk = New DevExpress.XtraBars.BarButtonItem()
        btnDiaCancel = New DevExpress.XtraBars.BarButtonItem()
        rpgDialog = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pnlBody.SuspendLayout()
        CType(grcTradeSelection, ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvTradeSelection, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemCheckEdit1, ComponentModel.ISupportInitialize).BeginInit()
        CType(RibbonControl1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' pnlBody
        ' 
        pnlBody.Controls.Add(grcTradeSelection)
        pnlBody.Controls.Add(btnOk)
        pnlBody.Controls.Add(btnCancel)
        pnlBody.Dock = DockStyle.Fill
        pnlBody.Location = New Point(0, 199)
        pnlBody.Margin = New Padding(3, 4, 3, 4)
        pnlBody.Name = "pnlBody"
        pnlBody.Size = New Size(979, 345)
        pnlBody.TabIndex = 5
        ' 
        ' grcTradeSelection
        ' 
        grcTradeSelection.Dock = DockStyle.Fill
        grcTradeSelection.EmbeddedNavigator.Margin = New Padding(3, 4, 3, 4)
        grcTradeSelection.Location = New Point(0, 0)
        grcTradeSelection.MainView = dgvTradeSelection
        grcTradeSelection.Margin = New Padding(3, 4, 3, 4)
        grcTradeSelection.Name = "grcTradeSelection"
        grcTradeSelection.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {RepositoryItemCheckEdit1})
        grcTradeSelection.Size = New Size(979, 345)
        grcTradeSelection.TabIndex = 2
        grcTradeSelection.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvTradeSelection})
        ' 
        ' dgvTradeSelection
        ' 
        dgvTradeSelection.AutoFillColumn = colTdeDesc
        dgvTradeSelection.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colTdeCode, colTdeDesc, tlcTradeId, colTdeDivision, colTdeSection, colTdePhase})
        dgvTradeSelection.DetailHeight = 431
        dgvTradeSelection.GridControl = grcTradeSelection
        dgvTradeSelection.GroupCount = 1
        dgvTradeSelection.Name = "dgvTradeSelection"
        dgvTradeSelection.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
        dgvTradeSelection.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.False
        dgvTradeSelection.OptionsSelection.MultiSelect = True
        dgvTradeSelection.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        dgvTradeSelection.OptionsSelection.ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.True
        dgvTradeSelection.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.True
        dgvTradeSelection.OptionsView.ColumnAutoWidth = False
        dgvTradeSelection.OptionsView.RowAutoHeight = True
        dgvTradeSelection.OptionsView.ShowAutoFilterRow = True
        dgvTradeSelection.OptionsView.ShowDetailButtons = False
        dgvTradeSelection.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colTdeDivision, DevExpress.Data.ColumnSortOrder.Ascending)})
        ' 
        ' colTdeDesc
        ' 
        colTdeDesc.Caption = "Description"
        colTdeDesc.FieldName = "TdeDesc"
        colTdeDesc.MinWidth = 23
        colTdeDesc.Name = "colTdeDesc"
        colTdeDesc.OptionsColumn.ReadOnly = True
        colTdeDesc.Visible = True
        colTdeDesc.VisibleIndex = 4
        colTdeDesc.Width = 370
        ' 
        ' colTdeCode
        ' 
        colTdeCode.Caption = "Trade Code"
        colTdeCode.FieldName = "TdeCode"
        colTdeCode.MinWidth = 23
        colTdeCode.Name = "colTdeCode"
        colTdeCode.OptionsColumn.ReadOnly = True
        colTdeCode.Visible = True
        colTdeCode.VisibleIndex = 3
        colTdeCode.Width = 162
        ' 
        ' tlcTradeId
        ' 
        tlcTradeId.Caption = "Trade Id"
        tlcTradeId.FieldName = "TdeId"
        tlcTradeId.Name = "tlcTradeId"
        tlcTradeId.OptionsColumn.ReadOnly = True
        ' 
        ' colTdeDivision
        ' 
        colTdeDivision.Caption = "Division"
        colTdeDivision.FieldName = "TdeDivision"
        colTdeDivision.Name = "colTdeDivision"
        colTdeDivision.OptionsColumn.ReadOnly = True
        colTdeDivision.Visible = True
        colTdeDivision.VisibleIndex = 3
        ' 
        ' colTdeSection
        ' 
        colTdeSection.Caption = "Section"
        colTdeSection.FieldName = "TdeSection"
        colTdeSection.Name = "colTdeSection"
        colTdeSection.OptionsColumn.ReadOnly = True
        colTdeSection.Visible = True
        colTdeSection.VisibleIndex = 1
        ' 
        ' colTdePhase
        ' 
        colTdePhase.Caption = "Phase"
        colTdePhase.FieldName = "TdePhase"
        colTdePhase.Name = "colTdePhase"
        colTdePhase.OptionsColumn.ReadOnly = True
        colTdePhase.Visible = True
        colTdePhase.VisibleIndex = 2
        ' 
        ' RepositoryItemCheckEdit1
        ' 
        RepositoryItemCheckEdit1.AutoHeight = False
        RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        ' 
        ' btnOk
        ' 
        btnOk.Location = New Point(246, 190)
        btnOk.Margin = New Padding(3, 4, 3, 4)
        btnOk.Name = "btnOk"
        btnOk.Size = New Size(87, 24)
        btnOk.TabIndex = 1
        btnOk.Text = "OK"
        ' 
        ' btnCancel
        ' 
        btnCancel.DialogResult = DialogResult.Cancel
        btnCancel.Location = New Point(360, 159)
        btnCancel.Margin = New Padding(3, 4, 3, 4)
        btnCancel.Name = "btnCancel"
        btnCancel.Size = New Size(87, 24)
        btnCancel.TabIndex = 0
        btnCancel.Text = "Cancel"
        ' 
        ' pnlTop
        ' 
        pnlTop.Dock = DockStyle.Top
        pnlTop.Location = New Point(0, 168)
        pnlTop.Margin = New Padding(3, 4, 3, 4)
        pnlTop.Name = "pnlTop"
        pnlTop.Size = New Size(979, 31)
        pnlTop.TabIndex = 3
        ' 
        ' RibbonControl1
        ' 
        RibbonControl1.ExpandCollapseItem.Id = 0
        RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {RibbonControl1.ExpandCollapseItem, RibbonControl1.SearchEditItem, btnDiaOk, btnDiaCancel})
        RibbonControl1.Location = New Point(0, 0)
        RibbonControl1.MaxItemId = 3
        RibbonControl1.Name = "RibbonControl1"
        RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {rpgDialog})
        RibbonControl1.Size = New Size(979, 168)
        RibbonControl1.StatusBar = RibbonStatusBar1
        ' 
        ' btnDiaOk
        ' 
        btnDiaOk.Caption = "OK"
        btnDiaOk.Id = 1
        btnDiaOk.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaOk.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDiaOk.Name = "btnDiaOk"
        ' 
        ' btnDiaCancel
        ' 
        btnDiaCancel.Caption = "Cancel"
        btnDiaCancel.Id = 2
        btnDiaCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDiaCancel.Name = "btnDiaCancel"
        ' 
        ' rpgDialog
        ' 
        rpgDialog.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrDialog})
        rpgDialog.Name = "rpgDialog"
        rpgDialog.Text = "Dialog"
        ' 
        ' pgrDialog
        ' 
        pgrDialog.ItemLinks.Add(btnDiaOk)
        pgrDialog.ItemLinks.Add(btnDiaCancel)
        pgrDialog.Name = "pgrDialog"
        pgrDialog.Text = "Dialog"
        ' 
        ' RibbonStatusBar1
        ' 
        RibbonStatusBar1.Location = New Point(0, 544)
        RibbonStatusBar1.Name = "RibbonStatusBar1"
        RibbonStatusBar1.Ribbon = RibbonControl1
        RibbonStatusBar1.Size = New Size(979, 22)
        ' 
        ' RibbonPage2
        ' 
        RibbonPage2.Name = "RibbonPage2"
        RibbonPage2.Text = "RibbonPage2"
        ' 
        ' diaPrjQteTdeSel
        ' 
        AcceptButton = btnOk
        AutoScaleDimensions = New SizeF(7.0F, 16.0F)
        AutoScaleMode = AutoScaleMode.Font
        CancelButton = btnCancel
        ClientSize = New Size(979, 566)
        Controls.Add(pnlBody)
        Controls.Add(pnlTop)
        Controls.Add(RibbonStatusBar1)
        Controls.Add(RibbonControl1)
        IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Margin = New Padding(3, 4, 3, 4)
        Name = "diaPrjQteTdeSel"
        Ribbon = RibbonControl1
        StatusBar = RibbonStatusBar1
        Text = "diaPrjQteTdeSel"
        pnlBody.ResumeLayout(False)
        CType(grcTradeSelection, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvTradeSelection, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemCheckEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(RibbonControl1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents pnlBody As Panel
    Friend WithEvents pnlTop As Panel
    Friend WithEvents grcTradeSelection As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvTradeSelection As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colTdeCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTdeDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgDialog As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnDiaOk As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDiaCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tlcTradeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTdeDivision As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTdeSection As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTdePhase As DevExpress.XtraGrid.Columns.GridColumn

End Class
