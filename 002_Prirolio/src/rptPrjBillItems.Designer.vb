<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPrjBillItems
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
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.rptAlvariaSysHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.rptPrjHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.lblRptTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.rptInvHeader = New DevExpress.XtraReports.UI.XRSubreport()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.drpItems = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.rhdItems = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblCap0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.dtlItems = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblDtl0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.rftItems = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblSumCap = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSumTot = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSumRet = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblTotCap0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInvTot0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTotCap1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInvTot1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTotCap2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInvTot2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.InvoiceId = New DevExpress.XtraReports.Parameters.Parameter()
        Me.SqlDataSource2 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rptAlvariaSysHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.rptAlvariaSysHdr.Name = "rptAlvariaSysHdr"
        Me.rptAlvariaSysHdr.SizeF = New System.Drawing.SizeF(750.0!, 70.0!)
        Me.rptPrjHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 72.0!)
        Me.rptPrjHdr.Name = "rptPrjHdr"
        Me.rptPrjHdr.ReportSource = New rptPrjHdr()
        Me.rptPrjHdr.SizeF = New System.Drawing.SizeF(750.0!, 56.0!)
        Me.lblRptTitle.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblRptTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 130.0!)
        Me.lblRptTitle.Name = "lblRptTitle"
        Me.lblRptTitle.SizeF = New System.Drawing.SizeF(750.0!, 24.0!)
        Me.lblRptTitle.StylePriority.UseFont = False
        Me.lblRptTitle.Text = "Invoice"
        Me.rptInvHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 156.0!)
        Me.rptInvHeader.Name = "rptInvHeader"
        Me.rptInvHeader.SizeF = New System.Drawing.SizeF(750.0!, 68.0!)
        Me.lblCap0.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblCap0.Name = "lblCap0"
        Me.lblCap0.SizeF = New System.Drawing.SizeF(60.0!, 16.0!)
        Me.lblCap0.StylePriority.UseFont = False
        Me.lblCap0.Text = "Item"
        Me.lblCap1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap1.LocationFloat = New DevExpress.Utils.PointFloat(60.0!, 0.0!)
        Me.lblCap1.Name = "lblCap1"
        Me.lblCap1.SizeF = New System.Drawing.SizeF(290.0!, 16.0!)
        Me.lblCap1.StylePriority.UseFont = False
        Me.lblCap1.Text = "Description"
        Me.lblCap2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap2.LocationFloat = New DevExpress.Utils.PointFloat(350.0!, 0.0!)
        Me.lblCap2.Name = "lblCap2"
        Me.lblCap2.SizeF = New System.Drawing.SizeF(80.0!, 16.0!)
        Me.lblCap2.StylePriority.UseFont = False
        Me.lblCap2.Text = "Qty"
        Me.lblCap2.StylePriority.UseTextAlignment = False
        Me.lblCap2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap3.LocationFloat = New DevExpress.Utils.PointFloat(430.0!, 0.0!)
        Me.lblCap3.Name = "lblCap3"
        Me.lblCap3.SizeF = New System.Drawing.SizeF(50.0!, 16.0!)
        Me.lblCap3.StylePriority.UseFont = False
        Me.lblCap3.Text = "UM"
        Me.lblCap3.StylePriority.UseTextAlignment = False
        Me.lblCap3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap4.LocationFloat = New DevExpress.Utils.PointFloat(480.0!, 0.0!)
        Me.lblCap4.Name = "lblCap4"
        Me.lblCap4.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblCap4.StylePriority.UseFont = False
        Me.lblCap4.Text = "Unit Price"
        Me.lblCap4.StylePriority.UseTextAlignment = False
        Me.lblCap4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap5.LocationFloat = New DevExpress.Utils.PointFloat(570.0!, 0.0!)
        Me.lblCap5.Name = "lblCap5"
        Me.lblCap5.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblCap5.StylePriority.UseFont = False
        Me.lblCap5.Text = "Amount"
        Me.lblCap5.StylePriority.UseTextAlignment = False
        Me.lblCap5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap6.LocationFloat = New DevExpress.Utils.PointFloat(660.0!, 0.0!)
        Me.lblCap6.Name = "lblCap6"
        Me.lblCap6.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblCap6.StylePriority.UseFont = False
        Me.lblCap6.Text = "Retainage"
        Me.lblCap6.StylePriority.UseTextAlignment = False
        Me.lblCap6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl0.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayNo]")})
        Me.lblDtl0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblDtl0.Name = "lblDtl0"
        Me.lblDtl0.SizeF = New System.Drawing.SizeF(60.0!, 16.0!)
        Me.lblDtl1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayDe]")})
        Me.lblDtl1.LocationFloat = New DevExpress.Utils.PointFloat(60.0!, 0.0!)
        Me.lblDtl1.Name = "lblDtl1"
        Me.lblDtl1.SizeF = New System.Drawing.SizeF(290.0!, 16.0!)
        Me.lblDtl2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriItemQty]")})
        Me.lblDtl2.LocationFloat = New DevExpress.Utils.PointFloat(350.0!, 0.0!)
        Me.lblDtl2.Name = "lblDtl2"
        Me.lblDtl2.SizeF = New System.Drawing.SizeF(80.0!, 16.0!)
        Me.lblDtl2.TextFormatString = "{0:n2}"
        Me.lblDtl2.StylePriority.UseTextAlignment = False
        Me.lblDtl2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayUm]")})
        Me.lblDtl3.LocationFloat = New DevExpress.Utils.PointFloat(430.0!, 0.0!)
        Me.lblDtl3.Name = "lblDtl3"
        Me.lblDtl3.SizeF = New System.Drawing.SizeF(50.0!, 16.0!)
        Me.lblDtl3.StylePriority.UseTextAlignment = False
        Me.lblDtl3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayUp]")})
        Me.lblDtl4.LocationFloat = New DevExpress.Utils.PointFloat(480.0!, 0.0!)
        Me.lblDtl4.Name = "lblDtl4"
        Me.lblDtl4.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblDtl4.TextFormatString = "{0:c2}"
        Me.lblDtl4.StylePriority.UseTextAlignment = False
        Me.lblDtl4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriItemTot]")})
        Me.lblDtl5.LocationFloat = New DevExpress.Utils.PointFloat(570.0!, 0.0!)
        Me.lblDtl5.Name = "lblDtl5"
        Me.lblDtl5.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblDtl5.TextFormatString = "{0:c2}"
        Me.lblDtl5.StylePriority.UseTextAlignment = False
        Me.lblDtl5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriItemRetTot]")})
        Me.lblDtl6.LocationFloat = New DevExpress.Utils.PointFloat(660.0!, 0.0!)
        Me.lblDtl6.Name = "lblDtl6"
        Me.lblDtl6.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblDtl6.TextFormatString = "{0:c2}"
        Me.lblDtl6.StylePriority.UseTextAlignment = False
        Me.lblDtl6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblSumCap.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblSumCap.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblSumCap.Name = "lblSumCap"
        Me.lblSumCap.SizeF = New System.Drawing.SizeF(570.0!, 16.0!)
        Me.lblSumCap.StylePriority.UseFont = False
        Me.lblSumCap.Text = "Line Totals"
        Me.lblSumTot.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriItemTot]")})
        Me.lblSumTot.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblSumTot.LocationFloat = New DevExpress.Utils.PointFloat(570.0!, 0.0!)
        Me.lblSumTot.Name = "lblSumTot"
        Me.lblSumTot.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblSumTot.StylePriority.UseFont = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblSumTot.Summary = XrSummary1
        Me.lblSumTot.TextFormatString = "{0:c2}"
        Me.lblSumTot.StylePriority.UseTextAlignment = False
        Me.lblSumTot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblSumRet.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriItemRetTot]")})
        Me.lblSumRet.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblSumRet.LocationFloat = New DevExpress.Utils.PointFloat(660.0!, 0.0!)
        Me.lblSumRet.Name = "lblSumRet"
        Me.lblSumRet.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblSumRet.StylePriority.UseFont = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblSumRet.Summary = XrSummary2
        Me.lblSumRet.TextFormatString = "{0:c2}"
        Me.lblSumRet.StylePriority.UseTextAlignment = False
        Me.lblSumRet.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTotCap0.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblTotCap0.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 4.0!)
        Me.lblTotCap0.Name = "lblTotCap0"
        Me.lblTotCap0.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.lblTotCap0.StylePriority.UseFont = False
        Me.lblTotCap0.Text = "Invoice Total:"
        Me.lblInvTot0.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "FormatString('{0:c2}', [AriMaTot])")})
        Me.lblInvTot0.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblInvTot0.LocationFloat = New DevExpress.Utils.PointFloat(590.0!, 4.0!)
        Me.lblInvTot0.Name = "lblInvTot0"
        Me.lblInvTot0.SizeF = New System.Drawing.SizeF(160.0!, 16.0!)
        Me.lblInvTot0.StylePriority.UseFont = False
        Me.lblInvTot0.StylePriority.UseTextAlignment = False
        Me.lblInvTot0.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTotCap1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblTotCap1.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 22.0!)
        Me.lblTotCap1.Name = "lblTotCap1"
        Me.lblTotCap1.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.lblTotCap1.StylePriority.UseFont = False
        Me.lblTotCap1.Text = "Less Retainage:"
        Me.lblInvTot1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "FormatString('{0:c2}', [AriMaRetTot])")})
        Me.lblInvTot1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblInvTot1.LocationFloat = New DevExpress.Utils.PointFloat(590.0!, 22.0!)
        Me.lblInvTot1.Name = "lblInvTot1"
        Me.lblInvTot1.SizeF = New System.Drawing.SizeF(160.0!, 16.0!)
        Me.lblInvTot1.StylePriority.UseFont = False
        Me.lblInvTot1.StylePriority.UseTextAlignment = False
        Me.lblInvTot1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTotCap2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblTotCap2.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 40.0!)
        Me.lblTotCap2.Name = "lblTotCap2"
        Me.lblTotCap2.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.lblTotCap2.StylePriority.UseFont = False
        Me.lblTotCap2.Text = "Amount Due:"
        Me.lblInvTot2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "FormatString('{0:c2}', [AriMaTot] - [AriMaRetTot])")})
        Me.lblInvTot2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblInvTot2.LocationFloat = New DevExpress.Utils.PointFloat(590.0!, 40.0!)
        Me.lblInvTot2.Name = "lblInvTot2"
        Me.lblInvTot2.SizeF = New System.Drawing.SizeF(160.0!, 16.0!)
        Me.lblInvTot2.StylePriority.UseFont = False
        Me.lblInvTot2.StylePriority.UseTextAlignment = False
        Me.lblInvTot2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.rptAlvariaSysHdr, Me.rptPrjHdr, Me.lblRptTitle, Me.rptInvHeader})
        Me.ReportHeader.HeightF = 226.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Detail
        '
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
        '
        'drpItems
        '
        Me.drpItems.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.rhdItems, Me.dtlItems, Me.rftItems})
        Me.drpItems.DataMember = "ariitems"
        Me.drpItems.DataSource = Me.SqlDataSource1
        Me.drpItems.Level = 0
        Me.drpItems.HeightF = 0.0!
        Me.drpItems.Name = "drpItems"
        '
        'rhdItems
        '
        Me.rhdItems.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCap0, Me.lblCap1, Me.lblCap2, Me.lblCap3, Me.lblCap4, Me.lblCap5, Me.lblCap6})
        Me.rhdItems.HeightF = 18.0!
        Me.rhdItems.Name = "rhdItems"
        '
        'dtlItems
        '
        Me.dtlItems.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDtl0, Me.lblDtl1, Me.lblDtl2, Me.lblDtl3, Me.lblDtl4, Me.lblDtl5, Me.lblDtl6})
        Me.dtlItems.HeightF = 16.0!
        Me.dtlItems.Name = "dtlItems"
        '
        'rftItems
        '
        Me.rftItems.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSumCap, Me.lblSumTot, Me.lblSumRet})
        Me.rftItems.HeightF = 20.0!
        Me.rftItems.Name = "rftItems"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTotCap0, Me.lblInvTot0, Me.lblTotCap1, Me.lblInvTot1, Me.lblTotCap2, Me.lblInvTot2})
        Me.ReportFooter.HeightF = 60.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'InvoiceId
        '
        Me.InvoiceId.Description = "Invoice"
        Me.InvoiceId.Name = "InvoiceId"
        Me.InvoiceId.Type = GetType(Integer)
        Me.InvoiceId.ValueInfo = "0"
        Me.InvoiceId.Visible = False
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.Name = "SqlDataSource2"
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        CustomSqlQuery1.Name = "arima"
        Dim QueryParameter1_1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        QueryParameter1_1.Name = "InvoiceId"
        QueryParameter1_1.Type = GetType(DevExpress.DataAccess.Expression)
        QueryParameter1_1.Value = New DevExpress.DataAccess.Expression("?InvoiceId", GetType(Integer))
        CustomSqlQuery1.Parameters.AddRange(New DevExpress.DataAccess.Sql.QueryParameter() {QueryParameter1_1})
        CustomSqlQuery1.Sql = "SELECT AriMaTot, AriMaRetTot FROM arima WHERE AriMaId = @InvoiceId"
        Me.SqlDataSource2.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Dim CustomSqlQuery2 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        CustomSqlQuery2.Name = "ariitems"
        Dim QueryParameter2_1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        QueryParameter2_1.Name = "InvoiceId"
        QueryParameter2_1.Type = GetType(DevExpress.DataAccess.Expression)
        QueryParameter2_1.Value = New DevExpress.DataAccess.Expression("?InvoiceId", GetType(Integer))
        CustomSqlQuery2.Parameters.AddRange(New DevExpress.DataAccess.Sql.QueryParameter() {QueryParameter2_1})
        CustomSqlQuery2.Sql = "SELECT p.CmoPayNo, p.CmoPayDe, i.AriItemQty, p.CmoPayUm, p.CmoPayUp, i.AriItemTot, i.AriItemRetTot FROM ariitems i INNER JOIN cmopayma p ON p.CmoPayId = i.CmoPayId WHERE i.AriMaId = @InvoiceId ORDER BY p.CmoPayNo"
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery2})
        '
        'rptPrjBillItems
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.Detail, Me.drpItems, Me.ReportFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource2, Me.SqlDataSource1})
        Me.DataMember = "arima"
        Me.DataSource = Me.SqlDataSource2
        Me.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!)
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 25.0!, 25.0!)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.InvoiceId})
        Me.RequestParameters = False
        Me.Version = "23.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents rptAlvariaSysHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents rptPrjHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents lblRptTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents rptInvHeader As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents drpItems As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents rhdItems As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblCap0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents dtlItems As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblDtl0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents rftItems As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblSumCap As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSumTot As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSumRet As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblTotCap0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInvTot0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTotCap1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInvTot1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTotCap2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInvTot2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents InvoiceId As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents SqlDataSource2 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
End Class
