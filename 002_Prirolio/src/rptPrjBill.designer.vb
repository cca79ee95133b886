<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptPrjBill
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptPrjBill))
        Detail = New DevExpress.XtraReports.UI.DetailBand()
        TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        rptAlvariaSysHdr = New DevExpress.XtraReports.UI.XRSubreport()
        BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        lblPrjPrev = New DevExpress.XtraReports.UI.XRLabel()
        lblPrjRet = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        lblPrjTotal = New DevExpress.XtraReports.UI.XRLabel()
        lblPrjTotBilled = New DevExpress.XtraReports.UI.XRLabel()
        lblPrjRem = New DevExpress.XtraReports.UI.XRLabel()
        lblPrjTotCur = New DevExpress.XtraReports.UI.XRLabel()
        ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        rptPrjHdr = New DevExpress.XtraReports.UI.XRSubreport()
        lblInvNumber = New DevExpress.XtraReports.UI.XRLabel()
        lblInvDateThru = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        lblInvDesc = New DevExpress.XtraReports.UI.XRLabel()
        lblInvAmount = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        lblFtrDocDesc = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        pbxLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        rptAWOItems = New DevExpress.XtraReports.UI.XRSubreport()
        PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        hdrContract = New DevExpress.XtraReports.UI.GroupHeaderBand()
        rptContractItems = New DevExpress.XtraReports.UI.XRSubreport()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        ' 
        ' Detail
        ' 
        Detail.HeightF = 0F
        Detail.Name = "Detail"
        Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0F, 0F, 0F, 0F, 100F)
        Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Detail.Visible = False
        ' 
        ' TopMargin
        ' 
        TopMargin.HeightF = 25F
        TopMargin.Name = "TopMargin"
        TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0F, 0F, 0F, 0F, 100F)
        TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' rptAlvariaSysHdr
        ' 
        rptAlvariaSysHdr.LocationFloat = New DevExpress.Utils.PointFloat(0F, 0F)
        rptAlvariaSysHdr.Name = "rptAlvariaSysHdr"
        rptAlvariaSysHdr.SizeF = New Drawing.SizeF(702.0841F, 100F)
        ' 
        ' BottomMargin
        ' 
        BottomMargin.HeightF = 25F
        BottomMargin.Name = "BottomMargin"
        BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0F, 0F, 0F, 0F, 100F)
        BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' ReportFooter
        ' 
        ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {lblPrjPrev, lblPrjRet, XrLabel22, lblPrjTotal, lblPrjTotBilled, lblPrjRem, lblPrjTotCur})
        ReportFooter.HeightF = 32.99999F
        ReportFooter.Name = "ReportFooter"
        ' 
        ' lblPrjPrev
        ' 
        lblPrjPrev.BackColor = Drawing.Color.WhiteSmoke
        lblPrjPrev.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9F, DevExpress.Drawing.DXFontStyle.Bold)
        lblPrjPrev.LocationFloat = New DevExpress.Utils.PointFloat(503.1285F, 9.999974F)
        lblPrjPrev.Name = "lblPrjPrev"
        lblPrjPrev.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblPrjPrev.SizeF = New Drawing.SizeF(96.87158F, 18F)
        lblPrjPrev.StylePriority.UseBackColor = False
        lblPrjPrev.StylePriority.UseFont = False
        lblPrjPrev.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:c2}"
        lblPrjPrev.Summary = XrSummary1
        lblPrjPrev.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        ' 
        ' lblPrjRet
        ' 
        lblPrjRet.BackColor = Drawing.Color.WhiteSmoke
        lblPrjRet.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9F, DevExpress.Drawing.DXFontStyle.Bold)
        lblPrjRet.LocationFloat = New DevExpress.Utils.PointFloat(900.0001F, 9.999974F)
        lblPrjRet.Name = "lblPrjRet"
        lblPrjRet.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblPrjRet.SizeF = New Drawing.SizeF(100F, 18F)
        lblPrjRet.StylePriority.UseBackColor = False
        lblPrjRet.StylePriority.UseFont = False
        lblPrjRet.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:c2}"
        lblPrjRet.Summary = XrSummary2
        lblPrjRet.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        ' 
        ' XrLabel22
        ' 
        XrLabel22.BackColor = Drawing.Color.WhiteSmoke
        XrLabel22.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(0F, 9.999974F)
        XrLabel22.Name = "XrLabel22"
        XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel22.SizeF = New Drawing.SizeF(403.1283F, 18F)
        XrLabel22.StylePriority.UseBackColor = False
        XrLabel22.StylePriority.UseFont = False
        XrLabel22.Text = "Project Totals"
        ' 
        ' lblPrjTotal
        ' 
        lblPrjTotal.BackColor = Drawing.Color.WhiteSmoke
        lblPrjTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9F, DevExpress.Drawing.DXFontStyle.Bold)
        lblPrjTotal.LocationFloat = New DevExpress.Utils.PointFloat(403.1283F, 9.999974F)
        lblPrjTotal.Name = "lblPrjTotal"
        lblPrjTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblPrjTotal.SizeF = New Drawing.SizeF(100F, 18F)
        lblPrjTotal.StylePriority.UseBackColor = False
        lblPrjTotal.StylePriority.UseFont = False
        lblPrjTotal.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:c2}"
        lblPrjTotal.Summary = XrSummary3
        lblPrjTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        ' 
        ' lblPrjTotBilled
        ' 
        lblPrjTotBilled.BackColor = Drawing.Color.WhiteSmoke
        lblPrjTotBilled.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9F, DevExpress.Drawing.DXFontStyle.Bold)
        lblPrjTotBilled.LocationFloat = New DevExpress.Utils.PointFloat(700.0001F, 9.999974F)
        lblPrjTotBilled.Name = "lblPrjTotBilled"
        lblPrjTotBilled.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblPrjTotBilled.SizeF = New Drawing.SizeF(100F, 18F)
        lblPrjTotBilled.StylePriority.UseBackColor = False
        lblPrjTotBilled.StylePriority.UseFont = False
        lblPrjTotBilled.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:c2}"
        lblPrjTotBilled.Summary = XrSummary4
        lblPrjTotBilled.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        ' 
        ' lblPrjRem
        ' 
        lblPrjRem.BackColor = Drawing.Color.WhiteSmoke
        lblPrjRem.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9F, DevExpress.Drawing.DXFontStyle.Bold)
        lblPrjRem.LocationFloat = New DevExpress.Utils.PointFloat(800.0001F, 9.999974F)
        lblPrjRem.Name = "lblPrjRem"
        lblPrjRem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblPrjRem.SizeF = New Drawing.SizeF(100F, 18F)
        lblPrjRem.StylePriority.UseBackColor = False
        lblPrjRem.StylePriority.UseFont = False
        lblPrjRem.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:c2}"
        lblPrjRem.Summary = XrSummary5
        lblPrjRem.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        ' 
        ' lblPrjTotCur
        ' 
        lblPrjTotCur.BackColor = Drawing.Color.WhiteSmoke
        lblPrjTotCur.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9F, DevExpress.Drawing.DXFontStyle.Bold)
        lblPrjTotCur.LocationFloat = New DevExpress.Utils.PointFloat(600.0001F, 9.999974F)
        lblPrjTotCur.Name = "lblPrjTotCur"
        lblPrjTotCur.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblPrjTotCur.SizeF = New Drawing.SizeF(100F, 18F)
        lblPrjTotCur.StylePriority.UseBackColor = False
        lblPrjTotCur.StylePriority.UseFont = False
        lblPrjTotCur.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:c2}"
        lblPrjTotCur.Summary = XrSummary6
        lblPrjTotCur.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        ' 
        ' ReportHeader
        ' 
        ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {rptAlvariaSysHdr, rptPrjHdr, lblInvNumber, lblInvDateThru, XrLabel25, XrLabel27, lblInvDesc, lblInvAmount, XrLabel1})
        ReportHeader.HeightF = 196.3335F
        ReportHeader.Name = "ReportHeader"
        ' 
        ' rptPrjHdr
        ' 
        rptPrjHdr.LocationFloat = New DevExpress.Utils.PointFloat(0F, 100F)
        rptPrjHdr.Name = "rptPrjHdr"
        rptPrjHdr.ReportSource = New Prirolio.rptPrjHdr()
        rptPrjHdr.SizeF = New Drawing.SizeF(702.0841F, 64.79181F)
        ' 
        ' lblInvNumber
        ' 
        lblInvNumber.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        lblInvNumber.LocationFloat = New DevExpress.Utils.PointFloat(859.3749F, 0F)
        lblInvNumber.Name = "lblInvNumber"
        lblInvNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblInvNumber.SizeF = New Drawing.SizeF(138.5417F, 20F)
        lblInvNumber.StylePriority.UseFont = False
        lblInvNumber.StylePriority.UseTextAlignment = False
        lblInvNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        ' 
        ' lblInvDateThru
        ' 
        lblInvDateThru.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        lblInvDateThru.LocationFloat = New DevExpress.Utils.PointFloat(859.3749F, 20F)
        lblInvDateThru.Name = "lblInvDateThru"
        lblInvDateThru.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblInvDateThru.SizeF = New Drawing.SizeF(138.5417F, 20F)
        lblInvDateThru.StylePriority.UseFont = False
        lblInvDateThru.StylePriority.UseTextAlignment = False
        lblInvDateThru.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        ' 
        ' XrLabel25
        ' 
        XrLabel25.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(764.3749F, 0F)
        XrLabel25.Name = "XrLabel25"
        XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel25.SizeF = New Drawing.SizeF(95F, 20F)
        XrLabel25.StylePriority.UseFont = False
        XrLabel25.StylePriority.UseTextAlignment = False
        XrLabel25.Text = "Invoice No.:"
        XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        ' 
        ' XrLabel27
        ' 
        XrLabel27.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(764.3749F, 20F)
        XrLabel27.Name = "XrLabel27"
        XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel27.SizeF = New Drawing.SizeF(95F, 20F)
        XrLabel27.StylePriority.UseFont = False
        XrLabel27.StylePriority.UseTextAlignment = False
        XrLabel27.Text = "Invoice Date:"
        XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        ' 
        ' lblInvDesc
        ' 
        lblInvDesc.BorderColor = Drawing.Color.Transparent
        lblInvDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14F, DevExpress.Drawing.DXFontStyle.Bold)
        lblInvDesc.LocationFloat = New DevExpress.Utils.PointFloat(0F, 164.7918F)
        lblInvDesc.Name = "lblInvDesc"
        lblInvDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblInvDesc.SizeF = New Drawing.SizeF(1000F, 31.54169F)
        lblInvDesc.StylePriority.UseBorderColor = False
        lblInvDesc.StylePriority.UseFont = False
        lblInvDesc.StylePriority.UseTextAlignment = False
        lblInvDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        ' 
        ' lblInvAmount
        ' 
        lblInvAmount.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        lblInvAmount.LocationFloat = New DevExpress.Utils.PointFloat(859.3749F, 39.99999F)
        lblInvAmount.Name = "lblInvAmount"
        lblInvAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblInvAmount.SizeF = New Drawing.SizeF(138.5417F, 20F)
        lblInvAmount.StylePriority.UseFont = False
        lblInvAmount.StylePriority.UseTextAlignment = False
        lblInvAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        ' 
        ' XrLabel1
        ' 
        XrLabel1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(764.3749F, 39.99999F)
        XrLabel1.Name = "XrLabel1"
        XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel1.SizeF = New Drawing.SizeF(95F, 20F)
        XrLabel1.StylePriority.UseFont = False
        XrLabel1.StylePriority.UseTextAlignment = False
        XrLabel1.Text = "Inv Amount:"
        XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        ' 
        ' PageFooter
        ' 
        PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {lblFtrDocDesc, XrLabel12, pbxLogo, XrPageInfo2, XrPageInfo1})
        PageFooter.HeightF = 30.00003F
        PageFooter.Name = "PageFooter"
        ' 
        ' lblFtrDocDesc
        ' 
        lblFtrDocDesc.Borders = DevExpress.XtraPrinting.BorderSide.None
        lblFtrDocDesc.CanGrow = False
        lblFtrDocDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9F)
        lblFtrDocDesc.LocationFloat = New DevExpress.Utils.PointFloat(33.99999F, 0F)
        lblFtrDocDesc.Name = "lblFtrDocDesc"
        lblFtrDocDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblFtrDocDesc.SizeF = New Drawing.SizeF(529.5424F, 15F)
        lblFtrDocDesc.StylePriority.UseBorders = False
        lblFtrDocDesc.StylePriority.UseFont = False
        lblFtrDocDesc.StylePriority.UseTextAlignment = False
        lblFtrDocDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' XrLabel12
        ' 
        XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrLabel12.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9F)
        XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(33.99991F, 15.00003F)
        XrLabel12.Name = "XrLabel12"
        XrLabel12.NavigateUrl = "www.vendor.example"
        XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel12.SizeF = New Drawing.SizeF(316F, 15F)
        XrLabel12.StylePriority.UseBorders = False
        XrLabel12.StylePriority.UseFont = False
        XrLabel12.StylePriority.UseTextAlignment = False
        XrLabel12.Text = "Created by ALVARIA's JetBid"
        XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' pbxLogo
        ' 
        pbxLogo.Borders = DevExpress.XtraPrinting.BorderSide.None
        pbxLogo.ImageSource = New DevExpress.XtraPrinting.Drawing.ImageSource("img", resources.GetString("pbxLogo.ImageSource"))
        pbxLogo.LocationFloat = New DevExpress.Utils.PointFloat(0F, 0F)
        pbxLogo.Name = "pbxLogo"
        pbxLogo.NavigateUrl = "www.vendor.example"
        pbxLogo.SizeF = New Drawing.SizeF(34F, 30F)
        pbxLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        pbxLogo.StylePriority.UseBorders = False
        ' 
        ' XrPageInfo2
        ' 
        XrPageInfo2.LocationFloat = New DevExpress.Utils.PointFloat(814.5399F, 0F)
        XrPageInfo2.Name = "XrPageInfo2"
        XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        XrPageInfo2.SizeF = New Drawing.SizeF(185.46F, 15F)
        XrPageInfo2.StylePriority.UseTextAlignment = False
        XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrPageInfo2.TextFormatString = "Created:  {0:M/d/yy h:mm:ss tt}"
        ' 
        ' XrPageInfo1
        ' 
        XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(913.5001F, 15.00003F)
        XrPageInfo1.Name = "XrPageInfo1"
        XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrPageInfo1.SizeF = New Drawing.SizeF(86.5F, 15F)
        XrPageInfo1.StylePriority.UseTextAlignment = False
        XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrPageInfo1.TextFormatString = "Page {0} of {1}"
        ' 
        ' rptAWOItems
        ' 
        rptAWOItems.LocationFloat = New DevExpress.Utils.PointFloat(0F, 37.5F)
        rptAWOItems.Name = "rptAWOItems"
        rptAWOItems.SizeF = New Drawing.SizeF(997.9166F, 28.125F)
        ' 
        ' PageHeader
        ' 
        PageHeader.HeightF = 0F
        PageHeader.Name = "PageHeader"
        ' 
        ' hdrContract
        ' 
        hdrContract.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {rptContractItems, rptAWOItems})
        hdrContract.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("CmoPayType", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        hdrContract.HeightF = 65.625F
        hdrContract.Name = "hdrContract"
        hdrContract.RepeatEveryPage = True
        ' 
        ' rptContractItems
        ' 
        rptContractItems.LocationFloat = New DevExpress.Utils.PointFloat(0F, 0F)
        rptContractItems.Name = "rptContractItems"
        rptContractItems.SizeF = New Drawing.SizeF(997.9166F, 28.125F)
        ' 
        ' rptPrjBill
        ' 
        Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Detail, TopMargin, BottomMargin, ReportFooter, ReportHeader, PageFooter, PageHeader, hdrContract})
        Landscape = True
        Margins = New DevExpress.Drawing.DXMargins(50F, 50F, 25F, 25F)
        PageHeight = 850
        PageWidth = 1100
        Version = "23.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents rptAlvariaSysHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblPrjTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrjTotBilled As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrjRem As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrjTotCur As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents rptPrjHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents hdrContract As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInvDateThru As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInvNumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFtrDocDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents pbxLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents rptContractItems As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents rptAWOItems As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInvAmount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrjPrev As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrjRet As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInvDesc As DevExpress.XtraReports.UI.XRLabel
End Class
