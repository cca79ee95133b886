<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptPO
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptPO))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.rptOrdItems = New DevExpress.XtraReports.UI.XRSubreport()
        Me.rptOrdConditions = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.rptAlvariaSysHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.lblPOHeader = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblInstructions = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjSubToCo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjSubToCnEm = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPONumber = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPODate = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblPurchaseContract = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblPrjSubToCn = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.rptPrjHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblSigBoxFromCo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSigBoxToCo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSigBoxToCn = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSigBoxFromCn = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblFtrDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.pbxLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.XrLine5, Me.rptOrdItems, Me.rptOrdConditions, Me.XrLine8})
        Me.Detail.HeightF = 95.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0!, 0!, 0!, 0!, 100.0!)
        Me.Detail.StylePriority.UseBorders = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(1.000468!, 42.33332!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(348.9995!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "PO Terms and Conditions:"
        '
        'XrLine5
        '
        Me.XrLine5.BorderWidth = 1.0!
        Me.XrLine5.LineWidth = 2.0!
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 37.16667!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(750.0!, 2.0!)
        Me.XrLine5.StylePriority.UseBorderWidth = False
        '
        'rptOrdItems
        '
        Me.rptOrdItems.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.0!)
        Me.rptOrdItems.Name = "rptOrdItems"
        Me.rptOrdItems.SizeF = New System.Drawing.SizeF(750.0!, 25.0!)
        '
        'rptOrdConditions
        '
        Me.rptOrdConditions.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 65.33333!)
        Me.rptOrdConditions.Name = "rptOrdConditions"
        Me.rptOrdConditions.SizeF = New System.Drawing.SizeF(750.0!, 27.16667!)
        '
        'XrLine8
        '
        Me.XrLine8.BorderWidth = 1.0!
        Me.XrLine8.LineWidth = 2.0!
        Me.XrLine8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.0!)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.SizeF = New System.Drawing.SizeF(750.0!, 2.0!)
        Me.XrLine8.StylePriority.UseBorderWidth = False
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 37.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0!, 0!, 0!, 0!, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 46.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0!, 0!, 0!, 0!, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.rptAlvariaSysHdr})
        Me.ReportHeader.HeightF = 90.62503!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'rptAlvariaSysHdr
        '
        Me.rptAlvariaSysHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.rptAlvariaSysHdr.Name = "rptAlvariaSysHdr"
        Me.rptAlvariaSysHdr.ReportSource = New Prirolio.rptPrjHdr()
        Me.rptAlvariaSysHdr.SizeF = New System.Drawing.SizeF(748.9998!, 90.62503!)
        '
        'lblPOHeader
        '
        Me.lblPOHeader.Font = New DevExpress.Drawing.DXFont("Times New Roman", 18.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPOHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.0!)
        Me.lblPOHeader.Name = "lblPOHeader"
        Me.lblPOHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblPOHeader.SizeF = New System.Drawing.SizeF(748.9995!, 40.62492!)
        Me.lblPOHeader.StylePriority.UseFont = False
        Me.lblPOHeader.StylePriority.UseTextAlignment = False
        Me.lblPOHeader.Text = "Purchase Order No.: [OrdMaId] "
        Me.lblPOHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine7, Me.lblInstructions, Me.XrLabel1, Me.lblPrjSubToCo, Me.lblPrjSubToCnEm, Me.XrLabel2, Me.lblPONumber, Me.XrLabel13, Me.lblPODate, Me.XrLine1, Me.lblPurchaseContract, Me.XrLabel32, Me.XrLine3, Me.lblPrjSubToCn, Me.XrLabel33, Me.XrLabel34, Me.lblPOHeader, Me.rptPrjHdr})
        Me.PageHeader.HeightF = 259.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLine7
        '
        Me.XrLine7.BorderWidth = 1.0!
        Me.XrLine7.LineWidth = 2.0!
        Me.XrLine7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 55.0!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(750.0!, 2.0!)
        Me.XrLine7.StylePriority.UseBorderWidth = False
        '
        'lblInstructions
        '
        Me.lblInstructions.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblInstructions.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 239.0!)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblInstructions.SizeF = New System.Drawing.SizeF(750.0!, 20.0!)
        Me.lblInstructions.StylePriority.UseFont = False
        Me.lblInstructions.StylePriority.UseTextAlignment = False
        Me.lblInstructions.Text = "Special Instructions and Notes:"
        Me.lblInstructions.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 215.7916!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(100.0!, 20.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "Email:"
        '
        'lblPrjSubToCo
        '
        Me.lblPrjSubToCo.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblPrjSubToCo.LocationFloat = New DevExpress.Utils.PointFloat(101.0!, 171.79!)
        Me.lblPrjSubToCo.Name = "lblPrjSubToCo"
        Me.lblPrjSubToCo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblPrjSubToCo.SizeF = New System.Drawing.SizeF(374.28!, 20.0!)
        Me.lblPrjSubToCo.StylePriority.UseFont = False
        Me.lblPrjSubToCo.Text = "lblPrjSubToCo"
        '
        'lblPrjSubToCnEm
        '
        Me.lblPrjSubToCnEm.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblPrjSubToCnEm.LocationFloat = New DevExpress.Utils.PointFloat(101.0!, 215.79!)
        Me.lblPrjSubToCnEm.Name = "lblPrjSubToCnEm"
        Me.lblPrjSubToCnEm.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblPrjSubToCnEm.SizeF = New System.Drawing.SizeF(374.2791!, 20.0!)
        Me.lblPrjSubToCnEm.StylePriority.UseFont = False
        Me.lblPrjSubToCnEm.Text = "lblPrjSubToCnEm"
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(477.541!, 192.7916!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(111.92!, 20.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Order Date:"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblPONumber
        '
        Me.lblPONumber.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblPONumber.LocationFloat = New DevExpress.Utils.PointFloat(590.0403!, 171.7917!)
        Me.lblPONumber.Name = "lblPONumber"
        Me.lblPONumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblPONumber.SizeF = New System.Drawing.SizeF(158.96!, 20.0!)
        Me.lblPONumber.StylePriority.UseFont = False
        Me.lblPONumber.StylePriority.UseTextAlignment = False
        Me.lblPONumber.Text = "lblPONumber"
        Me.lblPONumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(477.5402!, 171.7917!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(111.92!, 20.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "PO No.:"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblPODate
        '
        Me.lblPODate.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblPODate.LocationFloat = New DevExpress.Utils.PointFloat(590.0406!, 192.7916!)
        Me.lblPODate.Name = "lblPODate"
        Me.lblPODate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblPODate.SizeF = New System.Drawing.SizeF(158.38!, 20.0!)
        Me.lblPODate.StylePriority.UseFont = False
        Me.lblPODate.StylePriority.UseTextAlignment = False
        Me.lblPODate.Text = "lblPODate"
        Me.lblPODate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine1
        '
        Me.XrLine1.BorderWidth = 1.0!
        Me.XrLine1.LineWidth = 2.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 167.7916!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(750.0!, 2.0!)
        Me.XrLine1.StylePriority.UseBorderWidth = False
        '
        'lblPurchaseContract
        '
        Me.lblPurchaseContract.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblPurchaseContract.LocationFloat = New DevExpress.Utils.PointFloat(590.0406!, 215.7916!)
        Me.lblPurchaseContract.Name = "lblPurchaseContract"
        Me.lblPurchaseContract.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblPurchaseContract.SizeF = New System.Drawing.SizeF(158.38!, 20.0!)
        Me.lblPurchaseContract.StylePriority.UseFont = False
        Me.lblPurchaseContract.StylePriority.UseTextAlignment = False
        Me.lblPurchaseContract.Text = "lblPurchaseContract"
        Me.lblPurchaseContract.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel32
        '
        Me.XrLabel32.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(477.5402!, 215.7915!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(111.92!, 20.0!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "Contract No.:"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine3
        '
        Me.XrLine3.BorderWidth = 1.0!
        Me.XrLine3.LineWidth = 2.0!
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 237.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(750.0!, 2.0!)
        Me.XrLine3.StylePriority.UseBorderWidth = False
        '
        'lblPrjSubToCn
        '
        Me.lblPrjSubToCn.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblPrjSubToCn.LocationFloat = New DevExpress.Utils.PointFloat(101.0!, 192.79!)
        Me.lblPrjSubToCn.Name = "lblPrjSubToCn"
        Me.lblPrjSubToCn.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblPrjSubToCn.SizeF = New System.Drawing.SizeF(374.2791!, 20.0!)
        Me.lblPrjSubToCn.StylePriority.UseFont = False
        Me.lblPrjSubToCn.Text = "lblPrjSubToCn"
        '
        'XrLabel33
        '
        Me.XrLabel33.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 171.79!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(100.0!, 20.0!)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.Text = "Issued To:"
        '
        'XrLabel34
        '
        Me.XrLabel34.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!)
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 192.7916!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(100.0!, 20.0!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.Text = "Attn:"
        '
        'rptPrjHdr
        '
        Me.rptPrjHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 60.83333!)
        Me.rptPrjHdr.Name = "rptPrjHdr"
        Me.rptPrjHdr.ReportSource = New Prirolio.rptPrjHdr()
        Me.rptPrjHdr.SizeF = New System.Drawing.SizeF(750.0!, 100.0!)
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine6, Me.XrLine2, Me.lblSigBoxFromCo, Me.XrLine4, Me.XrLabel10, Me.XrLabel11, Me.lblSigBoxToCo, Me.lblSigBoxToCn, Me.XrLabel4, Me.lblSigBoxFromCn, Me.XrLabel5})
        Me.ReportFooter.HeightF = 103.4166!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.PrintAtBottom = True
        '
        'XrLine6
        '
        Me.XrLine6.BorderWidth = 1.0!
        Me.XrLine6.LineWidth = 2.0!
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(750.0!, 2.0!)
        Me.XrLine6.StylePriority.UseBorderWidth = False
        '
        'XrLine2
        '
        Me.XrLine2.BorderWidth = 1.0!
        Me.XrLine2.LineWidth = 2.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 92.99993!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(360.0!, 2.0!)
        Me.XrLine2.StylePriority.UseBorderWidth = False
        '
        'lblSigBoxFromCo
        '
        Me.lblSigBoxFromCo.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblSigBoxFromCo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 30.0!)
        Me.lblSigBoxFromCo.Name = "lblSigBoxFromCo"
        Me.lblSigBoxFromCo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblSigBoxFromCo.SizeF = New System.Drawing.SizeF(360.0!, 20.0!)
        Me.lblSigBoxFromCo.StylePriority.UseFont = False
        Me.lblSigBoxFromCo.Text = "lblSigBoxFromCo"
        '
        'XrLine4
        '
        Me.XrLine4.BorderWidth = 1.0!
        Me.XrLine4.LineWidth = 2.0!
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(387.4983!, 92.99993!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(362.0017!, 2.0!)
        Me.XrLine4.StylePriority.UseBorderWidth = False
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(234.9168!, 70.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(55.75165!, 22.99997!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "Date:"
        '
        'XrLabel11
        '
        Me.XrLabel11.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(631.3744!, 70.0!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(55.75165!, 22.99997!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.Text = "Date:"
        '
        'lblSigBoxToCo
        '
        Me.lblSigBoxToCo.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblSigBoxToCo.LocationFloat = New DevExpress.Utils.PointFloat(386.4158!, 30.0!)
        Me.lblSigBoxToCo.Name = "lblSigBoxToCo"
        Me.lblSigBoxToCo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblSigBoxToCo.SizeF = New System.Drawing.SizeF(363.5842!, 20.0!)
        Me.lblSigBoxToCo.StylePriority.UseFont = False
        Me.lblSigBoxToCo.Text = "lblSigBoxToCo"
        '
        'lblSigBoxToCn
        '
        Me.lblSigBoxToCn.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblSigBoxToCn.LocationFloat = New DevExpress.Utils.PointFloat(386.4158!, 50.0!)
        Me.lblSigBoxToCn.Name = "lblSigBoxToCn"
        Me.lblSigBoxToCn.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblSigBoxToCn.SizeF = New System.Drawing.SizeF(363.5842!, 20.0!)
        Me.lblSigBoxToCn.StylePriority.UseFont = False
        Me.lblSigBoxToCn.Text = "lblSigBoxToCn"
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 5.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(360.0!, 25.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "Issued By:"
        '
        'lblSigBoxFromCn
        '
        Me.lblSigBoxFromCn.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.lblSigBoxFromCn.LocationFloat = New DevExpress.Utils.PointFloat(1.000468!, 50.0!)
        Me.lblSigBoxFromCn.Name = "lblSigBoxFromCn"
        Me.lblSigBoxFromCn.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblSigBoxFromCn.SizeF = New System.Drawing.SizeF(358.9995!, 20.0!)
        Me.lblSigBoxFromCn.StylePriority.UseFont = False
        Me.lblSigBoxFromCn.Text = "lblSigBoxFromCn"
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(386.4158!, 5.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(363.5842!, 25.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "Accepted By:"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFtrDesc, Me.XrPageInfo1, Me.XrLabel15, Me.XrLabel7, Me.pbxLogo, Me.XrPageInfo2})
        Me.PageFooter.HeightF = 30.08333!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblFtrDesc
        '
        Me.lblFtrDesc.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblFtrDesc.CanGrow = False
        Me.lblFtrDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblFtrDesc.LocationFloat = New DevExpress.Utils.PointFloat(34.00004!, 0.0!)
        Me.lblFtrDesc.Name = "lblFtrDesc"
        Me.lblFtrDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblFtrDesc.SizeF = New System.Drawing.SizeF(529.5419!, 15.0!)
        Me.lblFtrDesc.StylePriority.UseBorders = False
        Me.lblFtrDesc.StylePriority.UseFont = False
        Me.lblFtrDesc.StylePriority.UseTextAlignment = False
        Me.lblFtrDesc.Text = "lblFtrDesc"
        Me.lblFtrDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPageInfo1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(699.4185!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(48.58!, 15.0!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel15.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(661.0784!, 0.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(37.5!, 15.0!)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Page"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(34.00004!, 15.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.NavigateUrl = "www.vendor.example"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(316.0001!, 15.0!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Created by ALVARIA's BidCRM"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'pbxLogo
        '
        Me.pbxLogo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.pbxLogo.Image = CType(resources.GetObject("pbxLogo.Image"), System.Drawing.Image)
        Me.pbxLogo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.pbxLogo.Name = "pbxLogo"
        Me.pbxLogo.NavigateUrl = "www.vendor.example"
        Me.pbxLogo.SizeF = New System.Drawing.SizeF(34.0!, 30.0!)
        Me.pbxLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.pbxLogo.StylePriority.UseBorders = False
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Format = "Created:  {0:M/d/yy h:mm:ss tt}"
        Me.XrPageInfo2.LocationFloat = New DevExpress.Utils.PointFloat(563.542!, 15.0!)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo2.SizeF = New System.Drawing.SizeF(185.4574!, 15.08333!)
        Me.XrPageInfo2.StylePriority.UseTextAlignment = False
        Me.XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'rptPO
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.ReportFooter, Me.PageFooter})
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 37.0!, 46.0!)
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents rptPrjHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents lblPOHeader As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents rptAlvariaSysHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblSigBoxFromCo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSigBoxToCo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSigBoxToCn As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSigBoxFromCn As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents rptOrdItems As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents rptOrdConditions As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrjSubToCo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrjSubToCnEm As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPONumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPODate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblPurchaseContract As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblPrjSubToCn As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblInstructions As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine8 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblFtrDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents pbxLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
End Class
