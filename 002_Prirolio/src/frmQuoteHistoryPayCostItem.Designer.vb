<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmQuoteHistoryPayCostItem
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
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcQuoteResource = New DevExpress.XtraGrid.GridControl()
        Me.dgvQuoteResource = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colQteMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiId_Qte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteMaUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteMaQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteMaTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteAward_Qte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjPhId_Qte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorMaId_Qte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQteTdeId_Res = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcQuoteResource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvQuoteResource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.RibbonControl.Size = New System.Drawing.Size(1317, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.MergeOrder = 0
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 669)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1317, 22)
        '
        'grcQuoteResource
        '
        Me.grcQuoteResource.Cursor = System.Windows.Forms.Cursors.Default
        Me.grcQuoteResource.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grcQuoteResource.Location = New System.Drawing.Point(0, 168)
        Me.grcQuoteResource.MainView = Me.dgvQuoteResource
        Me.grcQuoteResource.MenuManager = Me.RibbonControl
        Me.grcQuoteResource.Name = "grcQuoteResource"
        Me.grcQuoteResource.Size = New System.Drawing.Size(1317, 501)
        Me.grcQuoteResource.TabIndex = 3
        Me.grcQuoteResource.UseEmbeddedNavigator = True
        Me.grcQuoteResource.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvQuoteResource})
        '
        'dgvQuoteResource
        '
        Me.dgvQuoteResource.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colQteMaId, Me.colCmoResLiId_Qte, Me.colQteMaUp, Me.colQteMaQty, Me.colQteMaTot, Me.colQteNo, Me.colQteAward_Qte, Me.colCmoResLiCode, Me.colCmoResLiDe, Me.colCmoResLiUm, Me.colPrjPhId_Qte, Me.colCorMaId_Qte, Me.colQteTdeId_Res})
        Me.dgvQuoteResource.DetailHeight = 1500
        Me.dgvQuoteResource.GridControl = Me.grcQuoteResource
        Me.dgvQuoteResource.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "QteMaTot", Nothing, "{0:c2}")})
        Me.dgvQuoteResource.Name = "dgvQuoteResource"
        Me.dgvQuoteResource.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvQuoteResource.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvQuoteResource.OptionsSelection.MultiSelect = True
        Me.dgvQuoteResource.OptionsView.ColumnAutoWidth = False
        Me.dgvQuoteResource.OptionsView.ShowAutoFilterRow = True
        Me.dgvQuoteResource.OptionsView.ShowGroupPanel = False
        Me.dgvQuoteResource.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPrjPhId_Qte, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoResLiCode, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvQuoteResource.ViewCaption = "Resources"
        '
        'colQteMaId
        '
        Me.colQteMaId.Caption = "Quote Item Id"
        Me.colQteMaId.FieldName = "QteMaId"
        Me.colQteMaId.Name = "colQteMaId"
        Me.colQteMaId.OptionsColumn.AllowEdit = False
        Me.colQteMaId.Width = 234
        '
        'colCmoResLiId_Qte
        '
        Me.colCmoResLiId_Qte.Caption = "Res Library Id"
        Me.colCmoResLiId_Qte.FieldName = "CmoResLiId"
        Me.colCmoResLiId_Qte.Name = "colCmoResLiId_Qte"
        Me.colCmoResLiId_Qte.OptionsColumn.AllowEdit = False
        Me.colCmoResLiId_Qte.Width = 175
        '
        'colQteMaUp
        '
        Me.colQteMaUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colQteMaUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colQteMaUp.Caption = "Unit Price"
        Me.colQteMaUp.DisplayFormat.FormatString = "c2"
        Me.colQteMaUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaUp.FieldName = "QteMaUp"
        Me.colQteMaUp.Name = "colQteMaUp"
        Me.colQteMaUp.Visible = True
        Me.colQteMaUp.VisibleIndex = 4
        Me.colQteMaUp.Width = 100
        '
        'colQteMaQty
        '
        Me.colQteMaQty.AppearanceHeader.Options.UseTextOptions = True
        Me.colQteMaQty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colQteMaQty.Caption = "Qty"
        Me.colQteMaQty.DisplayFormat.FormatString = "n2"
        Me.colQteMaQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaQty.FieldName = "QteMaQty"
        Me.colQteMaQty.Name = "colQteMaQty"
        Me.colQteMaQty.OptionsColumn.AllowEdit = False
        Me.colQteMaQty.Visible = True
        Me.colQteMaQty.VisibleIndex = 2
        Me.colQteMaQty.Width = 91
        '
        'colQteMaTot
        '
        Me.colQteMaTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colQteMaTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colQteMaTot.Caption = "Total"
        Me.colQteMaTot.DisplayFormat.FormatString = "c2"
        Me.colQteMaTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaTot.FieldName = "QteMaTot"
        Me.colQteMaTot.Name = "colQteMaTot"
        Me.colQteMaTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "QteMaTot", "{0:c2}")})
        Me.colQteMaTot.Visible = True
        Me.colQteMaTot.VisibleIndex = 5
        Me.colQteMaTot.Width = 126
        '
        'colQteNo
        '
        Me.colQteNo.Caption = "Notes"
        Me.colQteNo.FieldName = "QteNo"
        Me.colQteNo.Name = "colQteNo"
        Me.colQteNo.Visible = True
        Me.colQteNo.VisibleIndex = 9
        Me.colQteNo.Width = 636
        '
        'colQteAward_Qte
        '
        Me.colQteAward_Qte.Caption = "Awarded"
        Me.colQteAward_Qte.FieldName = "QteAward"
        Me.colQteAward_Qte.Name = "colQteAward_Qte"
        Me.colQteAward_Qte.OptionsColumn.AllowEdit = False
        Me.colQteAward_Qte.Visible = True
        Me.colQteAward_Qte.VisibleIndex = 6
        '
        'colCmoResLiCode
        '
        Me.colCmoResLiCode.Caption = "Item Code"
        Me.colCmoResLiCode.FieldName = "CmoResLiCode"
        Me.colCmoResLiCode.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCmoResLiCode.Name = "colCmoResLiCode"
        Me.colCmoResLiCode.OptionsColumn.AllowEdit = False
        Me.colCmoResLiCode.Visible = True
        Me.colCmoResLiCode.VisibleIndex = 0
        Me.colCmoResLiCode.Width = 126
        '
        'colCmoResLiDe
        '
        Me.colCmoResLiDe.Caption = "Item Description"
        Me.colCmoResLiDe.FieldName = "CmoResLiDe"
        Me.colCmoResLiDe.Name = "colCmoResLiDe"
        Me.colCmoResLiDe.OptionsColumn.AllowEdit = False
        Me.colCmoResLiDe.Visible = True
        Me.colCmoResLiDe.VisibleIndex = 1
        Me.colCmoResLiDe.Width = 430
        '
        'colCmoResLiUm
        '
        Me.colCmoResLiUm.Caption = "UM"
        Me.colCmoResLiUm.FieldName = "CmoResLiUm"
        Me.colCmoResLiUm.Name = "colCmoResLiUm"
        Me.colCmoResLiUm.OptionsColumn.AllowEdit = False
        Me.colCmoResLiUm.Visible = True
        Me.colCmoResLiUm.VisibleIndex = 3
        Me.colCmoResLiUm.Width = 52
        '
        'colPrjPhId_Qte
        '
        Me.colPrjPhId_Qte.Caption = "Phase"
        Me.colPrjPhId_Qte.FieldName = "PrjPhId"
        Me.colPrjPhId_Qte.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colPrjPhId_Qte.Name = "colPrjPhId_Qte"
        Me.colPrjPhId_Qte.OptionsColumn.ReadOnly = True
        Me.colPrjPhId_Qte.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colPrjPhId_Qte.Visible = True
        Me.colPrjPhId_Qte.VisibleIndex = 7
        Me.colPrjPhId_Qte.Width = 284
        '
        'colCorMaId_Qte
        '
        Me.colCorMaId_Qte.Caption = "Work Order"
        Me.colCorMaId_Qte.FieldName = "CorMaId"
        Me.colCorMaId_Qte.Name = "colCorMaId_Qte"
        Me.colCorMaId_Qte.Width = 126
        '
        'colQteTdeId_Res
        '
        Me.colQteTdeId_Res.Caption = "Trade"
        Me.colQteTdeId_Res.FieldName = "QteTdeId"
        Me.colQteTdeId_Res.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colQteTdeId_Res.Name = "colQteTdeId_Res"
        Me.colQteTdeId_Res.OptionsColumn.ReadOnly = True
        Me.colQteTdeId_Res.Visible = True
        Me.colQteTdeId_Res.VisibleIndex = 8
        Me.colQteTdeId_Res.Width = 245
        '
        'frmQuoteHistoryPayCostItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1317, 691)
        Me.Controls.Add(Me.grcQuoteResource)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Me.Name = "frmQuoteHistoryPayCostItem"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmQuoteHistoryPayCostItem"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcQuoteResource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvQuoteResource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcQuoteResource As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvQuoteResource As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colQteMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiId_Qte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteMaTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteAward_Qte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPhId_Qte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaId_Qte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQteTdeId_Res As DevExpress.XtraGrid.Columns.GridColumn
End Class
