<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptPrjMhBudget
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the ReportDesigner
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the ReportDesigner
    'It can be modified using the ReportDesigner.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.bndPayItems = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblMhperPayQt = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblPayMH = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPayUm = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPayQty = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPayNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPayDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPayCode = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.bndPayItemHdr = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.rptCydeTroHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.rptPrjHdr = New DevExpress.XtraReports.UI.XRSubreport()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'bndPayItems
        '
        Me.bndPayItems.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMhperPayQt, Me.XrLine2, Me.lblPayMH, Me.lblPayUm, Me.lblPayQty, Me.lblPayNo, Me.lblPayDesc, Me.lblPayCode})
        Me.bndPayItems.HeightF = 25.00002!
        Me.bndPayItems.Name = "bndPayItems"
        Me.bndPayItems.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bndPayItems.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblMhperPayQt
        '
        Me.lblMhperPayQt.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCostLabHr] / [CmoPayQt]")})
        Me.lblMhperPayQt.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblMhperPayQt.LocationFloat = New DevExpress.Utils.PointFloat(602.0833!, 0.0!)
        Me.lblMhperPayQt.Name = "lblMhperPayQt"
        Me.lblMhperPayQt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMhperPayQt.SizeF = New System.Drawing.SizeF(147.9167!, 22.91667!)
        Me.lblMhperPayQt.StylePriority.UseFont = False
        Me.lblMhperPayQt.StylePriority.UseTextAlignment = False
        Me.lblMhperPayQt.Text = "MH per Qty"
        Me.lblMhperPayQt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.lblMhperPayQt.TextFormatString = "{0:n4}"
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 22.91667!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(750.0!, 2.083333!)
        '
        'lblPayMH
        '
        Me.lblPayMH.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayMH.LocationFloat = New DevExpress.Utils.PointFloat(502.0833!, 0.0!)
        Me.lblPayMH.Name = "lblPayMH"
        Me.lblPayMH.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayMH.SizeF = New System.Drawing.SizeF(99.99997!, 22.91667!)
        Me.lblPayMH.StylePriority.UseFont = False
        Me.lblPayMH.StylePriority.UseTextAlignment = False
        Me.lblPayMH.Text = "[CmoPayCostLabHr]"
        Me.lblPayMH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'lblPayUm
        '
        Me.lblPayUm.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayUm.LocationFloat = New DevExpress.Utils.PointFloat(476.0417!, 0.0!)
        Me.lblPayUm.Name = "lblPayUm"
        Me.lblPayUm.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayUm.SizeF = New System.Drawing.SizeF(26.04169!, 22.91667!)
        Me.lblPayUm.StylePriority.UseFont = False
        Me.lblPayUm.StylePriority.UseTextAlignment = False
        Me.lblPayUm.Text = "[CmoPayUm]"
        Me.lblPayUm.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'lblPayQty
        '
        Me.lblPayQty.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayQty.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 0.0!)
        Me.lblPayQty.Name = "lblPayQty"
        Me.lblPayQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayQty.SizeF = New System.Drawing.SizeF(76.04166!, 22.91667!)
        Me.lblPayQty.StylePriority.UseFont = False
        Me.lblPayQty.StylePriority.UseTextAlignment = False
        Me.lblPayQty.Text = "[CmoPayQt]"
        Me.lblPayQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'lblPayNo
        '
        Me.lblPayNo.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayNo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblPayNo.Name = "lblPayNo"
        Me.lblPayNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayNo.SizeF = New System.Drawing.SizeF(52.08337!, 22.91667!)
        Me.lblPayNo.StylePriority.UseFont = False
        Me.lblPayNo.StylePriority.UseTextAlignment = False
        Me.lblPayNo.Text = "[CmoPayNo]"
        Me.lblPayNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'lblPayDesc
        '
        Me.lblPayDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayDesc.LocationFloat = New DevExpress.Utils.PointFloat(152.0834!, 0.0!)
        Me.lblPayDesc.Name = "lblPayDesc"
        Me.lblPayDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayDesc.SizeF = New System.Drawing.SizeF(247.9167!, 22.91667!)
        Me.lblPayDesc.StylePriority.UseFont = False
        Me.lblPayDesc.StylePriority.UseTextAlignment = False
        Me.lblPayDesc.Text = "[CmoPayDe]"
        Me.lblPayDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblPayCode
        '
        Me.lblPayCode.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayCode.LocationFloat = New DevExpress.Utils.PointFloat(52.08337!, 0.0!)
        Me.lblPayCode.Name = "lblPayCode"
        Me.lblPayCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayCode.SizeF = New System.Drawing.SizeF(100.0!, 22.91667!)
        Me.lblPayCode.StylePriority.UseFont = False
        Me.lblPayCode.StylePriority.UseTextAlignment = False
        Me.lblPayCode.Text = "[CmoPayCl]"
        Me.lblPayCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 25.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 27.08333!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.XrLabel16})
        Me.GroupHeader3.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("PrjMaId", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader3.HeightF = 23.0!
        Me.GroupHeader3.Level = 1
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'XrLabel1
        '
        Me.XrLabel1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sum([CmoPayCostLabHr])")})
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(502.0833!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(99.99997!, 22.99999!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel1.Summary = XrSummary1
        Me.XrLabel1.Text = "[CmoPayCostLabHr]"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrLabel1.TextFormatString = "{0:n0}"
        '
        'XrLabel16
        '
        Me.XrLabel16.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(329.1667!, 23.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "Project Total"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine4, Me.rptCydeTroHdr})
        Me.ReportHeader.HeightF = 102.5!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLine4
        '
        Me.XrLine4.LineWidth = 2.0!
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 100.5!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(750.0!, 2.0!)
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.rptPrjHdr})
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLine1
        '
        Me.XrLine1.LineWidth = 2.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 97.99998!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(750.0!, 2.0!)
        '
        'bndPayItemHdr
        '
        Me.bndPayItemHdr.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLine5, Me.XrLabel24})
        Me.bndPayItemHdr.HeightF = 25.08335!
        Me.bndPayItemHdr.Name = "bndPayItemHdr"
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(402.0834!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(73.95822!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Qty"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(502.0833!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(99.99991!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "MH"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(602.0833!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(147.9167!, 23.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "MH/Qty"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLine5
        '
        Me.XrLine5.LineWidth = 2.0!
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.00002!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(750.0001!, 2.083334!)
        '
        'XrLabel24
        '
        Me.XrLabel24.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(400.0001!, 23.0!)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "Pay Items"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'rptCydeTroHdr
        '
        Me.rptCydeTroHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.rptCydeTroHdr.Name = "rptCydeTroHdr"
        Me.rptCydeTroHdr.ReportSource = New Prirolio.rptPrjHdr()
        Me.rptCydeTroHdr.SizeF = New System.Drawing.SizeF(750.0!, 100.0!)
        '
        'rptPrjHdr
        '
        Me.rptPrjHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.rptPrjHdr.Name = "rptPrjHdr"
        Me.rptPrjHdr.ReportSource = New Prirolio.rptPrjHdr()
        Me.rptPrjHdr.SizeF = New System.Drawing.SizeF(750.0!, 97.99998!)
        '
        'rptPrjMhBudget
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.bndPayItems, Me.TopMargin, Me.BottomMargin, Me.GroupHeader3, Me.ReportHeader, Me.PageHeader, Me.bndPayItemHdr})
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 25.0!, 27.0!)
        Me.Version = "18.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents bndPayItems As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblPayMH As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPayUm As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPayQty As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPayNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPayDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPayCode As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader3 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents rptCydeTroHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents rptPrjHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents bndPayItemHdr As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMhperPayQt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
End Class
