Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptOrders
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the DevExpress XtraReport Designer
    'It can be modified using the DevExpress XtraReport Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblPO = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUm = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblQty = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVendorOrdNum = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSchDateTime = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOrdDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblItemNumber = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblReqBy = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.lblPrjMaId = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrPrj = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.rptCydeTroHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblPageHdr = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrVendor = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblVendor = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPO, Me.lblUm, Me.lblQty, Me.lblVendorOrdNum, Me.lblSchDateTime, Me.lblOrdDesc, Me.lblItemNumber, Me.XrLine2, Me.lblReqBy})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 18.08332!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblPO
        '
        Me.lblPO.Dpi = 100.0!
        Me.lblPO.LocationFloat = New DevExpress.Utils.PointFloat(1.000023!, 0.0!)
        Me.lblPO.Name = "lblPO"
        Me.lblPO.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPO.SizeF = New System.Drawing.SizeF(76.04166!, 16.0!)
        Me.lblPO.StylePriority.UseTextAlignment = False
        Me.lblPO.Text = "lblPoNumber"
        Me.lblPO.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblUm
        '
        Me.lblUm.Dpi = 100.0!
        Me.lblUm.LocationFloat = New DevExpress.Utils.PointFloat(611.4584!, 0.0!)
        Me.lblUm.Name = "lblUm"
        Me.lblUm.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUm.SizeF = New System.Drawing.SizeF(38.54166!, 16.0!)
        Me.lblUm.Text = "lblVendorOrdNum"
        '
        'lblQty
        '
        Me.lblQty.Dpi = 100.0!
        Me.lblQty.LocationFloat = New DevExpress.Utils.PointFloat(561.4584!, 0.0!)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblQty.SizeF = New System.Drawing.SizeF(50.0!, 16.0!)
        Me.lblQty.StylePriority.UseTextAlignment = False
        Me.lblQty.Text = "lblVendorOrdNum"
        Me.lblQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblVendorOrdNum
        '
        Me.lblVendorOrdNum.Dpi = 100.0!
        Me.lblVendorOrdNum.LocationFloat = New DevExpress.Utils.PointFloat(650.0001!, 0.0!)
        Me.lblVendorOrdNum.Name = "lblVendorOrdNum"
        Me.lblVendorOrdNum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVendorOrdNum.SizeF = New System.Drawing.SizeF(99.99661!, 16.0!)
        Me.lblVendorOrdNum.Text = "lblVendorOrdNum"
        '
        'lblSchDateTime
        '
        Me.lblSchDateTime.Dpi = 100.0!
        Me.lblSchDateTime.LocationFloat = New DevExpress.Utils.PointFloat(750.0001!, 0.0!)
        Me.lblSchDateTime.Name = "lblSchDateTime"
        Me.lblSchDateTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSchDateTime.SizeF = New System.Drawing.SizeF(133.3333!, 16.0!)
        Me.lblSchDateTime.Text = "lblSchDateTime"
        '
        'lblOrdDesc
        '
        Me.lblOrdDesc.Dpi = 100.0!
        Me.lblOrdDesc.LocationFloat = New DevExpress.Utils.PointFloat(153.0833!, 0.0!)
        Me.lblOrdDesc.Name = "lblOrdDesc"
        Me.lblOrdDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOrdDesc.SizeF = New System.Drawing.SizeF(408.375!, 16.0!)
        Me.lblOrdDesc.Text = "lblOrdDesc"
        '
        'lblItemNumber
        '
        Me.lblItemNumber.Dpi = 100.0!
        Me.lblItemNumber.LocationFloat = New DevExpress.Utils.PointFloat(77.04167!, 0.0!)
        Me.lblItemNumber.Name = "lblItemNumber"
        Me.lblItemNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblItemNumber.SizeF = New System.Drawing.SizeF(76.04166!, 16.0!)
        Me.lblItemNumber.StylePriority.UseTextAlignment = False
        Me.lblItemNumber.Text = "lblItemNumber"
        Me.lblItemNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(1.000023!, 15.99998!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(997.9996!, 2.083334!)
        '
        'lblReqBy
        '
        Me.lblReqBy.Dpi = 100.0!
        Me.lblReqBy.LocationFloat = New DevExpress.Utils.PointFloat(883.3333!, 0.0!)
        Me.lblReqBy.Name = "lblReqBy"
        Me.lblReqBy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReqBy.SizeF = New System.Drawing.SizeF(116.6667!, 16.0!)
        Me.lblReqBy.Text = "lblReqBy"
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 25.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 25.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblPrjMaId
        '
        Me.lblPrjMaId.Dpi = 100.0!
        Me.lblPrjMaId.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPrjMaId.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblPrjMaId.Name = "lblPrjMaId"
        Me.lblPrjMaId.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrjMaId.SizeF = New System.Drawing.SizeF(76.04!, 20.0!)
        Me.lblPrjMaId.StylePriority.UseFont = False
        Me.lblPrjMaId.Text = "lblPrjMaId"
        '
        'hdrPrj
        '
        Me.hdrPrj.BackColor = System.Drawing.Color.WhiteSmoke
        Me.hdrPrj.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPrjDesc, Me.lblPrjMaId})
        Me.hdrPrj.Dpi = 100.0!
        Me.hdrPrj.HeightF = 20.0!
        Me.hdrPrj.Level = 1
        Me.hdrPrj.Name = "hdrPrj"
        Me.hdrPrj.StylePriority.UseBackColor = False
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 100.0!
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1.000023!, 22.99999!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(76.04166!, 15.0!)
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "PO"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(650.0001!, 22.99999!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(100.0!, 15.0!)
        Me.XrLabel3.Text = "Vendor Ord No."
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(750.0001!, 22.99999!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(133.3333!, 15.0!)
        Me.XrLabel4.Text = "Scheduled Date"
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 100.0!
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(883.3333!, 22.99999!)
        Me.XrLabel5.LockedInUserDesigner = True
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(116.6667!, 15.0!)
        Me.XrLabel5.Text = "Requested By"
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 100.0!
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(77.04167!, 22.99999!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(76.04166!, 15.0!)
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Item No."
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 100.0!
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(153.0833!, 22.99999!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(496.9168!, 15.0!)
        Me.XrLabel2.Text = "Order Description"
        '
        'lblPrjDesc
        '
        Me.lblPrjDesc.Dpi = 100.0!
        Me.lblPrjDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPrjDesc.LocationFloat = New DevExpress.Utils.PointFloat(76.04165!, 0.0!)
        Me.lblPrjDesc.Name = "lblPrjDesc"
        Me.lblPrjDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrjDesc.SizeF = New System.Drawing.SizeF(922.9579!, 20.0!)
        Me.lblPrjDesc.StylePriority.UseFont = False
        Me.lblPrjDesc.Text = "lblPrjDesc"
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 37.99998!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(998.9996!, 2.083336!)
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.rptCydeTroHdr})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 90.62503!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'rptCydeTroHdr
        '
        Me.rptCydeTroHdr.Dpi = 100.0!
        Me.rptCydeTroHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.rptCydeTroHdr.Name = "rptCydeTroHdr"
        Me.rptCydeTroHdr.ReportSource = New Prirolio.rptPrjHdr()
        Me.rptCydeTroHdr.SizeF = New System.Drawing.SizeF(1000.0!, 90.62503!)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo2, Me.XrLabel15, Me.XrPageInfo1})
        Me.PageFooter.Dpi = 100.0!
        Me.PageFooter.HeightF = 17.16671!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Dpi = 100.0!
        Me.XrPageInfo2.Format = "Printed:  {0:M/d/yy h:mm:ss tt}"
        Me.XrPageInfo2.LocationFloat = New DevExpress.Utils.PointFloat(563.5424!, 0.0!)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo2.SizeF = New System.Drawing.SizeF(185.4574!, 15.08333!)
        Me.XrPageInfo2.StylePriority.UseTextAlignment = False
        Me.XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel15
        '
        Me.XrLabel15.Dpi = 100.0!
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(35.41667!, 17.16671!)
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Page"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 100.0!
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(37.5!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(63.58236!, 17.16671!)
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPageHdr, Me.XrLabel6, Me.XrLabel2, Me.XrLabel1, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLine1})
        Me.PageHeader.Dpi = 100.0!
        Me.PageHeader.HeightF = 40.08332!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblPageHdr
        '
        Me.lblPageHdr.Dpi = 100.0!
        Me.lblPageHdr.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPageHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.000007947286!, 0.0!)
        Me.lblPageHdr.Name = "lblPageHdr"
        Me.lblPageHdr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPageHdr.SizeF = New System.Drawing.SizeF(998.9996!, 23.0!)
        Me.lblPageHdr.StylePriority.UseFont = False
        Me.lblPageHdr.StylePriority.UseTextAlignment = False
        Me.lblPageHdr.Text = "Page Header"
        Me.lblPageHdr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'hdrVendor
        '
        Me.hdrVendor.BackColor = System.Drawing.Color.WhiteSmoke
        Me.hdrVendor.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblVendor})
        Me.hdrVendor.Dpi = 100.0!
        Me.hdrVendor.HeightF = 18.0!
        Me.hdrVendor.Name = "hdrVendor"
        Me.hdrVendor.StylePriority.UseBackColor = False
        '
        'lblVendor
        '
        Me.lblVendor.Dpi = 100.0!
        Me.lblVendor.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblVendor.LocationFloat = New DevExpress.Utils.PointFloat(0.000007947286!, 0.0!)
        Me.lblVendor.Name = "lblVendor"
        Me.lblVendor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVendor.SizeF = New System.Drawing.SizeF(998.9995!, 18.0!)
        Me.lblVendor.StylePriority.UseFont = False
        Me.lblVendor.Text = "Vendor" & Global.Microsoft.VisualBasic.ChrW(9)
        '
        'rptOrders
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.hdrPrj, Me.ReportHeader, Me.PageFooter, Me.PageHeader, Me.hdrVendor})
        Me.Landscape = True
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 25.0!, 25.0!)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Version = "15.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblItemNumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOrdDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSchDateTime As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrjMaId As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents hdrPrj As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblReqBy As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrjDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents rptCydeTroHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblPageHdr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents hdrVendor As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblVendor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVendorOrdNum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUm As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblQty As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPO As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
End Class
