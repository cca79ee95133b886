<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class xucPrjBids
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
        Me.components = New System.ComponentModel.Container()
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xucPrjBids))
        Me.grcPrjBids = New DevExpress.XtraGrid.GridControl()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.dgvPrjBids = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPrjBidResAddCo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidResBid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidResBid_Ext_Total = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidResId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidResNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidResPerBack = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjBidResPl = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ribPrjBids = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnEnterBidResults = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCalcPercentage = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBidResultItems = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdatePayItemPricing = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgPrjBids = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrBidResults = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrAdmin = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.grcPrjBids, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrjBids, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribPrjBids, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grcPrjBids
        '
        Me.grcPrjBids.DataMember = "prjbidres"
        Me.grcPrjBids.DataSource = Me.SqlDataSource1
        Me.grcPrjBids.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcPrjBids.Location = New System.Drawing.Point(0, 157)
        Me.grcPrjBids.MainView = Me.dgvPrjBids
        Me.grcPrjBids.Name = "grcPrjBids"
        Me.grcPrjBids.Size = New System.Drawing.Size(1399, 497)
        Me.grcPrjBids.TabIndex = 0
        Me.grcPrjBids.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPrjBids})
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "localhost_seiprj_alvaria_Connection"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression1.ColumnName = "PrjBidResAddCo"
        Table1.MetaSerializable = "<Meta X=""30"" Y=""30"" Width=""125"" Height=""300"" />"
        Table1.Name = "prjbidres"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        ColumnExpression2.ColumnName = "PrjBidResBid"
        ColumnExpression2.Table = Table1
        Column2.Expression = ColumnExpression2
        ColumnExpression3.ColumnName = "PrjBidResBid_Ext_Total"
        ColumnExpression3.Table = Table1
        Column3.Expression = ColumnExpression3
        ColumnExpression4.ColumnName = "PrjBidResId"
        ColumnExpression4.Table = Table1
        Column4.Expression = ColumnExpression4
        ColumnExpression5.ColumnName = "PrjBidResNo"
        ColumnExpression5.Table = Table1
        Column5.Expression = ColumnExpression5
        ColumnExpression6.ColumnName = "PrjBidResPerBack"
        ColumnExpression6.Table = Table1
        Column6.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "PrjBidResPl"
        ColumnExpression7.Table = Table1
        Column7.Expression = ColumnExpression7
        ColumnExpression8.ColumnName = "PrjMaId"
        ColumnExpression8.Table = Table1
        Column8.Expression = ColumnExpression8
        ColumnExpression9.ColumnName = "AlvariaCrBy"
        ColumnExpression9.Table = Table1
        Column9.Expression = ColumnExpression9
        ColumnExpression10.ColumnName = "AlvariaCrByDa"
        ColumnExpression10.Table = Table1
        Column10.Expression = ColumnExpression10
        ColumnExpression11.ColumnName = "AlvariaMoBy"
        ColumnExpression11.Table = Table1
        Column11.Expression = ColumnExpression11
        ColumnExpression12.ColumnName = "AlvariaMoByDa"
        ColumnExpression12.Table = Table1
        Column12.Expression = ColumnExpression12
        SelectQuery1.Columns.Add(Column1)
        SelectQuery1.Columns.Add(Column2)
        SelectQuery1.Columns.Add(Column3)
        SelectQuery1.Columns.Add(Column4)
        SelectQuery1.Columns.Add(Column5)
        SelectQuery1.Columns.Add(Column6)
        SelectQuery1.Columns.Add(Column7)
        SelectQuery1.Columns.Add(Column8)
        SelectQuery1.Columns.Add(Column9)
        SelectQuery1.Columns.Add(Column10)
        SelectQuery1.Columns.Add(Column11)
        SelectQuery1.Columns.Add(Column12)
        SelectQuery1.Name = "prjbidres"
        SelectQuery1.Tables.Add(Table1)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'dgvPrjBids
        '
        Me.dgvPrjBids.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPrjBidResAddCo, Me.colPrjBidResBid, Me.colPrjBidResBid_Ext_Total, Me.colPrjBidResId, Me.colPrjBidResNo, Me.colPrjBidResPerBack, Me.colPrjBidResPl, Me.colPrjMaId, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa})
        Me.dgvPrjBids.GridControl = Me.grcPrjBids
        Me.dgvPrjBids.Name = "dgvPrjBids"
        Me.dgvPrjBids.OptionsView.ColumnAutoWidth = False
        Me.dgvPrjBids.OptionsView.ShowDetailButtons = False
        Me.dgvPrjBids.OptionsView.ShowGroupPanel = False
        Me.dgvPrjBids.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPrjBidResBid_Ext_Total, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colPrjBidResAddCo
        '
        Me.colPrjBidResAddCo.Caption = "Company"
        Me.colPrjBidResAddCo.FieldName = "PrjBidResAddCo"
        Me.colPrjBidResAddCo.Name = "colPrjBidResAddCo"
        Me.colPrjBidResAddCo.OptionsColumn.ReadOnly = True
        Me.colPrjBidResAddCo.Visible = True
        Me.colPrjBidResAddCo.VisibleIndex = 0
        Me.colPrjBidResAddCo.Width = 349
        '
        'colPrjBidResBid
        '
        Me.colPrjBidResBid.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjBidResBid.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjBidResBid.Caption = "As Read Total"
        Me.colPrjBidResBid.DisplayFormat.FormatString = "c2"
        Me.colPrjBidResBid.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjBidResBid.FieldName = "PrjBidResBid"
        Me.colPrjBidResBid.Name = "colPrjBidResBid"
        Me.colPrjBidResBid.Visible = True
        Me.colPrjBidResBid.VisibleIndex = 1
        Me.colPrjBidResBid.Width = 135
        '
        'colPrjBidResBid_Ext_Total
        '
        Me.colPrjBidResBid_Ext_Total.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjBidResBid_Ext_Total.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjBidResBid_Ext_Total.Caption = "Extended Total"
        Me.colPrjBidResBid_Ext_Total.DisplayFormat.FormatString = "c2"
        Me.colPrjBidResBid_Ext_Total.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjBidResBid_Ext_Total.FieldName = "PrjBidResBid_Ext_Total"
        Me.colPrjBidResBid_Ext_Total.Name = "colPrjBidResBid_Ext_Total"
        Me.colPrjBidResBid_Ext_Total.OptionsColumn.ReadOnly = True
        Me.colPrjBidResBid_Ext_Total.Visible = True
        Me.colPrjBidResBid_Ext_Total.VisibleIndex = 2
        Me.colPrjBidResBid_Ext_Total.Width = 134
        '
        'colPrjBidResId
        '
        Me.colPrjBidResId.Caption = "Bid Results Id"
        Me.colPrjBidResId.FieldName = "PrjBidResId"
        Me.colPrjBidResId.Name = "colPrjBidResId"
        '
        'colPrjBidResNo
        '
        Me.colPrjBidResNo.Caption = "Notes"
        Me.colPrjBidResNo.FieldName = "PrjBidResNo"
        Me.colPrjBidResNo.Name = "colPrjBidResNo"
        Me.colPrjBidResNo.Visible = True
        Me.colPrjBidResNo.VisibleIndex = 5
        Me.colPrjBidResNo.Width = 650
        '
        'colPrjBidResPerBack
        '
        Me.colPrjBidResPerBack.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjBidResPerBack.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjBidResPerBack.Caption = "Percent Back"
        Me.colPrjBidResPerBack.DisplayFormat.FormatString = "p2"
        Me.colPrjBidResPerBack.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjBidResPerBack.FieldName = "PrjBidResPerBack"
        Me.colPrjBidResPerBack.Name = "colPrjBidResPerBack"
        Me.colPrjBidResPerBack.OptionsColumn.ReadOnly = True
        Me.colPrjBidResPerBack.Visible = True
        Me.colPrjBidResPerBack.VisibleIndex = 4
        Me.colPrjBidResPerBack.Width = 136
        '
        'colPrjBidResPl
        '
        Me.colPrjBidResPl.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjBidResPl.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjBidResPl.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjBidResPl.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjBidResPl.Caption = "Place"
        Me.colPrjBidResPl.FieldName = "PrjBidResPl"
        Me.colPrjBidResPl.Name = "colPrjBidResPl"
        Me.colPrjBidResPl.OptionsColumn.ReadOnly = True
        Me.colPrjBidResPl.Visible = True
        Me.colPrjBidResPl.VisibleIndex = 3
        '
        'colPrjMaId
        '
        Me.colPrjMaId.Caption = "Project"
        Me.colPrjMaId.FieldName = "PrjMaId"
        Me.colPrjMaId.Name = "colPrjMaId"
        Me.colPrjMaId.OptionsColumn.ReadOnly = True
        '
        'colAlvariaCrBy
        '
        Me.colAlvariaCrBy.Caption = "Created By"
        Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
        Me.colAlvariaCrBy.OptionsColumn.ReadOnly = True
        '
        'colAlvariaCrByDa
        '
        Me.colAlvariaCrByDa.Caption = "Created"
        Me.colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        Me.colAlvariaCrByDa.OptionsColumn.ReadOnly = True
        '
        'colAlvariaMoBy
        '
        Me.colAlvariaMoBy.Caption = "Modified By"
        Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
        Me.colAlvariaMoBy.OptionsColumn.ReadOnly = True
        '
        'colAlvariaMoByDa
        '
        Me.colAlvariaMoByDa.Caption = "Modified"
        Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        Me.colAlvariaMoByDa.OptionsColumn.ReadOnly = True
        '
        'ribPrjBids
        '
        Me.ribPrjBids.ExpandCollapseItem.Id = 0
        Me.ribPrjBids.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribPrjBids.ExpandCollapseItem, Me.btnEnterBidResults, Me.btnCalcPercentage, Me.btnBidResultItems, Me.btnUpdatePayItemPricing, Me.btnRefresh, Me.btnDelete})
        Me.ribPrjBids.Location = New System.Drawing.Point(0, 0)
        Me.ribPrjBids.MaxItemId = 7
        Me.ribPrjBids.Name = "ribPrjBids"
        Me.ribPrjBids.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgPrjBids})
        Me.ribPrjBids.Size = New System.Drawing.Size(1399, 157)
        '
        'btnEnterBidResults
        '
        Me.btnEnterBidResults.Caption = "Enter Bid Results"
        Me.btnEnterBidResults.Id = 1
        Me.btnEnterBidResults.ImageOptions.Image = CType(resources.GetObject("btnEnterBidResults.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEnterBidResults.ImageOptions.LargeImage = CType(resources.GetObject("btnEnterBidResults.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnEnterBidResults.Name = "btnEnterBidResults"
        '
        'btnCalcPercentage
        '
        Me.btnCalcPercentage.Caption = "Calc"
        Me.btnCalcPercentage.Id = 2
        Me.btnCalcPercentage.ImageOptions.LargeImage = CType(resources.GetObject("btnCalcPercentage.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCalcPercentage.Name = "btnCalcPercentage"
        '
        'btnBidResultItems
        '
        Me.btnBidResultItems.Caption = "Bid Result Items"
        Me.btnBidResultItems.Id = 3
        Me.btnBidResultItems.ImageOptions.Image = CType(resources.GetObject("btnBidResultItems.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBidResultItems.ImageOptions.LargeImage = CType(resources.GetObject("btnBidResultItems.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnBidResultItems.Name = "btnBidResultItems"
        '
        'btnUpdatePayItemPricing
        '
        Me.btnUpdatePayItemPricing.Caption = "Process Bid Results"
        Me.btnUpdatePayItemPricing.Id = 4
        Me.btnUpdatePayItemPricing.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdatePayItemPricing.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdatePayItemPricing.Name = "btnUpdatePayItemPricing"
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.Id = 5
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Name = "btnRefresh"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 6
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'rpgPrjBids
        '
        Me.rpgPrjBids.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrBidResults, Me.pgrAdmin})
        Me.rpgPrjBids.Name = "rpgPrjBids"
        Me.rpgPrjBids.Text = "Home"
        '
        'pgrBidResults
        '
        Me.pgrBidResults.ItemLinks.Add(Me.btnBidResultItems)
        Me.pgrBidResults.ItemLinks.Add(Me.btnUpdatePayItemPricing)
        Me.pgrBidResults.ItemLinks.Add(Me.btnRefresh)
        Me.pgrBidResults.MergeOrder = 0
        Me.pgrBidResults.Name = "pgrBidResults"
        Me.pgrBidResults.Text = "Bid Results"
        '
        'pgrAdmin
        '
        Me.pgrAdmin.ItemLinks.Add(Me.btnEnterBidResults)
        Me.pgrAdmin.ItemLinks.Add(Me.btnDelete)
        Me.pgrAdmin.MergeOrder = 0
        Me.pgrAdmin.Name = "pgrAdmin"
        Me.pgrAdmin.Text = "Admin"
        '
        'xucPrjBids
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grcPrjBids)
        Me.Controls.Add(Me.ribPrjBids)
        Me.Name = "xucPrjBids"
        Me.Size = New System.Drawing.Size(1399, 654)
        CType(Me.grcPrjBids, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPrjBids, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribPrjBids, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents grcPrjBids As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPrjBids As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents colPrjBidResAddCo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidResBid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidResBid_Ext_Total As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidResId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidResNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidResPerBack As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidResPl As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ribPrjBids As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgPrjBids As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrBidResults As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnEnterBidResults As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCalcPercentage As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBidResultItems As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpdatePayItemPricing As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrAdmin As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
