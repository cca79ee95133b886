Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptCmoPayItems
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Report overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrGroupSortingSummary1 As DevExpress.XtraReports.UI.XRGroupSortingSummary = New DevExpress.XtraReports.UI.XRGroupSortingSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblPayTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPayUm = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPayUnit = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPayNumber = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPayDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPayQty = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.lblPhaseDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhaseTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.rptFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblPrjTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTotalDescription = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.hdrPhase = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.ftrPhase = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.hdrIncluded = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblhdrIncludedTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblhdrIncludedUnitPrice = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRptHeader = New DevExpress.XtraReports.UI.XRLabel()
        Me.gftIncluded = New DevExpress.XtraReports.UI.GroupFooterBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine4, Me.lblPayTotal, Me.lblPayUm, Me.lblPayUnit, Me.lblPayNumber, Me.lblPayDesc, Me.lblPayQty})
        Me.Detail.HeightF = 20.91667!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("CmoPayNo", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine4
        '
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 18.83334!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(749.9999!, 2.083334!)
        '
        'lblPayTotal
        '
        Me.lblPayTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayTotal.LocationFloat = New DevExpress.Utils.PointFloat(648.9581!, 2.083333!)
        Me.lblPayTotal.Name = "lblPayTotal"
        Me.lblPayTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayTotal.SizeF = New System.Drawing.SizeF(101.0418!, 16.75!)
        Me.lblPayTotal.StylePriority.UseFont = False
        Me.lblPayTotal.StylePriority.UseTextAlignment = False
        Me.lblPayTotal.Text = "lblPayTotal"
        Me.lblPayTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPayUm
        '
        Me.lblPayUm.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayUm.LocationFloat = New DevExpress.Utils.PointFloat(519.2914!, 2.083333!)
        Me.lblPayUm.Name = "lblPayUm"
        Me.lblPayUm.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayUm.SizeF = New System.Drawing.SizeF(44.3338!, 16.75!)
        Me.lblPayUm.StylePriority.UseFont = False
        Me.lblPayUm.StylePriority.UseTextAlignment = False
        Me.lblPayUm.Text = "lblPayUm"
        Me.lblPayUm.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPayUnit
        '
        Me.lblPayUnit.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayUnit.LocationFloat = New DevExpress.Utils.PointFloat(563.6251!, 2.083333!)
        Me.lblPayUnit.Name = "lblPayUnit"
        Me.lblPayUnit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayUnit.SizeF = New System.Drawing.SizeF(85.33307!, 16.75!)
        Me.lblPayUnit.StylePriority.UseFont = False
        Me.lblPayUnit.StylePriority.UseTextAlignment = False
        Me.lblPayUnit.Text = "lblPayUnit"
        Me.lblPayUnit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPayNumber
        '
        Me.lblPayNumber.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayNumber.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.083333!)
        Me.lblPayNumber.Name = "lblPayNumber"
        Me.lblPayNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayNumber.SizeF = New System.Drawing.SizeF(32.87545!, 16.75!)
        Me.lblPayNumber.StylePriority.UseFont = False
        Me.lblPayNumber.StylePriority.UseTextAlignment = False
        Me.lblPayNumber.Text = "lblPayNumber"
        Me.lblPayNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPayDesc
        '
        Me.lblPayDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayDesc.LocationFloat = New DevExpress.Utils.PointFloat(32.87544!, 2.083333!)
        Me.lblPayDesc.Name = "lblPayDesc"
        Me.lblPayDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayDesc.SizeF = New System.Drawing.SizeF(397.6659!, 16.75!)
        Me.lblPayDesc.StylePriority.UseFont = False
        Me.lblPayDesc.StylePriority.UseTextAlignment = False
        Me.lblPayDesc.Text = "lblPayDesc"
        Me.lblPayDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblPayQty
        '
        Me.lblPayQty.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPayQty.LocationFloat = New DevExpress.Utils.PointFloat(430.5415!, 2.083333!)
        Me.lblPayQty.Name = "lblPayQty"
        Me.lblPayQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPayQty.SizeF = New System.Drawing.SizeF(88.74994!, 16.75!)
        Me.lblPayQty.StylePriority.UseFont = False
        Me.lblPayQty.StylePriority.UseTextAlignment = False
        Me.lblPayQty.Text = "lblPayQty"
        Me.lblPayQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 10.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblPhaseDesc
        '
        Me.lblPhaseDesc.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPhaseDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPhaseDesc.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblPhaseDesc.Name = "lblPhaseDesc"
        Me.lblPhaseDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPhaseDesc.SizeF = New System.Drawing.SizeF(750.0!, 20.0!)
        Me.lblPhaseDesc.StylePriority.UseBackColor = False
        Me.lblPhaseDesc.StylePriority.UseFont = False
        Me.lblPhaseDesc.Text = "Proposal Items"
        '
        'lblPhaseTotal
        '
        Me.lblPhaseTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPhaseTotal.LocationFloat = New DevExpress.Utils.PointFloat(563.6245!, 0.0!)
        Me.lblPhaseTotal.Name = "lblPhaseTotal"
        Me.lblPhaseTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPhaseTotal.SizeF = New System.Drawing.SizeF(186.3748!, 20.99989!)
        Me.lblPhaseTotal.StylePriority.UseFont = False
        Me.lblPhaseTotal.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:c}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblPhaseTotal.Summary = XrSummary1
        Me.lblPhaseTotal.Text = "lblPhaseTotal"
        Me.lblPhaseTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel14
        '
        Me.XrLabel14.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(117.7912!, 0.0!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(445.8334!, 20.99989!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "[PrjPhDe] Total"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'rptFooter
        '
        Me.rptFooter.HeightF = 0.0!
        Me.rptFooter.Name = "rptFooter"
        '
        'lblPrjTotal
        '
        Me.lblPrjTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPrjTotal.LocationFloat = New DevExpress.Utils.PointFloat(563.6251!, 3.000001!)
        Me.lblPrjTotal.Name = "lblPrjTotal"
        Me.lblPrjTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrjTotal.SizeF = New System.Drawing.SizeF(186.3749!, 20.99989!)
        Me.lblPrjTotal.StylePriority.UseFont = False
        Me.lblPrjTotal.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:c}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblPrjTotal.Summary = XrSummary2
        Me.lblPrjTotal.Text = "lblPrjTotal"
        Me.lblPrjTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTotalDescription
        '
        Me.lblTotalDescription.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblTotalDescription.LocationFloat = New DevExpress.Utils.PointFloat(117.7918!, 3.000001!)
        Me.lblTotalDescription.Name = "lblTotalDescription"
        Me.lblTotalDescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotalDescription.SizeF = New System.Drawing.SizeF(445.8334!, 20.99989!)
        Me.lblTotalDescription.StylePriority.UseFont = False
        Me.lblTotalDescription.StylePriority.UseTextAlignment = False
        Me.lblTotalDescription.Text = "Proposal Total"
        Me.lblTotalDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLine3
        '
        Me.XrLine3.LineWidth = 2
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(750.0!, 3.000005!)
        '
        'hdrPhase
        '
        Me.hdrPhase.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPhaseDesc})
        Me.hdrPhase.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("PrjPhSort", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.hdrPhase.HeightF = 20.0!
        Me.hdrPhase.Name = "hdrPhase"
        XrGroupSortingSummary1.FieldName = "PrjPhSort"
        Me.hdrPhase.SortingSummary = XrGroupSortingSummary1
        '
        'ftrPhase
        '
        Me.ftrPhase.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel14, Me.lblPhaseTotal})
        Me.ftrPhase.HeightF = 20.99989!
        Me.ftrPhase.Name = "ftrPhase"
        '
        'hdrIncluded
        '
        Me.hdrIncluded.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.lblhdrIncludedTotal, Me.XrLabel6, Me.XrLabel7, Me.XrLine1, Me.lblhdrIncludedUnitPrice, Me.XrLabel9, Me.lblRptHeader})
        Me.hdrIncluded.HeightF = 40.0!
        Me.hdrIncluded.Level = 1
        Me.hdrIncluded.Name = "hdrIncluded"
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(518.8335!, 20.83334!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(44.79172!, 16.75!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "UM"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblhdrIncludedTotal
        '
        Me.lblhdrIncludedTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblhdrIncludedTotal.LocationFloat = New DevExpress.Utils.PointFloat(648.9581!, 20.83334!)
        Me.lblhdrIncludedTotal.Name = "lblhdrIncludedTotal"
        Me.lblhdrIncludedTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblhdrIncludedTotal.SizeF = New System.Drawing.SizeF(101.0418!, 16.75!)
        Me.lblhdrIncludedTotal.StylePriority.UseFont = False
        Me.lblhdrIncludedTotal.StylePriority.UseTextAlignment = False
        Me.lblhdrIncludedTotal.Text = "Total"
        Me.lblhdrIncludedTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(32.87544!, 20.83332!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(397.6659!, 16.75!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Description"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.83332!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(32.87544!, 16.75!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "No."
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine1
        '
        Me.XrLine1.BorderWidth = 2.0!
        Me.XrLine1.LineWidth = 1.5!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 37.91667!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(749.9999!, 2.083332!)
        Me.XrLine1.StylePriority.UseBorderWidth = False
        '
        'lblhdrIncludedUnitPrice
        '
        Me.lblhdrIncludedUnitPrice.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblhdrIncludedUnitPrice.LocationFloat = New DevExpress.Utils.PointFloat(563.6251!, 20.83334!)
        Me.lblhdrIncludedUnitPrice.Name = "lblhdrIncludedUnitPrice"
        Me.lblhdrIncludedUnitPrice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblhdrIncludedUnitPrice.SizeF = New System.Drawing.SizeF(85.33313!, 16.75!)
        Me.lblhdrIncludedUnitPrice.StylePriority.UseFont = False
        Me.lblhdrIncludedUnitPrice.StylePriority.UseTextAlignment = False
        Me.lblhdrIncludedUnitPrice.Text = "Unit Price"
        Me.lblhdrIncludedUnitPrice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(430.5414!, 20.83332!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(88.29199!, 16.75!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Qty"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblRptHeader
        '
        Me.lblRptHeader.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblRptHeader.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblRptHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblRptHeader.Name = "lblRptHeader"
        Me.lblRptHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRptHeader.SizeF = New System.Drawing.SizeF(750.0!, 20.0!)
        Me.lblRptHeader.StylePriority.UseBackColor = False
        Me.lblRptHeader.StylePriority.UseFont = False
        Me.lblRptHeader.Text = "Proposal Items"
        '
        'gftIncluded
        '
        Me.gftIncluded.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine3, Me.lblTotalDescription, Me.lblPrjTotal})
        Me.gftIncluded.HeightF = 23.99989!
        Me.gftIncluded.Level = 1
        Me.gftIncluded.Name = "gftIncluded"
        '
        'rptCmoPayItems
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.rptFooter, Me.hdrPhase, Me.ftrPhase, Me.hdrIncluded, Me.gftIncluded})
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 0.0!, 10.0!)
        Me.Version = "20.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents rptFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblPayTotal As XRLabel
    Friend WithEvents lblPayUm As XRLabel
    Friend WithEvents lblPayUnit As XRLabel
    Friend WithEvents lblPayNumber As XRLabel
    Friend WithEvents lblPayDesc As XRLabel
    Friend WithEvents lblPayQty As XRLabel
    Friend WithEvents lblPhaseDesc As XRLabel
    Friend WithEvents lblPhaseTotal As XRLabel
    Friend WithEvents XrLabel14 As XRLabel
    Friend WithEvents lblPrjTotal As XRLabel
    Friend WithEvents lblTotalDescription As XRLabel
    Friend WithEvents XrLine3 As XRLine
    Friend WithEvents hdrPhase As GroupHeaderBand
    Friend WithEvents ftrPhase As GroupFooterBand
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents hdrIncluded As GroupHeaderBand
    Friend WithEvents lblRptHeader As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents gftIncluded As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblhdrIncludedTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblhdrIncludedUnitPrice As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
End Class
