<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPrjRfq
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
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
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Detail = New DevExpress.XtraReports.UI.DetailBand()
        rptQteRfqItems = New DevExpress.XtraReports.UI.XRSubreport()
        XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        lblRfqUserName = New DevExpress.XtraReports.UI.XRLabel()
        lblRfqUserEmail = New DevExpress.XtraReports.UI.XRLabel()
        TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        lblRfqToCiStZi = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        lblRfqToPhone = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        lblRfqToFax = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        lblRfqToCompany = New DevExpress.XtraReports.UI.XRLabel()
        lblRfqToName = New DevExpress.XtraReports.UI.XRLabel()
        XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        lblRfqToEmail = New DevExpress.XtraReports.UI.XRLabel()
        lblRfqToAddress = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        rptAlvariaSysHdr = New DevExpress.XtraReports.UI.XRSubreport()
        XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        lblRfqDesc = New DevExpress.XtraReports.UI.XRLabel()
        lblRfqDue = New DevExpress.XtraReports.UI.XRLabel()
        XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        rptPrjHdr = New DevExpress.XtraReports.UI.XRSubreport()
        ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        rptAlvariaFtr = New DevExpress.XtraReports.UI.XRSubreport()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        ' 
        ' Detail
        ' 
        Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {rptQteRfqItems, XrLine4})
        Detail.HeightF = 75F
        Detail.Name = "Detail"
        Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F)
        Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' rptQteRfqItems
        ' 
        rptQteRfqItems.LocationFloat = New DevExpress.Utils.PointFloat(0F, 9.999974F)
        rptQteRfqItems.Name = "rptQteRfqItems"
        rptQteRfqItems.ReportSource = New rptQteRfqItems()
        rptQteRfqItems.SizeF = New System.Drawing.SizeF(749.9999F, 48.70835F)
        ' 
        ' XrLine4
        ' 
        XrLine4.BorderWidth = 1F
        XrLine4.LineWidth = 2
        XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0F, 58.70832F)
        XrLine4.Name = "XrLine4"
        XrLine4.SizeF = New System.Drawing.SizeF(750F, 2.083333F)
        XrLine4.StylePriority.UseBorderWidth = False
        ' 
        ' XrLabel3
        ' 
        XrLabel3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(1.000977F, 0F)
        XrLabel3.Name = "XrLabel3"
        XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel3.SizeF = New System.Drawing.SizeF(375.0002F, 28.125F)
        XrLabel3.StylePriority.UseFont = False
        XrLabel3.StylePriority.UseTextAlignment = False
        XrLabel3.Text = "Requested By"
        XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' lblRfqUserName
        ' 
        lblRfqUserName.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        lblRfqUserName.LocationFloat = New DevExpress.Utils.PointFloat(1.000977F, 28.125F)
        lblRfqUserName.Name = "lblRfqUserName"
        lblRfqUserName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        lblRfqUserName.SizeF = New System.Drawing.SizeF(375.0002F, 23F)
        lblRfqUserName.StylePriority.UseFont = False
        ' 
        ' lblRfqUserEmail
        ' 
        lblRfqUserEmail.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        lblRfqUserEmail.LocationFloat = New DevExpress.Utils.PointFloat(1.000977F, 51.12498F)
        lblRfqUserEmail.Name = "lblRfqUserEmail"
        lblRfqUserEmail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        lblRfqUserEmail.SizeF = New System.Drawing.SizeF(375.0002F, 23F)
        lblRfqUserEmail.StylePriority.UseFont = False
        ' 
        ' TopMargin
        ' 
        TopMargin.HeightF = 25F
        TopMargin.Name = "TopMargin"
        TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F)
        TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' BottomMargin
        ' 
        BottomMargin.HeightF = 25F
        BottomMargin.Name = "BottomMargin"
        BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F)
        BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' ReportHeader
        ' 
        ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {lblRfqToCiStZi, XrLabel7, lblRfqToPhone, XrLabel5, lblRfqToFax, XrLabel2, lblRfqToCompany, lblRfqToName, XrLine3, XrLabel34, XrLabel33, lblRfqToEmail, lblRfqToAddress, XrLabel35, rptAlvariaSysHdr, XrLine1, XrLabel32, lblRfqDesc, lblRfqDue})
        ReportHeader.HeightF = 219.42F
        ReportHeader.Name = "ReportHeader"
        ' 
        ' lblRfqToCiStZi
        ' 
        lblRfqToCiStZi.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        lblRfqToCiStZi.LocationFloat = New DevExpress.Utils.PointFloat(0F, 197.3334F)
        lblRfqToCiStZi.Name = "lblRfqToCiStZi"
        lblRfqToCiStZi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        lblRfqToCiStZi.SizeF = New System.Drawing.SizeF(350F, 20F)
        lblRfqToCiStZi.StylePriority.UseFont = False
        ' 
        ' XrLabel7
        ' 
        XrLabel7.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(354.5814F, 196.3332F)
        XrLabel7.Name = "XrLabel7"
        XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel7.SizeF = New System.Drawing.SizeF(40F, 21F)
        XrLabel7.StylePriority.UseFont = False
        XrLabel7.Text = "Ph:"
        ' 
        ' lblRfqToPhone
        ' 
        lblRfqToPhone.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        lblRfqToPhone.LocationFloat = New DevExpress.Utils.PointFloat(394.5814F, 196.3332F)
        lblRfqToPhone.Name = "lblRfqToPhone"
        lblRfqToPhone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        lblRfqToPhone.SizeF = New System.Drawing.SizeF(135F, 21F)
        lblRfqToPhone.StylePriority.UseFont = False
        ' 
        ' XrLabel5
        ' 
        XrLabel5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(529.7914F, 196.3334F)
        XrLabel5.Name = "XrLabel5"
        XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel5.SizeF = New System.Drawing.SizeF(40F, 21F)
        XrLabel5.StylePriority.UseFont = False
        XrLabel5.Text = "Fax:"
        ' 
        ' lblRfqToFax
        ' 
        lblRfqToFax.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        lblRfqToFax.LocationFloat = New DevExpress.Utils.PointFloat(569.7914F, 196.3334F)
        lblRfqToFax.Name = "lblRfqToFax"
        lblRfqToFax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        lblRfqToFax.SizeF = New System.Drawing.SizeF(135F, 21F)
        lblRfqToFax.StylePriority.UseFont = False
        ' 
        ' XrLabel2
        ' 
        XrLabel2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(1.000714F, 108.3333F)
        XrLabel2.Name = "XrLabel2"
        XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel2.SizeF = New System.Drawing.SizeF(109.3751F, 20.99989F)
        XrLabel2.StylePriority.UseFont = False
        XrLabel2.Text = "Description:"
        ' 
        ' lblRfqToCompany
        ' 
        lblRfqToCompany.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        lblRfqToCompany.LocationFloat = New DevExpress.Utils.PointFloat(0F, 156.3333F)
        lblRfqToCompany.Name = "lblRfqToCompany"
        lblRfqToCompany.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        lblRfqToCompany.SizeF = New System.Drawing.SizeF(350F, 20F)
        lblRfqToCompany.StylePriority.UseFont = False
        ' 
        ' lblRfqToName
        ' 
        lblRfqToName.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        lblRfqToName.LocationFloat = New DevExpress.Utils.PointFloat(355.208F, 156.3333F)
        lblRfqToName.Name = "lblRfqToName"
        lblRfqToName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        lblRfqToName.SizeF = New System.Drawing.SizeF(350F, 20F)
        lblRfqToName.StylePriority.UseFont = False
        ' 
        ' XrLine3
        ' 
        XrLine3.BorderWidth = 1F
        XrLine3.LineWidth = 2
        XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0F, 217.3367F)
        XrLine3.Name = "XrLine3"
        XrLine3.SizeF = New System.Drawing.SizeF(750.0004F, 2.083333F)
        XrLine3.StylePriority.UseBorderWidth = False
        ' 
        ' XrLabel34
        ' 
        XrLabel34.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(355.208F, 133.3334F)
        XrLabel34.Name = "XrLabel34"
        XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel34.SizeF = New System.Drawing.SizeF(200.0001F, 23F)
        XrLabel34.StylePriority.UseFont = False
        XrLabel34.Text = "Attn:"
        ' 
        ' XrLabel33
        ' 
        XrLabel33.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(1.000206F, 133.3334F)
        XrLabel33.Name = "XrLabel33"
        XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel33.SizeF = New System.Drawing.SizeF(200.0001F, 23F)
        XrLabel33.StylePriority.UseFont = False
        XrLabel33.Text = "Vendor/Sub:"
        ' 
        ' lblRfqToEmail
        ' 
        lblRfqToEmail.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        lblRfqToEmail.LocationFloat = New DevExpress.Utils.PointFloat(355.208F, 176.3334F)
        lblRfqToEmail.Name = "lblRfqToEmail"
        lblRfqToEmail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        lblRfqToEmail.SizeF = New System.Drawing.SizeF(350F, 20F)
        lblRfqToEmail.StylePriority.UseFont = False
        ' 
        ' lblRfqToAddress
        ' 
        lblRfqToAddress.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        lblRfqToAddress.LocationFloat = New DevExpress.Utils.PointFloat(0F, 176.3333F)
        lblRfqToAddress.Name = "lblRfqToAddress"
        lblRfqToAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        lblRfqToAddress.SizeF = New System.Drawing.SizeF(350F, 20F)
        lblRfqToAddress.StylePriority.UseFont = False
        ' 
        ' XrLabel35
        ' 
        XrLabel35.Font = New DevExpress.Drawing.DXFont("Times New Roman", 24F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(0F, 67.70837F)
        XrLabel35.Name = "XrLabel35"
        XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel35.SizeF = New System.Drawing.SizeF(750.0001F, 40.62492F)
        XrLabel35.StylePriority.UseFont = False
        XrLabel35.StylePriority.UseTextAlignment = False
        XrLabel35.Text = "RFQ"
        XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' rptAlvariaSysHdr
        ' 
        rptAlvariaSysHdr.LocationFloat = New DevExpress.Utils.PointFloat(0F, 0F)
        rptAlvariaSysHdr.Name = "rptAlvariaSysHdr"
        rptAlvariaSysHdr.ReportSource = New rptPrjHdr()
        rptAlvariaSysHdr.SizeF = New System.Drawing.SizeF(750F, 67.70837F)
        ' 
        ' XrLine1
        ' 
        XrLine1.BorderWidth = 1F
        XrLine1.LineWidth = 2
        XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0F, 129.3332F)
        XrLine1.Name = "XrLine1"
        XrLine1.SizeF = New System.Drawing.SizeF(750.0004F, 2.083333F)
        XrLine1.StylePriority.UseBorderWidth = False
        ' 
        ' XrLabel32
        ' 
        XrLabel32.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(496.8338F, 108.3333F)
        XrLabel32.Name = "XrLabel32"
        XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel32.SizeF = New System.Drawing.SizeF(94.20813F, 20.99991F)
        XrLabel32.StylePriority.UseFont = False
        XrLabel32.StylePriority.UseTextAlignment = False
        XrLabel32.Text = "Due Date"
        XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' lblRfqDesc
        ' 
        lblRfqDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14F, DevExpress.Drawing.DXFontStyle.Bold)
        lblRfqDesc.LocationFloat = New DevExpress.Utils.PointFloat(110.3758F, 108.3333F)
        lblRfqDesc.Name = "lblRfqDesc"
        lblRfqDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        lblRfqDesc.SizeF = New System.Drawing.SizeF(386.4581F, 20.99992F)
        lblRfqDesc.StylePriority.UseFont = False
        lblRfqDesc.StylePriority.UseTextAlignment = False
        lblRfqDesc.Text = "[RfqMaDe]"
        lblRfqDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' lblRfqDue
        ' 
        lblRfqDue.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F)
        lblRfqDue.LocationFloat = New DevExpress.Utils.PointFloat(591.0419F, 108.3333F)
        lblRfqDue.Name = "lblRfqDue"
        lblRfqDue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        lblRfqDue.SizeF = New System.Drawing.SizeF(158.9579F, 20.99986F)
        lblRfqDue.StylePriority.UseFont = False
        lblRfqDue.StylePriority.UseTextAlignment = False
        lblRfqDue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' XrLine2
        ' 
        XrLine2.BorderWidth = 1F
        XrLine2.LineWidth = 2
        XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0F, 60.49998F)
        XrLine2.Name = "XrLine2"
        XrLine2.SizeF = New System.Drawing.SizeF(750.0004F, 2.083344F)
        XrLine2.StylePriority.UseBorderWidth = False
        ' 
        ' rptPrjHdr
        ' 
        rptPrjHdr.LocationFloat = New DevExpress.Utils.PointFloat(1.000977F, 0F)
        rptPrjHdr.Name = "rptPrjHdr"
        rptPrjHdr.ReportSource = New rptPrjHdr()
        rptPrjHdr.SizeF = New System.Drawing.SizeF(748.999F, 60.49998F)
        ' 
        ' ReportFooter
        ' 
        ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrLabel3, lblRfqUserEmail, lblRfqUserName})
        ReportFooter.HeightF = 74.12498F
        ReportFooter.KeepTogether = True
        ReportFooter.Name = "ReportFooter"
        ReportFooter.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 5, 5, 100F)
        ' 
        ' PageHeader
        ' 
        PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {rptPrjHdr, XrLine2})
        PageHeader.HeightF = 62.58333F
        PageHeader.Name = "PageHeader"
        ' 
        ' PageFooter
        ' 
        PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {rptAlvariaFtr})
        PageFooter.HeightF = 30F
        PageFooter.Name = "PageFooter"
        PageFooter.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F)
        ' 
        ' rptAlvariaFtr
        ' 
        rptAlvariaFtr.LocationFloat = New DevExpress.Utils.PointFloat(0F, 0F)
        rptAlvariaFtr.Name = "rptAlvariaFtr"
        rptAlvariaFtr.SizeF = New System.Drawing.SizeF(750F, 30F)
        ' 
        ' rptPrjRfq
        ' 
        Bands.AddRange(New DevExpress.XtraReports.UI.Band() {ReportHeader, Detail, TopMargin, BottomMargin, ReportFooter, PageHeader, PageFooter})
        Margins = New DevExpress.Drawing.DXMargins(50F, 45F, 25F, 25F)
        Version = "22.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents rptQteRfqItems As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents lblRfqToCompany As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRfqToName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRfqToEmail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRfqToAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents rptAlvariaSysHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRfqDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRfqDue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents rptPrjHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblRfqUserName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRfqUserEmail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRfqToPhone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRfqToFax As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRfqToCiStZi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents rptAlvariaFtr As DevExpress.XtraReports.UI.XRSubreport
End Class
