<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptQteRfqItems
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblCap0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblDtl0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblTotCap = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTotQuote = New DevExpress.XtraReports.UI.XRLabel()
        Me.rptParRfqCnId = New DevExpress.XtraReports.Parameters.Parameter()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lblCap0.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblCap0.Name = "lblCap0"
        Me.lblCap0.SizeF = New System.Drawing.SizeF(70.0!, 16.0!)
        Me.lblCap0.StylePriority.UseFont = False
        Me.lblCap0.Text = "Item"
        Me.lblCap1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap1.LocationFloat = New DevExpress.Utils.PointFloat(70.0!, 0.0!)
        Me.lblCap1.Name = "lblCap1"
        Me.lblCap1.SizeF = New System.Drawing.SizeF(330.0!, 16.0!)
        Me.lblCap1.StylePriority.UseFont = False
        Me.lblCap1.Text = "Description"
        Me.lblCap2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap2.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 0.0!)
        Me.lblCap2.Name = "lblCap2"
        Me.lblCap2.SizeF = New System.Drawing.SizeF(80.0!, 16.0!)
        Me.lblCap2.StylePriority.UseFont = False
        Me.lblCap2.Text = "Qty"
        Me.lblCap2.StylePriority.UseTextAlignment = False
        Me.lblCap2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap3.LocationFloat = New DevExpress.Utils.PointFloat(480.0!, 0.0!)
        Me.lblCap3.Name = "lblCap3"
        Me.lblCap3.SizeF = New System.Drawing.SizeF(60.0!, 16.0!)
        Me.lblCap3.StylePriority.UseFont = False
        Me.lblCap3.Text = "UM"
        Me.lblCap3.StylePriority.UseTextAlignment = False
        Me.lblCap3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap4.LocationFloat = New DevExpress.Utils.PointFloat(540.0!, 0.0!)
        Me.lblCap4.Name = "lblCap4"
        Me.lblCap4.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.lblCap4.StylePriority.UseFont = False
        Me.lblCap4.Text = "Unit Price"
        Me.lblCap4.StylePriority.UseTextAlignment = False
        Me.lblCap4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap5.LocationFloat = New DevExpress.Utils.PointFloat(640.0!, 0.0!)
        Me.lblCap5.Name = "lblCap5"
        Me.lblCap5.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.lblCap5.StylePriority.UseFont = False
        Me.lblCap5.Text = "Total"
        Me.lblCap5.StylePriority.UseTextAlignment = False
        Me.lblCap5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl0.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayNo]")})
        Me.lblDtl0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblDtl0.Name = "lblDtl0"
        Me.lblDtl0.SizeF = New System.Drawing.SizeF(70.0!, 16.0!)
        Me.lblDtl1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoResLiDe]")})
        Me.lblDtl1.LocationFloat = New DevExpress.Utils.PointFloat(70.0!, 0.0!)
        Me.lblDtl1.Name = "lblDtl1"
        Me.lblDtl1.SizeF = New System.Drawing.SizeF(330.0!, 16.0!)
        Me.lblDtl2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[QteMaQty]")})
        Me.lblDtl2.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 0.0!)
        Me.lblDtl2.Name = "lblDtl2"
        Me.lblDtl2.SizeF = New System.Drawing.SizeF(80.0!, 16.0!)
        Me.lblDtl2.TextFormatString = "{0:n2}"
        Me.lblDtl2.StylePriority.UseTextAlignment = False
        Me.lblDtl2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoResLiUm]")})
        Me.lblDtl3.LocationFloat = New DevExpress.Utils.PointFloat(480.0!, 0.0!)
        Me.lblDtl3.Name = "lblDtl3"
        Me.lblDtl3.SizeF = New System.Drawing.SizeF(60.0!, 16.0!)
        Me.lblDtl3.StylePriority.UseTextAlignment = False
        Me.lblDtl3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[QteMaUp]")})
        Me.lblDtl4.LocationFloat = New DevExpress.Utils.PointFloat(540.0!, 0.0!)
        Me.lblDtl4.Name = "lblDtl4"
        Me.lblDtl4.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.lblDtl4.TextFormatString = "{0:c2}"
        Me.lblDtl4.StylePriority.UseTextAlignment = False
        Me.lblDtl4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[QteMaTot]")})
        Me.lblDtl5.LocationFloat = New DevExpress.Utils.PointFloat(640.0!, 0.0!)
        Me.lblDtl5.Name = "lblDtl5"
        Me.lblDtl5.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.lblDtl5.TextFormatString = "{0:c2}"
        Me.lblDtl5.StylePriority.UseTextAlignment = False
        Me.lblDtl5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTotCap.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblTotCap.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTotCap.Name = "lblTotCap"
        Me.lblTotCap.SizeF = New System.Drawing.SizeF(640.0!, 16.0!)
        Me.lblTotCap.StylePriority.UseFont = False
        Me.lblTotCap.Text = "Total"
        Me.lblTotQuote.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[QteMaTot]")})
        Me.lblTotQuote.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblTotQuote.LocationFloat = New DevExpress.Utils.PointFloat(640.0!, 0.0!)
        Me.lblTotQuote.Name = "lblTotQuote"
        Me.lblTotQuote.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.lblTotQuote.StylePriority.UseFont = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblTotQuote.Summary = XrSummary1
        Me.lblTotQuote.TextFormatString = "{0:c2}"
        Me.lblTotQuote.StylePriority.UseTextAlignment = False
        Me.lblTotQuote.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 25.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 25.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCap0, Me.lblCap1, Me.lblCap2, Me.lblCap3, Me.lblCap4, Me.lblCap5})
        Me.PageHeader.HeightF = 18.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDtl0, Me.lblDtl1, Me.lblDtl2, Me.lblDtl3, Me.lblDtl4, Me.lblDtl5})
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTotCap, Me.lblTotQuote})
        Me.ReportFooter.HeightF = 20.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'rptParRfqCnId
        '
        Me.rptParRfqCnId.Description = "RFQ contact"
        Me.rptParRfqCnId.Name = "rptParRfqCnId"
        Me.rptParRfqCnId.Type = GetType(Integer)
        Me.rptParRfqCnId.ValueInfo = "0"
        Me.rptParRfqCnId.Visible = False
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        CustomSqlQuery1.Name = "quote_items"
        Dim QueryParameter1_1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        QueryParameter1_1.Name = "RfqCnId"
        QueryParameter1_1.Type = GetType(DevExpress.DataAccess.Expression)
        QueryParameter1_1.Value = New DevExpress.DataAccess.Expression("?rptParRfqCnId", GetType(Integer))
        CustomSqlQuery1.Parameters.AddRange(New DevExpress.DataAccess.Sql.QueryParameter() {QueryParameter1_1})
        CustomSqlQuery1.Sql = "SELECT RfqCnId, CmoPayNo, CmoResLiDe, QteMaQty, CmoResLiUm, QteMaUp, QteMaTot FROM qtema_pay WHERE RfqCnId = @RfqCnId"
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
        '
        'rptQteRfqItems
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.Detail, Me.ReportFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.DataMember = "quote_items"
        Me.DataSource = Me.SqlDataSource1
        Me.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!)
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 25.0!, 25.0!)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.rptParRfqCnId})
        Me.Version = "23.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblCap0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblDtl0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblTotCap As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTotQuote As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents rptParRfqCnId As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
End Class
