<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptEmailList
  Inherits DevExpress.XtraReports.UI.XtraReport

  'XtraReport overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Required by the XtraReport Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the XtraReport Designer
  'It can be modified using the XtraReport Designer.  
  'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(rptEmailList))
        Dim XrWatermark1 As DevExpress.XtraReports.UI.XRWatermark = New DevExpress.XtraReports.UI.XRWatermark()
        TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Detail = New DevExpress.XtraReports.UI.DetailBand()
        XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(components)
        Project = New DevExpress.XtraReports.Parameters.Parameter()
        XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(XrTable1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, ComponentModel.ISupportInitialize).BeginInit()
        ' 
        ' TopMargin
        ' 
        TopMargin.HeightF = 0F
        TopMargin.Name = "TopMargin"
        ' 
        ' BottomMargin
        ' 
        BottomMargin.HeightF = 0F
        BottomMargin.Name = "BottomMargin"
        ' 
        ' Detail
        ' 
        Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrTable1})
        Detail.HeightF = 25F
        Detail.Name = "Detail"
        ' 
        ' XrTable1
        ' 
        XrTable1.Font = New DevExpress.Drawing.DXFont("Arial", 9F)
        XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0F, 0F)
        XrTable1.Name = "XrTable1"
        XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0F, 2.0F, 0F, 0F, 96.0F)
        XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {XrTableRow1})
        XrTable1.SizeF = New Drawing.SizeF(750F, 25F)
        XrTable1.StylePriority.UseFont = False
        ' 
        ' XrTableRow1
        ' 
        XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell1, XrTableCell5, XrTableCell2, XrTableCell3, XrTableCell4})
        XrTableRow1.Name = "XrTableRow1"
        XrTableRow1.Weight = 1D
        ' 
        ' XrTableCell1
        ' 
        XrTableCell1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AddCnFn]")})
        XrTableCell1.Multiline = True
        XrTableCell1.Name = "XrTableCell1"
        XrTableCell1.Text = "XrTableCell1"
        XrTableCell1.Weight = 1.304615290715144D
        ' 
        ' XrTableCell2
        ' 
        XrTableCell2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AddCnEm]")})
        XrTableCell2.Multiline = True
        XrTableCell2.Name = "XrTableCell2"
        XrTableCell2.Text = "XrTableCell2"
        XrTableCell2.Weight = 2.935384202223558D
        ' 
        ' XrTableCell3
        ' 
        XrTableCell3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AddCnPhMob]")})
        XrTableCell3.Multiline = True
        XrTableCell3.Name = "XrTableCell3"
        XrTableCell3.Text = "XrTableCell3"
        XrTableCell3.Weight = 1.9569230872521028D
        ' 
        ' XrTableCell4
        ' 
        XrTableCell4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AddCoNm]")})
        XrTableCell4.Multiline = True
        XrTableCell4.Name = "XrTableCell4"
        XrTableCell4.Text = "XrTableCell4"
        XrTableCell4.Weight = 1.9569236675555888D
        ' 
        ' SqlDataSource1
        ' 
        SqlDataSource1.ConnectionName = "alvaria.dyndns.biz_prod_prirolio_alvaria_Connection"
        SqlDataSource1.Name = "SqlDataSource1"
        CustomSqlQuery1.Name = "PrjContactEmails"
        QueryParameter1.Name = "parProject"
        QueryParameter1.Type = GetType(DevExpress.DataAccess.Expression)
        QueryParameter1.Value = New DevExpress.DataAccess.Expression("?Project", GetType(Integer))
        CustomSqlQuery1.Parameters.AddRange(New DevExpress.DataAccess.Sql.QueryParameter() {QueryParameter1})
        CustomSqlQuery1.Sql = resources.GetString("CustomSqlQuery1.Sql")
        SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
        SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        ' 
        ' Project
        ' 
        Project.Description = "Project"
        Project.Name = "Project"
        Project.Type = GetType(Integer)
        Project.ValueInfo = "101293"
        Project.Visible = False
        ' 
        ' XrTableCell5
        ' 
        XrTableCell5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AddCnLn]")})
        XrTableCell5.Multiline = True
        XrTableCell5.Name = "XrTableCell5"
        XrTableCell5.Text = "XrTableCell5"
        XrTableCell5.Weight = 1.6307691368689905D
        ' 
        ' rptEmailList
        ' 
        Bands.AddRange(New DevExpress.XtraReports.UI.Band() {TopMargin, BottomMargin, Detail})
        ComponentStorage.AddRange(New ComponentModel.IComponent() {SqlDataSource1})
        DataMember = "PrjContactEmails"
        DataSource = SqlDataSource1
        Font = New DevExpress.Drawing.DXFont("Arial", 9.75F)
        Margins = New DevExpress.Drawing.DXMargins(50F, 50F, 0F, 0F)
        ParameterPanelLayoutItems.AddRange(New DevExpress.XtraReports.Parameters.ParameterPanelLayoutItem() {New DevExpress.XtraReports.Parameters.ParameterLayoutItem(Project, Global.DevExpress.XtraReports.Parameters.Orientation.Horizontal)})
        Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Project})
        SnappingMode = DevExpress.XtraReports.UI.SnappingMode.SnapToGridAndSnapLines
        Version = "23.2"
        XrWatermark1.Id = "Watermark1"
        Watermarks.Add(XrWatermark1)
        CType(XrTable1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me, ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents Project As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
End Class
