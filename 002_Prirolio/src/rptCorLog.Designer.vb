<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptCorLog
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the DevExpress
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the DevExpress
    'It can be modified using the DevExpress.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    private Sub InitializeComponent()
        Dim XrSummary1 as DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 as DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblCorTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCorDays = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCorDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCorNumber = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ghrStatus = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblCorStatus = New DevExpress.XtraReports.UI.XRLabel()
        Me.grfStatus = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblFtrStatusDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFtrCorStatus = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblCorStatusTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.rptCydeTroHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.rptPrjHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjCorTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCorTotal, Me.lblCorDays, Me.lblCorDesc, Me.lblCorNumber})
        Me.Detail.HeightF = 17.16661!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0!, 0!, 0!, 0!, 100!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblCorTotal
        '
        Me.lblCorTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10!)
        Me.lblCorTotal.LocationFloat = New DevExpress.Utils.PointFloat(600.3751!, 0!)
        Me.lblCorTotal.Name = "lblCorTotal"
        Me.lblCorTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100!)
        Me.lblCorTotal.SizeF = New System.Drawing.SizeF(114.5834!, 17.16661!)
        Me.lblCorTotal.StylePriority.UseFont = false
        Me.lblCorTotal.StylePriority.UseTextAlignment = false
        Me.lblCorTotal.Text = "lblCorTotal"
        Me.lblCorTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCorDays
        '
        Me.lblCorDays.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10!)
        Me.lblCorDays.LocationFloat = New DevExpress.Utils.PointFloat(490.5835!, 0!)
        Me.lblCorDays.Name = "lblCorDays"
        Me.lblCorDays.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100!)
        Me.lblCorDays.SizeF = New System.Drawing.SizeF(98.95831!, 17.16661!)
        Me.lblCorDays.StylePriority.UseFont = false
        Me.lblCorDays.StylePriority.UseTextAlignment = false
        Me.lblCorDays.Text = "lblCorDays"
        Me.lblCorDays.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblCorDays.TextFormatString = "{0:n}"
        '
        'lblCorDesc
        '
        Me.lblCorDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10!)
        Me.lblCorDesc.LocationFloat = New DevExpress.Utils.PointFloat(55.16675!, 0!)
        Me.lblCorDesc.Name = "lblCorDesc"
        Me.lblCorDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100!)
        Me.lblCorDesc.SizeF = New System.Drawing.SizeF(434.375!, 17.16661!)
        Me.lblCorDesc.StylePriority.UseFont = false
        Me.lblCorDesc.Text = "lblCorDesc"
        '
        'lblCorNumber
        '
        Me.lblCorNumber.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10!)
        Me.lblCorNumber.LocationFloat = New DevExpress.Utils.PointFloat(1.000086!, 0!)
        Me.lblCorNumber.Name = "lblCorNumber"
        Me.lblCorNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100!)
        Me.lblCorNumber.SizeF = New System.Drawing.SizeF(53.125!, 17.16661!)
        Me.lblCorNumber.StylePriority.UseFont = false
        Me.lblCorNumber.StylePriority.UseTextAlignment = false
        Me.lblCorNumber.Text = "lblCorNumber"
        Me.lblCorNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 25!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0!, 0!, 0!, 0!, 100!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 25!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0!, 0!, 0!, 0!, 100!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ghrStatus
        '
        Me.ghrStatus.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCorStatus})
        Me.ghrStatus.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("CorMaStId", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghrStatus.HeightF = 23!
        Me.ghrStatus.Name = "ghrStatus"
        '
        'lblCorStatus
        '
        Me.lblCorStatus.BackColor = System.Drawing.Color.LightGray
        Me.lblCorStatus.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCorStatus.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.lblCorStatus.Name = "lblCorStatus"
        Me.lblCorStatus.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100!)
        Me.lblCorStatus.SizeF = New System.Drawing.SizeF(740!, 23!)
        Me.lblCorStatus.StylePriority.UseBackColor = false
        Me.lblCorStatus.StylePriority.UseFont = false
        Me.lblCorStatus.Text = "lblCorStatus"
        '
        'grfStatus
        '
        Me.grfStatus.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFtrStatusDesc, Me.lblFtrCorStatus, Me.XrLine3, Me.lblCorStatusTotal})
        Me.grfStatus.HeightF = 27.08333!
        Me.grfStatus.Name = "grfStatus"
        '
        'lblFtrStatusDesc
        '
        Me.lblFtrStatusDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblFtrStatusDesc.LocationFloat = New DevExpress.Utils.PointFloat(249.5423!, 2.000071!)
        Me.lblFtrStatusDesc.Name = "lblFtrStatusDesc"
        Me.lblFtrStatusDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100!)
        Me.lblFtrStatusDesc.SizeF = New System.Drawing.SizeF(299.9998!, 18.20831!)
        Me.lblFtrStatusDesc.StylePriority.UseFont = false
        Me.lblFtrStatusDesc.StylePriority.UseTextAlignment = false
        Me.lblFtrStatusDesc.Text = "Total"
        Me.lblFtrStatusDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblFtrCorStatus
        '
        Me.lblFtrCorStatus.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblFtrCorStatus.LocationFloat = New DevExpress.Utils.PointFloat(549.5421!, 2.00002!)
        Me.lblFtrCorStatus.Name = "lblFtrCorStatus"
        Me.lblFtrCorStatus.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100!)
        Me.lblFtrCorStatus.SizeF = New System.Drawing.SizeF(39.99976!, 18.20831!)
        Me.lblFtrCorStatus.StylePriority.UseFont = false
        Me.lblFtrCorStatus.StylePriority.UseTextAlignment = false
        Me.lblFtrCorStatus.Text = "Total"
        Me.lblFtrCorStatus.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLine3
        '
        Me.XrLine3.BorderWidth = 1.0!
        Me.XrLine3.LineWidth = 2.0!
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(1.000086!, 0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(738.9999!, 2.0!)
        Me.XrLine3.StylePriority.UseBorderWidth = false
        '
        'lblCorStatusTotal
        '
        Me.lblCorStatusTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCorStatusTotal.LocationFloat = New DevExpress.Utils.PointFloat(600.3751!, 2.000046!)
        Me.lblCorStatusTotal.Name = "lblCorStatusTotal"
        Me.lblCorStatusTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100!)
        Me.lblCorStatusTotal.SizeF = New System.Drawing.SizeF(114.6249!, 18.20831!)
        Me.lblCorStatusTotal.StylePriority.UseFont = false
        Me.lblCorStatusTotal.StylePriority.UseTextAlignment = false
        XrSummary1.FormatString = "{0:c2}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblCorStatusTotal.Summary = XrSummary1
        Me.lblCorStatusTotal.Text = "lblCorStatusTotal"
        Me.lblCorStatusTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine4
        '
        Me.XrLine4.BorderWidth = 1.0!
        Me.XrLine4.LineWidth = 2.0!
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(738.9999!, 2.0!)
        Me.XrLine4.StylePriority.UseBorderWidth = false
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.rptCydeTroHdr})
        Me.ReportHeader.HeightF = 100.0833!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'rptCydeTroHdr
        '
        Me.rptCydeTroHdr.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.rptCydeTroHdr.Name = "rptCydeTroHdr"
        Me.rptCydeTroHdr.ReportSource = New rptPrjHdr()
        Me.rptCydeTroHdr.SizeF = New System.Drawing.SizeF(715!, 100.0833!)
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.XrLine1, Me.XrLabel35, Me.rptPrjHdr})
        Me.PageHeader.HeightF = 130.5416!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLine1
        '
        Me.XrLine1.BorderWidth = 1.0!
        Me.XrLine1.LineWidth = 2.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 111.375!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(738.9999!, 2.0!)
        Me.XrLine1.StylePriority.UseBorderWidth = false
        '
        'XrLabel35
        '
        Me.XrLabel35.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(0!, 86.37502!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(738.9996!, 24.99992!)
        Me.XrLabel35.StylePriority.UseFont = false
        Me.XrLabel35.StylePriority.UseTextAlignment = false
        Me.XrLabel35.Text = "Work Request Log" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'rptPrjHdr
        '
        Me.rptPrjHdr.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.rptPrjHdr.Name = "rptPrjHdr"
        Me.rptPrjHdr.ReportSource = New rptPrjHdr()
        Me.rptPrjHdr.SizeF = New System.Drawing.SizeF(715!, 86.37502!)
        '
        'PageFooter
        '
        Me.PageFooter.HeightF = 30.20833!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel9, Me.lblPrjCorTotal, Me.XrLine4})
        Me.ReportFooter.HeightF = 23.95833!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(231.2087!, 2.000046!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(358.3332!, 18.49995!)
        Me.XrLabel9.StylePriority.UseFont = false
        Me.XrLabel9.StylePriority.UseTextAlignment = false
        Me.XrLabel9.Text = "Project Total"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPrjCorTotal
        '
        Me.lblPrjCorTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPrjCorTotal.LocationFloat = New DevExpress.Utils.PointFloat(600.3752!, 2.000046!)
        Me.lblPrjCorTotal.Name = "lblPrjCorTotal"
        Me.lblPrjCorTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100!)
        Me.lblPrjCorTotal.SizeF = New System.Drawing.SizeF(114.6248!, 18.49995!)
        Me.lblPrjCorTotal.StylePriority.UseFont = false
        Me.lblPrjCorTotal.StylePriority.UseTextAlignment = false
        XrSummary2.FormatString = "{0:c2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.[Report]
        Me.lblPrjCorTotal.Summary = XrSummary2
        Me.lblPrjCorTotal.Text = "[CorMaTotal]"
        Me.lblPrjCorTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(1.000086!, 113.375!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(53.125!, 17.16661!)
        Me.XrLabel1.StylePriority.UseFont = false
        Me.XrLabel1.StylePriority.UseTextAlignment = false
        Me.XrLabel1.Text = "No."
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(55.16675!, 113.375!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(434.375!, 17.16661!)
        Me.XrLabel2.StylePriority.UseFont = false
        Me.XrLabel2.Text = "Description"
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(490.5835!, 113.375!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(98.95831!, 17.16661!)
        Me.XrLabel3.StylePriority.UseFont = false
        Me.XrLabel3.StylePriority.UseTextAlignment = false
        Me.XrLabel3.Text = "Days"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel3.TextFormatString = "{0:n}"
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(600.3751!, 113.375!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(114.5834!, 17.16661!)
        Me.XrLabel4.StylePriority.UseFont = false
        Me.XrLabel4.StylePriority.UseTextAlignment = false
        Me.XrLabel4.Text = "Total"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'rptCorLog
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ghrStatus, Me.grfStatus, Me.ReportHeader, Me.PageHeader, Me.PageFooter, Me.ReportFooter})
        Me.Margins = New DevExpress.Drawing.DXMargins(75!, 24!, 25!, 25!)
        Me.Version = "18.1"
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit
        
    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents rptCydeTroHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents rptPrjHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents lblCorTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCorDays As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCorDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCorNumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghrStatus As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblCorStatus As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents grfStatus As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents lblCorStatusTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblPrjCorTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblFtrCorStatus As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblFtrStatusDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
End Class
