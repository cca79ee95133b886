<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptMangRfi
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
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.rptAlvariaSysHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.rptPrjHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblRfiHdr = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCapTo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSubToCo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSubToCn = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSubToCnEm = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCapDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRfiDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCapNu = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRfiNu = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCapRef = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRfiRef = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCapSubject = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRfiSubject = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblCapDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRfiDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblCapFrom = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSigBoxFromCn = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSigBoxFromCo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblCapToSig = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSigBoxToCn = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSigBoxToCo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.rptPrjStdFtr = New DevExpress.XtraReports.UI.XRSubreport()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rptAlvariaSysHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.rptAlvariaSysHdr.Name = "rptAlvariaSysHdr"
        Me.rptAlvariaSysHdr.SizeF = New System.Drawing.SizeF(750.0!, 70.0!)
        Me.rptPrjHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 72.0!)
        Me.rptPrjHdr.Name = "rptPrjHdr"
        Me.rptPrjHdr.ReportSource = New rptPrjHdr()
        Me.rptPrjHdr.SizeF = New System.Drawing.SizeF(750.0!, 56.0!)
        Me.lblRfiHdr.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblRfiHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblRfiHdr.Name = "lblRfiHdr"
        Me.lblRfiHdr.SizeF = New System.Drawing.SizeF(750.0!, 24.0!)
        Me.lblRfiHdr.StylePriority.UseFont = False
        Me.lblRfiHdr.Text = "RFI"
        Me.lblCapTo.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCapTo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 30.0!)
        Me.lblCapTo.Name = "lblCapTo"
        Me.lblCapTo.SizeF = New System.Drawing.SizeF(60.0!, 16.0!)
        Me.lblCapTo.StylePriority.UseFont = False
        Me.lblCapTo.Text = "To:"
        Me.lblSubToCo.LocationFloat = New DevExpress.Utils.PointFloat(60.0!, 30.0!)
        Me.lblSubToCo.Name = "lblSubToCo"
        Me.lblSubToCo.SizeF = New System.Drawing.SizeF(400.0!, 16.0!)
        Me.lblSubToCo.Text = ""
        Me.lblSubToCn.LocationFloat = New DevExpress.Utils.PointFloat(60.0!, 46.0!)
        Me.lblSubToCn.Name = "lblSubToCn"
        Me.lblSubToCn.SizeF = New System.Drawing.SizeF(400.0!, 16.0!)
        Me.lblSubToCn.Text = ""
        Me.lblSubToCnEm.LocationFloat = New DevExpress.Utils.PointFloat(60.0!, 62.0!)
        Me.lblSubToCnEm.Name = "lblSubToCnEm"
        Me.lblSubToCnEm.SizeF = New System.Drawing.SizeF(400.0!, 16.0!)
        Me.lblSubToCnEm.Text = ""
        Me.lblCapDate.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCapDate.LocationFloat = New DevExpress.Utils.PointFloat(480.0!, 30.0!)
        Me.lblCapDate.Name = "lblCapDate"
        Me.lblCapDate.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblCapDate.StylePriority.UseFont = False
        Me.lblCapDate.Text = "Date:"
        Me.lblRfiDate.LocationFloat = New DevExpress.Utils.PointFloat(570.0!, 30.0!)
        Me.lblRfiDate.Name = "lblRfiDate"
        Me.lblRfiDate.SizeF = New System.Drawing.SizeF(180.0!, 16.0!)
        Me.lblRfiDate.Text = ""
        Me.lblCapNu.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCapNu.LocationFloat = New DevExpress.Utils.PointFloat(480.0!, 46.0!)
        Me.lblCapNu.Name = "lblCapNu"
        Me.lblCapNu.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblCapNu.StylePriority.UseFont = False
        Me.lblCapNu.Text = "RFI No.:"
        Me.lblRfiNu.LocationFloat = New DevExpress.Utils.PointFloat(570.0!, 46.0!)
        Me.lblRfiNu.Name = "lblRfiNu"
        Me.lblRfiNu.SizeF = New System.Drawing.SizeF(180.0!, 16.0!)
        Me.lblRfiNu.Text = ""
        Me.lblCapRef.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCapRef.LocationFloat = New DevExpress.Utils.PointFloat(480.0!, 62.0!)
        Me.lblCapRef.Name = "lblCapRef"
        Me.lblCapRef.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblCapRef.StylePriority.UseFont = False
        Me.lblCapRef.Text = "Reference:"
        Me.lblRfiRef.LocationFloat = New DevExpress.Utils.PointFloat(570.0!, 62.0!)
        Me.lblRfiRef.Name = "lblRfiRef"
        Me.lblRfiRef.SizeF = New System.Drawing.SizeF(180.0!, 16.0!)
        Me.lblRfiRef.Text = ""
        Me.lblCapSubject.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCapSubject.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 86.0!)
        Me.lblCapSubject.Name = "lblCapSubject"
        Me.lblCapSubject.SizeF = New System.Drawing.SizeF(60.0!, 16.0!)
        Me.lblCapSubject.StylePriority.UseFont = False
        Me.lblCapSubject.Text = "Subject:"
        Me.lblRfiSubject.LocationFloat = New DevExpress.Utils.PointFloat(60.0!, 86.0!)
        Me.lblRfiSubject.Name = "lblRfiSubject"
        Me.lblRfiSubject.SizeF = New System.Drawing.SizeF(690.0!, 16.0!)
        Me.lblRfiSubject.Text = ""
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 108.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(750.0!, 2.0!)
        Me.lblCapDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCapDesc.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblCapDesc.Name = "lblCapDesc"
        Me.lblCapDesc.SizeF = New System.Drawing.SizeF(750.0!, 16.0!)
        Me.lblCapDesc.StylePriority.UseFont = False
        Me.lblCapDesc.Text = "Request:"
        Me.lblRfiDesc.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 18.0!)
        Me.lblRfiDesc.Name = "lblRfiDesc"
        Me.lblRfiDesc.SizeF = New System.Drawing.SizeF(750.0!, 40.0!)
        Me.lblRfiDesc.Text = ""
        Me.lblRfiDesc.Multiline = True
        Me.lblCapFrom.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCapFrom.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.0!)
        Me.lblCapFrom.Name = "lblCapFrom"
        Me.lblCapFrom.SizeF = New System.Drawing.SizeF(360.0!, 16.0!)
        Me.lblCapFrom.StylePriority.UseFont = False
        Me.lblCapFrom.Text = "Submitted by:"
        Me.lblSigBoxFromCn.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 30.0!)
        Me.lblSigBoxFromCn.Name = "lblSigBoxFromCn"
        Me.lblSigBoxFromCn.SizeF = New System.Drawing.SizeF(360.0!, 16.0!)
        Me.lblSigBoxFromCn.Text = ""
        Me.lblSigBoxFromCo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 46.0!)
        Me.lblSigBoxFromCo.Name = "lblSigBoxFromCo"
        Me.lblSigBoxFromCo.SizeF = New System.Drawing.SizeF(360.0!, 16.0!)
        Me.lblSigBoxFromCo.Text = ""
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 80.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(360.0!, 2.0!)
        Me.lblCapToSig.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCapToSig.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 10.0!)
        Me.lblCapToSig.Name = "lblCapToSig"
        Me.lblCapToSig.SizeF = New System.Drawing.SizeF(360.0!, 16.0!)
        Me.lblCapToSig.StylePriority.UseFont = False
        Me.lblCapToSig.Text = "Response by:"
        Me.lblSigBoxToCn.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 30.0!)
        Me.lblSigBoxToCn.Name = "lblSigBoxToCn"
        Me.lblSigBoxToCn.SizeF = New System.Drawing.SizeF(360.0!, 16.0!)
        Me.lblSigBoxToCn.Text = ""
        Me.lblSigBoxToCo.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 46.0!)
        Me.lblSigBoxToCo.Name = "lblSigBoxToCo"
        Me.lblSigBoxToCo.SizeF = New System.Drawing.SizeF(360.0!, 16.0!)
        Me.lblSigBoxToCo.Text = ""
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 80.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(360.0!, 2.0!)
        Me.rptPrjStdFtr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.rptPrjStdFtr.Name = "rptPrjStdFtr"
        Me.rptPrjStdFtr.ReportSource = New rptPrjStdFtr()
        Me.rptPrjStdFtr.SizeF = New System.Drawing.SizeF(750.0!, 28.0!)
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.rptAlvariaSysHdr, Me.rptPrjHdr})
        Me.ReportHeader.HeightF = 130.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblRfiHdr, Me.lblCapTo, Me.lblSubToCo, Me.lblSubToCn, Me.lblSubToCnEm, Me.lblCapDate, Me.lblRfiDate, Me.lblCapNu, Me.lblRfiNu, Me.lblCapRef, Me.lblRfiRef, Me.lblCapSubject, Me.lblRfiSubject, Me.XrLine1})
        Me.PageHeader.HeightF = 120.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCapDesc, Me.lblRfiDesc})
        Me.Detail.HeightF = 60.0!
        Me.Detail.Name = "Detail"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCapFrom, Me.lblSigBoxFromCn, Me.lblSigBoxFromCo, Me.XrLine2, Me.lblCapToSig, Me.lblSigBoxToCn, Me.lblSigBoxToCo, Me.XrLine3})
        Me.ReportFooter.HeightF = 90.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.rptPrjStdFtr})
        Me.PageFooter.HeightF = 30.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'rptMangRfi
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.Detail, Me.ReportFooter, Me.PageFooter})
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
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblRfiHdr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCapTo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSubToCo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSubToCn As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSubToCnEm As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCapDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRfiDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCapNu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRfiNu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCapRef As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRfiRef As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCapSubject As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRfiSubject As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblCapDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRfiDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblCapFrom As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSigBoxFromCn As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSigBoxFromCo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblCapToSig As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSigBoxToCn As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSigBoxToCo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents rptPrjStdFtr As DevExpress.XtraReports.UI.XRSubreport
End Class
