<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPayItemLMESO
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
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary18 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary19 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary20 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary21 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.rptAlvariaSysHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.rptPrjHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.lblRptTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghdPhase = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblPhase = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhaSum1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhaSum2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhaSum3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhaSum4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhaSum5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhaSum6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhaSum7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghdCostItems = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblTrade = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTdeSum1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTdeSum2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTdeSum3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTdeSum4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTdeSum5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTdeSum6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTdeSum7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghdResHeaders = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblCap0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblDtl0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblTotCap = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.srtPrjPricing = New DevExpress.XtraReports.UI.XRSubreport()
        Me.prjNu = New DevExpress.XtraReports.Parameters.Parameter()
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
        Me.lblRptTitle.Text = "Pay Item Cost Breakdown (LMESO)"
        Me.lblPhase.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('Phase: ', [PrjPhDe])")})
        Me.lblPhase.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPhase.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblPhase.Name = "lblPhase"
        Me.lblPhase.SizeF = New System.Drawing.SizeF(280.0!, 16.0!)
        Me.lblPhase.StylePriority.UseFont = False
        Me.lblPhaSum1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostLabHr]")})
        Me.lblPhaSum1.LocationFloat = New DevExpress.Utils.PointFloat(280.0!, 0.0!)
        Me.lblPhaSum1.Name = "lblPhaSum1"
        Me.lblPhaSum1.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblPhaSum1.Summary = XrSummary1
        Me.lblPhaSum1.TextFormatString = "{0:n0}"
        Me.lblPhaSum1.StylePriority.UseTextAlignment = False
        Me.lblPhaSum1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblPhaSum2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostLab]")})
        Me.lblPhaSum2.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 0.0!)
        Me.lblPhaSum2.Name = "lblPhaSum2"
        Me.lblPhaSum2.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblPhaSum2.Summary = XrSummary2
        Me.lblPhaSum2.TextFormatString = "{0:c0}"
        Me.lblPhaSum2.StylePriority.UseTextAlignment = False
        Me.lblPhaSum2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblPhaSum3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostMat]")})
        Me.lblPhaSum3.LocationFloat = New DevExpress.Utils.PointFloat(470.0!, 0.0!)
        Me.lblPhaSum3.Name = "lblPhaSum3"
        Me.lblPhaSum3.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblPhaSum3.Summary = XrSummary3
        Me.lblPhaSum3.TextFormatString = "{0:c0}"
        Me.lblPhaSum3.StylePriority.UseTextAlignment = False
        Me.lblPhaSum3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblPhaSum4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostEqp]")})
        Me.lblPhaSum4.LocationFloat = New DevExpress.Utils.PointFloat(570.0!, 0.0!)
        Me.lblPhaSum4.Name = "lblPhaSum4"
        Me.lblPhaSum4.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblPhaSum4.Summary = XrSummary4
        Me.lblPhaSum4.TextFormatString = "{0:c0}"
        Me.lblPhaSum4.StylePriority.UseTextAlignment = False
        Me.lblPhaSum4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblPhaSum5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostSub]")})
        Me.lblPhaSum5.LocationFloat = New DevExpress.Utils.PointFloat(670.0!, 0.0!)
        Me.lblPhaSum5.Name = "lblPhaSum5"
        Me.lblPhaSum5.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblPhaSum5.Summary = XrSummary5
        Me.lblPhaSum5.TextFormatString = "{0:c0}"
        Me.lblPhaSum5.StylePriority.UseTextAlignment = False
        Me.lblPhaSum5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblPhaSum6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostOth]")})
        Me.lblPhaSum6.LocationFloat = New DevExpress.Utils.PointFloat(770.0!, 0.0!)
        Me.lblPhaSum6.Name = "lblPhaSum6"
        Me.lblPhaSum6.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblPhaSum6.Summary = XrSummary6
        Me.lblPhaSum6.TextFormatString = "{0:c0}"
        Me.lblPhaSum6.StylePriority.UseTextAlignment = False
        Me.lblPhaSum6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblPhaSum7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostTot]")})
        Me.lblPhaSum7.LocationFloat = New DevExpress.Utils.PointFloat(870.0!, 0.0!)
        Me.lblPhaSum7.Name = "lblPhaSum7"
        Me.lblPhaSum7.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblPhaSum7.Summary = XrSummary7
        Me.lblPhaSum7.TextFormatString = "{0:c0}"
        Me.lblPhaSum7.StylePriority.UseTextAlignment = False
        Me.lblPhaSum7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTrade.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('   ', [TdeCode], ' ', [TdeDesc])")})
        Me.lblTrade.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblTrade.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTrade.Name = "lblTrade"
        Me.lblTrade.SizeF = New System.Drawing.SizeF(280.0!, 16.0!)
        Me.lblTrade.StylePriority.UseFont = False
        Me.lblTdeSum1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostLabHr]")})
        Me.lblTdeSum1.LocationFloat = New DevExpress.Utils.PointFloat(280.0!, 0.0!)
        Me.lblTdeSum1.Name = "lblTdeSum1"
        Me.lblTdeSum1.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblTdeSum1.Summary = XrSummary8
        Me.lblTdeSum1.TextFormatString = "{0:n0}"
        Me.lblTdeSum1.StylePriority.UseTextAlignment = False
        Me.lblTdeSum1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTdeSum2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostLab]")})
        Me.lblTdeSum2.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 0.0!)
        Me.lblTdeSum2.Name = "lblTdeSum2"
        Me.lblTdeSum2.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblTdeSum2.Summary = XrSummary9
        Me.lblTdeSum2.TextFormatString = "{0:c0}"
        Me.lblTdeSum2.StylePriority.UseTextAlignment = False
        Me.lblTdeSum2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTdeSum3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostMat]")})
        Me.lblTdeSum3.LocationFloat = New DevExpress.Utils.PointFloat(470.0!, 0.0!)
        Me.lblTdeSum3.Name = "lblTdeSum3"
        Me.lblTdeSum3.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblTdeSum3.Summary = XrSummary10
        Me.lblTdeSum3.TextFormatString = "{0:c0}"
        Me.lblTdeSum3.StylePriority.UseTextAlignment = False
        Me.lblTdeSum3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTdeSum4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostEqp]")})
        Me.lblTdeSum4.LocationFloat = New DevExpress.Utils.PointFloat(570.0!, 0.0!)
        Me.lblTdeSum4.Name = "lblTdeSum4"
        Me.lblTdeSum4.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblTdeSum4.Summary = XrSummary11
        Me.lblTdeSum4.TextFormatString = "{0:c0}"
        Me.lblTdeSum4.StylePriority.UseTextAlignment = False
        Me.lblTdeSum4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTdeSum5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostSub]")})
        Me.lblTdeSum5.LocationFloat = New DevExpress.Utils.PointFloat(670.0!, 0.0!)
        Me.lblTdeSum5.Name = "lblTdeSum5"
        Me.lblTdeSum5.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblTdeSum5.Summary = XrSummary12
        Me.lblTdeSum5.TextFormatString = "{0:c0}"
        Me.lblTdeSum5.StylePriority.UseTextAlignment = False
        Me.lblTdeSum5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTdeSum6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostOth]")})
        Me.lblTdeSum6.LocationFloat = New DevExpress.Utils.PointFloat(770.0!, 0.0!)
        Me.lblTdeSum6.Name = "lblTdeSum6"
        Me.lblTdeSum6.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblTdeSum6.Summary = XrSummary13
        Me.lblTdeSum6.TextFormatString = "{0:c0}"
        Me.lblTdeSum6.StylePriority.UseTextAlignment = False
        Me.lblTdeSum6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTdeSum7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostTot]")})
        Me.lblTdeSum7.LocationFloat = New DevExpress.Utils.PointFloat(870.0!, 0.0!)
        Me.lblTdeSum7.Name = "lblTdeSum7"
        Me.lblTdeSum7.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblTdeSum7.Summary = XrSummary14
        Me.lblTdeSum7.TextFormatString = "{0:c0}"
        Me.lblTdeSum7.StylePriority.UseTextAlignment = False
        Me.lblTdeSum7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap0.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblCap0.Name = "lblCap0"
        Me.lblCap0.SizeF = New System.Drawing.SizeF(280.0!, 16.0!)
        Me.lblCap0.StylePriority.UseFont = False
        Me.lblCap0.Text = "Pay Item"
        Me.lblCap1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap1.LocationFloat = New DevExpress.Utils.PointFloat(280.0!, 0.0!)
        Me.lblCap1.Name = "lblCap1"
        Me.lblCap1.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblCap1.StylePriority.UseFont = False
        Me.lblCap1.Text = "Labor Hrs"
        Me.lblCap1.StylePriority.UseTextAlignment = False
        Me.lblCap1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap2.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 0.0!)
        Me.lblCap2.Name = "lblCap2"
        Me.lblCap2.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.lblCap2.StylePriority.UseFont = False
        Me.lblCap2.Text = "Labor"
        Me.lblCap2.StylePriority.UseTextAlignment = False
        Me.lblCap2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap3.LocationFloat = New DevExpress.Utils.PointFloat(470.0!, 0.0!)
        Me.lblCap3.Name = "lblCap3"
        Me.lblCap3.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.lblCap3.StylePriority.UseFont = False
        Me.lblCap3.Text = "Material"
        Me.lblCap3.StylePriority.UseTextAlignment = False
        Me.lblCap3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap4.LocationFloat = New DevExpress.Utils.PointFloat(570.0!, 0.0!)
        Me.lblCap4.Name = "lblCap4"
        Me.lblCap4.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.lblCap4.StylePriority.UseFont = False
        Me.lblCap4.Text = "Equipment"
        Me.lblCap4.StylePriority.UseTextAlignment = False
        Me.lblCap4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap5.LocationFloat = New DevExpress.Utils.PointFloat(670.0!, 0.0!)
        Me.lblCap5.Name = "lblCap5"
        Me.lblCap5.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.lblCap5.StylePriority.UseFont = False
        Me.lblCap5.Text = "Sub"
        Me.lblCap5.StylePriority.UseTextAlignment = False
        Me.lblCap5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap6.LocationFloat = New DevExpress.Utils.PointFloat(770.0!, 0.0!)
        Me.lblCap6.Name = "lblCap6"
        Me.lblCap6.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.lblCap6.StylePriority.UseFont = False
        Me.lblCap6.Text = "Other"
        Me.lblCap6.StylePriority.UseTextAlignment = False
        Me.lblCap6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap7.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap7.LocationFloat = New DevExpress.Utils.PointFloat(870.0!, 0.0!)
        Me.lblCap7.Name = "lblCap7"
        Me.lblCap7.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.lblCap7.StylePriority.UseFont = False
        Me.lblCap7.Text = "Total"
        Me.lblCap7.StylePriority.UseTextAlignment = False
        Me.lblCap7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl0.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('      ', [CmoPayNo], ' ', [CmoPayDe])")})
        Me.lblDtl0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblDtl0.Name = "lblDtl0"
        Me.lblDtl0.SizeF = New System.Drawing.SizeF(280.0!, 16.0!)
        Me.lblDtl1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostLabHr]")})
        Me.lblDtl1.LocationFloat = New DevExpress.Utils.PointFloat(280.0!, 0.0!)
        Me.lblDtl1.Name = "lblDtl1"
        Me.lblDtl1.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblDtl1.TextFormatString = "{0:n0}"
        Me.lblDtl1.StylePriority.UseTextAlignment = False
        Me.lblDtl1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostLab]")})
        Me.lblDtl2.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 0.0!)
        Me.lblDtl2.Name = "lblDtl2"
        Me.lblDtl2.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.lblDtl2.TextFormatString = "{0:c0}"
        Me.lblDtl2.StylePriority.UseTextAlignment = False
        Me.lblDtl2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostMat]")})
        Me.lblDtl3.LocationFloat = New DevExpress.Utils.PointFloat(470.0!, 0.0!)
        Me.lblDtl3.Name = "lblDtl3"
        Me.lblDtl3.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.lblDtl3.TextFormatString = "{0:c0}"
        Me.lblDtl3.StylePriority.UseTextAlignment = False
        Me.lblDtl3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostEqp]")})
        Me.lblDtl4.LocationFloat = New DevExpress.Utils.PointFloat(570.0!, 0.0!)
        Me.lblDtl4.Name = "lblDtl4"
        Me.lblDtl4.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.lblDtl4.TextFormatString = "{0:c0}"
        Me.lblDtl4.StylePriority.UseTextAlignment = False
        Me.lblDtl4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostSub]")})
        Me.lblDtl5.LocationFloat = New DevExpress.Utils.PointFloat(670.0!, 0.0!)
        Me.lblDtl5.Name = "lblDtl5"
        Me.lblDtl5.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.lblDtl5.TextFormatString = "{0:c0}"
        Me.lblDtl5.StylePriority.UseTextAlignment = False
        Me.lblDtl5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostOth]")})
        Me.lblDtl6.LocationFloat = New DevExpress.Utils.PointFloat(770.0!, 0.0!)
        Me.lblDtl6.Name = "lblDtl6"
        Me.lblDtl6.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.lblDtl6.TextFormatString = "{0:c0}"
        Me.lblDtl6.StylePriority.UseTextAlignment = False
        Me.lblDtl6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostTot]")})
        Me.lblDtl7.LocationFloat = New DevExpress.Utils.PointFloat(870.0!, 0.0!)
        Me.lblDtl7.Name = "lblDtl7"
        Me.lblDtl7.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.lblDtl7.TextFormatString = "{0:c0}"
        Me.lblDtl7.StylePriority.UseTextAlignment = False
        Me.lblDtl7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTotCap.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblTotCap.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTotCap.Name = "lblTotCap"
        Me.lblTotCap.SizeF = New System.Drawing.SizeF(280.0!, 16.0!)
        Me.lblTotCap.StylePriority.UseFont = False
        Me.lblTotCap.Text = "Project Total"
        Me.lblTot1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostLabHr]")})
        Me.lblTot1.LocationFloat = New DevExpress.Utils.PointFloat(280.0!, 0.0!)
        Me.lblTot1.Name = "lblTot1"
        Me.lblTot1.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblTot1.Summary = XrSummary15
        Me.lblTot1.TextFormatString = "{0:n0}"
        Me.lblTot1.StylePriority.UseTextAlignment = False
        Me.lblTot1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTot2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostLab]")})
        Me.lblTot2.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 0.0!)
        Me.lblTot2.Name = "lblTot2"
        Me.lblTot2.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblTot2.Summary = XrSummary16
        Me.lblTot2.TextFormatString = "{0:c0}"
        Me.lblTot2.StylePriority.UseTextAlignment = False
        Me.lblTot2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTot3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostMat]")})
        Me.lblTot3.LocationFloat = New DevExpress.Utils.PointFloat(470.0!, 0.0!)
        Me.lblTot3.Name = "lblTot3"
        Me.lblTot3.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblTot3.Summary = XrSummary17
        Me.lblTot3.TextFormatString = "{0:c0}"
        Me.lblTot3.StylePriority.UseTextAlignment = False
        Me.lblTot3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTot4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostEqp]")})
        Me.lblTot4.LocationFloat = New DevExpress.Utils.PointFloat(570.0!, 0.0!)
        Me.lblTot4.Name = "lblTot4"
        Me.lblTot4.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblTot4.Summary = XrSummary18
        Me.lblTot4.TextFormatString = "{0:c0}"
        Me.lblTot4.StylePriority.UseTextAlignment = False
        Me.lblTot4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTot5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostSub]")})
        Me.lblTot5.LocationFloat = New DevExpress.Utils.PointFloat(670.0!, 0.0!)
        Me.lblTot5.Name = "lblTot5"
        Me.lblTot5.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblTot5.Summary = XrSummary19
        Me.lblTot5.TextFormatString = "{0:c0}"
        Me.lblTot5.StylePriority.UseTextAlignment = False
        Me.lblTot5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTot6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostOth]")})
        Me.lblTot6.LocationFloat = New DevExpress.Utils.PointFloat(770.0!, 0.0!)
        Me.lblTot6.Name = "lblTot6"
        Me.lblTot6.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblTot6.Summary = XrSummary20
        Me.lblTot6.TextFormatString = "{0:c0}"
        Me.lblTot6.StylePriority.UseTextAlignment = False
        Me.lblTot6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTot7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostTot]")})
        Me.lblTot7.LocationFloat = New DevExpress.Utils.PointFloat(870.0!, 0.0!)
        Me.lblTot7.Name = "lblTot7"
        Me.lblTot7.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        XrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblTot7.Summary = XrSummary21
        Me.lblTot7.TextFormatString = "{0:c0}"
        Me.lblTot7.StylePriority.UseTextAlignment = False
        Me.lblTot7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.srtPrjPricing.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.0!)
        Me.srtPrjPricing.Name = "srtPrjPricing"
        Me.srtPrjPricing.ReportSource = New rptPrjPricing()
        Me.srtPrjPricing.SizeF = New System.Drawing.SizeF(750.0!, 40.0!)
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.rptAlvariaSysHdr, Me.rptPrjHdr, Me.lblRptTitle})
        Me.ReportHeader.HeightF = 152.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ghdPhase
        '
        Me.ghdPhase.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPhase, Me.lblPhaSum1, Me.lblPhaSum2, Me.lblPhaSum3, Me.lblPhaSum4, Me.lblPhaSum5, Me.lblPhaSum6, Me.lblPhaSum7})
        Me.ghdPhase.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("PrjPhSort", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("PrjPhDe", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghdPhase.Level = 2
        Me.ghdPhase.HeightF = 18.0!
        Me.ghdPhase.Name = "ghdPhase"
        '
        'ghdCostItems
        '
        Me.ghdCostItems.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTrade, Me.lblTdeSum1, Me.lblTdeSum2, Me.lblTdeSum3, Me.lblTdeSum4, Me.lblTdeSum5, Me.lblTdeSum6, Me.lblTdeSum7})
        Me.ghdCostItems.DrillDownControl = Me.lblPhase
        Me.ghdCostItems.DrillDownExpanded = False
        Me.ghdCostItems.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("TdeId", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghdCostItems.Level = 1
        Me.ghdCostItems.HeightF = 18.0!
        Me.ghdCostItems.Name = "ghdCostItems"
        '
        'ghdResHeaders
        '
        Me.ghdResHeaders.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCap0, Me.lblCap1, Me.lblCap2, Me.lblCap3, Me.lblCap4, Me.lblCap5, Me.lblCap6, Me.lblCap7})
        Me.ghdResHeaders.DrillDownControl = Me.lblTrade
        Me.ghdResHeaders.DrillDownExpanded = False
        Me.ghdResHeaders.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("TdeId", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghdResHeaders.Level = 0
        Me.ghdResHeaders.HeightF = 18.0!
        Me.ghdResHeaders.Name = "ghdResHeaders"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDtl0, Me.lblDtl1, Me.lblDtl2, Me.lblDtl3, Me.lblDtl4, Me.lblDtl5, Me.lblDtl6, Me.lblDtl7})
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTotCap, Me.lblTot1, Me.lblTot2, Me.lblTot3, Me.lblTot4, Me.lblTot5, Me.lblTot6, Me.lblTot7, Me.srtPrjPricing})
        Me.ReportFooter.HeightF = 60.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'prjNu
        '
        Me.prjNu.Description = "Project"
        Me.prjNu.Name = "prjNu"
        Me.prjNu.Type = GetType(Integer)
        Me.prjNu.ValueInfo = "0"
        Me.prjNu.Visible = False
        '
        'rptPayItemLMESO
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ghdPhase, Me.ghdCostItems, Me.ghdResHeaders, Me.Detail, Me.ReportFooter})
        Me.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!)
        Me.Landscape = True
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 25.0!, 25.0!)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.prjNu})
        Me.Version = "23.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents rptAlvariaSysHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents rptPrjHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents lblRptTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghdPhase As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblPhase As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhaSum1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhaSum2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhaSum3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhaSum4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhaSum5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhaSum6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhaSum7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghdCostItems As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblTrade As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTdeSum1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTdeSum2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTdeSum3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTdeSum4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTdeSum5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTdeSum6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTdeSum7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghdResHeaders As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblCap0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblDtl0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblTotCap As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTot1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTot2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTot3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTot4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTot5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTot6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTot7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents srtPrjPricing As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents prjNu As DevExpress.XtraReports.Parameters.Parameter
End Class
