<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptWorkOrderSummary
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Detail = New DevExpress.XtraReports.UI.DetailBand()
        XrSubreport1 = New DevExpress.XtraReports.UI.XRSubreport()
        XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        lblWorkPerformed = New DevExpress.XtraReports.UI.XRLabel()
        lblDateCompleted = New DevExpress.XtraReports.UI.XRLabel()
        lblCorNumber = New DevExpress.XtraReports.UI.XRLabel()
        lblCorDesc = New DevExpress.XtraReports.UI.XRLabel()
        XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        rptAlvariaSysHdr = New DevExpress.XtraReports.UI.XRSubreport()
        PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        rptPrjHdr = New DevExpress.XtraReports.UI.XRSubreport()
        PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        lblFtrDocDesc = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        pbxLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        ' 
        ' Detail
        ' 
        Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrSubreport1, XrLine3, lblWorkPerformed, lblDateCompleted, lblCorNumber, lblCorDesc, XrLine2})
        Detail.HeightF = 61.4999F
        Detail.Name = "Detail"
        Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0F, 0F, 0F, 0F, 100F)
        Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' XrSubreport1
        ' 
        XrSubreport1.LocationFloat = New DevExpress.Utils.PointFloat(1.000468F, 38.4999F)
        XrSubreport1.Name = "XrSubreport1"
        XrSubreport1.ParameterBindings.Add(New DevExpress.XtraReports.UI.ParameterBinding("parWorkOrder", Nothing, Nothing))
        XrSubreport1.ReportSource = New rptTaskSummary()
        XrSubreport1.SizeF = New System.Drawing.SizeF(748.9995F, 23F)
        ' 
        ' XrLine3
        ' 
        XrLine3.BorderWidth = 1F
        XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0F, 17.16661F)
        XrLine3.Name = "XrLine3"
        XrLine3.SizeF = New System.Drawing.SizeF(750.0001F, 2.083332F)
        XrLine3.StylePriority.UseBorderWidth = False
        ' 
        ' lblWorkPerformed
        ' 
        lblWorkPerformed.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F)
        lblWorkPerformed.LocationFloat = New DevExpress.Utils.PointFloat(0F, 19.24995F)
        lblWorkPerformed.Name = "lblWorkPerformed"
        lblWorkPerformed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblWorkPerformed.SizeF = New System.Drawing.SizeF(750.0001F, 17.16661F)
        lblWorkPerformed.StylePriority.UseFont = False
        lblWorkPerformed.Text = "Work Summary: [CorMaWorkPerfSummary]"
        ' 
        ' lblDateCompleted
        ' 
        lblDateCompleted.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CorMaActEndDate!MM/dd/yyyy]")})
        lblDateCompleted.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        lblDateCompleted.LocationFloat = New DevExpress.Utils.PointFloat(487.5F, 0F)
        lblDateCompleted.Name = "lblDateCompleted"
        lblDateCompleted.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblDateCompleted.SizeF = New System.Drawing.SizeF(100F, 17.16661F)
        lblDateCompleted.StylePriority.UseFont = False
        lblDateCompleted.StylePriority.UseTextAlignment = False
        lblDateCompleted.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' lblCorNumber
        ' 
        lblCorNumber.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        lblCorNumber.LocationFloat = New DevExpress.Utils.PointFloat(0F, 0F)
        lblCorNumber.Name = "lblCorNumber"
        lblCorNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblCorNumber.SizeF = New System.Drawing.SizeF(53.125F, 17.16661F)
        lblCorNumber.StylePriority.UseFont = False
        lblCorNumber.StylePriority.UseTextAlignment = False
        lblCorNumber.Text = "[CorMaId]"
        lblCorNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' lblCorDesc
        ' 
        lblCorDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        lblCorDesc.LocationFloat = New DevExpress.Utils.PointFloat(53.125F, 0F)
        lblCorDesc.Name = "lblCorDesc"
        lblCorDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblCorDesc.SizeF = New System.Drawing.SizeF(434.375F, 17.16661F)
        lblCorDesc.StylePriority.UseFont = False
        lblCorDesc.Text = "[CorMaDe]"
        ' 
        ' XrLine2
        ' 
        XrLine2.BorderWidth = 1F
        XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0F, 36.41656F)
        XrLine2.Name = "XrLine2"
        XrLine2.SizeF = New System.Drawing.SizeF(750.0001F, 2.083332F)
        XrLine2.StylePriority.UseBorderWidth = False
        ' 
        ' TopMargin
        ' 
        TopMargin.HeightF = 25F
        TopMargin.Name = "TopMargin"
        TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0F, 0F, 0F, 0F, 100F)
        TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' BottomMargin
        ' 
        BottomMargin.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75F, DevExpress.Drawing.DXFontStyle.Bold)
        BottomMargin.HeightF = 25F
        BottomMargin.Name = "BottomMargin"
        BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0F, 0F, 0F, 0F, 100F)
        BottomMargin.StylePriority.UseFont = False
        BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' ReportHeader
        ' 
        ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {rptAlvariaSysHdr})
        ReportHeader.HeightF = 100.0833F
        ReportHeader.Name = "ReportHeader"
        ' 
        ' rptAlvariaSysHdr
        ' 
        rptAlvariaSysHdr.LocationFloat = New DevExpress.Utils.PointFloat(0F, 0F)
        rptAlvariaSysHdr.Name = "rptAlvariaSysHdr"
        rptAlvariaSysHdr.ReportSource = New rptPrjHdr()
        rptAlvariaSysHdr.SizeF = New System.Drawing.SizeF(750.0001F, 100.0833F)
        ' 
        ' PageHeader
        ' 
        PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrLabel1, XrLabel2, XrLabel3, lblTitle, XrLine1, rptPrjHdr})
        PageHeader.HeightF = 134.9583F
        PageHeader.Name = "PageHeader"
        ' 
        ' XrLabel1
        ' 
        XrLabel1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F)
        XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(53.125F, 114.5833F)
        XrLabel1.Name = "XrLabel1"
        XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel1.SizeF = New System.Drawing.SizeF(434.375F, 17.16661F)
        XrLabel1.StylePriority.UseFont = False
        XrLabel1.Text = "Description"
        ' 
        ' XrLabel2
        ' 
        XrLabel2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F)
        XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0F, 114.5833F)
        XrLabel2.Name = "XrLabel2"
        XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel2.SizeF = New System.Drawing.SizeF(53.125F, 17.16661F)
        XrLabel2.StylePriority.UseFont = False
        XrLabel2.StylePriority.UseTextAlignment = False
        XrLabel2.Text = "WO No."
        XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' XrLabel3
        ' 
        XrLabel3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F)
        XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(487.5F, 114.5833F)
        XrLabel3.Name = "XrLabel3"
        XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel3.SizeF = New System.Drawing.SizeF(100F, 17.1666F)
        XrLabel3.StylePriority.UseFont = False
        XrLabel3.StylePriority.UseTextAlignment = False
        XrLabel3.Text = "Date Completed"
        XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' lblTitle
        ' 
        lblTitle.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14F, DevExpress.Drawing.DXFontStyle.Bold)
        lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(1.000468F, 86.37502F)
        lblTitle.Name = "lblTitle"
        lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblTitle.SizeF = New System.Drawing.SizeF(748.9996F, 24.99992F)
        lblTitle.StylePriority.UseFont = False
        lblTitle.StylePriority.UseTextAlignment = False
        lblTitle.Text = "Work Order Task Summary"
        lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        ' 
        ' XrLine1
        ' 
        XrLine1.BorderWidth = 1F
        XrLine1.LineWidth = 2F
        XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0F, 131.75F)
        XrLine1.Name = "XrLine1"
        XrLine1.SizeF = New System.Drawing.SizeF(748.9995F, 3.208359F)
        XrLine1.StylePriority.UseBorderWidth = False
        ' 
        ' rptPrjHdr
        ' 
        rptPrjHdr.LocationFloat = New DevExpress.Utils.PointFloat(0F, 0F)
        rptPrjHdr.Name = "rptPrjHdr"
        rptPrjHdr.ReportSource = New rptPrjHdr()
        rptPrjHdr.SizeF = New System.Drawing.SizeF(750F, 86.37502F)
        ' 
        ' PageFooter
        ' 
        PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {lblFtrDocDesc, XrLabel4, pbxLogo, XrPageInfo2, XrPageInfo1})
        PageFooter.HeightF = 30.16665F
        PageFooter.Name = "PageFooter"
        ' 
        ' lblFtrDocDesc
        ' 
        lblFtrDocDesc.Borders = DevExpress.XtraPrinting.BorderSide.None
        lblFtrDocDesc.CanGrow = False
        lblFtrDocDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9F)
        lblFtrDocDesc.LocationFloat = New DevExpress.Utils.PointFloat(34.5F, 0.08331299F)
        lblFtrDocDesc.Name = "lblFtrDocDesc"
        lblFtrDocDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblFtrDocDesc.SizeF = New System.Drawing.SizeF(529.5425F, 15F)
        lblFtrDocDesc.StylePriority.UseBorders = False
        lblFtrDocDesc.StylePriority.UseFont = False
        lblFtrDocDesc.StylePriority.UseTextAlignment = False
        lblFtrDocDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' XrLabel4
        ' 
        XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrLabel4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9F)
        XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(34.5F, 15.08332F)
        XrLabel4.Name = "XrLabel4"
        XrLabel4.NavigateUrl = "www.contoso.example"
        XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel4.SizeF = New System.Drawing.SizeF(316.0001F, 15F)
        XrLabel4.StylePriority.UseBorders = False
        XrLabel4.StylePriority.UseFont = False
        XrLabel4.StylePriority.UseTextAlignment = False
        XrLabel4.Text = "Created by Contoso's PriroLio"
        XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' pbxLogo
        ' 
        pbxLogo.Borders = DevExpress.XtraPrinting.BorderSide.None
        pbxLogo.ImageSource = New DevExpress.XtraPrinting.Drawing.ImageSource(My.Resources.Resources.PriroLio_Logo_P, True)
        pbxLogo.LocationFloat = New DevExpress.Utils.PointFloat(0.5F, 0.08332569F)
        pbxLogo.Name = "pbxLogo"
        pbxLogo.NavigateUrl = "www.contoso.example"
        pbxLogo.SizeF = New System.Drawing.SizeF(34F, 30F)
        pbxLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        pbxLogo.StylePriority.UseBorders = False
        ' 
        ' XrPageInfo2
        ' 
        XrPageInfo2.LocationFloat = New DevExpress.Utils.PointFloat(564.0426F, 0F)
        XrPageInfo2.Name = "XrPageInfo2"
        XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        XrPageInfo2.SizeF = New System.Drawing.SizeF(185.4574F, 15.08333F)
        XrPageInfo2.StylePriority.UseTextAlignment = False
        XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrPageInfo2.TextFormatString = "Created:  {0:M/d/yy h:mm:ss tt}"
        ' 
        ' XrPageInfo1
        ' 
        XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(663.001F, 15.08332F)
        XrPageInfo1.Name = "XrPageInfo1"
        XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrPageInfo1.SizeF = New System.Drawing.SizeF(86.49902F, 15.08333F)
        XrPageInfo1.StylePriority.UseTextAlignment = False
        XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrPageInfo1.TextFormatString = "Page {0} of {1}"
        ' 
        ' rptWorkOrderSummary
        ' 
        Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Detail, TopMargin, BottomMargin, ReportHeader, PageHeader, PageFooter})
        Margins = New DevExpress.Drawing.DXMargins(50F, 50F, 25F, 25F)
        ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Version = "22.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents rptAlvariaSysHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents rptPrjHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblWorkPerformed As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDateCompleted As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCorNumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCorDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrSubreport1 As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblFtrDocDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents pbxLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
End Class
