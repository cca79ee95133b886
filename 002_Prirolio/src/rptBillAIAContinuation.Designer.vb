<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptBillAIAContinuation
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
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblCap0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblDtl0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblTotCap = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.parPrj = New DevExpress.XtraReports.Parameters.Parameter()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lblTitle.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.SizeF = New System.Drawing.SizeF(810.0!, 22.0!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.Text = "CONTINUATION SHEET"
        Me.lblCap0.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblCap0.Name = "lblCap0"
        Me.lblCap0.SizeF = New System.Drawing.SizeF(60.0!, 32.0!)
        Me.lblCap0.StylePriority.UseFont = False
        Me.lblCap0.Text = "Item"
        Me.lblCap0.Multiline = True
        Me.lblCap1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap1.LocationFloat = New DevExpress.Utils.PointFloat(60.0!, 0.0!)
        Me.lblCap1.Name = "lblCap1"
        Me.lblCap1.SizeF = New System.Drawing.SizeF(250.0!, 32.0!)
        Me.lblCap1.StylePriority.UseFont = False
        Me.lblCap1.Text = "Description of Work"
        Me.lblCap1.Multiline = True
        Me.lblCap2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap2.LocationFloat = New DevExpress.Utils.PointFloat(310.0!, 0.0!)
        Me.lblCap2.Name = "lblCap2"
        Me.lblCap2.SizeF = New System.Drawing.SizeF(110.0!, 32.0!)
        Me.lblCap2.StylePriority.UseFont = False
        Me.lblCap2.Text = "Scheduled Value"
        Me.lblCap2.StylePriority.UseTextAlignment = False
        Me.lblCap2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap2.Multiline = True
        Me.lblCap3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap3.LocationFloat = New DevExpress.Utils.PointFloat(420.0!, 0.0!)
        Me.lblCap3.Name = "lblCap3"
        Me.lblCap3.SizeF = New System.Drawing.SizeF(110.0!, 32.0!)
        Me.lblCap3.StylePriority.UseFont = False
        Me.lblCap3.Text = "Completed to Date"
        Me.lblCap3.StylePriority.UseTextAlignment = False
        Me.lblCap3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap3.Multiline = True
        Me.lblCap4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap4.LocationFloat = New DevExpress.Utils.PointFloat(530.0!, 0.0!)
        Me.lblCap4.Name = "lblCap4"
        Me.lblCap4.SizeF = New System.Drawing.SizeF(70.0!, 32.0!)
        Me.lblCap4.StylePriority.UseFont = False
        Me.lblCap4.Text = "% (G/C)"
        Me.lblCap4.StylePriority.UseTextAlignment = False
        Me.lblCap4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap4.Multiline = True
        Me.lblCap5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap5.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 0.0!)
        Me.lblCap5.Name = "lblCap5"
        Me.lblCap5.SizeF = New System.Drawing.SizeF(110.0!, 32.0!)
        Me.lblCap5.StylePriority.UseFont = False
        Me.lblCap5.Text = "Balance to Finish"
        Me.lblCap5.StylePriority.UseTextAlignment = False
        Me.lblCap5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap5.Multiline = True
        Me.lblCap6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap6.LocationFloat = New DevExpress.Utils.PointFloat(710.0!, 0.0!)
        Me.lblCap6.Name = "lblCap6"
        Me.lblCap6.SizeF = New System.Drawing.SizeF(100.0!, 32.0!)
        Me.lblCap6.StylePriority.UseFont = False
        Me.lblCap6.Text = "Retainage"
        Me.lblCap6.StylePriority.UseTextAlignment = False
        Me.lblCap6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap6.Multiline = True
        Me.lblDtl0.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayNo]")})
        Me.lblDtl0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblDtl0.Name = "lblDtl0"
        Me.lblDtl0.SizeF = New System.Drawing.SizeF(60.0!, 16.0!)
        Me.lblDtl1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayDe]")})
        Me.lblDtl1.LocationFloat = New DevExpress.Utils.PointFloat(60.0!, 0.0!)
        Me.lblDtl1.Name = "lblDtl1"
        Me.lblDtl1.SizeF = New System.Drawing.SizeF(250.0!, 16.0!)
        Me.lblDtl2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayTot]")})
        Me.lblDtl2.LocationFloat = New DevExpress.Utils.PointFloat(310.0!, 0.0!)
        Me.lblDtl2.Name = "lblDtl2"
        Me.lblDtl2.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.lblDtl2.TextFormatString = "{0:c2}"
        Me.lblDtl2.StylePriority.UseTextAlignment = False
        Me.lblDtl2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayTotBilled]")})
        Me.lblDtl3.LocationFloat = New DevExpress.Utils.PointFloat(420.0!, 0.0!)
        Me.lblDtl3.Name = "lblDtl3"
        Me.lblDtl3.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.lblDtl3.TextFormatString = "{0:c2}"
        Me.lblDtl3.StylePriority.UseTextAlignment = False
        Me.lblDtl3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayPerBilled]")})
        Me.lblDtl4.LocationFloat = New DevExpress.Utils.PointFloat(530.0!, 0.0!)
        Me.lblDtl4.Name = "lblDtl4"
        Me.lblDtl4.SizeF = New System.Drawing.SizeF(70.0!, 16.0!)
        Me.lblDtl4.TextFormatString = "{0:p0}"
        Me.lblDtl4.StylePriority.UseTextAlignment = False
        Me.lblDtl4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayTotRem]")})
        Me.lblDtl5.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 0.0!)
        Me.lblDtl5.Name = "lblDtl5"
        Me.lblDtl5.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.lblDtl5.TextFormatString = "{0:c2}"
        Me.lblDtl5.StylePriority.UseTextAlignment = False
        Me.lblDtl5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayRetTot]")})
        Me.lblDtl6.LocationFloat = New DevExpress.Utils.PointFloat(710.0!, 0.0!)
        Me.lblDtl6.Name = "lblDtl6"
        Me.lblDtl6.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.lblDtl6.TextFormatString = "{0:c2}"
        Me.lblDtl6.StylePriority.UseTextAlignment = False
        Me.lblDtl6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTotCap.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblTotCap.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTotCap.Name = "lblTotCap"
        Me.lblTotCap.SizeF = New System.Drawing.SizeF(310.0!, 16.0!)
        Me.lblTotCap.StylePriority.UseFont = False
        Me.lblTotCap.Text = "Grand Totals"
        Me.lblTot2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayTot]")})
        Me.lblTot2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblTot2.LocationFloat = New DevExpress.Utils.PointFloat(310.0!, 0.0!)
        Me.lblTot2.Name = "lblTot2"
        Me.lblTot2.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.lblTot2.StylePriority.UseFont = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblTot2.Summary = XrSummary1
        Me.lblTot2.TextFormatString = "{0:c2}"
        Me.lblTot2.StylePriority.UseTextAlignment = False
        Me.lblTot2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTot3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayTotBilled]")})
        Me.lblTot3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblTot3.LocationFloat = New DevExpress.Utils.PointFloat(420.0!, 0.0!)
        Me.lblTot3.Name = "lblTot3"
        Me.lblTot3.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.lblTot3.StylePriority.UseFont = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblTot3.Summary = XrSummary2
        Me.lblTot3.TextFormatString = "{0:c2}"
        Me.lblTot3.StylePriority.UseTextAlignment = False
        Me.lblTot3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTot5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayTotRem]")})
        Me.lblTot5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblTot5.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 0.0!)
        Me.lblTot5.Name = "lblTot5"
        Me.lblTot5.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.lblTot5.StylePriority.UseFont = False
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblTot5.Summary = XrSummary3
        Me.lblTot5.TextFormatString = "{0:c2}"
        Me.lblTot5.StylePriority.UseTextAlignment = False
        Me.lblTot5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTot6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayRetTot]")})
        Me.lblTot6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblTot6.LocationFloat = New DevExpress.Utils.PointFloat(710.0!, 0.0!)
        Me.lblTot6.Name = "lblTot6"
        Me.lblTot6.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.lblTot6.StylePriority.UseFont = False
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblTot6.Summary = XrSummary4
        Me.lblTot6.TextFormatString = "{0:c2}"
        Me.lblTot6.StylePriority.UseTextAlignment = False
        Me.lblTot6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle})
        Me.ReportHeader.HeightF = 26.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCap0, Me.lblCap1, Me.lblCap2, Me.lblCap3, Me.lblCap4, Me.lblCap5, Me.lblCap6})
        Me.PageHeader.HeightF = 34.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDtl0, Me.lblDtl1, Me.lblDtl2, Me.lblDtl3, Me.lblDtl4, Me.lblDtl5, Me.lblDtl6})
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTotCap, Me.lblTot2, Me.lblTot3, Me.lblTot5, Me.lblTot6})
        Me.ReportFooter.HeightF = 20.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'parPrj
        '
        Me.parPrj.Description = "Project"
        Me.parPrj.Name = "parPrj"
        Me.parPrj.Type = GetType(Integer)
        Me.parPrj.ValueInfo = "0"
        Me.parPrj.Visible = False
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        CustomSqlQuery1.Name = "cmopayma"
        Dim QueryParameter1_1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        QueryParameter1_1.Name = "Project"
        QueryParameter1_1.Type = GetType(DevExpress.DataAccess.Expression)
        QueryParameter1_1.Value = New DevExpress.DataAccess.Expression("?parPrj", GetType(Integer))
        CustomSqlQuery1.Parameters.AddRange(New DevExpress.DataAccess.Sql.QueryParameter() {QueryParameter1_1})
        CustomSqlQuery1.Sql = "SELECT CmoPayNo, CmoPayDe, CmoPayTot, CmoPayTotBilled, CASE WHEN CmoPayTot = 0 THEN 0 ELSE CmoPayTotBilled / CmoPayTot END AS CmoPayPerBilled, CmoPayTotRem, CmoPayRetTot FROM cmopayma WHERE PrjMaId = @Project ORDER BY CmoPayNo"
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
        '
        'rptBillAIAContinuation
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.Detail, Me.ReportFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.DataMember = "cmopayma"
        Me.DataSource = Me.SqlDataSource1
        Me.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!)
        Me.Landscape = True
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 25.0!, 25.0!)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.parPrj})
        Me.Version = "23.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblCap0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblDtl0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblTotCap As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTot2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTot3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTot5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTot6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents parPrj As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
End Class
