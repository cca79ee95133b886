<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPayItemHours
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
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.rptAlvariaSysHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.rptPrjHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.lblRptTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghdPhase = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblPhase = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhaSum3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhaSum4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghdCostItems = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblTrade = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTdeSum3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTdeSum4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghdResHeaders = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblCap0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblDtl0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblTotCap = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot4 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.lblRptTitle.Text = "Pay Item Hours"
        Me.lblPhase.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('Phase: ', [PrjPhDe])")})
        Me.lblPhase.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPhase.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblPhase.Name = "lblPhase"
        Me.lblPhase.SizeF = New System.Drawing.SizeF(330.0!, 16.0!)
        Me.lblPhase.StylePriority.UseFont = False
        Me.lblPhaSum3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostLabHr]")})
        Me.lblPhaSum3.LocationFloat = New DevExpress.Utils.PointFloat(480.0!, 0.0!)
        Me.lblPhaSum3.Name = "lblPhaSum3"
        Me.lblPhaSum3.SizeF = New System.Drawing.SizeF(135.0!, 16.0!)
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblPhaSum3.Summary = XrSummary1
        Me.lblPhaSum3.TextFormatString = "{0:n2}"
        Me.lblPhaSum3.StylePriority.UseTextAlignment = False
        Me.lblPhaSum3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblPhaSum4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostEqpHr]")})
        Me.lblPhaSum4.LocationFloat = New DevExpress.Utils.PointFloat(615.0!, 0.0!)
        Me.lblPhaSum4.Name = "lblPhaSum4"
        Me.lblPhaSum4.SizeF = New System.Drawing.SizeF(135.0!, 16.0!)
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblPhaSum4.Summary = XrSummary2
        Me.lblPhaSum4.TextFormatString = "{0:n2}"
        Me.lblPhaSum4.StylePriority.UseTextAlignment = False
        Me.lblPhaSum4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTrade.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('   ', [TdeCode], ' ', [TdeDesc])")})
        Me.lblTrade.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblTrade.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTrade.Name = "lblTrade"
        Me.lblTrade.SizeF = New System.Drawing.SizeF(330.0!, 16.0!)
        Me.lblTrade.StylePriority.UseFont = False
        Me.lblTdeSum3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostLabHr]")})
        Me.lblTdeSum3.LocationFloat = New DevExpress.Utils.PointFloat(480.0!, 0.0!)
        Me.lblTdeSum3.Name = "lblTdeSum3"
        Me.lblTdeSum3.SizeF = New System.Drawing.SizeF(135.0!, 16.0!)
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblTdeSum3.Summary = XrSummary3
        Me.lblTdeSum3.TextFormatString = "{0:n2}"
        Me.lblTdeSum3.StylePriority.UseTextAlignment = False
        Me.lblTdeSum3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTdeSum4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostEqpHr]")})
        Me.lblTdeSum4.LocationFloat = New DevExpress.Utils.PointFloat(615.0!, 0.0!)
        Me.lblTdeSum4.Name = "lblTdeSum4"
        Me.lblTdeSum4.SizeF = New System.Drawing.SizeF(135.0!, 16.0!)
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblTdeSum4.Summary = XrSummary4
        Me.lblTdeSum4.TextFormatString = "{0:n2}"
        Me.lblTdeSum4.StylePriority.UseTextAlignment = False
        Me.lblTdeSum4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap0.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblCap0.Name = "lblCap0"
        Me.lblCap0.SizeF = New System.Drawing.SizeF(330.0!, 16.0!)
        Me.lblCap0.StylePriority.UseFont = False
        Me.lblCap0.Text = "Pay Item"
        Me.lblCap1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap1.LocationFloat = New DevExpress.Utils.PointFloat(330.0!, 0.0!)
        Me.lblCap1.Name = "lblCap1"
        Me.lblCap1.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblCap1.StylePriority.UseFont = False
        Me.lblCap1.Text = "Qty"
        Me.lblCap1.StylePriority.UseTextAlignment = False
        Me.lblCap1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap2.LocationFloat = New DevExpress.Utils.PointFloat(420.0!, 0.0!)
        Me.lblCap2.Name = "lblCap2"
        Me.lblCap2.SizeF = New System.Drawing.SizeF(60.0!, 16.0!)
        Me.lblCap2.StylePriority.UseFont = False
        Me.lblCap2.Text = "UM"
        Me.lblCap2.StylePriority.UseTextAlignment = False
        Me.lblCap2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap3.LocationFloat = New DevExpress.Utils.PointFloat(480.0!, 0.0!)
        Me.lblCap3.Name = "lblCap3"
        Me.lblCap3.SizeF = New System.Drawing.SizeF(135.0!, 16.0!)
        Me.lblCap3.StylePriority.UseFont = False
        Me.lblCap3.Text = "Labor Hours"
        Me.lblCap3.StylePriority.UseTextAlignment = False
        Me.lblCap3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCap4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap4.LocationFloat = New DevExpress.Utils.PointFloat(615.0!, 0.0!)
        Me.lblCap4.Name = "lblCap4"
        Me.lblCap4.SizeF = New System.Drawing.SizeF(135.0!, 16.0!)
        Me.lblCap4.StylePriority.UseFont = False
        Me.lblCap4.Text = "Equip. Hours"
        Me.lblCap4.StylePriority.UseTextAlignment = False
        Me.lblCap4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl0.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('      ', [CmoPayNo], ' ', [CmoPayDe])")})
        Me.lblDtl0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblDtl0.Name = "lblDtl0"
        Me.lblDtl0.SizeF = New System.Drawing.SizeF(330.0!, 16.0!)
        Me.lblDtl1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayQt]")})
        Me.lblDtl1.LocationFloat = New DevExpress.Utils.PointFloat(330.0!, 0.0!)
        Me.lblDtl1.Name = "lblDtl1"
        Me.lblDtl1.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblDtl1.TextFormatString = "{0:n2}"
        Me.lblDtl1.StylePriority.UseTextAlignment = False
        Me.lblDtl1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayUm]")})
        Me.lblDtl2.LocationFloat = New DevExpress.Utils.PointFloat(420.0!, 0.0!)
        Me.lblDtl2.Name = "lblDtl2"
        Me.lblDtl2.SizeF = New System.Drawing.SizeF(60.0!, 16.0!)
        Me.lblDtl2.StylePriority.UseTextAlignment = False
        Me.lblDtl2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostLabHr]")})
        Me.lblDtl3.LocationFloat = New DevExpress.Utils.PointFloat(480.0!, 0.0!)
        Me.lblDtl3.Name = "lblDtl3"
        Me.lblDtl3.SizeF = New System.Drawing.SizeF(135.0!, 16.0!)
        Me.lblDtl3.TextFormatString = "{0:n2}"
        Me.lblDtl3.StylePriority.UseTextAlignment = False
        Me.lblDtl3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostEqpHr]")})
        Me.lblDtl4.LocationFloat = New DevExpress.Utils.PointFloat(615.0!, 0.0!)
        Me.lblDtl4.Name = "lblDtl4"
        Me.lblDtl4.SizeF = New System.Drawing.SizeF(135.0!, 16.0!)
        Me.lblDtl4.TextFormatString = "{0:n2}"
        Me.lblDtl4.StylePriority.UseTextAlignment = False
        Me.lblDtl4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTotCap.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblTotCap.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTotCap.Name = "lblTotCap"
        Me.lblTotCap.SizeF = New System.Drawing.SizeF(330.0!, 16.0!)
        Me.lblTotCap.StylePriority.UseFont = False
        Me.lblTotCap.Text = "Project Total"
        Me.lblTot3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostLabHr]")})
        Me.lblTot3.LocationFloat = New DevExpress.Utils.PointFloat(480.0!, 0.0!)
        Me.lblTot3.Name = "lblTot3"
        Me.lblTot3.SizeF = New System.Drawing.SizeF(135.0!, 16.0!)
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblTot3.Summary = XrSummary5
        Me.lblTot3.TextFormatString = "{0:n2}"
        Me.lblTot3.StylePriority.UseTextAlignment = False
        Me.lblTot3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTot4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostEqpHr]")})
        Me.lblTot4.LocationFloat = New DevExpress.Utils.PointFloat(615.0!, 0.0!)
        Me.lblTot4.Name = "lblTot4"
        Me.lblTot4.SizeF = New System.Drawing.SizeF(135.0!, 16.0!)
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblTot4.Summary = XrSummary6
        Me.lblTot4.TextFormatString = "{0:n2}"
        Me.lblTot4.StylePriority.UseTextAlignment = False
        Me.lblTot4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        Me.ghdPhase.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPhase, Me.lblPhaSum3, Me.lblPhaSum4})
        Me.ghdPhase.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("PrjPhSort", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("PrjPhDe", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghdPhase.Level = 2
        Me.ghdPhase.HeightF = 18.0!
        Me.ghdPhase.Name = "ghdPhase"
        '
        'ghdCostItems
        '
        Me.ghdCostItems.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTrade, Me.lblTdeSum3, Me.lblTdeSum4})
        Me.ghdCostItems.DrillDownControl = Me.lblPhase
        Me.ghdCostItems.DrillDownExpanded = False
        Me.ghdCostItems.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("TdeId", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghdCostItems.Level = 1
        Me.ghdCostItems.HeightF = 18.0!
        Me.ghdCostItems.Name = "ghdCostItems"
        '
        'ghdResHeaders
        '
        Me.ghdResHeaders.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCap0, Me.lblCap1, Me.lblCap2, Me.lblCap3, Me.lblCap4})
        Me.ghdResHeaders.DrillDownControl = Me.lblTrade
        Me.ghdResHeaders.DrillDownExpanded = False
        Me.ghdResHeaders.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("TdeId", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghdResHeaders.Level = 0
        Me.ghdResHeaders.HeightF = 18.0!
        Me.ghdResHeaders.Name = "ghdResHeaders"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDtl0, Me.lblDtl1, Me.lblDtl2, Me.lblDtl3, Me.lblDtl4})
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTotCap, Me.lblTot3, Me.lblTot4})
        Me.ReportFooter.HeightF = 20.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'rptPayItemHours
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ghdPhase, Me.ghdCostItems, Me.ghdResHeaders, Me.Detail, Me.ReportFooter})
        Me.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!)
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 25.0!, 25.0!)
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
    Friend WithEvents lblPhaSum3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhaSum4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghdCostItems As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblTrade As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTdeSum3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTdeSum4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghdResHeaders As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblCap0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblDtl0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblTotCap As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTot3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTot4 As DevExpress.XtraReports.UI.XRLabel
End Class
