<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptSubMa
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CustomStringConnectionParameters1 As DevExpress.DataAccess.ConnectionParameters.CustomStringConnectionParameters = New DevExpress.DataAccess.ConnectionParameters.CustomStringConnectionParameters()
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSubMa))
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine9 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine10 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtlSubmDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtlSubmNarrative = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtlSubmVendor = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblHdrSubToEmail = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHdrSubToCn = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblHdrSubToCo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHdrSumbSpec = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHdrSubmNu = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHdrSubmDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPdfContent1 = New DevExpress.XtraReports.UI.XRPdfContent()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFtrSentByCn = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFtrSentByCo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine13 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine14 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRptHdrSubmDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.rptPrjHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.rptAlvariaSysHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.rptPrjStdFtr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.rppSubmittalId = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 50.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 50.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine5, Me.XrLine6, Me.XrLabel20, Me.XrLine8, Me.XrLine9, Me.XrLine10, Me.XrLabel23, Me.lblDtlSubmDesc, Me.lblDtlSubmNarrative, Me.XrLabel22, Me.XrLabel4, Me.lblDtlSubmVendor})
        Me.Detail.HeightF = 264.5833!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.lblHdrSubToEmail, Me.XrLabel34, Me.XrLabel33, Me.lblHdrSubToCn, Me.XrLabel1, Me.XrLabel2, Me.XrLine2, Me.lblHdrSubToCo, Me.lblHdrSumbSpec, Me.XrLabel13, Me.lblHdrSubmNu, Me.XrLabel25, Me.lblHdrSubmDate})
        Me.PageHeader.HeightF = 77.08334!
        Me.PageHeader.Name = "PageHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPdfContent1, Me.XrLabel9, Me.XrLabel6, Me.lblFtrSentByCn, Me.lblFtrSentByCo, Me.XrLine3, Me.XrLine4, Me.XrLabel17, Me.XrLine7, Me.XrLabel15, Me.XrLine13, Me.XrLine14, Me.XrLabel7, Me.XrLabel10})
        Me.ReportFooter.HeightF = 135.5!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.PrintAtBottom = True
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblRptHdrSubmDesc, Me.rptPrjHdr, Me.rptAlvariaSysHdr})
        Me.ReportHeader.HeightF = 237.4167!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.rptPrjStdFtr})
        Me.PageFooter.HeightF = 25.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrLine5
        '
        Me.XrLine5.LineWidth = 3.0!
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(0!, 125.0!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(749.9996!, 3.125!)
        '
        'XrLine6
        '
        Me.XrLine6.BorderWidth = 1.0!
        Me.XrLine6.LineWidth = 2.0!
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(0.0004768372!, 175.0!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(749.9995!, 2.083333!)
        Me.XrLine6.StylePriority.UseBorderWidth = False
        '
        'XrLabel20
        '
        Me.XrLabel20.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(0.0004768372!, 137.5!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(138.702!, 23.0!)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.Text = "Response:"
        '
        'XrLine8
        '
        Me.XrLine8.BorderWidth = 1.0!
        Me.XrLine8.LineWidth = 2.0!
        Me.XrLine8.LocationFloat = New DevExpress.Utils.PointFloat(0.0004768372!, 250.0!)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.SizeF = New System.Drawing.SizeF(749.9995!, 2.083333!)
        Me.XrLine8.StylePriority.UseBorderWidth = False
        '
        'XrLine9
        '
        Me.XrLine9.BorderWidth = 1.0!
        Me.XrLine9.LineWidth = 2.0!
        Me.XrLine9.LocationFloat = New DevExpress.Utils.PointFloat(0.0004768372!, 225.0!)
        Me.XrLine9.Name = "XrLine9"
        Me.XrLine9.SizeF = New System.Drawing.SizeF(749.9995!, 2.083333!)
        Me.XrLine9.StylePriority.UseBorderWidth = False
        '
        'XrLine10
        '
        Me.XrLine10.BorderWidth = 1.0!
        Me.XrLine10.LineWidth = 2.0!
        Me.XrLine10.LocationFloat = New DevExpress.Utils.PointFloat(0.0004768372!, 200.0!)
        Me.XrLine10.Name = "XrLine10"
        Me.XrLine10.SizeF = New System.Drawing.SizeF(749.9995!, 2.083333!)
        Me.XrLine10.StylePriority.UseBorderWidth = False
        '
        'XrLabel23
        '
        Me.XrLabel23.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(0!, 25.0!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(210.577!, 22.83333!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.Text = "Sub/Supplier/Manf:"
        '
        'lblDtlSubmDesc
        '
        Me.lblDtlSubmDesc.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[SubMaDe]")})
        Me.lblDtlSubmDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblDtlSubmDesc.LocationFloat = New DevExpress.Utils.PointFloat(211.4997!, 0!)
        Me.lblDtlSubmDesc.Name = "lblDtlSubmDesc"
        Me.lblDtlSubmDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDtlSubmDesc.SizeF = New System.Drawing.SizeF(538.5004!, 22.83333!)
        Me.lblDtlSubmDesc.StylePriority.UseFont = False
        '
        'lblDtlSubmNarrative
        '
        Me.lblDtlSubmNarrative.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[SubMaNar]")})
        Me.lblDtlSubmNarrative.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblDtlSubmNarrative.LocationFloat = New DevExpress.Utils.PointFloat(0.0004768372!, 87.5!)
        Me.lblDtlSubmNarrative.Name = "lblDtlSubmNarrative"
        Me.lblDtlSubmNarrative.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDtlSubmNarrative.SizeF = New System.Drawing.SizeF(749.9995!, 37.5!)
        Me.lblDtlSubmNarrative.StylePriority.UseFont = False
        '
        'XrLabel22
        '
        Me.XrLabel22.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(0.0004768372!, 62.5!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(210.577!, 23.0!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.Text = "Narrative:"
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0004768372!, 0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(210.577!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "Submittal Description:"
        '
        'lblDtlSubmVendor
        '
        Me.lblDtlSubmVendor.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[SubMaVe_AddCoNm]")})
        Me.lblDtlSubmVendor.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblDtlSubmVendor.LocationFloat = New DevExpress.Utils.PointFloat(212.5!, 25.0!)
        Me.lblDtlSubmVendor.Name = "lblDtlSubmVendor"
        Me.lblDtlSubmVendor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDtlSubmVendor.SizeF = New System.Drawing.SizeF(537.5!, 22.83333!)
        Me.lblDtlSubmVendor.StylePriority.UseFont = False
        '
        'XrLine1
        '
        Me.XrLine1.BorderWidth = 1.0!
        Me.XrLine1.LineWidth = 2.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(749.7979!, 2.083333!)
        Me.XrLine1.StylePriority.UseBorderWidth = False
        '
        'lblHdrSubToEmail
        '
        Me.lblHdrSubToEmail.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[SubMaTo_AddCnEm]")})
        Me.lblHdrSubToEmail.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblHdrSubToEmail.LocationFloat = New DevExpress.Utils.PointFloat(138.7021!, 50.0!)
        Me.lblHdrSubToEmail.Name = "lblHdrSubToEmail"
        Me.lblHdrSubToEmail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHdrSubToEmail.SizeF = New System.Drawing.SizeF(326.4508!, 23.0!)
        Me.lblHdrSubToEmail.StylePriority.UseFont = False
        Me.lblHdrSubToEmail.Text = "lblHdrSubToEmail"
        '
        'XrLabel34
        '
        Me.XrLabel34.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(0!, 25.08334!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(138.702!, 23.0!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.Text = "Attn:"
        '
        'XrLabel33
        '
        Me.XrLabel33.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(0!, 2.083333!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(138.702!, 23.0!)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.Text = "Submitted To:"
        '
        'lblHdrSubToCn
        '
        Me.lblHdrSubToCn.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[SubMaTo_AddCnFnLn]")})
        Me.lblHdrSubToCn.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblHdrSubToCn.LocationFloat = New DevExpress.Utils.PointFloat(138.7021!, 25.08334!)
        Me.lblHdrSubToCn.Name = "lblHdrSubToCn"
        Me.lblHdrSubToCn.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHdrSubToCn.SizeF = New System.Drawing.SizeF(325.2485!, 23.0!)
        Me.lblHdrSubToCn.StylePriority.UseFont = False
        Me.lblHdrSubToCn.Text = "lblHdrSubToCn"
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 50.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(138.702!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "Email:"
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(465.1529!, 25.08334!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(122.2448!, 23.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Spec Section:"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine2
        '
        Me.XrLine2.BorderWidth = 1.0!
        Me.XrLine2.LineWidth = 2.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0!, 75.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(748.9082!, 2.083336!)
        Me.XrLine2.StylePriority.UseBorderWidth = False
        '
        'lblHdrSubToCo
        '
        Me.lblHdrSubToCo.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[SubMaTo_AddCoNm]")})
        Me.lblHdrSubToCo.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblHdrSubToCo.LocationFloat = New DevExpress.Utils.PointFloat(138.702!, 2.083333!)
        Me.lblHdrSubToCo.Name = "lblHdrSubToCo"
        Me.lblHdrSubToCo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHdrSubToCo.SizeF = New System.Drawing.SizeF(325.2487!, 23.0!)
        Me.lblHdrSubToCo.StylePriority.UseFont = False
        Me.lblHdrSubToCo.Text = "lblHdrSubToCo"
        '
        'lblHdrSumbSpec
        '
        Me.lblHdrSumbSpec.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[SubMaSpec]")})
        Me.lblHdrSumbSpec.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblHdrSumbSpec.LocationFloat = New DevExpress.Utils.PointFloat(590.1527!, 25.08334!)
        Me.lblHdrSumbSpec.Name = "lblHdrSumbSpec"
        Me.lblHdrSumbSpec.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHdrSumbSpec.SizeF = New System.Drawing.SizeF(159.8473!, 22.99995!)
        Me.lblHdrSumbSpec.StylePriority.UseFont = False
        Me.lblHdrSumbSpec.StylePriority.UseTextAlignment = False
        Me.lblHdrSumbSpec.Text = "lblHdrSumbSpec"
        Me.lblHdrSumbSpec.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(463.9507!, 2.083333!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(123.447!, 23.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Submittal No:"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblHdrSubmNu
        '
        Me.lblHdrSubmNu.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[SubMaNu]")})
        Me.lblHdrSubmNu.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblHdrSubmNu.LocationFloat = New DevExpress.Utils.PointFloat(590.1527!, 2.083333!)
        Me.lblHdrSubmNu.Name = "lblHdrSubmNu"
        Me.lblHdrSubmNu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHdrSubmNu.SizeF = New System.Drawing.SizeF(158.7555!, 22.99995!)
        Me.lblHdrSubmNu.StylePriority.UseFont = False
        Me.lblHdrSubmNu.StylePriority.UseTextAlignment = False
        Me.lblHdrSubmNu.Text = "lblHdrSubmNu"
        Me.lblHdrSubmNu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel25
        '
        Me.XrLabel25.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(465.1529!, 50.00006!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(122.2448!, 23.0!)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "Submittal Date:"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblHdrSubmDate
        '
        Me.lblHdrSubmDate.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[SubMaDaSen]")})
        Me.lblHdrSubmDate.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblHdrSubmDate.LocationFloat = New DevExpress.Utils.PointFloat(590.1526!, 50.00006!)
        Me.lblHdrSubmDate.Name = "lblHdrSubmDate"
        Me.lblHdrSubmDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHdrSubmDate.SizeF = New System.Drawing.SizeF(159.8474!, 22.99995!)
        Me.lblHdrSubmDate.StylePriority.UseFont = False
        Me.lblHdrSubmDate.StylePriority.UseTextAlignment = False
        Me.lblHdrSubmDate.Text = "XrLabel12"
        Me.lblHdrSubmDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrPdfContent1
        '
        Me.XrPdfContent1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Source", "[SubMaFile]")})
        Me.XrPdfContent1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 112.5!)
        Me.XrPdfContent1.Name = "XrPdfContent1"
        Me.XrPdfContent1.SizeF = New System.Drawing.SizeF(750.0!, 23.0!)
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(0!, 3.125!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(350.0001!, 23.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.Text = "Reviewed and Submitted By:"
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(387.5!, 3.125!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(200.0001!, 23.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "Response By:"
        '
        'lblFtrSentByCn
        '
        Me.lblFtrSentByCn.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[SubMaBy_AddCnFnLn]")})
        Me.lblFtrSentByCn.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblFtrSentByCn.LocationFloat = New DevExpress.Utils.PointFloat(0!, 28.125!)
        Me.lblFtrSentByCn.Name = "lblFtrSentByCn"
        Me.lblFtrSentByCn.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFtrSentByCn.SizeF = New System.Drawing.SizeF(349.9999!, 23.0!)
        Me.lblFtrSentByCn.StylePriority.UseFont = False
        Me.lblFtrSentByCn.Text = "lblFtrSentByCn"
        '
        'lblFtrSentByCo
        '
        Me.lblFtrSentByCo.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[SubMaBy_AddCoNm]")})
        Me.lblFtrSentByCo.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblFtrSentByCo.LocationFloat = New DevExpress.Utils.PointFloat(0!, 53.125!)
        Me.lblFtrSentByCo.Name = "lblFtrSentByCo"
        Me.lblFtrSentByCo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFtrSentByCo.SizeF = New System.Drawing.SizeF(350.0001!, 23.0!)
        Me.lblFtrSentByCo.StylePriority.UseFont = False
        Me.lblFtrSentByCo.Text = "lblFtrSentByCo"
        '
        'XrLine3
        '
        Me.XrLine3.BorderWidth = 1.0!
        Me.XrLine3.LineWidth = 2.0!
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0!, 103.125!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(349.9999!, 2.083336!)
        Me.XrLine3.StylePriority.UseBorderWidth = False
        '
        'XrLine4
        '
        Me.XrLine4.BorderWidth = 1.0!
        Me.XrLine4.LineWidth = 2.0!
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(387.5!, 103.125!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(349.9999!, 2.083336!)
        Me.XrLine4.StylePriority.UseBorderWidth = False
        '
        'XrLabel17
        '
        Me.XrLabel17.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(612.5!, 80.20834!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(50.0!, 20.91662!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.Text = "Date:"
        '
        'XrLine7
        '
        Me.XrLine7.LineWidth = 3.0!
        Me.XrLine7.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(744.7082!, 3.125!)
        '
        'XrLabel15
        '
        Me.XrLabel15.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(237.5!, 78.125!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(55.75165!, 22.99997!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.Text = "Date:"
        '
        'XrLine13
        '
        Me.XrLine13.BorderWidth = 1.0!
        Me.XrLine13.LineWidth = 2.0!
        Me.XrLine13.LocationFloat = New DevExpress.Utils.PointFloat(387.5!, 49.04168!)
        Me.XrLine13.Name = "XrLine13"
        Me.XrLine13.SizeF = New System.Drawing.SizeF(349.9999!, 4.083317!)
        Me.XrLine13.StylePriority.UseBorderWidth = False
        '
        'XrLine14
        '
        Me.XrLine14.BorderWidth = 1.0!
        Me.XrLine14.LineWidth = 2.0!
        Me.XrLine14.LocationFloat = New DevExpress.Utils.PointFloat(387.5!, 78.125!)
        Me.XrLine14.Name = "XrLine14"
        Me.XrLine14.SizeF = New System.Drawing.SizeF(349.9999!, 2.083336!)
        Me.XrLine14.StylePriority.UseBorderWidth = False
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(387.5!, 53.125!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(68.75012!, 20.91668!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Title:"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(387.5!, 28.125!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(68.75012!, 20.91669!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "Name:"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblRptHdrSubmDesc
        '
        Me.lblRptHdrSubmDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 18.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblRptHdrSubmDesc.LocationFloat = New DevExpress.Utils.PointFloat(0!, 100.0!)
        Me.lblRptHdrSubmDesc.Name = "lblRptHdrSubmDesc"
        Me.lblRptHdrSubmDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRptHdrSubmDesc.SizeF = New System.Drawing.SizeF(747.9081!, 40.62492!)
        Me.lblRptHdrSubmDesc.StylePriority.UseFont = False
        Me.lblRptHdrSubmDesc.StylePriority.UseTextAlignment = False
        Me.lblRptHdrSubmDesc.Text = "[SubMaDe]"
        Me.lblRptHdrSubmDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'rptPrjHdr
        '
        Me.rptPrjHdr.LocationFloat = New DevExpress.Utils.PointFloat(0!, 140.6249!)
        Me.rptPrjHdr.Name = "rptPrjHdr"
        Me.rptPrjHdr.SizeF = New System.Drawing.SizeF(749.9995!, 96.79176!)
        '
        'rptAlvariaSysHdr
        '
        Me.rptAlvariaSysHdr.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.rptAlvariaSysHdr.Name = "rptAlvariaSysHdr"
        Me.rptAlvariaSysHdr.SizeF = New System.Drawing.SizeF(750.0!, 100.0!)
        '
        'rptPrjStdFtr
        '
        Me.rptPrjStdFtr.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.rptPrjStdFtr.Name = "rptPrjStdFtr"
        Me.rptPrjStdFtr.SizeF = New System.Drawing.SizeF(750.0!, 25.0!)
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "Connection"
        Me.SqlDataSource1.ConnectionOptions.CommandTimeout = 15
        Me.SqlDataSource1.ConnectionOptions.DbCommandTimeout = New System.Nullable(Of Integer)(15)
        CustomStringConnectionParameters1.ConnectionString = "Server=db.example;Port=3306;Database=prod_prirolio_global;Uid=<db-user>;Pwd=<db-password>;"
        Me.SqlDataSource1.ConnectionParameters = CustomStringConnectionParameters1
        Me.SqlDataSource1.Name = "SqlDataSource1"
        CustomSqlQuery1.Name = "v_submarpt"
        CustomSqlQuery1.Sql = resources.GetString("CustomSqlQuery1.Sql")
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'rppSubmittalId
        '
        Me.rppSubmittalId.Description = "parSubMaId"
        Me.rppSubmittalId.Name = "rppSubmittalId"
        Me.rppSubmittalId.Type = GetType(Integer)
        Me.rppSubmittalId.ValueInfo = "5"
        Me.rppSubmittalId.Visible = False
        '
        'rptSubMa
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.Detail, Me.PageHeader, Me.ReportFooter, Me.ReportHeader, Me.PageFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.DataMember = "v_submarpt"
        Me.DataSource = Me.SqlDataSource1
        Me.FilterString = "[SubMaId] = ?rppSubmittalId"
        Me.Font = New DevExpress.Drawing.DXFont("Arial", 9.75!)
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 50.0!, 50.0!)
        Me.ParameterPanelLayoutItems.AddRange(New DevExpress.XtraReports.Parameters.ParameterPanelLayoutItem() {New DevExpress.XtraReports.Parameters.ParameterLayoutItem(Me.rppSubmittalId, DevExpress.XtraReports.Parameters.Orientation.Horizontal)})
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.rppSubmittalId})
        Me.Version = "23.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine8 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine9 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine10 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtlSubmDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtlSubmNarrative As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtlSubmVendor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblHdrSubToEmail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHdrSubToCn As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblHdrSubToCo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHdrSumbSpec As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHdrSubmNu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHdrSubmDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrPdfContent1 As DevExpress.XtraReports.UI.XRPdfContent
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFtrSentByCn As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFtrSentByCo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine13 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine14 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblRptHdrSubmDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents rptPrjHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents rptAlvariaSysHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents rptPrjStdFtr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents rppSubmittalId As DevExpress.XtraReports.Parameters.Parameter
End Class
