<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmQuoteHistoryResource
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuoteHistoryResource))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcQuoteResource = New DevExpress.XtraGrid.GridControl()
        Me.dgvQuoteResource = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCompany = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteMaUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteMaQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteMaTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteAward_Qte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjPhId_Qte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorMaId_Qte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiTde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectNoDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectBidDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiUi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDescription = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnLoadCostItems = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcQuoteResource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvQuoteResource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 1
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(1003, 209)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.MergeOrder = 0
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Home"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 494)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1003, 39)
        '
        'grcQuoteResource
        '
        Me.grcQuoteResource.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcQuoteResource.Location = New System.Drawing.Point(0, 256)
        Me.grcQuoteResource.MainView = Me.dgvQuoteResource
        Me.grcQuoteResource.MenuManager = Me.RibbonControl
        Me.grcQuoteResource.Name = "grcQuoteResource"
        Me.grcQuoteResource.Size = New System.Drawing.Size(1003, 238)
        Me.grcQuoteResource.TabIndex = 4
        Me.grcQuoteResource.UseEmbeddedNavigator = True
        Me.grcQuoteResource.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvQuoteResource})
        '
        'dgvQuoteResource
        '
        Me.dgvQuoteResource.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCompany, Me.colQteMaId, Me.colQteMaUp, Me.colQteMaQty, Me.colQteMaTot, Me.colQteNo, Me.colQteAward_Qte, Me.colCmoResLiDe, Me.colCmoResLiUm, Me.colPrjPhId_Qte, Me.colCorMaId_Qte, Me.colCmoResLiTde, Me.colRfqMaDate, Me.colProjectNoDesc, Me.colProjectStatus, Me.colProjectBidDate, Me.colProjectCity, Me.colProjectState, Me.colCmoResLiUi})
        Me.dgvQuoteResource.DetailHeight = 1500
        Me.dgvQuoteResource.GridControl = Me.grcQuoteResource
        Me.dgvQuoteResource.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "QteMaTot", Nothing, "{0:c2}")})
        Me.dgvQuoteResource.Name = "dgvQuoteResource"
        Me.dgvQuoteResource.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvQuoteResource.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvQuoteResource.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvQuoteResource.OptionsBehavior.KeepFocusedRowOnUpdate = False
        Me.dgvQuoteResource.OptionsBehavior.ReadOnly = True
        Me.dgvQuoteResource.OptionsSelection.MultiSelect = True
        Me.dgvQuoteResource.OptionsView.ColumnAutoWidth = False
        Me.dgvQuoteResource.OptionsView.ShowAutoFilterRow = True
        Me.dgvQuoteResource.OptionsView.ShowGroupPanel = False
        Me.dgvQuoteResource.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPrjPhId_Qte, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRfqMaDate, DevExpress.Data.ColumnSortOrder.Descending)})
        Me.dgvQuoteResource.ViewCaption = "Resources"
        '
        'colCompany
        '
        Me.colCompany.Caption = "Company"
        Me.colCompany.FieldName = "AddCoNu"
        Me.colCompany.Name = "colCompany"
        Me.colCompany.OptionsColumn.ReadOnly = True
        Me.colCompany.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCompany.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCompany.Visible = True
        Me.colCompany.VisibleIndex = 0
        Me.colCompany.Width = 247
        '
        'colQteMaId
        '
        Me.colQteMaId.Caption = "Quote Item Id"
        Me.colQteMaId.FieldName = "QteMaId"
        Me.colQteMaId.Name = "colQteMaId"
        Me.colQteMaId.OptionsColumn.AllowEdit = False
        Me.colQteMaId.Width = 234
        '
        'colQteMaUp
        '
        Me.colQteMaUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colQteMaUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQteMaUp.Caption = "Unit Price"
        Me.colQteMaUp.DisplayFormat.FormatString = "c2"
        Me.colQteMaUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaUp.FieldName = "QteMaUp"
        Me.colQteMaUp.Name = "colQteMaUp"
        Me.colQteMaUp.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "QteMaUp", "AVG={0:c2}")})
        Me.colQteMaUp.Visible = True
        Me.colQteMaUp.VisibleIndex = 6
        Me.colQteMaUp.Width = 100
        '
        'colQteMaQty
        '
        Me.colQteMaQty.AppearanceHeader.Options.UseTextOptions = True
        Me.colQteMaQty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQteMaQty.Caption = "Qty"
        Me.colQteMaQty.DisplayFormat.FormatString = "n2"
        Me.colQteMaQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaQty.FieldName = "QteMaQty"
        Me.colQteMaQty.Name = "colQteMaQty"
        Me.colQteMaQty.OptionsColumn.AllowEdit = False
        Me.colQteMaQty.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.GreaterOrEqual
        Me.colQteMaQty.Visible = True
        Me.colQteMaQty.VisibleIndex = 4
        Me.colQteMaQty.Width = 91
        '
        'colQteMaTot
        '
        Me.colQteMaTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colQteMaTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQteMaTot.Caption = "Total"
        Me.colQteMaTot.DisplayFormat.FormatString = "c2"
        Me.colQteMaTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaTot.FieldName = "QteMaTot"
        Me.colQteMaTot.Name = "colQteMaTot"
        Me.colQteMaTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "QteMaTot", "{0:c2}")})
        Me.colQteMaTot.Visible = True
        Me.colQteMaTot.VisibleIndex = 7
        Me.colQteMaTot.Width = 126
        '
        'colQteNo
        '
        Me.colQteNo.Caption = "Notes"
        Me.colQteNo.FieldName = "QteNo"
        Me.colQteNo.Name = "colQteNo"
        Me.colQteNo.Visible = True
        Me.colQteNo.VisibleIndex = 15
        Me.colQteNo.Width = 636
        '
        'colQteAward_Qte
        '
        Me.colQteAward_Qte.Caption = "Awarded"
        Me.colQteAward_Qte.FieldName = "QteAward"
        Me.colQteAward_Qte.Name = "colQteAward_Qte"
        Me.colQteAward_Qte.OptionsColumn.AllowEdit = False
        Me.colQteAward_Qte.Visible = True
        Me.colQteAward_Qte.VisibleIndex = 8
        '
        'colCmoResLiDe
        '
        Me.colCmoResLiDe.Caption = "Item Description"
        Me.colCmoResLiDe.FieldName = "CmoResLiDe"
        Me.colCmoResLiDe.Name = "colCmoResLiDe"
        Me.colCmoResLiDe.OptionsColumn.AllowEdit = False
        Me.colCmoResLiDe.Visible = True
        Me.colCmoResLiDe.VisibleIndex = 3
        Me.colCmoResLiDe.Width = 430
        '
        'colCmoResLiUm
        '
        Me.colCmoResLiUm.Caption = "UM"
        Me.colCmoResLiUm.FieldName = "CmoResLiUm"
        Me.colCmoResLiUm.Name = "colCmoResLiUm"
        Me.colCmoResLiUm.OptionsColumn.AllowEdit = False
        Me.colCmoResLiUm.Visible = True
        Me.colCmoResLiUm.VisibleIndex = 5
        Me.colCmoResLiUm.Width = 52
        '
        'colPrjPhId_Qte
        '
        Me.colPrjPhId_Qte.Caption = "Phase"
        Me.colPrjPhId_Qte.FieldName = "PrjPhId"
        Me.colPrjPhId_Qte.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colPrjPhId_Qte.Name = "colPrjPhId_Qte"
        Me.colPrjPhId_Qte.OptionsColumn.ReadOnly = True
        Me.colPrjPhId_Qte.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colPrjPhId_Qte.Width = 284
        '
        'colCorMaId_Qte
        '
        Me.colCorMaId_Qte.Caption = "Work Order"
        Me.colCorMaId_Qte.FieldName = "CorMaId"
        Me.colCorMaId_Qte.Name = "colCorMaId_Qte"
        Me.colCorMaId_Qte.Width = 126
        '
        'colCmoResLiTde
        '
        Me.colCmoResLiTde.Caption = "Trade"
        Me.colCmoResLiTde.FieldName = "CmoResLiTde"
        Me.colCmoResLiTde.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCmoResLiTde.Name = "colCmoResLiTde"
        Me.colCmoResLiTde.OptionsColumn.ReadOnly = True
        Me.colCmoResLiTde.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCmoResLiTde.Visible = True
        Me.colCmoResLiTde.VisibleIndex = 1
        Me.colCmoResLiTde.Width = 248
        '
        'colRfqMaDate
        '
        Me.colRfqMaDate.Caption = "Rfq Date"
        Me.colRfqMaDate.FieldName = "RfqMaDate"
        Me.colRfqMaDate.Name = "colRfqMaDate"
        Me.colRfqMaDate.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.GreaterOrEqual
        Me.colRfqMaDate.Visible = True
        Me.colRfqMaDate.VisibleIndex = 9
        Me.colRfqMaDate.Width = 171
        '
        'colProjectNoDesc
        '
        Me.colProjectNoDesc.Caption = "Project"
        Me.colProjectNoDesc.FieldName = "ProjectNoDesc"
        Me.colProjectNoDesc.Name = "colProjectNoDesc"
        Me.colProjectNoDesc.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colProjectNoDesc.Visible = True
        Me.colProjectNoDesc.VisibleIndex = 10
        Me.colProjectNoDesc.Width = 280
        '
        'colProjectStatus
        '
        Me.colProjectStatus.Caption = "Project Status"
        Me.colProjectStatus.FieldName = "ProjectStatus"
        Me.colProjectStatus.Name = "colProjectStatus"
        Me.colProjectStatus.Visible = True
        Me.colProjectStatus.VisibleIndex = 12
        Me.colProjectStatus.Width = 178
        '
        'colProjectBidDate
        '
        Me.colProjectBidDate.Caption = "Project Bid Date"
        Me.colProjectBidDate.FieldName = "ProjectBidDate"
        Me.colProjectBidDate.Name = "colProjectBidDate"
        Me.colProjectBidDate.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.GreaterOrEqual
        Me.colProjectBidDate.Visible = True
        Me.colProjectBidDate.VisibleIndex = 11
        Me.colProjectBidDate.Width = 171
        '
        'colProjectCity
        '
        Me.colProjectCity.Caption = "Project City"
        Me.colProjectCity.FieldName = "ProjectCity"
        Me.colProjectCity.Name = "colProjectCity"
        Me.colProjectCity.Visible = True
        Me.colProjectCity.VisibleIndex = 13
        Me.colProjectCity.Width = 202
        '
        'colProjectState
        '
        Me.colProjectState.FieldName = "ProjectState"
        Me.colProjectState.Name = "colProjectState"
        Me.colProjectState.Visible = True
        Me.colProjectState.VisibleIndex = 14
        Me.colProjectState.Width = 102
        '
        'colCmoResLiUi
        '
        Me.colCmoResLiUi.Caption = "Resource Code"
        Me.colCmoResLiUi.FieldName = "CmoResLiUi"
        Me.colCmoResLiUi.Name = "colCmoResLiUi"
        Me.colCmoResLiUi.OptionsColumn.ReadOnly = True
        Me.colCmoResLiUi.Visible = True
        Me.colCmoResLiUi.VisibleIndex = 2
        Me.colCmoResLiUi.Width = 169
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.txtDescription)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.btnLoadCostItems)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 209)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1003, 47)
        Me.PanelControl1.TabIndex = 7
        '
        'LabelControl2
        '
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl2.Location = New System.Drawing.Point(729, 6)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(219, 29)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "*Searching all Items can be slow"
        '
        'txtDescription
        '
        Me.txtDescription.EditValue = ""
        Me.txtDescription.Location = New System.Drawing.Point(162, 5)
        Me.txtDescription.MenuManager = Me.RibbonControl
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDescription.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDescription.Properties.AutoHeight = False
        Me.txtDescription.Size = New System.Drawing.Size(427, 30)
        Me.txtDescription.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Location = New System.Drawing.Point(13, 5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(143, 30)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Description Search:"
        '
        'btnLoadCostItems
        '
        Me.btnLoadCostItems.Location = New System.Drawing.Point(595, 6)
        Me.btnLoadCostItems.Name = "btnLoadCostItems"
        Me.btnLoadCostItems.Size = New System.Drawing.Size(128, 29)
        Me.btnLoadCostItems.TabIndex = 1
        Me.btnLoadCostItems.Text = "Load Items"
        '
        'frmQuoteHistoryResource
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1003, 533)
        Me.Controls.Add(Me.grcQuoteResource)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmQuoteHistoryResource.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "frmQuoteHistoryResource"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmQuoteHistoryResource"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcQuoteResource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvQuoteResource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcQuoteResource As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvQuoteResource As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colQteMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteAward_Qte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPhId_Qte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaId_Qte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiTde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompany As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnLoadCostItems As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colRfqMaDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectNoDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectBidDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiUi As DevExpress.XtraGrid.Columns.GridColumn
End Class
