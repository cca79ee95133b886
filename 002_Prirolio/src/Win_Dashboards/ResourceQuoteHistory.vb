Namespace Win_Dashboards
''' <summary>
''' Every item reads the "qtema_res" query, which depends on parResource and parDateFrom; renaming
''' either parameter breaks that query.
''' </summary>
Public Class ResourceQuoteHistory
    Inherits DevExpress.DashboardCommon.Dashboard

    ''' <summary>
    ''' The constructor only calls InitializeComponent, which builds all seven items, the data
    ''' source, the layout tree and the parameters before the dashboard can be used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    '''<summary>
    ''' Required designer variable.
    '''</summary>
    Private components As System.ComponentModel.IContainer = Nothing

    '''<summary>
    ''' Clean up any resources being used.
    '''</summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' InitializeComponent never creates components, so it may be Nothing. It is released only
        ' when disposing is true, never from a finalizer.
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        ' The base call runs on every path, including when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    '''<summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Dim dimension4 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim dimension5 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim measure1 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim dimension6 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim chartPane1 As DevExpress.DashboardCommon.ChartPane = New DevExpress.DashboardCommon.ChartPane()
        Dim simpleSeries1 As DevExpress.DashboardCommon.SimpleSeries = New DevExpress.DashboardCommon.SimpleSeries()
        Dim dimension7 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim gridDimensionColumn1 As DevExpress.DashboardCommon.GridDimensionColumn = New DevExpress.DashboardCommon.GridDimensionColumn()
        Dim dimension8 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim gridDimensionColumn2 As DevExpress.DashboardCommon.GridDimensionColumn = New DevExpress.DashboardCommon.GridDimensionColumn()
        Dim dimension9 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim gridDimensionColumn3 As DevExpress.DashboardCommon.GridDimensionColumn = New DevExpress.DashboardCommon.GridDimensionColumn()
        Dim measure4 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim gridMeasureColumn1 As DevExpress.DashboardCommon.GridMeasureColumn = New DevExpress.DashboardCommon.GridMeasureColumn()
        Dim measure5 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim gridMeasureColumn2 As DevExpress.DashboardCommon.GridMeasureColumn = New DevExpress.DashboardCommon.GridMeasureColumn()
        Dim measure6 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim gridMeasureColumn3 As DevExpress.DashboardCommon.GridMeasureColumn = New DevExpress.DashboardCommon.GridMeasureColumn()
        Dim measure7 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim gridMeasureColumn4 As DevExpress.DashboardCommon.GridMeasureColumn = New DevExpress.DashboardCommon.GridMeasureColumn()
        Dim measure8 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim gridMeasureColumn5 As DevExpress.DashboardCommon.GridMeasureColumn = New DevExpress.DashboardCommon.GridMeasureColumn()
        Dim dimension10 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim dimension11 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim measure9 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim chartPane2 As DevExpress.DashboardCommon.ChartPane = New DevExpress.DashboardCommon.ChartPane()
        Dim simpleSeries2 As DevExpress.DashboardCommon.SimpleSeries = New DevExpress.DashboardCommon.SimpleSeries()
        Dim dimension12 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim measure10 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim measure11 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim simpleSeries3 As DevExpress.DashboardCommon.SimpleSeries = New DevExpress.DashboardCommon.SimpleSeries()
        Dim simpleSeries4 As DevExpress.DashboardCommon.SimpleSeries = New DevExpress.DashboardCommon.SimpleSeries()
        Dim dimension13 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim measure12 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim simpleSeries5 As DevExpress.DashboardCommon.SimpleSeries = New DevExpress.DashboardCommon.SimpleSeries()
        Dim dimension14 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim dimension15 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim measure13 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim measure14 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim measure15 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim chartPane3 As DevExpress.DashboardCommon.ChartPane = New DevExpress.DashboardCommon.ChartPane()
        Dim simpleSeries6 As DevExpress.DashboardCommon.SimpleSeries = New DevExpress.DashboardCommon.SimpleSeries()
        Dim simpleSeries7 As DevExpress.DashboardCommon.SimpleSeries = New DevExpress.DashboardCommon.SimpleSeries()
        Dim simpleSeries8 As DevExpress.DashboardCommon.SimpleSeries = New DevExpress.DashboardCommon.SimpleSeries()
        Dim mySqlConnectionParameters1 As DevExpress.DataAccess.ConnectionParameters.MySqlConnectionParameters = New DevExpress.DataAccess.ConnectionParameters.MySqlConnectionParameters()
        Dim customSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim queryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim queryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ResourceQuoteHistory))
        Dim dashboardLayoutGroup1 As DevExpress.DashboardCommon.DashboardLayoutGroup = New DevExpress.DashboardCommon.DashboardLayoutGroup()
        Dim dashboardLayoutGroup2 As DevExpress.DashboardCommon.DashboardLayoutGroup = New DevExpress.DashboardCommon.DashboardLayoutGroup()
        Dim dashboardLayoutItem1 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
        Dim dashboardLayoutItem2 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
        Dim dashboardLayoutItem3 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
        Dim dashboardLayoutGroup3 As DevExpress.DashboardCommon.DashboardLayoutGroup = New DevExpress.DashboardCommon.DashboardLayoutGroup()
        Dim dashboardLayoutItem4 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
        Dim dashboardLayoutGroup4 As DevExpress.DashboardCommon.DashboardLayoutGroup = New DevExpress.DashboardCommon.DashboardLayoutGroup()
        Dim dashboardLayoutGroup5 As DevExpress.DashboardCommon.DashboardLayoutGroup = New DevExpress.DashboardCommon.DashboardLayoutGroup()
        Dim dashboardLayoutItem5 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
        Dim dashboardLayoutItem6 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
        Dim dashboardLayoutItem7 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
        Dim dashboardParameter1 As DevExpress.DashboardCommon.DashboardParameter = New DevExpress.DashboardCommon.DashboardParameter()
        Dim dashboardParameter2 As DevExpress.DashboardCommon.DashboardParameter = New DevExpress.DashboardCommon.DashboardParameter()
        Dim dashboardParameter3 As DevExpress.DashboardCommon.DashboardParameter = New DevExpress.DashboardCommon.DashboardParameter()
        Me.chartDashboardItem1 = New DevExpress.DashboardCommon.ChartDashboardItem()
        Me.gridDashboardItem1 = New DevExpress.DashboardCommon.GridDashboardItem()
        Me.chartDashboardItem2 = New DevExpress.DashboardCommon.ChartDashboardItem()
        Me.rangeFilterDashboardItem1 = New DevExpress.DashboardCommon.RangeFilterDashboardItem()
        Me.rangeFilterDashboardItem2 = New DevExpress.DashboardCommon.RangeFilterDashboardItem()
        Me.listBoxDashboardItem1 = New DevExpress.DashboardCommon.ListBoxDashboardItem()
        Me.QuotePricing = New DevExpress.DashboardCommon.ChartDashboardItem()
        Me.dashboardItemGroup1 = New DevExpress.DashboardCommon.DashboardItemGroup()
        Me.dashboardItemGroup2 = New DevExpress.DashboardCommon.DashboardItemGroup()
        Me.dashboardSqlDataSource1 = New DevExpress.DashboardCommon.DashboardSqlDataSource()
        CType(Me.chartDashboardItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dimension4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dimension5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(measure1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dimension6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridDashboardItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dimension7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dimension8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dimension9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(measure4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(measure5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(measure6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(measure7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(measure8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chartDashboardItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dimension10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dimension11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(measure9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rangeFilterDashboardItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dimension12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(measure10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(measure11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rangeFilterDashboardItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dimension13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(measure12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.listBoxDashboardItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dimension14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuotePricing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dimension15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(measure13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(measure14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(measure15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dashboardItemGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dashboardItemGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dashboardSqlDataSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dimension4, DevExpress.DashboardCommon.DataItem).DataMember = "RfqMaDate"
        dimension4.DateTimeGroupInterval = DevExpress.DashboardCommon.DateTimeGroupInterval.DayMonthYear
        CType(dimension5, DevExpress.DashboardCommon.DataItem).DataMember = "AddCoNm"
        CType(dimension5, DevExpress.DashboardCommon.DataItem).Name = "Vendor"
        Me.chartDashboardItem1.Arguments.AddRange(New DevExpress.DashboardCommon.Dimension() {dimension4, dimension5})
        Me.chartDashboardItem1.AxisX.TitleVisible = False
        Me.chartDashboardItem1.ComponentName = "chartDashboardItem1"
        CType(measure1, DevExpress.DashboardCommon.DataItem).DataMember = "QteMaUp"
        CType(measure1, DevExpress.DashboardCommon.DataItem).Name = "Unit Price"
        measure1.SummaryType = DevExpress.DashboardCommon.SummaryType.Min
        CType(dimension6, DevExpress.DashboardCommon.DataItem).DataMember = "AddCoNm"
        CType(Me.chartDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.chartDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(measure1, "DataItem2")
        CType(Me.chartDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(dimension4, "DataItem0")
        CType(Me.chartDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(dimension5, "DataItem1")
        CType(Me.chartDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(dimension6, "DataItem3")
        CType(Me.chartDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "qtema_res"
        CType(Me.chartDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.dashboardSqlDataSource1
        CType(Me.chartDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).HiddenDimensions.AddRange(New DevExpress.DashboardCommon.Dimension() {dimension6})
        Me.chartDashboardItem1.InteractivityOptions.IgnoreMasterFilters = False
        Me.chartDashboardItem1.Name = "Unit Pricing"
        chartPane1.Name = "Pane 1"
        chartPane1.PrimaryAxisY.AlwaysShowZeroLevel = False
        chartPane1.PrimaryAxisY.NumericFormat.FormatType = DevExpress.DashboardCommon.DataItemNumericFormatType.Currency
        chartPane1.PrimaryAxisY.NumericFormat.IncludeGroupSeparator = True
        chartPane1.PrimaryAxisY.NumericFormat.Unit = DevExpress.DashboardCommon.DataItemNumericUnit.Ones
        chartPane1.PrimaryAxisY.ShowGridLines = True
        chartPane1.PrimaryAxisY.TitleVisible = True
        chartPane1.SecondaryAxisY.AlwaysShowZeroLevel = True
        chartPane1.SecondaryAxisY.ShowGridLines = False
        chartPane1.SecondaryAxisY.TitleVisible = True
        simpleSeries1.PointLabelOptions.ContentType = DevExpress.DashboardCommon.PointLabelContentTypeEx.Value
        simpleSeries1.PointLabelOptions.OverlappingMode = DevExpress.DashboardCommon.PointLabelOverlappingMode.Reposition
        simpleSeries1.SeriesType = DevExpress.DashboardCommon.SimpleSeriesType.Line
        simpleSeries1.AddDataItem("Value", measure1)
        chartPane1.Series.AddRange(New DevExpress.DashboardCommon.ChartSeries() {simpleSeries1})
        Me.chartDashboardItem1.Panes.AddRange(New DevExpress.DashboardCommon.ChartPane() {chartPane1})
        Me.chartDashboardItem1.ParentContainer = Me.dashboardItemGroup2
        Me.chartDashboardItem1.ShowCaption = True
        CType(dimension7, DevExpress.DashboardCommon.DataItem).DataMember = "CmoResLiCode"
        CType(gridDimensionColumn1, DevExpress.DashboardCommon.NamedDataItemContainer).Name = "Code"
        CType(gridDimensionColumn1, DevExpress.DashboardCommon.GridColumnBase).Weight = 41.86046511627908R
        CType(gridDimensionColumn1, DevExpress.DashboardCommon.GridColumnBase).WidthType = DevExpress.DashboardCommon.GridColumnFixedWidthType.Weight
        CType(gridDimensionColumn1, DevExpress.DashboardCommon.DataItemContainer).AddDataItem("Dimension", dimension7)
        CType(dimension8, DevExpress.DashboardCommon.DataItem).DataMember = "CmoResLiDe"
        CType(gridDimensionColumn2, DevExpress.DashboardCommon.NamedDataItemContainer).Name = "Description"
        CType(gridDimensionColumn2, DevExpress.DashboardCommon.GridColumnBase).Weight = 212.5223613595707R
        CType(gridDimensionColumn2, DevExpress.DashboardCommon.GridColumnBase).WidthType = DevExpress.DashboardCommon.GridColumnFixedWidthType.Weight
        CType(gridDimensionColumn2, DevExpress.DashboardCommon.DataItemContainer).AddDataItem("Dimension", dimension8)
        CType(dimension9, DevExpress.DashboardCommon.DataItem).DataMember = "CmoResLiUm"
        CType(gridDimensionColumn3, DevExpress.DashboardCommon.NamedDataItemContainer).Name = "UM"
        CType(gridDimensionColumn3, DevExpress.DashboardCommon.GridColumnBase).Weight = 25.402504472271918R
        CType(gridDimensionColumn3, DevExpress.DashboardCommon.GridColumnBase).WidthType = DevExpress.DashboardCommon.GridColumnFixedWidthType.Weight
        CType(gridDimensionColumn3, DevExpress.DashboardCommon.DataItemContainer).AddDataItem("Dimension", dimension9)
        CType(measure4, DevExpress.DashboardCommon.DataItem).DataMember = "QteMaId"
        CType(measure4, DevExpress.DashboardCommon.DataItem).Name = "No. of Quotes"
        measure4.SummaryType = DevExpress.DashboardCommon.SummaryType.CountDistinct
        CType(gridMeasureColumn1, DevExpress.DashboardCommon.GridColumnBase).Weight = 44.36493738819321R
        CType(gridMeasureColumn1, DevExpress.DashboardCommon.GridColumnBase).WidthType = DevExpress.DashboardCommon.GridColumnFixedWidthType.Weight
        CType(gridMeasureColumn1, DevExpress.DashboardCommon.DataItemContainer).AddDataItem("Measure", measure4)
        CType(measure5, DevExpress.DashboardCommon.DataItem).DataMember = "QteMaQty"
        CType(measure5, DevExpress.DashboardCommon.DataItem).NumericFormat.FormatType = DevExpress.DashboardCommon.DataItemNumericFormatType.Number
        CType(measure5, DevExpress.DashboardCommon.DataItem).NumericFormat.IncludeGroupSeparator = True
        CType(measure5, DevExpress.DashboardCommon.DataItem).NumericFormat.Precision = 0
        CType(measure5, DevExpress.DashboardCommon.DataItem).NumericFormat.Unit = DevExpress.DashboardCommon.DataItemNumericUnit.Ones
        CType(gridMeasureColumn2, DevExpress.DashboardCommon.NamedDataItemContainer).Name = "Qty Quoted"
        CType(gridMeasureColumn2, DevExpress.DashboardCommon.GridColumnBase).Weight = 66.18962432915922R
        CType(gridMeasureColumn2, DevExpress.DashboardCommon.GridColumnBase).WidthType = DevExpress.DashboardCommon.GridColumnFixedWidthType.Weight
        CType(gridMeasureColumn2, DevExpress.DashboardCommon.DataItemContainer).AddDataItem("Measure", measure5)
        CType(measure6, DevExpress.DashboardCommon.DataItem).DataMember = "QteMaUp"
        measure6.SummaryType = DevExpress.DashboardCommon.SummaryType.Average
        CType(gridMeasureColumn3, DevExpress.DashboardCommon.NamedDataItemContainer).Name = "Avg Unit Price"
        CType(gridMeasureColumn3, DevExpress.DashboardCommon.GridColumnBase).Weight = 73.34525939177104R
        CType(gridMeasureColumn3, DevExpress.DashboardCommon.GridColumnBase).WidthType = DevExpress.DashboardCommon.GridColumnFixedWidthType.Weight
        CType(gridMeasureColumn3, DevExpress.DashboardCommon.DataItemContainer).AddDataItem("Measure", measure6)
        CType(measure7, DevExpress.DashboardCommon.DataItem).DataMember = "QteMaUp"
        measure7.SummaryType = DevExpress.DashboardCommon.SummaryType.Min
        CType(gridMeasureColumn4, DevExpress.DashboardCommon.NamedDataItemContainer).Name = "Lowest Unit Price"
        CType(gridMeasureColumn4, DevExpress.DashboardCommon.GridColumnBase).Weight = 61.53846153846155R
        CType(gridMeasureColumn4, DevExpress.DashboardCommon.GridColumnBase).WidthType = DevExpress.DashboardCommon.GridColumnFixedWidthType.Weight
        CType(gridMeasureColumn4, DevExpress.DashboardCommon.DataItemContainer).AddDataItem("Measure", measure7)
        CType(measure8, DevExpress.DashboardCommon.DataItem).DataMember = "QteMaUp"
        CType(measure8, DevExpress.DashboardCommon.DataItem).Name = "Highest Unit Price"
        measure8.SummaryType = DevExpress.DashboardCommon.SummaryType.Max
        CType(gridMeasureColumn5, DevExpress.DashboardCommon.GridColumnBase).Weight = 74.7763864042934R
        CType(gridMeasureColumn5, DevExpress.DashboardCommon.GridColumnBase).WidthType = DevExpress.DashboardCommon.GridColumnFixedWidthType.Weight
        CType(gridMeasureColumn5, DevExpress.DashboardCommon.DataItemContainer).AddDataItem("Measure", measure8)
        Me.gridDashboardItem1.Columns.AddRange(New DevExpress.DashboardCommon.GridColumnBase() {gridDimensionColumn1, gridDimensionColumn2, gridDimensionColumn3, gridMeasureColumn1, gridMeasureColumn2, gridMeasureColumn3, gridMeasureColumn4, gridMeasureColumn5})
        Me.gridDashboardItem1.ComponentName = "gridDashboardItem1"
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(dimension7, "DataItem0")
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(dimension8, "DataItem1")
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(dimension9, "DataItem2")
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(measure5, "DataItem3")
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(measure6, "DataItem4")
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(measure7, "DataItem5")
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(measure8, "DataItem6")
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(measure4, "DataItem7")
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "qtema_res"
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.dashboardSqlDataSource1
        Me.gridDashboardItem1.GridOptions.ColumnWidthMode = DevExpress.DashboardCommon.GridColumnWidthMode.AutoFitToGrid
        Me.gridDashboardItem1.InteractivityOptions.IgnoreMasterFilters = False
        Me.gridDashboardItem1.Name = "Resource"
        Me.gridDashboardItem1.ShowCaption = True
        CType(dimension10, DevExpress.DashboardCommon.DataItem).DataMember = "RfqMaDate"
        dimension10.DateTimeGroupInterval = DevExpress.DashboardCommon.DateTimeGroupInterval.DayMonthYear
        CType(dimension11, DevExpress.DashboardCommon.DataItem).DataMember = "AddCoNm"
        CType(dimension11, DevExpress.DashboardCommon.DataItem).Name = "Vendor"
        Me.chartDashboardItem2.Arguments.AddRange(New DevExpress.DashboardCommon.Dimension() {dimension10, dimension11})
        Me.chartDashboardItem2.AxisX.TitleVisible = False
        Me.chartDashboardItem2.ComponentName = "chartDashboardItem2"
        CType(measure9, DevExpress.DashboardCommon.DataItem).DataMember = "QteMaQty"
        CType(measure9, DevExpress.DashboardCommon.DataItem).Name = "Qty"
        CType(measure9, DevExpress.DashboardCommon.DataItem).NumericFormat.FormatType = DevExpress.DashboardCommon.DataItemNumericFormatType.Number
        CType(measure9, DevExpress.DashboardCommon.DataItem).NumericFormat.IncludeGroupSeparator = True
        CType(measure9, DevExpress.DashboardCommon.DataItem).NumericFormat.Precision = 0
        CType(measure9, DevExpress.DashboardCommon.DataItem).NumericFormat.Unit = DevExpress.DashboardCommon.DataItemNumericUnit.Ones
        measure9.SummaryType = DevExpress.DashboardCommon.SummaryType.Min
        CType(Me.chartDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.chartDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(dimension10, "DataItem0")
        CType(Me.chartDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(dimension11, "DataItem1")
        CType(Me.chartDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(measure9, "DataItem2")
        CType(Me.chartDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "qtema_res"
        CType(Me.chartDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.dashboardSqlDataSource1
        Me.chartDashboardItem2.InteractivityOptions.IgnoreMasterFilters = False
        Me.chartDashboardItem2.Name = "Quoted Quantities"
        chartPane2.Name = "Pane 1"
        chartPane2.PrimaryAxisY.AlwaysShowZeroLevel = False
        chartPane2.PrimaryAxisY.NumericFormat.FormatType = DevExpress.DashboardCommon.DataItemNumericFormatType.Currency
        chartPane2.PrimaryAxisY.NumericFormat.IncludeGroupSeparator = True
        chartPane2.PrimaryAxisY.NumericFormat.Unit = DevExpress.DashboardCommon.DataItemNumericUnit.Ones
        chartPane2.PrimaryAxisY.ShowGridLines = True
        chartPane2.PrimaryAxisY.TitleVisible = True
        chartPane2.SecondaryAxisY.AlwaysShowZeroLevel = True
        chartPane2.SecondaryAxisY.ShowGridLines = False
        chartPane2.SecondaryAxisY.TitleVisible = True
        simpleSeries2.PointLabelOptions.ContentType = DevExpress.DashboardCommon.PointLabelContentTypeEx.Value
        simpleSeries2.PointLabelOptions.OverlappingMode = DevExpress.DashboardCommon.PointLabelOverlappingMode.Reposition
        simpleSeries2.SeriesType = DevExpress.DashboardCommon.SimpleSeriesType.Line
        simpleSeries2.AddDataItem("Value", measure9)
        chartPane2.Series.AddRange(New DevExpress.DashboardCommon.ChartSeries() {simpleSeries2})
        Me.chartDashboardItem2.Panes.AddRange(New DevExpress.DashboardCommon.ChartPane() {chartPane2})
        Me.chartDashboardItem2.ParentContainer = Me.dashboardItemGroup2
        Me.chartDashboardItem2.ShowCaption = True
        CType(dimension12, DevExpress.DashboardCommon.DataItem).DataMember = "QteMaQty"
        CType(dimension12, DevExpress.DashboardCommon.DataItem).NumericFormat.FormatType = DevExpress.DashboardCommon.DataItemNumericFormatType.Number
        CType(dimension12, DevExpress.DashboardCommon.DataItem).NumericFormat.IncludeGroupSeparator = True
        CType(dimension12, DevExpress.DashboardCommon.DataItem).NumericFormat.Precision = 0
        CType(dimension12, DevExpress.DashboardCommon.DataItem).NumericFormat.Unit = DevExpress.DashboardCommon.DataItemNumericUnit.Ones
        Me.rangeFilterDashboardItem1.Argument = dimension12
        Me.rangeFilterDashboardItem1.ComponentName = "rangeFilterDashboardItem1"
        CType(measure10, DevExpress.DashboardCommon.DataItem).DataMember = "QteMaQty"
        measure10.SummaryType = DevExpress.DashboardCommon.SummaryType.Min
        CType(measure11, DevExpress.DashboardCommon.DataItem).DataMember = "QteMaQty"
        measure11.SummaryType = DevExpress.DashboardCommon.SummaryType.Max
        CType(Me.rangeFilterDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.rangeFilterDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(measure10, "DataItem0")
        CType(Me.rangeFilterDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(dimension12, "DataItem1")
        CType(Me.rangeFilterDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(measure11, "DataItem2")
        CType(Me.rangeFilterDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "qtema_res"
        CType(Me.rangeFilterDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.dashboardSqlDataSource1
        Me.rangeFilterDashboardItem1.InteractivityOptions.IgnoreMasterFilters = True
        Me.rangeFilterDashboardItem1.Name = "Quote Qty's"
        Me.rangeFilterDashboardItem1.ParentContainer = Me.dashboardItemGroup1
        simpleSeries3.SeriesType = DevExpress.DashboardCommon.SimpleSeriesType.Line
        simpleSeries3.AddDataItem("Value", measure10)
        simpleSeries4.SeriesType = DevExpress.DashboardCommon.SimpleSeriesType.Line
        simpleSeries4.AddDataItem("Value", measure11)
        Me.rangeFilterDashboardItem1.Series.AddRange(New DevExpress.DashboardCommon.SimpleSeries() {simpleSeries3, simpleSeries4})
        Me.rangeFilterDashboardItem1.ShowCaption = True
        CType(dimension13, DevExpress.DashboardCommon.DataItem).DataMember = "RfqMaDate"
        dimension13.DateTimeGroupInterval = DevExpress.DashboardCommon.DateTimeGroupInterval.DayMonthYear
        Me.rangeFilterDashboardItem2.Argument = dimension13
        Me.rangeFilterDashboardItem2.ComponentName = "rangeFilterDashboardItem2"
        CType(measure12, DevExpress.DashboardCommon.DataItem).DataMember = "RfqMaDate"
        measure12.SummaryType = DevExpress.DashboardCommon.SummaryType.Count
        CType(Me.rangeFilterDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.rangeFilterDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(dimension13, "DataItem0")
        CType(Me.rangeFilterDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(measure12, "DataItem1")
        CType(Me.rangeFilterDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "qtema_res"
        CType(Me.rangeFilterDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.dashboardSqlDataSource1
        Me.rangeFilterDashboardItem2.InteractivityOptions.IgnoreMasterFilters = True
        Me.rangeFilterDashboardItem2.Name = "Quote Dates"
        Me.rangeFilterDashboardItem2.ParentContainer = Me.dashboardItemGroup1
        simpleSeries5.SeriesType = DevExpress.DashboardCommon.SimpleSeriesType.Line
        simpleSeries5.AddDataItem("Value", measure12)
        Me.rangeFilterDashboardItem2.Series.AddRange(New DevExpress.DashboardCommon.SimpleSeries() {simpleSeries5})
        Me.rangeFilterDashboardItem2.ShowCaption = True
        Me.listBoxDashboardItem1.ComponentName = "listBoxDashboardItem1"
        CType(dimension14, DevExpress.DashboardCommon.DataItem).DataMember = "AddCoNm"
        CType(Me.listBoxDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.listBoxDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(dimension14, "DataItem0")
        CType(Me.listBoxDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "qtema_res"
        CType(Me.listBoxDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.dashboardSqlDataSource1
        CType(Me.listBoxDashboardItem1, DevExpress.DashboardCommon.FilterElementDashboardItem).FilterDimensions.AddRange(New DevExpress.DashboardCommon.Dimension() {dimension14})
        Me.listBoxDashboardItem1.InteractivityOptions.IgnoreMasterFilters = False
        Me.listBoxDashboardItem1.IsMasterFilterCrossDataSource = True
        Me.listBoxDashboardItem1.Name = "Vendors"
        Me.listBoxDashboardItem1.ParentContainer = Me.dashboardItemGroup1
        Me.listBoxDashboardItem1.ShowCaption = True
        CType(dimension15, DevExpress.DashboardCommon.DataItem).DataMember = "AddCoNm"
        Me.QuotePricing.Arguments.AddRange(New DevExpress.DashboardCommon.Dimension() {dimension15})
        Me.QuotePricing.AxisX.TitleVisible = False
        Me.QuotePricing.ComponentName = "QuotePricing"
        CType(measure13, DevExpress.DashboardCommon.DataItem).DataMember = "QteMaUp"
        measure13.SummaryType = DevExpress.DashboardCommon.SummaryType.Average
        CType(measure14, DevExpress.DashboardCommon.DataItem).DataMember = "QteMaUp"
        measure14.SummaryType = DevExpress.DashboardCommon.SummaryType.Min
        CType(measure15, DevExpress.DashboardCommon.DataItem).DataMember = "QteMaUp"
        measure15.SummaryType = DevExpress.DashboardCommon.SummaryType.Max
        CType(Me.QuotePricing, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.QuotePricing, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(measure13, "DataItem0")
        CType(Me.QuotePricing, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(measure14, "DataItem1")
        CType(Me.QuotePricing, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(measure15, "DataItem2")
        CType(Me.QuotePricing, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(dimension15, "DataItem3")
        CType(Me.QuotePricing, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "qtema_res"
        CType(Me.QuotePricing, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.dashboardSqlDataSource1
        Me.QuotePricing.InteractivityOptions.IgnoreMasterFilters = False
        Me.QuotePricing.Name = "Quote Pricing"
        chartPane3.Name = "Pane 1"
        chartPane3.PrimaryAxisY.AlwaysShowZeroLevel = True
        chartPane3.PrimaryAxisY.ShowGridLines = True
        chartPane3.PrimaryAxisY.TitleVisible = True
        chartPane3.SecondaryAxisY.AlwaysShowZeroLevel = True
        chartPane3.SecondaryAxisY.ShowGridLines = False
        chartPane3.SecondaryAxisY.TitleVisible = True
        CType(simpleSeries6, DevExpress.DashboardCommon.NamedDataItemContainer).Name = "Avg"
        simpleSeries6.PointLabelOptions.ContentType = DevExpress.DashboardCommon.PointLabelContentTypeEx.Value
        simpleSeries6.AddDataItem("Value", measure13)
        CType(simpleSeries7, DevExpress.DashboardCommon.NamedDataItemContainer).Name = "Min"
        simpleSeries7.PointLabelOptions.ContentType = DevExpress.DashboardCommon.PointLabelContentTypeEx.Value
        simpleSeries7.AddDataItem("Value", measure14)
        CType(simpleSeries8, DevExpress.DashboardCommon.NamedDataItemContainer).Name = "Max"
        simpleSeries8.AddDataItem("Value", measure15)
        chartPane3.Series.AddRange(New DevExpress.DashboardCommon.ChartSeries() {simpleSeries6, simpleSeries7, simpleSeries8})
        Me.QuotePricing.Panes.AddRange(New DevExpress.DashboardCommon.ChartPane() {chartPane3})
        Me.QuotePricing.Rotated = True
        Me.QuotePricing.ShowCaption = True
        Me.dashboardItemGroup1.ComponentName = "dashboardItemGroup1"
        Me.dashboardItemGroup1.InteractivityOptions.IgnoreMasterFilters = True
        Me.dashboardItemGroup1.InteractivityOptions.IsMasterFilter = True
        Me.dashboardItemGroup1.Name = "Filters"
        Me.dashboardItemGroup1.ShowCaption = True
        Me.dashboardItemGroup2.ComponentName = "dashboardItemGroup2"
        Me.dashboardItemGroup2.InteractivityOptions.IgnoreMasterFilters = False
        Me.dashboardItemGroup2.InteractivityOptions.IsMasterFilter = False
        Me.dashboardItemGroup2.Name = "Group 1"
        Me.dashboardItemGroup2.ShowCaption = True
        Me.dashboardSqlDataSource1.ComponentName = "dashboardSqlDataSource1"
        Me.dashboardSqlDataSource1.ConnectionName = "localhost_dev_prirolio_dev_Connection"
        mySqlConnectionParameters1.DatabaseName = "dev_prirolio_dev"
        mySqlConnectionParameters1.Password = "<db-password>"
        mySqlConnectionParameters1.PortNumber = 3307
        mySqlConnectionParameters1.ServerName = "localhost"
        mySqlConnectionParameters1.UserName = "dashboard_user"
        Me.dashboardSqlDataSource1.ConnectionParameters = mySqlConnectionParameters1
        Me.dashboardSqlDataSource1.Name = "dt_ResourceHistory"
        customSqlQuery1.Name = "qtema_res"
        queryParameter1.Name = "Resource"
        queryParameter1.Type = GetType(DevExpress.DataAccess.Expression)
        queryParameter1.Value = New DevExpress.DataAccess.Expression("?parResource", GetType(Integer))
        queryParameter2.Name = "DateFrom"
        queryParameter2.Type = GetType(DevExpress.DataAccess.Expression)
        queryParameter2.Value = New DevExpress.DataAccess.Expression("?parDateFrom", GetType(Date))
        customSqlQuery1.Parameters.AddRange(New DevExpress.DataAccess.Sql.QueryParameter() {queryParameter1, queryParameter2})
        customSqlQuery1.Sql = resources.GetString("CustomSqlQuery1.Sql")
        Me.dashboardSqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {customSqlQuery1})
        Me.dashboardSqlDataSource1.ResultSchemaSerializable = resources.GetString("dashboardSqlDataSource1.ResultSchemaSerializable")
        Me.DataSources.AddRange(New DevExpress.DashboardCommon.IDashboardDataSource() {Me.dashboardSqlDataSource1})
        Me.Groups.AddRange(New DevExpress.DashboardCommon.DashboardItemGroup() {Me.dashboardItemGroup1, Me.dashboardItemGroup2})
        Me.Items.AddRange(New DevExpress.DashboardCommon.DashboardItem() {Me.chartDashboardItem1, Me.gridDashboardItem1, Me.chartDashboardItem2, Me.rangeFilterDashboardItem1, Me.rangeFilterDashboardItem2, Me.listBoxDashboardItem1, Me.QuotePricing})
        dashboardLayoutItem1.DashboardItem = Me.listBoxDashboardItem1
        dashboardLayoutItem1.Weight = 36.090225563909776R
        dashboardLayoutItem2.DashboardItem = Me.rangeFilterDashboardItem2
        dashboardLayoutItem2.Weight = 31.860902255639097R
        dashboardLayoutItem3.DashboardItem = Me.rangeFilterDashboardItem1
        dashboardLayoutItem3.Weight = 32.04887218045113R
        dashboardLayoutGroup2.ChildNodes.AddRange(New DevExpress.DashboardCommon.DashboardLayoutNode() {dashboardLayoutItem1, dashboardLayoutItem2, dashboardLayoutItem3})
        dashboardLayoutGroup2.DashboardItem = Me.dashboardItemGroup1
        dashboardLayoutGroup2.Orientation = DevExpress.DashboardCommon.DashboardLayoutGroupOrientation.Vertical
        dashboardLayoutGroup2.Weight = 20.009528346831825R
        dashboardLayoutItem4.DashboardItem = Me.gridDashboardItem1
        dashboardLayoutItem4.Weight = 9.592760180995475R
        dashboardLayoutItem5.DashboardItem = Me.chartDashboardItem1
        dashboardLayoutItem5.Weight = 49.89561586638831R
        dashboardLayoutItem6.DashboardItem = Me.chartDashboardItem2
        dashboardLayoutItem6.Weight = 50.10438413361169R
        dashboardLayoutGroup4.ChildNodes.AddRange(New DevExpress.DashboardCommon.DashboardLayoutNode() {dashboardLayoutItem5, dashboardLayoutItem6})
        dashboardLayoutGroup4.DashboardItem = Me.dashboardItemGroup2
        dashboardLayoutGroup4.Orientation = DevExpress.DashboardCommon.DashboardLayoutGroupOrientation.Vertical
        dashboardLayoutGroup4.Weight = 79.03513996426445R
        dashboardLayoutItem7.DashboardItem = Me.QuotePricing
        dashboardLayoutItem7.Weight = 20.96486003573556R
        dashboardLayoutGroup5.ChildNodes.AddRange(New DevExpress.DashboardCommon.DashboardLayoutNode() {dashboardLayoutGroup4, dashboardLayoutItem7})
        dashboardLayoutGroup5.DashboardItem = Nothing
        dashboardLayoutGroup5.Weight = 90.40723981900453R
        dashboardLayoutGroup3.ChildNodes.AddRange(New DevExpress.DashboardCommon.DashboardLayoutNode() {dashboardLayoutItem4, dashboardLayoutGroup5})
        dashboardLayoutGroup3.DashboardItem = Nothing
        dashboardLayoutGroup3.Orientation = DevExpress.DashboardCommon.DashboardLayoutGroupOrientation.Vertical
        dashboardLayoutGroup3.Weight = 79.99047165316817R
        dashboardLayoutGroup1.ChildNodes.AddRange(New DevExpress.DashboardCommon.DashboardLayoutNode() {dashboardLayoutGroup2, dashboardLayoutGroup3})
        dashboardLayoutGroup1.DashboardItem = Nothing
        dashboardLayoutGroup1.Weight = 100.0R
        Me.LayoutRoot = dashboardLayoutGroup1
        dashboardParameter1.Description = "Resource"
        dashboardParameter1.Name = "parResource"
        dashboardParameter1.Type = GetType(Integer)
        dashboardParameter1.Value = 326
        dashboardParameter1.Visible = False
        dashboardParameter2.Name = "Parameter1"
        dashboardParameter2.Type = GetType(String)
        dashboardParameter2.Value = ""
        dashboardParameter3.Description = "Date From"
        dashboardParameter3.Name = "parDateFrom"
        dashboardParameter3.Type = GetType(Date)
        dashboardParameter3.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.Parameters.AddRange(New DevExpress.DashboardCommon.DashboardParameter() {dashboardParameter1, dashboardParameter2, dashboardParameter3})
        Me.Title.Text = "Dashboard"
        CType(dimension4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dimension5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(measure1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dimension6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartDashboardItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dimension7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dimension8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dimension9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(measure4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(measure5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(measure6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(measure7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(measure8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridDashboardItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dimension10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dimension11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(measure9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartDashboardItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dimension12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(measure10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(measure11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rangeFilterDashboardItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dimension13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(measure12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rangeFilterDashboardItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dimension14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.listBoxDashboardItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dimension15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(measure13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(measure14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(measure15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuotePricing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dashboardItemGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dashboardItemGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dashboardSqlDataSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Captioned "Unit Pricing", it draws the minimum QteMaUp per day and vendor as a line; the
    ''' vendor dimension in HiddenDimensions stays out of the display.
    ''' </summary>
    Friend WithEvents chartDashboardItem1 As DevExpress.DashboardCommon.ChartDashboardItem
    ''' <summary>
    ''' All seven items read this data source; its SQL text and result schema are loaded from
    ''' resource strings, so changing the query means editing those.
    ''' </summary>
    Friend WithEvents dashboardSqlDataSource1 As DevExpress.DashboardCommon.DashboardSqlDataSource
    Friend WithEvents dashboardItemGroup2 As DevExpress.DashboardCommon.DashboardItemGroup
    Friend WithEvents gridDashboardItem1 As DevExpress.DashboardCommon.GridDashboardItem
    Friend WithEvents chartDashboardItem2 As DevExpress.DashboardCommon.ChartDashboardItem
    ''' <summary>
    ''' It uses quoted quantity as its argument and draws min and max quantity lines, ignoring
    ''' master filters.
    ''' </summary>
    Friend WithEvents rangeFilterDashboardItem1 As DevExpress.DashboardCommon.RangeFilterDashboardItem
    ''' <summary>
    ''' This group is a master filter but ignores master filters itself.
    ''' </summary>
    Friend WithEvents dashboardItemGroup1 As DevExpress.DashboardCommon.DashboardItemGroup
    Friend WithEvents rangeFilterDashboardItem2 As DevExpress.DashboardCommon.RangeFilterDashboardItem
    Friend WithEvents listBoxDashboardItem1 As DevExpress.DashboardCommon.ListBoxDashboardItem
    ''' <summary>
    ''' Unlike the two line charts, this rotated Avg/Min/Max chart has no ParentContainer, so it
    ''' sits outside group 2.
    ''' </summary>
    Friend WithEvents QuotePricing As DevExpress.DashboardCommon.ChartDashboardItem
End Class
End Namespace
