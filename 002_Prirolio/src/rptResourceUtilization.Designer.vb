<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptResourceUtilization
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
        Me.rptCydeTroHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.rptPrjHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.lblRptTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghdTrades = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblTrade = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTdeSum3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTdeSum4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghdCostItems = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblResType = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTySum3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTySum4 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.srtPrjPricing = New DevExpress.XtraReports.UI.XRSubreport()
        Me.prjNu = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rptCydeTroHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.rptCydeTroHdr.Name = "rptCydeTroHdr"
        Me.rptCydeTroHdr.SizeF = New System.Drawing.SizeF(750.0!, 70.0!)
        Me.rptPrjHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 72.0!)
        Me.rptPrjHdr.Name = "rptPrjHdr"
        Me.rptPrjHdr.ReportSource = New rptPrjHdr()
        Me.rptPrjHdr.SizeF = New System.Drawing.SizeF(750.0!, 56.0!)
        Me.lblRptTitle.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblRptTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 130.0!)
        Me.lblRptTitle.Name = "lblRptTitle"
        Me.lblRptTitle.SizeF = New System.Drawing.SizeF(750.0!, 22.0!)
        Me.lblRptTitle.StylePriority.UseFont = False
        Me.lblRptTitle.Text = "Resource Utilization"
        Me.lblTrade.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('Trade ', [CmoResLiTde])")})
        Me.lblTrade.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblTrade.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTrade.Name = "lblTrade"
        Me.lblTrade.SizeF = New System.Drawing.SizeF(420.0!, 16.0!)
        Me.lblTrade.StylePriority.UseFont = False
        Me.lblTdeSum3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[TotalManHours]")})
        Me.lblTdeSum3.LocationFloat = New DevExpress.Utils.PointFloat(520.0!, 0.0!)
        Me.lblTdeSum3.Name = "lblTdeSum3"
        Me.lblTdeSum3.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblTdeSum3.Summary = XrSummary1
        Me.lblTdeSum3.TextFormatString = "{0:n2}"
        Me.lblTdeSum3.StylePriority.UseTextAlignment = False
        Me.lblTdeSum3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTdeSum4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[TotalCost]")})
        Me.lblTdeSum4.LocationFloat = New DevExpress.Utils.PointFloat(620.0!, 0.0!)
        Me.lblTdeSum4.Name = "lblTdeSum4"
        Me.lblTdeSum4.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblTdeSum4.Summary = XrSummary2
        Me.lblTdeSum4.TextFormatString = "{0:c0}"
        Me.lblTdeSum4.StylePriority.UseTextAlignment = False
        Me.lblTdeSum4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblResType.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('   Type ', [CmoResLiTy])")})
        Me.lblResType.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblResType.Name = "lblResType"
        Me.lblResType.SizeF = New System.Drawing.SizeF(420.0!, 16.0!)
        Me.lblTySum3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[TotalManHours]")})
        Me.lblTySum3.LocationFloat = New DevExpress.Utils.PointFloat(520.0!, 0.0!)
        Me.lblTySum3.Name = "lblTySum3"
        Me.lblTySum3.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblTySum3.Summary = XrSummary3
        Me.lblTySum3.TextFormatString = "{0:n2}"
        Me.lblTySum3.StylePriority.UseTextAlignment = False
        Me.lblTySum3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTySum4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[TotalCost]")})
        Me.lblTySum4.LocationFloat = New DevExpress.Utils.PointFloat(620.0!, 0.0!)
        Me.lblTySum4.Name = "lblTySum4"
        Me.lblTySum4.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblTySum4.Summary = XrSummary4
        Me.lblTySum4.TextFormatString = "{0:c0}"
        Me.lblTySum4.StylePriority.UseTextAlignment = False
        Me.lblTySum4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl0.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('      ', [CmoResLiCode], ' ', [CmoResLiDe])")})
        Me.lblDtl0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblDtl0.Name = "lblDtl0"
        Me.lblDtl0.SizeF = New System.Drawing.SizeF(360.0!, 16.0!)
        Me.lblDtl1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoResLiUm]")})
        Me.lblDtl1.LocationFloat = New DevExpress.Utils.PointFloat(360.0!, 0.0!)
        Me.lblDtl1.Name = "lblDtl1"
        Me.lblDtl1.SizeF = New System.Drawing.SizeF(60.0!, 16.0!)
        Me.lblDtl1.StylePriority.UseTextAlignment = False
        Me.lblDtl1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[TotalQty]")})
        Me.lblDtl2.LocationFloat = New DevExpress.Utils.PointFloat(420.0!, 0.0!)
        Me.lblDtl2.Name = "lblDtl2"
        Me.lblDtl2.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.lblDtl2.TextFormatString = "{0:n2}"
        Me.lblDtl2.StylePriority.UseTextAlignment = False
        Me.lblDtl2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[TotalManHours]")})
        Me.lblDtl3.LocationFloat = New DevExpress.Utils.PointFloat(520.0!, 0.0!)
        Me.lblDtl3.Name = "lblDtl3"
        Me.lblDtl3.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.lblDtl3.TextFormatString = "{0:n2}"
        Me.lblDtl3.StylePriority.UseTextAlignment = False
        Me.lblDtl3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[TotalCost]")})
        Me.lblDtl4.LocationFloat = New DevExpress.Utils.PointFloat(620.0!, 0.0!)
        Me.lblDtl4.Name = "lblDtl4"
        Me.lblDtl4.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.lblDtl4.TextFormatString = "{0:c0}"
        Me.lblDtl4.StylePriority.UseTextAlignment = False
        Me.lblDtl4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTotCap.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblTotCap.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTotCap.Name = "lblTotCap"
        Me.lblTotCap.SizeF = New System.Drawing.SizeF(420.0!, 16.0!)
        Me.lblTotCap.StylePriority.UseFont = False
        Me.lblTotCap.Text = "Project Total"
        Me.lblTot3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[TotalManHours]")})
        Me.lblTot3.LocationFloat = New DevExpress.Utils.PointFloat(520.0!, 0.0!)
        Me.lblTot3.Name = "lblTot3"
        Me.lblTot3.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblTot3.Summary = XrSummary5
        Me.lblTot3.TextFormatString = "{0:n2}"
        Me.lblTot3.StylePriority.UseTextAlignment = False
        Me.lblTot3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblTot4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[TotalCost]")})
        Me.lblTot4.LocationFloat = New DevExpress.Utils.PointFloat(620.0!, 0.0!)
        Me.lblTot4.Name = "lblTot4"
        Me.lblTot4.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblTot4.Summary = XrSummary6
        Me.lblTot4.TextFormatString = "{0:c0}"
        Me.lblTot4.StylePriority.UseTextAlignment = False
        Me.lblTot4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.rptCydeTroHdr, Me.rptPrjHdr, Me.lblRptTitle})
        Me.ReportHeader.HeightF = 152.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ghdTrades
        '
        Me.ghdTrades.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTrade, Me.lblTdeSum3, Me.lblTdeSum4})
        Me.ghdTrades.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("CmoResLiTde", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghdTrades.Level = 1
        Me.ghdTrades.HeightF = 20.0!
        Me.ghdTrades.Name = "ghdTrades"
        '
        'ghdCostItems
        '
        Me.ghdCostItems.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblResType, Me.lblTySum3, Me.lblTySum4})
        Me.ghdCostItems.DrillDownControl = Me.lblTrade
        Me.ghdCostItems.DrillDownExpanded = False
        Me.ghdCostItems.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("CmoResLiTy", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghdCostItems.Level = 0
        Me.ghdCostItems.HeightF = 18.0!
        Me.ghdCostItems.Name = "ghdCostItems"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDtl0, Me.lblDtl1, Me.lblDtl2, Me.lblDtl3, Me.lblDtl4})
        Me.Detail.DrillDownControl = Me.lblResType
        Me.Detail.DrillDownExpanded = False
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTotCap, Me.lblTot3, Me.lblTot4, Me.srtPrjPricing})
        Me.ReportFooter.HeightF = 62.0!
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
        'rptResourceUtilization
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ghdTrades, Me.ghdCostItems, Me.Detail, Me.ReportFooter})
        Me.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!)
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 25.0!, 25.0!)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.prjNu})
        Me.Version = "23.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents rptCydeTroHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents rptPrjHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents lblRptTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghdTrades As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblTrade As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTdeSum3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTdeSum4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghdCostItems As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblResType As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTySum3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTySum4 As DevExpress.XtraReports.UI.XRLabel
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
    Friend WithEvents srtPrjPricing As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents prjNu As DevExpress.XtraReports.Parameters.Parameter
End Class
