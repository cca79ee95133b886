<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPrjRfqItb
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the designer
    'It can be modified using the designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Detail = New DevExpress.XtraReports.UI.DetailBand()
        XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        cbxNotBidding = New DevExpress.XtraReports.UI.XRCheckBox()
        cbxBidding = New DevExpress.XtraReports.UI.XRCheckBox()
        TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        rptPrjHdr = New DevExpress.XtraReports.UI.XRSubreport()
        XrLine7 = New DevExpress.XtraReports.UI.XRLine()
        XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        rptCydeTroHdr = New DevExpress.XtraReports.UI.XRSubreport()
        XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        ' 
        ' Detail
        ' 
        Detail.HeightF = 0F
        Detail.Name = "Detail"
        Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0F, 0F, 0F, 0F, 100F)
        Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' XrLabel10
        ' 
        XrLabel10.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(0.0002463659F, 9.999974F)
        XrLabel10.Name = "XrLabel10"
        XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel10.SizeF = New SizeF(374.9999F, 23F)
        XrLabel10.StylePriority.UseFont = False
        XrLabel10.Text = "If you need plans please contact:"
        ' 
        ' cbxNotBidding
        ' 
        cbxNotBidding.LocationFloat = New DevExpress.Utils.PointFloat(100.0005F, 462.0418F)
        cbxNotBidding.Name = "cbxNotBidding"
        cbxNotBidding.SizeF = New SizeF(100F, 23F)
        cbxNotBidding.Text = "Not Bidding"
        ' 
        ' cbxBidding
        ' 
        cbxBidding.LocationFloat = New DevExpress.Utils.PointFloat(0.0005086263F, 462.0418F)
        cbxBidding.Name = "cbxBidding"
        cbxBidding.SizeF = New SizeF(100F, 23F)
        cbxBidding.Text = "Bidding"
        ' 
        ' TopMargin
        ' 
        TopMargin.HeightF = 28F
        TopMargin.Name = "TopMargin"
        TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0F, 0F, 0F, 0F, 100F)
        TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' BottomMargin
        ' 
        BottomMargin.HeightF = 0F
        BottomMargin.Name = "BottomMargin"
        BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0F, 0F, 0F, 0F, 100F)
        BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' ReportHeader
        ' 
        ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {rptPrjHdr, XrLine7, XrLabel31, XrLine6, XrLine5, XrLine4, XrLine3, XrLabel30, XrLine2, XrLine1, XrLabel27, XrLabel26, XrLabel21, XrLabel20, XrLabel19, rptCydeTroHdr, XrLabel17, XrLabel8, XrLabel7, XrLabel6, XrLabel5, XrLabel3, cbxBidding, cbxNotBidding})
        ReportHeader.HeightF = 629.0833F
        ReportHeader.Name = "ReportHeader"
        ' 
        ' rptPrjHdr
        ' 
        rptPrjHdr.LocationFloat = New DevExpress.Utils.PointFloat(0F, 183.5F)
        rptPrjHdr.Name = "rptPrjHdr"
        rptPrjHdr.ReportSource = New rptPrjHdr()
        rptPrjHdr.SizeF = New SizeF(738.9999F, 136.5417F)
        ' 
        ' XrLine7
        ' 
        XrLine7.BorderWidth = 1F
        XrLine7.LineWidth = 2F
        XrLine7.LocationFloat = New DevExpress.Utils.PointFloat(0F, 119.7917F)
        XrLine7.Name = "XrLine7"
        XrLine7.SizeF = New SizeF(738.9999F, 2.083333F)
        XrLine7.StylePriority.UseBorderWidth = False
        ' 
        ' XrLabel31
        ' 
        XrLabel31.Font = New DevExpress.Drawing.DXFont("Times New Roman", 24F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(0.000222524F, 135.5F)
        XrLabel31.Name = "XrLabel31"
        XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel31.SizeF = New SizeF(76.49988F, 46F)
        XrLabel31.StylePriority.UseFont = False
        XrLabel31.StylePriority.UseTextAlignment = False
        XrLabel31.Text = "ITB:"
        XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' XrLine6
        ' 
        XrLine6.BorderWidth = 1F
        XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(0.0006357829F, 554.8336F)
        XrLine6.Name = "XrLine6"
        XrLine6.SizeF = New SizeF(738.9999F, 2F)
        XrLine6.StylePriority.UseBorderWidth = False
        ' 
        ' XrLine5
        ' 
        XrLine5.BorderWidth = 1F
        XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(0.001017253F, 577.7502F)
        XrLine5.Name = "XrLine5"
        XrLine5.SizeF = New SizeF(739F, 2F)
        XrLine5.StylePriority.UseBorderWidth = False
        ' 
        ' XrLine4
        ' 
        XrLine4.BorderWidth = 1F
        XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.0006357829F, 530.8752F)
        XrLine4.Name = "XrLine4"
        XrLine4.SizeF = New SizeF(738.9999F, 2F)
        XrLine4.StylePriority.UseBorderWidth = False
        ' 
        ' XrLine3
        ' 
        XrLine3.BorderWidth = 1F
        XrLine3.LineWidth = 2F
        XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0F, 460.0419F)
        XrLine3.Name = "XrLine3"
        XrLine3.SizeF = New SizeF(738.9999F, 2.083333F)
        XrLine3.StylePriority.UseBorderWidth = False
        ' 
        ' XrLabel30
        ' 
        XrLabel30.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(0.000890096F, 485.0419F)
        XrLabel30.Name = "XrLabel30"
        XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel30.SizeF = New SizeF(152.0833F, 23F)
        XrLabel30.StylePriority.UseFont = False
        XrLabel30.Text = "Comments:"
        ' 
        ' XrLine2
        ' 
        XrLine2.BorderWidth = 1F
        XrLine2.LineWidth = 2F
        XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0F, 320.0417F)
        XrLine2.Name = "XrLine2"
        XrLine2.SizeF = New SizeF(738.9999F, 2.083333F)
        XrLine2.StylePriority.UseBorderWidth = False
        ' 
        ' XrLine1
        ' 
        XrLine1.BorderWidth = 1F
        XrLine1.LineWidth = 2F
        XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0F, 181.5001F)
        XrLine1.Name = "XrLine1"
        XrLine1.SizeF = New SizeF(738.9999F, 2.083333F)
        XrLine1.StylePriority.UseBorderWidth = False
        ' 
        ' XrLabel27
        ' 
        XrLabel27.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(0F, 391.0418F)
        XrLabel27.Name = "XrLabel27"
        XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel27.SizeF = New SizeF(200.0001F, 23F)
        XrLabel27.StylePriority.UseFont = False
        XrLabel27.Text = "Attn:"
        ' 
        ' XrLabel26
        ' 
        XrLabel26.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(0F, 322.0417F)
        XrLabel26.Name = "XrLabel26"
        XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel26.SizeF = New SizeF(200.0001F, 23F)
        XrLabel26.StylePriority.UseFont = False
        XrLabel26.Text = "Vendor/Sub:"
        ' 
        ' XrLabel21
        ' 
        XrLabel21.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(608.334F, 322.0418F)
        XrLabel21.Name = "XrLabel21"
        XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel21.SizeF = New SizeF(130.6663F, 23F)
        XrLabel21.StylePriority.UseFont = False
        XrLabel21.StylePriority.UseTextAlignment = False
        XrLabel21.Text = "RFQ Due"
        XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' XrLabel20
        ' 
        XrLabel20.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[prjrfqitb.RfqMaDateDue]")})
        XrLabel20.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(608.334F, 345.0418F)
        XrLabel20.Name = "XrLabel20"
        XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel20.SizeF = New SizeF(130.6658F, 23.00002F)
        XrLabel20.StylePriority.UseFont = False
        XrLabel20.StylePriority.UseTextAlignment = False
        XrLabel20.Text = "XrLabel5"
        XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        XrLabel20.TextFormatString = "{0:MM/dd/yyyy}"
        ' 
        ' XrLabel19
        ' 
        XrLabel19.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(497.9169F, 322.0418F)
        XrLabel19.Name = "XrLabel19"
        XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel19.SizeF = New SizeF(110.4172F, 23F)
        XrLabel19.StylePriority.UseFont = False
        XrLabel19.StylePriority.UseTextAlignment = False
        XrLabel19.Text = "RFQ Date"
        XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' rptCydeTroHdr
        ' 
        rptCydeTroHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.000500679F, 0F)
        rptCydeTroHdr.Name = "rptCydeTroHdr"
        rptCydeTroHdr.ReportSource = New rptPrjHdr()
        rptCydeTroHdr.SizeF = New SizeF(738.9995F, 119.7917F)
        ' 
        ' XrLabel17
        ' 
        XrLabel17.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[prjrfqitb.venAddCoAddCiStZi]")})
        XrLabel17.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(0.0005086263F, 368.0418F)
        XrLabel17.Name = "XrLabel17"
        XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel17.SizeF = New SizeF(497.9162F, 23F)
        XrLabel17.StylePriority.UseFont = False
        XrLabel17.Text = "XrLabel17"
        ' 
        ' XrLabel8
        ' 
        XrLabel8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[prjrfqitb.AddCnEm]")})
        XrLabel8.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(0.0001271566F, 437.0418F)
        XrLabel8.Name = "XrLabel8"
        XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel8.SizeF = New SizeF(497.9164F, 23F)
        XrLabel8.StylePriority.UseFont = False
        XrLabel8.Text = "XrLabel8"
        ' 
        ' XrLabel7
        ' 
        XrLabel7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[prjrfqitb.AddCnFnLn]")})
        XrLabel7.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(0.0001271566F, 414.0418F)
        XrLabel7.Name = "XrLabel7"
        XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel7.SizeF = New SizeF(497.9162F, 23.00003F)
        XrLabel7.StylePriority.UseFont = False
        XrLabel7.Text = "XrLabel7"
        ' 
        ' XrLabel6
        ' 
        XrLabel6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[prjrfqitb.AddCoNm]")})
        XrLabel6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0.0005086263F, 345.0418F)
        XrLabel6.Name = "XrLabel6"
        XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel6.SizeF = New SizeF(497.9164F, 23F)
        XrLabel6.StylePriority.UseFont = False
        XrLabel6.Text = "XrLabel6"
        ' 
        ' XrLabel5
        ' 
        XrLabel5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[prjrfqitb.RfqMaDate]")})
        XrLabel5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(497.9169F, 345.0418F)
        XrLabel5.Name = "XrLabel5"
        XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel5.SizeF = New SizeF(110.4172F, 23F)
        XrLabel5.StylePriority.UseFont = False
        XrLabel5.StylePriority.UseTextAlignment = False
        XrLabel5.Text = "XrLabel5"
        XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        XrLabel5.TextFormatString = "{0:MM/dd/yyyy}"
        ' 
        ' XrLabel3
        ' 
        XrLabel3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 24F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(76.5001F, 135.5F)
        XrLabel3.Name = "XrLabel3"
        XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel3.SizeF = New SizeF(662.4997F, 46.00002F)
        XrLabel3.StylePriority.UseFont = False
        XrLabel3.StylePriority.UseTextAlignment = False
        XrLabel3.Text = "[RfqMaDe]"
        XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' ReportFooter
        ' 
        ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrLabel13, XrLabel12, XrLabel9, XrLabel10})
        ReportFooter.HeightF = 122.9167F
        ReportFooter.Name = "ReportFooter"
        ' 
        ' XrLabel13
        ' 
        XrLabel13.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[prjrfqitb.userAddCnPhNu]")})
        XrLabel13.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(0F, 94.91673F)
        XrLabel13.Name = "XrLabel13"
        XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel13.SizeF = New SizeF(375.0002F, 23F)
        XrLabel13.StylePriority.UseFont = False
        XrLabel13.Text = "XrLabel13"
        XrLabel13.TextFormatString = "{0:(###) ### - ####}"
        ' 
        ' XrLabel12
        ' 
        XrLabel12.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[prjrfqitb.userAddCnEm]")})
        XrLabel12.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(0F, 71.91671F)
        XrLabel12.Name = "XrLabel12"
        XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel12.SizeF = New SizeF(375.0002F, 23F)
        XrLabel12.StylePriority.UseFont = False
        XrLabel12.Text = "XrLabel12"
        ' 
        ' XrLabel9
        ' 
        XrLabel9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[prjrfqitb.userAddCnFnLn]")})
        XrLabel9.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(0F, 48.91669F)
        XrLabel9.Name = "XrLabel9"
        XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel9.SizeF = New SizeF(375.0002F, 23F)
        XrLabel9.StylePriority.UseFont = False
        XrLabel9.Text = "XrLabel9"
        ' 
        ' rptPrjRfqItb
        ' 
        Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Detail, TopMargin, BottomMargin, ReportHeader, ReportFooter})
        Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75F)
        Margins = New DevExpress.Drawing.DXMargins(49F, 52F, 28F, 0F)
        Scripts.OnBeforePrint = "rptPrjRfqItb_BeforePrint"
        Version = "22.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cbxNotBidding As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents cbxBidding As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents rptCydeTroHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents rptPrjHdr As DevExpress.XtraReports.UI.XRSubreport
End Class
