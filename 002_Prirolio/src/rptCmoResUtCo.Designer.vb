<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptCmoResUtCo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptCmoResUtCo))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblCmoResQtyRem = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOrdItemQtySum = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCmoResUm = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCmoResQtySum = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCmoResLiDe = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCmoResLiId = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.srtAlvariaSysHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblPageHeader = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblFtrDocDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.pbxLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCmoResQtyRem, Me.lblOrdItemQtySum, Me.lblCmoResUm, Me.lblCmoResQtySum, Me.lblCmoResLiDe, Me.lblCmoResLiId})
        Me.Detail.HeightF = 23.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblCmoResQtyRem
        '
        Me.lblCmoResQtyRem.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblCmoResQtyRem.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.lblCmoResQtyRem.Name = "lblCmoResQtyRem"
        Me.lblCmoResQtyRem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCmoResQtyRem.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblCmoResQtyRem.StylePriority.UseFont = False
        Me.lblCmoResQtyRem.StylePriority.UseTextAlignment = False
        Me.lblCmoResQtyRem.Text = "Resource Qty Remaining"
        Me.lblCmoResQtyRem.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblOrdItemQtySum
        '
        Me.lblOrdItemQtySum.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblOrdItemQtySum.LocationFloat = New DevExpress.Utils.PointFloat(549.9999!, 0.0!)
        Me.lblOrdItemQtySum.Name = "lblOrdItemQtySum"
        Me.lblOrdItemQtySum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOrdItemQtySum.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblOrdItemQtySum.StylePriority.UseFont = False
        Me.lblOrdItemQtySum.StylePriority.UseTextAlignment = False
        Me.lblOrdItemQtySum.Text = "Resource Qty Shipped"
        Me.lblOrdItemQtySum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCmoResUm
        '
        Me.lblCmoResUm.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblCmoResUm.LocationFloat = New DevExpress.Utils.PointFloat(518.7499!, 0.0!)
        Me.lblCmoResUm.Name = "lblCmoResUm"
        Me.lblCmoResUm.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCmoResUm.SizeF = New System.Drawing.SizeF(31.25!, 18.0!)
        Me.lblCmoResUm.StylePriority.UseFont = False
        Me.lblCmoResUm.StylePriority.UseTextAlignment = False
        Me.lblCmoResUm.Text = "Resource UM"
        Me.lblCmoResUm.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblCmoResQtySum
        '
        Me.lblCmoResQtySum.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblCmoResQtySum.LocationFloat = New DevExpress.Utils.PointFloat(418.7499!, 0.0!)
        Me.lblCmoResQtySum.Name = "lblCmoResQtySum"
        Me.lblCmoResQtySum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCmoResQtySum.SizeF = New System.Drawing.SizeF(99.99997!, 18.0!)
        Me.lblCmoResQtySum.StylePriority.UseFont = False
        Me.lblCmoResQtySum.StylePriority.UseTextAlignment = False
        Me.lblCmoResQtySum.Text = "Resource Qty"
        Me.lblCmoResQtySum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCmoResLiDe
        '
        Me.lblCmoResLiDe.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblCmoResLiDe.LocationFloat = New DevExpress.Utils.PointFloat(137.5!, 0.0!)
        Me.lblCmoResLiDe.Name = "lblCmoResLiDe"
        Me.lblCmoResLiDe.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCmoResLiDe.SizeF = New System.Drawing.SizeF(281.2499!, 18.0!)
        Me.lblCmoResLiDe.StylePriority.UseFont = False
        Me.lblCmoResLiDe.Text = "Resource Description"
        '
        'lblCmoResLiId
        '
        Me.lblCmoResLiId.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblCmoResLiId.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblCmoResLiId.Name = "lblCmoResLiId"
        Me.lblCmoResLiId.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCmoResLiId.SizeF = New System.Drawing.SizeF(137.5!, 18.0!)
        Me.lblCmoResLiId.StylePriority.UseFont = False
        Me.lblCmoResLiId.Text = "Resource Code"
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 25.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel12
        '
        Me.XrLabel12.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(649.9999!, 30.83334!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Qty Backlog"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(549.9999!, 30.83331!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "Qty Shipped"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 53.83332!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(750.0!, 3.125!)
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(518.7499!, 30.83334!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(31.25!, 23.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "UM"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(418.7499!, 30.83334!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Qty"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(137.4999!, 30.83334!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(281.25!, 23.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "Resource Description" & Global.Microsoft.VisualBasic.ChrW(9)
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 30.83334!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(137.5!, 23.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "Resource Code"
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 25.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.srtAlvariaSysHdr})
        Me.ReportHeader.HeightF = 100.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'srtAlvariaSysHdr
        '
        Me.srtAlvariaSysHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.srtAlvariaSysHdr.Name = "srtAlvariaSysHdr"
        Me.srtAlvariaSysHdr.ReportSource = New Prirolio.rptPrjHdr()
        Me.srtAlvariaSysHdr.SizeF = New System.Drawing.SizeF(750.0!, 100.0!)
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPageHeader, Me.XrLine1, Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.XrLabel5, Me.XrLabel10, Me.XrLabel12})
        Me.PageHeader.HeightF = 56.95832!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblPageHeader
        '
        Me.lblPageHeader.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPageHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblPageHeader.Name = "lblPageHeader"
        Me.lblPageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPageHeader.SizeF = New System.Drawing.SizeF(749.9998!, 30.83331!)
        Me.lblPageHeader.StylePriority.UseFont = False
        Me.lblPageHeader.StylePriority.UseTextAlignment = False
        Me.lblPageHeader.Text = "Resource Description" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.lblPageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFtrDocDesc, Me.XrLabel1, Me.pbxLogo, Me.XrPageInfo2, Me.XrPageInfo1})
        Me.PageFooter.HeightF = 30.00003!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblFtrDocDesc
        '
        Me.lblFtrDocDesc.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblFtrDocDesc.CanGrow = False
        Me.lblFtrDocDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblFtrDocDesc.LocationFloat = New DevExpress.Utils.PointFloat(34.00008!, 0.0!)
        Me.lblFtrDocDesc.Name = "lblFtrDocDesc"
        Me.lblFtrDocDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFtrDocDesc.SizeF = New System.Drawing.SizeF(529.5424!, 15.0!)
        Me.lblFtrDocDesc.StylePriority.UseBorders = False
        Me.lblFtrDocDesc.StylePriority.UseFont = False
        Me.lblFtrDocDesc.StylePriority.UseTextAlignment = False
        Me.lblFtrDocDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(34.00002!, 15.00003!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.NavigateUrl = "www.seiapp.example"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(316.0!, 15.0!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Created by ALVARIA's BidCRM"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'pbxLogo
        '
        Me.pbxLogo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.pbxLogo.Image = CType(resources.GetObject("pbxLogo.Image"), System.Drawing.Image)
        Me.pbxLogo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.pbxLogo.Name = "pbxLogo"
        Me.pbxLogo.NavigateUrl = "www.seiapp.example"
        Me.pbxLogo.SizeF = New System.Drawing.SizeF(34.0!, 30.0!)
        Me.pbxLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.pbxLogo.StylePriority.UseBorders = False
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Format = "Created:  {0:M/d/yy h:mm:ss tt}"
        Me.XrPageInfo2.LocationFloat = New DevExpress.Utils.PointFloat(563.5425!, 0.0!)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo2.SizeF = New System.Drawing.SizeF(185.46!, 15.0!)
        Me.XrPageInfo2.StylePriority.UseTextAlignment = False
        Me.XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Format = "Page {0} of {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(662.5027!, 15.00003!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(86.5!, 15.0!)
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'rptCmoResUtCo
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.PageFooter})
        Me.DefaultPrinterSettingsUsing.UseLandscape = True
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 25.0!, 25.0!)
        Me.Version = "14.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblCmoResUm As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCmoResQtySum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCmoResLiDe As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCmoResLiId As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblOrdItemQtySum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCmoResQtyRem As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents srtAlvariaSysHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblPageHeader As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblFtrDocDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents pbxLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
End Class
