<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptCorPayItems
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblPayClient = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPayUnit = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPayUm = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPayTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPayQty = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPayDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPayNumber = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.hdrPhase = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblPhaseDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.gftPhase = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblPhaseDescTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhaseTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblPrjTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPricingTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPayClient, Me.lblPayUnit, Me.lblPayUm, Me.lblPayTotal, Me.lblPayQty, Me.lblPayDesc, Me.lblPayNumber})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 17.76315!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblPayClient
        '
        Me.lblPayClient.Dpi = 100.0!
        Me.lblPayClient.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayClient.LocationFloat = New DevExpress.Utils.PointFloat(74.54211!, 0.0!)
        Me.lblPayClient.Name = "lblPayClient"
        Me.lblPayClient.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayClient.SizeF = New System.Drawing.SizeF(74.16668!, 16.75!)
        Me.lblPayClient.StylePriority.UseFont = False
        Me.lblPayClient.StylePriority.UseTextAlignment = False
        Me.lblPayClient.Text = "lblPayItemNu"
        Me.lblPayClient.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPayUnit
        '
        Me.lblPayUnit.Dpi = 100.0!
        Me.lblPayUnit.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayUnit.LocationFloat = New DevExpress.Utils.PointFloat(558.3336!, 0.0!)
        Me.lblPayUnit.Name = "lblPayUnit"
        Me.lblPayUnit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayUnit.SizeF = New System.Drawing.SizeF(85.33307!, 16.75!)
        Me.lblPayUnit.StylePriority.UseFont = False
        Me.lblPayUnit.StylePriority.UseTextAlignment = False
        Me.lblPayUnit.Text = "lblPayUnit"
        Me.lblPayUnit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPayUm
        '
        Me.lblPayUm.Dpi = 100.0!
        Me.lblPayUm.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayUm.LocationFloat = New DevExpress.Utils.PointFloat(513.9997!, 0.0!)
        Me.lblPayUm.Name = "lblPayUm"
        Me.lblPayUm.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayUm.SizeF = New System.Drawing.SizeF(44.3338!, 16.75!)
        Me.lblPayUm.StylePriority.UseFont = False
        Me.lblPayUm.StylePriority.UseTextAlignment = False
        Me.lblPayUm.Text = "lblPayUm"
        Me.lblPayUm.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPayTotal
        '
        Me.lblPayTotal.Dpi = 100.0!
        Me.lblPayTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayTotal.LocationFloat = New DevExpress.Utils.PointFloat(643.6666!, 0.0!)
        Me.lblPayTotal.Name = "lblPayTotal"
        Me.lblPayTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayTotal.SizeF = New System.Drawing.SizeF(101.0418!, 16.75!)
        Me.lblPayTotal.StylePriority.UseFont = False
        Me.lblPayTotal.StylePriority.UseTextAlignment = False
        Me.lblPayTotal.Text = "lblPayTotal"
        Me.lblPayTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPayQty
        '
        Me.lblPayQty.Dpi = 100.0!
        Me.lblPayQty.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayQty.LocationFloat = New DevExpress.Utils.PointFloat(448.9583!, 0.0!)
        Me.lblPayQty.Name = "lblPayQty"
        Me.lblPayQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayQty.SizeF = New System.Drawing.SizeF(64.5834!, 16.75!)
        Me.lblPayQty.StylePriority.UseFont = False
        Me.lblPayQty.StylePriority.UseTextAlignment = False
        Me.lblPayQty.Text = "lblPayQty"
        Me.lblPayQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPayDesc
        '
        Me.lblPayDesc.Dpi = 100.0!
        Me.lblPayDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayDesc.LocationFloat = New DevExpress.Utils.PointFloat(148.7088!, 0.0!)
        Me.lblPayDesc.Name = "lblPayDesc"
        Me.lblPayDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayDesc.SizeF = New System.Drawing.SizeF(300.2494!, 16.75!)
        Me.lblPayDesc.StylePriority.UseFont = False
        Me.lblPayDesc.StylePriority.UseTextAlignment = False
        Me.lblPayDesc.Text = "lblCmoPayDesc"
        Me.lblPayDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblPayNumber
        '
        Me.lblPayNumber.Dpi = 100.0!
        Me.lblPayNumber.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayNumber.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblPayNumber.Name = "lblPayNumber"
        Me.lblPayNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayNumber.SizeF = New System.Drawing.SizeF(74.54211!, 16.75!)
        Me.lblPayNumber.StylePriority.UseFont = False
        Me.lblPayNumber.StylePriority.UseTextAlignment = False
        Me.lblPayNumber.Text = "lblPayItemNu"
        Me.lblPayNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 9.429798!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrPhase
        '
        Me.hdrPhase.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPhaseDesc})
        Me.hdrPhase.Dpi = 100.0!
        Me.hdrPhase.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("PrjPhDe", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.hdrPhase.HeightF = 20.99989!
        Me.hdrPhase.Name = "hdrPhase"
        Me.hdrPhase.Visible = False
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 100.0!
        Me.XrLabel6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(74.54211!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(74.16668!, 16.75!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Trade Code"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 100.0!
        Me.XrLabel5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(558.3334!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(85.33313!, 16.75!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Unit Price"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 16.74999!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(744.7082!, 2.083336!)
        '
        'lblPhaseDesc
        '
        Me.lblPhaseDesc.BackColor = System.Drawing.Color.Gainsboro
        Me.lblPhaseDesc.Dpi = 100.0!
        Me.lblPhaseDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPhaseDesc.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblPhaseDesc.Name = "lblPhaseDesc"
        Me.lblPhaseDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPhaseDesc.SizeF = New System.Drawing.SizeF(750.0!, 20.99989!)
        Me.lblPhaseDesc.StylePriority.UseBackColor = False
        Me.lblPhaseDesc.StylePriority.UseFont = False
        Me.lblPhaseDesc.Text = "lblPhaseDesc"
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 100.0!
        Me.XrLabel2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(448.9583!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(64.5834!, 16.75!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Qty"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(643.6667!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(101.0418!, 16.75!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Total"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(513.5416!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(44.79172!, 16.75!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "UM"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 100.0!
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(74.54211!, 16.75!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Pay Item"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel11
        '
        Me.XrLabel11.Dpi = 100.0!
        Me.XrLabel11.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(148.7088!, 0.0!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(300.2494!, 16.75!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "Description"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'gftPhase
        '
        Me.gftPhase.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.lblPhaseDescTotal, Me.lblPhaseTotal})
        Me.gftPhase.Dpi = 100.0!
        Me.gftPhase.HeightF = 25.43859!
        Me.gftPhase.Name = "gftPhase"
        Me.gftPhase.Visible = False
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LineWidth = 2.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(744.7082!, 2.083336!)
        '
        'lblPhaseDescTotal
        '
        Me.lblPhaseDescTotal.Dpi = 100.0!
        Me.lblPhaseDescTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPhaseDescTotal.LocationFloat = New DevExpress.Utils.PointFloat(112.4998!, 2.083333!)
        Me.lblPhaseDescTotal.Name = "lblPhaseDescTotal"
        Me.lblPhaseDescTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPhaseDescTotal.SizeF = New System.Drawing.SizeF(531.1665!, 20.99989!)
        Me.lblPhaseDescTotal.StylePriority.UseFont = False
        Me.lblPhaseDescTotal.StylePriority.UseTextAlignment = False
        Me.lblPhaseDescTotal.Text = "[PrjPhDe] Total"
        Me.lblPhaseDescTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPhaseTotal
        '
        Me.lblPhaseTotal.Dpi = 100.0!
        Me.lblPhaseTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPhaseTotal.LocationFloat = New DevExpress.Utils.PointFloat(643.6663!, 2.083344!)
        Me.lblPhaseTotal.Name = "lblPhaseTotal"
        Me.lblPhaseTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPhaseTotal.SizeF = New System.Drawing.SizeF(101.0419!, 20.99989!)
        Me.lblPhaseTotal.StylePriority.UseFont = False
        Me.lblPhaseTotal.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:c}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblPhaseTotal.Summary = XrSummary1
        Me.lblPhaseTotal.Text = "lblPhaseTotal"
        Me.lblPhaseTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPrjTotal, Me.lblPricingTotal, Me.XrLine3})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 30.99989!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblPrjTotal
        '
        Me.lblPrjTotal.Dpi = 100.0!
        Me.lblPrjTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPrjTotal.LocationFloat = New DevExpress.Utils.PointFloat(643.6669!, 3.0!)
        Me.lblPrjTotal.Name = "lblPrjTotal"
        Me.lblPrjTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrjTotal.SizeF = New System.Drawing.SizeF(101.0416!, 20.99989!)
        Me.lblPrjTotal.StylePriority.UseFont = False
        Me.lblPrjTotal.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:c}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblPrjTotal.Summary = XrSummary2
        Me.lblPrjTotal.Text = "lblPrjTotal"
        Me.lblPrjTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPricingTotal
        '
        Me.lblPricingTotal.Dpi = 100.0!
        Me.lblPricingTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPricingTotal.LocationFloat = New DevExpress.Utils.PointFloat(112.5!, 3.0!)
        Me.lblPricingTotal.Name = "lblPricingTotal"
        Me.lblPricingTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPricingTotal.SizeF = New System.Drawing.SizeF(531.1665!, 20.99989!)
        Me.lblPricingTotal.StylePriority.UseFont = False
        Me.lblPricingTotal.StylePriority.UseTextAlignment = False
        Me.lblPricingTotal.Text = "WO Total"
        Me.lblPricingTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLine3
        '
        Me.XrLine3.Dpi = 100.0!
        Me.XrLine3.LineWidth = 3.0!
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(744.7082!, 3.0!)
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine2, Me.XrLabel1, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel11, Me.XrLabel5, Me.XrLabel6})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 18.83332!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'rptCorPayItems
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.hdrPhase, Me.gftPhase, Me.ReportFooter, Me.ReportHeader})
        Me.Margins = New DevExpress.Drawing.DXMargins(47.0!, 53.0!, 0.0!, 9.0!)
        Me.Version = "15.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents hdrPhase As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents gftPhase As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblPhaseDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPayUnit As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPayUm As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPayTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPayQty As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPayDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPayNumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblPhaseDescTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhaseTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrjTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPricingTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblPayClient As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
End Class
