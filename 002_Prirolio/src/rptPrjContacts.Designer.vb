<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPrjContacts
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Component overrides dispose to clean up the component list.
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
        Dim GroupField1 As DevExpress.XtraReports.UI.GroupField = New DevExpress.XtraReports.UI.GroupField("AddCoNm", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)
        Dim GroupField2 As DevExpress.XtraReports.UI.GroupField = New DevExpress.XtraReports.UI.GroupField("PrjCnCatDe", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblContactEmail = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblContactRole = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblContactPhone = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblContactFnLn = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.rptCompanyHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.rptPrjStdFtr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblCompanyAddCiStZip = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCompanyFax = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCompanyPhone = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCompanyName = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.rptPrjHdr = New DevExpress.XtraReports.UI.XRSubreport()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblContactEmail, Me.lblContactRole, Me.XrLine2, Me.lblContactPhone, Me.lblContactFnLn})
        Me.Detail.HeightF = 18.74993!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0!, 0!, 0!, 0!, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblContactEmail
        '
        Me.lblContactEmail.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblContactEmail.LocationFloat = New DevExpress.Utils.PointFloat(661.1285!, 0!)
        Me.lblContactEmail.Name = "lblContactEmail"
        Me.lblContactEmail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblContactEmail.SizeF = New System.Drawing.SizeF(338.8714!, 16.75!)
        Me.lblContactEmail.StylePriority.UseFont = False
        Me.lblContactEmail.StylePriority.UseTextAlignment = False
        Me.lblContactEmail.Text = "[AddCnEm]"
        Me.lblContactEmail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblContactRole
        '
        Me.lblContactRole.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblContactRole.LocationFloat = New DevExpress.Utils.PointFloat(227.6671!, 0!)
        Me.lblContactRole.Name = "lblContactRole"
        Me.lblContactRole.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblContactRole.SizeF = New System.Drawing.SizeF(287.3797!, 16.75!)
        Me.lblContactRole.StylePriority.UseFont = False
        Me.lblContactRole.StylePriority.UseTextAlignment = False
        Me.lblContactRole.Text = "[Role]"
        Me.lblContactRole.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0!, 16.74993!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(999.9999!, 2.0!)
        '
        'lblContactPhone
        '
        Me.lblContactPhone.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblContactPhone.LocationFloat = New DevExpress.Utils.PointFloat(515.0468!, 0!)
        Me.lblContactPhone.Name = "lblContactPhone"
        Me.lblContactPhone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblContactPhone.SizeF = New System.Drawing.SizeF(135.5815!, 16.75!)
        Me.lblContactPhone.StylePriority.UseFont = False
        Me.lblContactPhone.StylePriority.UseTextAlignment = False
        Me.lblContactPhone.Text = "[AddCnPhMob!(###) ### - ####]"
        Me.lblContactPhone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblContactFnLn
        '
        Me.lblContactFnLn.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblContactFnLn.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 0!)
        Me.lblContactFnLn.Name = "lblContactFnLn"
        Me.lblContactFnLn.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblContactFnLn.SizeF = New System.Drawing.SizeF(217.6671!, 16.75!)
        Me.lblContactFnLn.StylePriority.UseFont = False
        Me.lblContactFnLn.StylePriority.UseTextAlignment = False
        Me.lblContactFnLn.Text = "[AddCnFnLn]"
        Me.lblContactFnLn.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 29.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0!, 0!, 0!, 0!, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 25.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0!, 0!, 0!, 0!, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.rptCompanyHdr})
        Me.ReportHeader.HeightF = 96.79176!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'rptCompanyHdr
        '
        Me.rptCompanyHdr.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.rptCompanyHdr.Name = "rptCompanyHdr"
        Me.rptCompanyHdr.SizeF = New System.Drawing.SizeF(999.9999!, 96.79176!)
        '
        'XrLabel35
        '
        Me.XrLabel35.Font = New DevExpress.Drawing.DXFont("Times New Roman", 18.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 98.87512!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(990.0!, 30.62492!)
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        Me.XrLabel35.Text = "Contact List"
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine1
        '
        Me.XrLine1.LineWidth = 2.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 96.79176!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(999.9999!, 2.083366!)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.rptPrjStdFtr})
        Me.PageFooter.HeightF = 15.08333!
        Me.PageFooter.Name = "PageFooter"
        '
        'rptPrjStdFtr
        '
        Me.rptPrjStdFtr.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.rptPrjStdFtr.Name = "rptPrjStdFtr"
        Me.rptPrjStdFtr.ReportSource = New Prirolio.rptPrjStdFtr()
        Me.rptPrjStdFtr.SizeF = New System.Drawing.SizeF(302.0833!, 15.08333!)
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCompanyAddCiStZip, Me.lblCompanyFax, Me.lblCompanyPhone, Me.lblCompanyName, Me.XrLine3})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {GroupField1})
        Me.GroupHeader1.HeightF = 18.75001!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'lblCompanyAddCiStZip
        '
        Me.lblCompanyAddCiStZip.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblCompanyAddCiStZip.LocationFloat = New DevExpress.Utils.PointFloat(250.0!, 0!)
        Me.lblCompanyAddCiStZip.Name = "lblCompanyAddCiStZip"
        Me.lblCompanyAddCiStZip.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompanyAddCiStZip.SizeF = New System.Drawing.SizeF(478.8371!, 16.67!)
        Me.lblCompanyAddCiStZip.StylePriority.UseFont = False
        Me.lblCompanyAddCiStZip.StylePriority.UseTextAlignment = False
        Me.lblCompanyAddCiStZip.Text = "[AddCoAddCiStZip]"
        Me.lblCompanyAddCiStZip.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCompanyFax
        '
        Me.lblCompanyFax.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblCompanyFax.LocationFloat = New DevExpress.Utils.PointFloat(864.4185!, 0!)
        Me.lblCompanyFax.Name = "lblCompanyFax"
        Me.lblCompanyFax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompanyFax.SizeF = New System.Drawing.SizeF(135.5815!, 16.75!)
        Me.lblCompanyFax.StylePriority.UseFont = False
        Me.lblCompanyFax.StylePriority.UseTextAlignment = False
        Me.lblCompanyFax.Text = "lblCompanyFax"
        Me.lblCompanyFax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCompanyPhone
        '
        Me.lblCompanyPhone.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblCompanyPhone.LocationFloat = New DevExpress.Utils.PointFloat(728.8371!, 0!)
        Me.lblCompanyPhone.Name = "lblCompanyPhone"
        Me.lblCompanyPhone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompanyPhone.SizeF = New System.Drawing.SizeF(135.5815!, 16.75!)
        Me.lblCompanyPhone.StylePriority.UseFont = False
        Me.lblCompanyPhone.StylePriority.UseTextAlignment = False
        Me.lblCompanyPhone.Text = "lblCompanyPhone"
        Me.lblCompanyPhone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCompanyName
        '
        Me.lblCompanyName.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCompanyName.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompanyName.SizeF = New System.Drawing.SizeF(250.0!, 16.75!)
        Me.lblCompanyName.StylePriority.UseFont = False
        Me.lblCompanyName.StylePriority.UseTextAlignment = False
        Me.lblCompanyName.Text = "[AddCoNm]"
        Me.lblCompanyName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0!, 16.75001!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1000.0!, 2.0!)
        '
        'XrLabel7
        '
        Me.XrLabel7.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel7.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(1000.0!, 20.99989!)
        Me.XrLabel7.StylePriority.UseBackColor = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "[PrjCnCatDe]"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7})
        Me.GroupHeader2.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {GroupField2})
        Me.GroupHeader2.HeightF = 21.875!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.rptPrjHdr, Me.XrLabel35, Me.XrLine1})
        Me.PageHeader.HeightF = 129.5!
        Me.PageHeader.Name = "PageHeader"
        '
        'rptPrjHdr
        '
        Me.rptPrjHdr.LocationFloat = New DevExpress.Utils.PointFloat(0!, 2.083365!)
        Me.rptPrjHdr.Name = "rptPrjHdr"
        Me.rptPrjHdr.ReportSource = New Prirolio.rptPrjHdr()
        Me.rptPrjHdr.SizeF = New System.Drawing.SizeF(1000.0!, 94.70842!)
        '
        'rptPrjContacts
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageFooter, Me.GroupHeader1, Me.GroupHeader2, Me.PageHeader})
        Me.Landscape = True
        Me.Margins = New DevExpress.Drawing.DXMargins(48.0!, 52.0!, 29.0!, 25.0!)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Version = "23.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents rptPrjHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents rptPrjStdFtr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblContactEmail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblContactRole As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblContactPhone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblContactFnLn As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblCompanyAddCiStZip As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompanyFax As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompanyPhone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompanyName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents rptCompanyHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
End Class
