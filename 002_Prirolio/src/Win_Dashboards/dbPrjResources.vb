Namespace Win_Dashboards
''' <summary>
''' Project Resources
''' </summary>
Public Class dbPrjResources
    Inherits DevExpress.DashboardCommon.Dashboard

    ''' <summary>
    ''' InitializeComponent binds the query's Project parameter to the hidden dashboard parameter
    ''' parProject, 0 until the caller sets it, so the grid lists that one project's resources.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private components As System.ComponentModel.IContainer = Nothing

    ''' <summary>
    ''' Disposes the designer container only if one was created, then lets the base dashboard
    ''' release its own parts.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '''<summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Dim dimension1 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim gridDimensionColumn1 As DevExpress.DashboardCommon.GridDimensionColumn = New DevExpress.DashboardCommon.GridDimensionColumn()
        Dim dimension2 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim gridDimensionColumn2 As DevExpress.DashboardCommon.GridDimensionColumn = New DevExpress.DashboardCommon.GridDimensionColumn()
        Dim dimension3 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim gridDimensionColumn3 As DevExpress.DashboardCommon.GridDimensionColumn = New DevExpress.DashboardCommon.GridDimensionColumn()
        Dim measure1 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim gridMeasureColumn1 As DevExpress.DashboardCommon.GridMeasureColumn = New DevExpress.DashboardCommon.GridMeasureColumn()
        Dim measure2 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim gridMeasureColumn2 As DevExpress.DashboardCommon.GridMeasureColumn = New DevExpress.DashboardCommon.GridMeasureColumn()
        Dim measure3 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim gridMeasureColumn3 As DevExpress.DashboardCommon.GridMeasureColumn = New DevExpress.DashboardCommon.GridMeasureColumn()
        Dim mySqlConnectionParameters1 As DevExpress.DataAccess.ConnectionParameters.MySqlConnectionParameters = New DevExpress.DataAccess.ConnectionParameters.MySqlConnectionParameters()
        Dim customSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim queryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim dashboardParameter1 As DevExpress.DashboardCommon.DashboardParameter = New DevExpress.DashboardCommon.DashboardParameter()
        Me.gridDashboardItem1 = New DevExpress.DashboardCommon.GridDashboardItem()
        Me.dashboardSqlDataSource1 = New DevExpress.DashboardCommon.DashboardSqlDataSource()
        CType(Me.gridDashboardItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dashboardSqlDataSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dimension1, DevExpress.DashboardCommon.DataItem).DataMember = "CmoResLiId"
        CType(gridDimensionColumn1, DevExpress.DashboardCommon.NamedDataItemContainer).Name = "Code"
        CType(gridDimensionColumn1, DevExpress.DashboardCommon.DataItemContainer).AddDataItem("Dimension", dimension1)
        CType(dimension2, DevExpress.DashboardCommon.DataItem).DataMember = "CmoResLiDe"
        CType(gridDimensionColumn2, DevExpress.DashboardCommon.NamedDataItemContainer).Name = "Resource"
        CType(gridDimensionColumn2, DevExpress.DashboardCommon.DataItemContainer).AddDataItem("Dimension", dimension2)
        CType(dimension3, DevExpress.DashboardCommon.DataItem).DataMember = "CmoResUm"
        CType(gridDimensionColumn3, DevExpress.DashboardCommon.NamedDataItemContainer).Name = "UM"
        CType(gridDimensionColumn3, DevExpress.DashboardCommon.DataItemContainer).AddDataItem("Dimension", dimension3)
        CType(measure1, DevExpress.DashboardCommon.DataItem).DataMember = "CmoResQty"
        CType(gridMeasureColumn1, DevExpress.DashboardCommon.NamedDataItemContainer).Name = "Quantity"
        CType(gridMeasureColumn1, DevExpress.DashboardCommon.DataItemContainer).AddDataItem("Measure", measure1)
        CType(measure2, DevExpress.DashboardCommon.DataItem).DataMember = "CmoResManHr"
        CType(gridMeasureColumn2, DevExpress.DashboardCommon.NamedDataItemContainer).Name = "Hours"
        CType(gridMeasureColumn2, DevExpress.DashboardCommon.DataItemContainer).AddDataItem("Measure", measure2)
        CType(measure3, DevExpress.DashboardCommon.DataItem).DataMember = "CmoResTotal"
        CType(gridMeasureColumn3, DevExpress.DashboardCommon.NamedDataItemContainer).Name = "Total"
        CType(gridMeasureColumn3, DevExpress.DashboardCommon.DataItemContainer).AddDataItem("Measure", measure3)
        Me.gridDashboardItem1.Columns.AddRange(New DevExpress.DashboardCommon.GridColumnBase() {gridDimensionColumn1, gridDimensionColumn2, gridDimensionColumn3, gridMeasureColumn1, gridMeasureColumn2, gridMeasureColumn3})
        Me.gridDashboardItem1.ComponentName = "gridDashboardItem1"
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(dimension1, "DataItem0")
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(dimension2, "DataItem1")
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(dimension3, "DataItem2")
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(measure1, "DataItem3")
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(measure2, "DataItem4")
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(measure3, "DataItem5")
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "Query"
        CType(Me.gridDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.dashboardSqlDataSource1
        Me.gridDashboardItem1.Name = "Project Resources"
        Me.gridDashboardItem1.ShowCaption = True
        Me.dashboardSqlDataSource1.ComponentName = "dashboardSqlDataSource1"
        ' The viewer's ConfigureDataConnection fills in the company database.
        Me.dashboardSqlDataSource1.ConnectionParameters = mySqlConnectionParameters1
        Me.dashboardSqlDataSource1.Name = "Data"
        customSqlQuery1.Name = "Query"
        queryParameter1.Name = "Project"
        queryParameter1.Type = GetType(DevExpress.DataAccess.Expression)
        queryParameter1.Value = New DevExpress.DataAccess.Expression("?parProject", GetType(Integer))
        customSqlQuery1.Parameters.AddRange(New DevExpress.DataAccess.Sql.QueryParameter() {queryParameter1})
        customSqlQuery1.Sql = "SELECT l.CmoResLiId, l.CmoResLiDe, r.CmoResUm, r.CmoResQty, r.CmoResManHr, r.CmoResTotal FROM cmoresma r INNER JOIN cmoresli l ON l.CmoResLiUi = r.CmoResLiId WHERE r.PrjMaId = @Project"
        Me.dashboardSqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {customSqlQuery1})
        Me.DataSources.AddRange(New DevExpress.DashboardCommon.IDashboardDataSource() {Me.dashboardSqlDataSource1})
        Me.Items.AddRange(New DevExpress.DashboardCommon.DashboardItem() {Me.gridDashboardItem1})
        dashboardParameter1.Description = "Project"
        dashboardParameter1.Name = "parProject"
        dashboardParameter1.Type = GetType(Integer)
        dashboardParameter1.Value = 0
        dashboardParameter1.Visible = False
        Me.Parameters.AddRange(New DevExpress.DashboardCommon.DashboardParameter() {dashboardParameter1})
        Me.Title.Text = "Project Resources"
        CType(Me.gridDashboardItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dashboardSqlDataSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents gridDashboardItem1 As DevExpress.DashboardCommon.GridDashboardItem
    Friend WithEvents dashboardSqlDataSource1 As DevExpress.DashboardCommon.DashboardSqlDataSource
End Class
End Namespace
