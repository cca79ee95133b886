<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuoteAnalysis
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuoteAnalysis))
        Dim PivotGridFormatRule1 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim FormatRuleTotalTypeSettings1 As DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings = New DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings()
        Dim PivotGridFormatRule2 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim FormatRuleTotalTypeSettings2 As DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings = New DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings()
        Dim CustomSqlQuery2 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Me.fieldQteMaUp1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldQteMaTot1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnShowTrade = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAward = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewQuote = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.pvgQuoteAnalysis = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.sqlDataQuoteAnalysis = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.pgfAwarded = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.pvgTrade = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldQteItemCode = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldQteItemDesc = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldQteMaQty1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldQteItemUm = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldQteMaPlugItem1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldQteMaFreeItem1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldQteMaIncWith1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldQteAward1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldQteNo1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldAddCnFn1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldAddCnLn1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldAddCoNm1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.pgfRfqMaCnId = New DevExpress.XtraPivotGrid.PivotGridField()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pvgQuoteAnalysis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fieldQteMaUp1
        '
        Me.fieldQteMaUp1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldQteMaUp1.AreaIndex = 0
        resources.ApplyResources(Me.fieldQteMaUp1, "fieldQteMaUp1")
        Me.fieldQteMaUp1.FieldName = "QteMaUp"
        Me.fieldQteMaUp1.Name = "fieldQteMaUp1"
        Me.fieldQteMaUp1.Options.AllowDrag = DevExpress.Utils.DefaultBoolean.[False]
        Me.fieldQteMaUp1.Options.ShowGrandTotal = False
        Me.fieldQteMaUp1.Options.ShowTotals = False
        '
        'fieldQteMaTot1
        '
        Me.fieldQteMaTot1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldQteMaTot1.AreaIndex = 1
        resources.ApplyResources(Me.fieldQteMaTot1, "fieldQteMaTot1")
        Me.fieldQteMaTot1.FieldName = "QteMaTot"
        Me.fieldQteMaTot1.Name = "fieldQteMaTot1"
        Me.fieldQteMaTot1.Options.AllowDrag = DevExpress.Utils.DefaultBoolean.[False]
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnShowTrade, Me.btnRefresh, Me.btnAward, Me.btnViewQuote})
        resources.ApplyResources(Me.RibbonControl, "RibbonControl")
        Me.RibbonControl.MaxItemId = 5
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnShowTrade
        '
        resources.ApplyResources(Me.btnShowTrade, "btnShowTrade")
        Me.btnShowTrade.Id = 1
        Me.btnShowTrade.ImageOptions.SvgImage = CType(resources.GetObject("btnShowTrade.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnShowTrade.Name = "btnShowTrade"
        '
        'btnRefresh
        '
        resources.ApplyResources(Me.btnRefresh, "btnRefresh")
        Me.btnRefresh.Id = 2
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Name = "btnRefresh"
        '
        'btnAward
        '
        resources.ApplyResources(Me.btnAward, "btnAward")
        Me.btnAward.Enabled = False
        Me.btnAward.Id = 3
        Me.btnAward.ImageOptions.SvgImage = CType(resources.GetObject("btnAward.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAward.Name = "btnAward"
        '
        'btnViewQuote
        '
        resources.ApplyResources(Me.btnViewQuote, "btnViewQuote")
        Me.btnViewQuote.Id = 4
        Me.btnViewQuote.ImageOptions.SvgImage = CType(resources.GetObject("btnViewQuote.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnViewQuote.Name = "btnViewQuote"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        resources.ApplyResources(Me.RibbonPage1, "RibbonPage1")
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnShowTrade)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRefresh)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnAward)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnViewQuote)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        resources.ApplyResources(Me.RibbonPageGroup1, "RibbonPageGroup1")
        '
        'RibbonStatusBar
        '
        resources.ApplyResources(Me.RibbonStatusBar, "RibbonStatusBar")
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'pvgQuoteAnalysis
        '
        resources.ApplyResources(Me.pvgQuoteAnalysis, "pvgQuoteAnalysis")
        Me.pvgQuoteAnalysis.DataSource = Me.sqlDataQuoteAnalysis
        Me.pvgQuoteAnalysis.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.pgfAwarded, Me.pvgTrade, Me.fieldQteItemCode, Me.fieldQteItemDesc, Me.fieldQteMaQty1, Me.fieldQteItemUm, Me.PivotGridField2, Me.fieldQteMaUp1, Me.fieldQteMaTot1, Me.fieldQteMaPlugItem1, Me.fieldQteMaFreeItem1, Me.fieldQteMaIncWith1, Me.fieldQteAward1, Me.fieldQteNo1, Me.fieldAddCnFn1, Me.fieldAddCnLn1, Me.fieldAddCoNm1, Me.PivotGridField1, Me.pgfRfqMaCnId})
        PivotGridFormatRule1.Measure = Me.fieldQteMaUp1
        PivotGridFormatRule1.Name = "Format0"
        '
        'FormatConditionRuleExpression1
        '
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Expression = "[RfqQteAward]=1"
        PivotGridFormatRule1.Rule = FormatConditionRuleExpression1
        PivotGridFormatRule1.Settings = FormatRuleTotalTypeSettings1
        PivotGridFormatRule2.Measure = Me.fieldQteMaTot1
        PivotGridFormatRule2.Name = "Format1"
        '
        'FormatConditionRuleExpression2
        '
        FormatConditionRuleExpression2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        FormatConditionRuleExpression2.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression2.Expression = "[RfqQteAward]=1"
        PivotGridFormatRule2.Rule = FormatConditionRuleExpression2
        PivotGridFormatRule2.Settings = FormatRuleTotalTypeSettings2
        Me.pvgQuoteAnalysis.FormatRules.Add(PivotGridFormatRule1)
        Me.pvgQuoteAnalysis.FormatRules.Add(PivotGridFormatRule2)
        Me.pvgQuoteAnalysis.LookAndFeel.SkinName = "Visual Studio 2013 Blue"
        Me.pvgQuoteAnalysis.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pvgQuoteAnalysis.Name = "pvgQuoteAnalysis"
        Me.pvgQuoteAnalysis.OptionsBehavior.BestFitMode = DevExpress.XtraPivotGrid.PivotGridBestFitMode.None
        Me.pvgQuoteAnalysis.OptionsView.ShowColumnGrandTotalHeader = False
        Me.pvgQuoteAnalysis.OptionsView.ShowColumnGrandTotals = False
        Me.pvgQuoteAnalysis.OptionsView.ShowColumnHeaders = False
        Me.pvgQuoteAnalysis.OptionsView.ShowColumnTotals = False
        Me.pvgQuoteAnalysis.OptionsView.ShowDataHeaders = False
        Me.pvgQuoteAnalysis.OptionsView.ShowFilterHeaders = False
        Me.pvgQuoteAnalysis.OptionsView.ShowRowGrandTotals = False
        Me.pvgQuoteAnalysis.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        '
        'sqlDataQuoteAnalysis
        '
        Me.sqlDataQuoteAnalysis.ConnectionName = "db.example_dev_prirolio_demo_Connection"
        Me.sqlDataQuoteAnalysis.Name = "sqlDataQuoteAnalysis"
        CustomSqlQuery2.Name = "qtema"
        QueryParameter1.Name = "RFQ"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "101159"
        CustomSqlQuery2.Parameters.AddRange(New DevExpress.DataAccess.Sql.QueryParameter() {QueryParameter1})
        CustomSqlQuery2.Sql = "SELECT * FROM vwrfqquoteanalysis" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " where  (`RfqMaId` = @RFQ)"
        Me.sqlDataQuoteAnalysis.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery2})
        Me.sqlDataQuoteAnalysis.ResultSchemaSerializable = resources.GetString("sqlDataQuoteAnalysis.ResultSchemaSerializable")
        '
        'pgfAwarded
        '
        Me.pgfAwarded.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.pgfAwarded.AreaIndex = 3
        Me.pgfAwarded.FieldEdit = Me.RepositoryItemCheckEdit1
        Me.pgfAwarded.FieldName = "RfqQteAward"
        Me.pgfAwarded.Name = "pgfAwarded"
        '
        'RepositoryItemCheckEdit1
        '
        resources.ApplyResources(Me.RepositoryItemCheckEdit1, "RepositoryItemCheckEdit1")
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
        '
        'pvgTrade
        '
        Me.pvgTrade.Appearance.Cell.Options.UseTextOptions = True
        Me.pvgTrade.Appearance.Cell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.pvgTrade.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.pvgTrade.AreaIndex = 0
        resources.ApplyResources(Me.pvgTrade, "pvgTrade")
        Me.pvgTrade.FieldName = "TdeDesc"
        Me.pvgTrade.Name = "pvgTrade"
        Me.pvgTrade.Visible = False
        '
        'fieldQteItemCode
        '
        Me.fieldQteItemCode.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldQteItemCode.AreaIndex = 0
        resources.ApplyResources(Me.fieldQteItemCode, "fieldQteItemCode")
        Me.fieldQteItemCode.FieldName = "QteItemCode"
        Me.fieldQteItemCode.Name = "fieldQteItemCode"
        Me.fieldQteItemCode.Options.AllowDrag = DevExpress.Utils.DefaultBoolean.[False]
        Me.fieldQteItemCode.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        Me.fieldQteItemCode.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        '
        'fieldQteItemDesc
        '
        Me.fieldQteItemDesc.Appearance.Cell.Options.UseTextOptions = True
        Me.fieldQteItemDesc.Appearance.Cell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.fieldQteItemDesc.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldQteItemDesc.AreaIndex = 1
        resources.ApplyResources(Me.fieldQteItemDesc, "fieldQteItemDesc")
        Me.fieldQteItemDesc.FieldName = "QteItemDesc"
        Me.fieldQteItemDesc.Name = "fieldQteItemDesc"
        Me.fieldQteItemDesc.Options.AllowDrag = DevExpress.Utils.DefaultBoolean.[False]
        Me.fieldQteItemDesc.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        '
        'fieldQteMaQty1
        '
        Me.fieldQteMaQty1.Appearance.Cell.Options.UseTextOptions = True
        Me.fieldQteMaQty1.Appearance.Cell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.fieldQteMaQty1.Appearance.Header.Options.UseTextOptions = True
        Me.fieldQteMaQty1.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.fieldQteMaQty1.Appearance.Value.Options.UseTextOptions = True
        Me.fieldQteMaQty1.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.fieldQteMaQty1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldQteMaQty1.AreaIndex = 2
        resources.ApplyResources(Me.fieldQteMaQty1, "fieldQteMaQty1")
        Me.fieldQteMaQty1.CellFormat.FormatString = "n0"
        Me.fieldQteMaQty1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldQteMaQty1.FieldName = "QteMaQty"
        Me.fieldQteMaQty1.Name = "fieldQteMaQty1"
        Me.fieldQteMaQty1.Options.AllowDrag = DevExpress.Utils.DefaultBoolean.[False]
        Me.fieldQteMaQty1.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        Me.fieldQteMaQty1.ValueFormat.FormatString = "n0"
        Me.fieldQteMaQty1.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldQteItemUm
        '
        Me.fieldQteItemUm.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldQteItemUm.AreaIndex = 3
        resources.ApplyResources(Me.fieldQteItemUm, "fieldQteItemUm")
        Me.fieldQteItemUm.FieldName = "QteItemUm"
        Me.fieldQteItemUm.Name = "fieldQteItemUm"
        Me.fieldQteItemUm.Options.AllowDrag = DevExpress.Utils.DefaultBoolean.[False]
        Me.fieldQteItemUm.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        Me.fieldQteItemUm.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'PivotGridField2
        '
        Me.PivotGridField2.Appearance.Value.Options.UseTextOptions = True
        Me.PivotGridField2.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PivotGridField2.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField2.AreaIndex = 4
        resources.ApplyResources(Me.PivotGridField2, "PivotGridField2")
        Me.PivotGridField2.CellFormat.FormatString = "c"
        Me.PivotGridField2.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField2.FieldName = "LibraryRate"
        Me.PivotGridField2.Name = "PivotGridField2"
        Me.PivotGridField2.ValueFormat.FormatString = "c"
        Me.PivotGridField2.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldQteMaPlugItem1
        '
        Me.fieldQteMaPlugItem1.AreaIndex = 1
        resources.ApplyResources(Me.fieldQteMaPlugItem1, "fieldQteMaPlugItem1")
        Me.fieldQteMaPlugItem1.FieldName = "QteMaPlugItem"
        Me.fieldQteMaPlugItem1.Name = "fieldQteMaPlugItem1"
        Me.fieldQteMaPlugItem1.Visible = False
        '
        'fieldQteMaFreeItem1
        '
        Me.fieldQteMaFreeItem1.AreaIndex = 2
        resources.ApplyResources(Me.fieldQteMaFreeItem1, "fieldQteMaFreeItem1")
        Me.fieldQteMaFreeItem1.FieldName = "QteMaFreeItem"
        Me.fieldQteMaFreeItem1.Name = "fieldQteMaFreeItem1"
        Me.fieldQteMaFreeItem1.Visible = False
        '
        'fieldQteMaIncWith1
        '
        Me.fieldQteMaIncWith1.AreaIndex = 3
        resources.ApplyResources(Me.fieldQteMaIncWith1, "fieldQteMaIncWith1")
        Me.fieldQteMaIncWith1.FieldName = "QteMaIncWith"
        Me.fieldQteMaIncWith1.Name = "fieldQteMaIncWith1"
        Me.fieldQteMaIncWith1.Visible = False
        '
        'fieldQteAward1
        '
        Me.fieldQteAward1.AreaIndex = 4
        resources.ApplyResources(Me.fieldQteAward1, "fieldQteAward1")
        Me.fieldQteAward1.FieldName = "QteAward"
        Me.fieldQteAward1.Name = "fieldQteAward1"
        Me.fieldQteAward1.Visible = False
        '
        'fieldQteNo1
        '
        Me.fieldQteNo1.AreaIndex = 5
        Me.fieldQteNo1.FieldName = "QteNo"
        resources.ApplyResources(Me.fieldQteNo1, "fieldQteNo1")
        Me.fieldQteNo1.Name = "fieldQteNo1"
        Me.fieldQteNo1.Visible = False
        '
        'fieldAddCnFn1
        '
        Me.fieldAddCnFn1.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldAddCnFn1.AreaIndex = 2
        resources.ApplyResources(Me.fieldAddCnFn1, "fieldAddCnFn1")
        Me.fieldAddCnFn1.FieldName = "AddCnFn"
        Me.fieldAddCnFn1.Name = "fieldAddCnFn1"
        Me.fieldAddCnFn1.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        Me.fieldAddCnFn1.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.fieldAddCnFn1.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldAddCnFn1.Visible = False
        '
        'fieldAddCnLn1
        '
        Me.fieldAddCnLn1.AreaIndex = 6
        Me.fieldAddCnLn1.FieldName = "AddCnLn"
        resources.ApplyResources(Me.fieldAddCnLn1, "fieldAddCnLn1")
        Me.fieldAddCnLn1.Name = "fieldAddCnLn1"
        Me.fieldAddCnLn1.Visible = False
        '
        'fieldAddCoNm1
        '
        Me.fieldAddCoNm1.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldAddCoNm1.AreaIndex = 1
        resources.ApplyResources(Me.fieldAddCoNm1, "fieldAddCoNm1")
        Me.fieldAddCoNm1.FieldName = "AddCoNm"
        Me.fieldAddCoNm1.Name = "fieldAddCoNm1"
        Me.fieldAddCoNm1.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        Me.fieldAddCoNm1.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'PivotGridField1
        '
        Me.PivotGridField1.Appearance.Value.Font = CType(resources.GetObject("PivotGridField1.Appearance.Value.Font"), System.Drawing.Font)
        Me.PivotGridField1.Appearance.Value.Options.UseFont = True
        Me.PivotGridField1.Appearance.Value.Options.UseTextOptions = True
        Me.PivotGridField1.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PivotGridField1.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField1.AreaIndex = 0
        resources.ApplyResources(Me.PivotGridField1, "PivotGridField1")
        Me.PivotGridField1.CellFormat.FormatString = "c"
        Me.PivotGridField1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField1.FieldName = "RfqQteTot"
        Me.PivotGridField1.Name = "PivotGridField1"
        Me.PivotGridField1.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridField1.ValueFormat.FormatString = "c"
        Me.PivotGridField1.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'pgfRfqMaCnId
        '
        Me.pgfRfqMaCnId.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.pgfRfqMaCnId.AreaIndex = 2
        Me.pgfRfqMaCnId.FieldName = "RfqMaCnId"
        Me.pgfRfqMaCnId.Name = "pgfRfqMaCnId"
        '
        'frmQuoteAnalysis
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pvgQuoteAnalysis)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.IconOptions.Icon = CType(resources.GetObject("frmQuoteAnalysis.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Me.Name = "frmQuoteAnalysis"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pvgQuoteAnalysis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents pvgQuoteAnalysis As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents sqlDataQuoteAnalysis As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents fieldQteItemCode As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldQteItemDesc As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldQteMaQty1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldQteItemUm As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldQteMaUp1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldQteMaTot1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldQteMaPlugItem1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldQteMaFreeItem1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldQteMaIncWith1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldQteAward1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldQteNo1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAddCnFn1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAddCnLn1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAddCoNm1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents pvgTrade As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents btnShowTrade As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAward As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnViewQuote As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgfRfqMaCnId As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents pgfAwarded As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
End Class
