<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPrjBidResults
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
        Me.components = New System.ComponentModel.Container()
        Dim customSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrjBidResults))
        Dim gridFormatRule8 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim formatConditionRuleColorScale4 As DevExpress.XtraEditors.FormatConditionRule3ColorScale = New DevExpress.XtraEditors.FormatConditionRule3ColorScale()
        Dim gridFormatRule9 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim formatConditionRuleColorScale5 As DevExpress.XtraEditors.FormatConditionRule3ColorScale = New DevExpress.XtraEditors.FormatConditionRule3ColorScale()
        Me.colBidResultItemRank = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBidResultItemPerAvg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidRes_Items_Bid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.grcBidResultItems = New DevExpress.XtraGrid.GridControl()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.dgvPrjBidResItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPrjBidRes_Items_Id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidResId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidRes_Items_AddCoCn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidRes_Items_Extension = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidRes_Items_No = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCl = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayQt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjPhDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBidResultItemPerMin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBidResultItemPerMax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBidResultRank = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnPasteFromExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSyncPayItems = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCalcBidResults = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rpgBidResults = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pnlBody.SuspendLayout()
        CType(Me.grcBidResultItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrjBidResItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colBidResultItemRank
        '
        Me.colBidResultItemRank.AppearanceCell.Options.UseTextOptions = True
        Me.colBidResultItemRank.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBidResultItemRank.Caption = "Item Rank"
        Me.colBidResultItemRank.FieldName = "BidResultItemRank"
        Me.colBidResultItemRank.Name = "colBidResultItemRank"
        Me.colBidResultItemRank.OptionsColumn.ReadOnly = True
        Me.colBidResultItemRank.Visible = True
        Me.colBidResultItemRank.VisibleIndex = 6
        Me.colBidResultItemRank.Width = 100
        '
        'colBidResultItemPerAvg
        '
        Me.colBidResultItemPerAvg.Caption = "% of Avg"
        Me.colBidResultItemPerAvg.DisplayFormat.FormatString = "p"
        Me.colBidResultItemPerAvg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBidResultItemPerAvg.FieldName = "BidResultItemPerAvg"
        Me.colBidResultItemPerAvg.Name = "colBidResultItemPerAvg"
        Me.colBidResultItemPerAvg.OptionsColumn.ReadOnly = True
        Me.colBidResultItemPerAvg.Visible = True
        Me.colBidResultItemPerAvg.VisibleIndex = 8
        Me.colBidResultItemPerAvg.Width = 125
        '
        'colPrjBidRes_Items_Bid
        '
        Me.colPrjBidRes_Items_Bid.Caption = "Unit Price"
        Me.colPrjBidRes_Items_Bid.DisplayFormat.FormatString = "c2"
        Me.colPrjBidRes_Items_Bid.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjBidRes_Items_Bid.FieldName = "PrjBidRes_Items_Bid"
        Me.colPrjBidRes_Items_Bid.Name = "colPrjBidRes_Items_Bid"
        Me.colPrjBidRes_Items_Bid.Visible = True
        Me.colPrjBidRes_Items_Bid.VisibleIndex = 4
        Me.colPrjBidRes_Items_Bid.Width = 139
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.grcBidResultItems)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(0, 168)
        Me.pnlBody.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(1281, 580)
        Me.pnlBody.TabIndex = 5
        '
        'grcBidResultItems
        '
        Me.grcBidResultItems.DataMember = "Query"
        Me.grcBidResultItems.DataSource = Me.SqlDataSource1
        Me.grcBidResultItems.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.grcBidResultItems.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grcBidResultItems.Location = New System.Drawing.Point(0, 0)
        Me.grcBidResultItems.MainView = Me.dgvPrjBidResItems
        Me.grcBidResultItems.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grcBidResultItems.Name = "grcBidResultItems"
        Me.grcBidResultItems.Size = New System.Drawing.Size(1281, 580)
        Me.grcBidResultItems.TabIndex = 0
        Me.grcBidResultItems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPrjBidResItems})
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "localhost_seiprj_alvaria_Connection"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        customSqlQuery1.Name = "Query"
        customSqlQuery1.Sql = resources.GetString("CustomSqlQuery1.Sql")
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {customSqlQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'dgvPrjBidResItems
        '
        Me.dgvPrjBidResItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPrjBidRes_Items_Id, Me.colPrjBidResId, Me.colPrjBidRes_Items_AddCoCn, Me.colCmoPayId, Me.colPrjMaId, Me.colPrjBidRes_Items_Bid, Me.colPrjBidRes_Items_Extension, Me.colPrjBidRes_Items_No, Me.colCmoPayCl, Me.colCmoPayDe, Me.colCmoPayQt, Me.colCmoPayUm, Me.colPrjPhDe, Me.colBidResultItemPerAvg, Me.colBidResultItemPerMin, Me.colBidResultItemPerMax, Me.colBidResultItemRank, Me.colBidResultRank})
        Me.dgvPrjBidResItems.DetailHeight = 431
        gridFormatRule8.Column = Me.colBidResultItemRank
        gridFormatRule8.Name = "ItemRankHighlight"
        formatConditionRuleColorScale4.MaximumColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        formatConditionRuleColorScale4.MiddleColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        formatConditionRuleColorScale4.MinimumColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        gridFormatRule8.Rule = formatConditionRuleColorScale4
        gridFormatRule9.Column = Me.colBidResultItemPerAvg
        gridFormatRule9.Name = "BidItemFromAvgHighlight"
        formatConditionRuleColorScale5.MaximumColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        formatConditionRuleColorScale5.Middle = New Decimal(New Integer() {1, 0, 0, 0})
        formatConditionRuleColorScale5.MiddleColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        formatConditionRuleColorScale5.MiddleType = DevExpress.XtraEditors.FormatConditionValueType.Number
        formatConditionRuleColorScale5.MinimumColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        gridFormatRule9.Rule = formatConditionRuleColorScale5
        Me.dgvPrjBidResItems.FormatRules.Add(gridFormatRule8)
        Me.dgvPrjBidResItems.FormatRules.Add(gridFormatRule9)
        Me.dgvPrjBidResItems.GridControl = Me.grcBidResultItems
        Me.dgvPrjBidResItems.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PrjBidRes_Items_Extension", Nothing, "")})
        Me.dgvPrjBidResItems.Name = "dgvPrjBidResItems"
        Me.dgvPrjBidResItems.OptionsFind.AlwaysVisible = True
        Me.dgvPrjBidResItems.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.dgvPrjBidResItems.OptionsView.ColumnAutoWidth = False
        Me.dgvPrjBidResItems.OptionsView.ShowAutoFilterRow = True
        Me.dgvPrjBidResItems.OptionsView.ShowDetailButtons = False
        Me.dgvPrjBidResItems.OptionsView.ShowFooter = True
        Me.dgvPrjBidResItems.OptionsView.ShowGroupPanel = False
        '
        'colPrjBidRes_Items_Id
        '
        Me.colPrjBidRes_Items_Id.Caption = "Bid Item Id"
        Me.colPrjBidRes_Items_Id.FieldName = "PrjBidRes_Items_Id"
        Me.colPrjBidRes_Items_Id.Name = "colPrjBidRes_Items_Id"
        Me.colPrjBidRes_Items_Id.OptionsColumn.ReadOnly = True
        Me.colPrjBidRes_Items_Id.Width = 87
        '
        'colPrjBidResId
        '
        Me.colPrjBidResId.Caption = "Bid Id"
        Me.colPrjBidResId.FieldName = "PrjBidResId"
        Me.colPrjBidResId.Name = "colPrjBidResId"
        Me.colPrjBidResId.OptionsColumn.ReadOnly = True
        Me.colPrjBidResId.Width = 87
        '
        'colPrjBidRes_Items_AddCoCn
        '
        Me.colPrjBidRes_Items_AddCoCn.Caption = "Company"
        Me.colPrjBidRes_Items_AddCoCn.FieldName = "PrjBidRes_Items_AddCoCn"
        Me.colPrjBidRes_Items_AddCoCn.Name = "colPrjBidRes_Items_AddCoCn"
        Me.colPrjBidRes_Items_AddCoCn.OptionsColumn.ReadOnly = True
        Me.colPrjBidRes_Items_AddCoCn.Width = 87
        '
        'colCmoPayId
        '
        Me.colCmoPayId.Caption = "Pay Item Id"
        Me.colCmoPayId.FieldName = "CmoPayId"
        Me.colCmoPayId.Name = "colCmoPayId"
        Me.colCmoPayId.OptionsColumn.ReadOnly = True
        Me.colCmoPayId.Width = 87
        '
        'colPrjMaId
        '
        Me.colPrjMaId.Caption = "Project"
        Me.colPrjMaId.FieldName = "PrjMaId"
        Me.colPrjMaId.Name = "colPrjMaId"
        Me.colPrjMaId.OptionsColumn.ReadOnly = True
        Me.colPrjMaId.Width = 87
        '
        'colPrjBidRes_Items_Extension
        '
        Me.colPrjBidRes_Items_Extension.Caption = "Bid Extension"
        Me.colPrjBidRes_Items_Extension.DisplayFormat.FormatString = "c2"
        Me.colPrjBidRes_Items_Extension.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjBidRes_Items_Extension.FieldName = "PrjBidRes_Items_Extension"
        Me.colPrjBidRes_Items_Extension.Name = "colPrjBidRes_Items_Extension"
        Me.colPrjBidRes_Items_Extension.OptionsColumn.ReadOnly = True
        Me.colPrjBidRes_Items_Extension.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PrjBidRes_Items_Extension", "{0:c2}")})
        Me.colPrjBidRes_Items_Extension.Visible = True
        Me.colPrjBidRes_Items_Extension.VisibleIndex = 5
        Me.colPrjBidRes_Items_Extension.Width = 168
        '
        'colPrjBidRes_Items_No
        '
        Me.colPrjBidRes_Items_No.Caption = "Notes"
        Me.colPrjBidRes_Items_No.FieldName = "PrjBidRes_Items_No"
        Me.colPrjBidRes_Items_No.Name = "colPrjBidRes_Items_No"
        Me.colPrjBidRes_Items_No.Visible = True
        Me.colPrjBidRes_Items_No.VisibleIndex = 12
        Me.colPrjBidRes_Items_No.Width = 538
        '
        'colCmoPayCl
        '
        Me.colCmoPayCl.Caption = "Pay Item Client No."
        Me.colCmoPayCl.FieldName = "CmoPayCl"
        Me.colCmoPayCl.Name = "colCmoPayCl"
        Me.colCmoPayCl.OptionsColumn.ReadOnly = True
        Me.colCmoPayCl.Visible = True
        Me.colCmoPayCl.VisibleIndex = 0
        Me.colCmoPayCl.Width = 152
        '
        'colCmoPayDe
        '
        Me.colCmoPayDe.Caption = "Pay Item Description"
        Me.colCmoPayDe.FieldName = "CmoPayDe"
        Me.colCmoPayDe.Name = "colCmoPayDe"
        Me.colCmoPayDe.OptionsColumn.ReadOnly = True
        Me.colCmoPayDe.Visible = True
        Me.colCmoPayDe.VisibleIndex = 1
        Me.colCmoPayDe.Width = 440
        '
        'colCmoPayQt
        '
        Me.colCmoPayQt.Caption = "Qty"
        Me.colCmoPayQt.FieldName = "CmoPayQt"
        Me.colCmoPayQt.Name = "colCmoPayQt"
        Me.colCmoPayQt.OptionsColumn.ReadOnly = True
        Me.colCmoPayQt.Visible = True
        Me.colCmoPayQt.VisibleIndex = 2
        Me.colCmoPayQt.Width = 126
        '
        'colCmoPayUm
        '
        Me.colCmoPayUm.Caption = "UM"
        Me.colCmoPayUm.FieldName = "CmoPayUm"
        Me.colCmoPayUm.Name = "colCmoPayUm"
        Me.colCmoPayUm.OptionsColumn.ReadOnly = True
        Me.colCmoPayUm.Visible = True
        Me.colCmoPayUm.VisibleIndex = 3
        Me.colCmoPayUm.Width = 52
        '
        'colPrjPhDe
        '
        Me.colPrjPhDe.Caption = "SubTotal-Phase"
        Me.colPrjPhDe.FieldName = "PrjPhDe"
        Me.colPrjPhDe.Name = "colPrjPhDe"
        Me.colPrjPhDe.OptionsColumn.ReadOnly = True
        Me.colPrjPhDe.Visible = True
        Me.colPrjPhDe.VisibleIndex = 11
        Me.colPrjPhDe.Width = 236
        '
        'colBidResultItemPerMin
        '
        Me.colBidResultItemPerMin.Caption = "% of Min"
        Me.colBidResultItemPerMin.DisplayFormat.FormatString = "p"
        Me.colBidResultItemPerMin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBidResultItemPerMin.FieldName = "BidResultItemPerMin"
        Me.colBidResultItemPerMin.Name = "colBidResultItemPerMin"
        Me.colBidResultItemPerMin.OptionsColumn.ReadOnly = True
        Me.colBidResultItemPerMin.Visible = True
        Me.colBidResultItemPerMin.VisibleIndex = 9
        Me.colBidResultItemPerMin.Width = 125
        '
        'colBidResultItemPerMax
        '
        Me.colBidResultItemPerMax.Caption = "% of Max"
        Me.colBidResultItemPerMax.DisplayFormat.FormatString = "p"
        Me.colBidResultItemPerMax.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBidResultItemPerMax.FieldName = "BidResultItemPerMax"
        Me.colBidResultItemPerMax.Name = "colBidResultItemPerMax"
        Me.colBidResultItemPerMax.OptionsColumn.ReadOnly = True
        Me.colBidResultItemPerMax.Visible = True
        Me.colBidResultItemPerMax.VisibleIndex = 10
        Me.colBidResultItemPerMax.Width = 125
        '
        'colBidResultRank
        '
        Me.colBidResultRank.AppearanceCell.Options.UseTextOptions = True
        Me.colBidResultRank.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBidResultRank.Caption = "Bid Rank"
        Me.colBidResultRank.FieldName = "BidResultRank"
        Me.colBidResultRank.Name = "colBidResultRank"
        Me.colBidResultRank.OptionsColumn.ReadOnly = True
        Me.colBidResultRank.Visible = True
        Me.colBidResultRank.VisibleIndex = 7
        Me.colBidResultRank.Width = 100
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnPasteFromExcel, Me.btnSyncPayItems, Me.btnCalcBidResults})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 4
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.Size = New System.Drawing.Size(1281, 168)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'btnPasteFromExcel
        '
        Me.btnPasteFromExcel.Caption = "Paste From Excel"
        Me.btnPasteFromExcel.Id = 1
        Me.btnPasteFromExcel.ImageOptions.SvgImage = CType(resources.GetObject("btnPasteFromExcel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPasteFromExcel.Name = "btnPasteFromExcel"
        '
        'btnSyncPayItems
        '
        Me.btnSyncPayItems.Caption = "Sync Pay Items"
        Me.btnSyncPayItems.Id = 2
        Me.btnSyncPayItems.ImageOptions.SvgImage = CType(resources.GetObject("btnSyncPayItems.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSyncPayItems.Name = "btnSyncPayItems"
        '
        'btnCalcBidResults
        '
        Me.btnCalcBidResults.Caption = "Calc Bid Results"
        Me.btnCalcBidResults.Id = 3
        Me.btnCalcBidResults.ImageOptions.SvgImage = CType(resources.GetObject("btnCalcBidResults.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCalcBidResults.Name = "btnCalcBidResults"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgBidResults})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Home"
        '
        'rpgBidResults
        '
        Me.rpgBidResults.ItemLinks.Add(Me.btnPasteFromExcel)
        Me.rpgBidResults.ItemLinks.Add(Me.btnSyncPayItems)
        Me.rpgBidResults.ItemLinks.Add(Me.btnCalcBidResults)
        Me.rpgBidResults.MergeOrder = 0
        Me.rpgBidResults.Name = "rpgBidResults"
        Me.rpgBidResults.Text = "Bid Results"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 748)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1281, 22)
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'frmPrjBidResults
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1281, 770)
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmPrjBidResults"
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "frmPrjBidResults"
        Me.pnlBody.ResumeLayout(False)
        CType(Me.grcBidResultItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPrjBidResItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pnlBody As System.Windows.Forms.Panel
    Friend WithEvents grcBidResultItems As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPrjBidResItems As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents colPrjBidRes_Items_Id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidResId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidRes_Items_AddCoCn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidRes_Items_Bid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidRes_Items_Extension As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidRes_Items_No As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCl As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayQt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPhDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgBidResults As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnPasteFromExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSyncPayItems As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colBidResultItemPerAvg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBidResultItemPerMin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBidResultItemPerMax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCalcBidResults As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colBidResultItemRank As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBidResultRank As DevExpress.XtraGrid.Columns.GridColumn
End Class
