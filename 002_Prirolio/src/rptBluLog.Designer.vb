<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptBluLog
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the DevExpress Report Designer
    Private components As System.ComponentModel.IContainer

    'DevExpress Report Designer: Do not manually modify the method
    'NOTE: The following code section must be located in the source file comprising the report.
    'You can easily do this using the XtraReport Wizard (menu item: Tools -> Wizards -> XtraReport Wizard...)
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblBluMaDateEff = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBluMaTic = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBluMaDe = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjMaIdDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBluMaDateExp = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.rptAlvariaSysHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.rptAlvariaFtr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.rptPrj = New DevExpress.XtraReports.Parameters.Parameter()
        Me.rptStatus = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.lblBluMaDateEff, Me.lblBluMaTic, Me.lblBluMaDe, Me.lblPrjMaIdDesc, Me.lblBluMaDateExp})
        Me.Detail.HeightF = 16.99999!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 14.99999!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(750.0!, 2.0!)
        '
        'lblBluMaDateEff
        '
        Me.lblBluMaDateEff.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblBluMaDateEff.LocationFloat = New DevExpress.Utils.PointFloat(669.9999!, 0.0!)
        Me.lblBluMaDateEff.Name = "lblBluMaDateEff"
        Me.lblBluMaDateEff.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBluMaDateEff.SizeF = New System.Drawing.SizeF(80.0!, 15.0!)
        Me.lblBluMaDateEff.StylePriority.UseFont = False
        Me.lblBluMaDateEff.StylePriority.UseTextAlignment = False
        Me.lblBluMaDateEff.Text = "[BluMaDateEff!MM/dd/yy]"
        Me.lblBluMaDateEff.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblBluMaTic
        '
        Me.lblBluMaTic.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblBluMaTic.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblBluMaTic.Name = "lblBluMaTic"
        Me.lblBluMaTic.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBluMaTic.SizeF = New System.Drawing.SizeF(120.0!, 15.0!)
        Me.lblBluMaTic.StylePriority.UseFont = False
        Me.lblBluMaTic.StylePriority.UseTextAlignment = False
        Me.lblBluMaTic.Text = "[BluMaTic]"
        Me.lblBluMaTic.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblBluMaDe
        '
        Me.lblBluMaDe.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblBluMaDe.LocationFloat = New DevExpress.Utils.PointFloat(120.0!, 0.0!)
        Me.lblBluMaDe.Name = "lblBluMaDe"
        Me.lblBluMaDe.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBluMaDe.SizeF = New System.Drawing.SizeF(250.0!, 15.0!)
        Me.lblBluMaDe.StylePriority.UseFont = False
        Me.lblBluMaDe.StylePriority.UseTextAlignment = False
        Me.lblBluMaDe.Text = "[BluMaDe]"
        Me.lblBluMaDe.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblPrjMaIdDesc
        '
        Me.lblPrjMaIdDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblPrjMaIdDesc.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 0.0!)
        Me.lblPrjMaIdDesc.Name = "lblPrjMaIdDesc"
        Me.lblPrjMaIdDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrjMaIdDesc.SizeF = New System.Drawing.SizeF(220.0!, 15.0!)
        Me.lblPrjMaIdDesc.StylePriority.UseFont = False
        Me.lblPrjMaIdDesc.StylePriority.UseTextAlignment = False
        Me.lblPrjMaIdDesc.Text = "[PrjMaIdDesc]"
        Me.lblPrjMaIdDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblBluMaDateExp
        '
        Me.lblBluMaDateExp.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblBluMaDateExp.LocationFloat = New DevExpress.Utils.PointFloat(589.9999!, 0.0!)
        Me.lblBluMaDateExp.Name = "lblBluMaDateExp"
        Me.lblBluMaDateExp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBluMaDateExp.SizeF = New System.Drawing.SizeF(80.0!, 15.0!)
        Me.lblBluMaDateExp.StylePriority.UseFont = False
        Me.lblBluMaDateExp.StylePriority.UseTextAlignment = False
        Me.lblBluMaDateExp.Text = "[BluMaDateExp!MM/dd/yy]"
        Me.lblBluMaDateExp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 50.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 50.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.rptAlvariaSysHdr})
        Me.ReportHeader.Name = "ReportHeader"
        '
        'rptAlvariaSysHdr
        '
        Me.rptAlvariaSysHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.rptAlvariaSysHdr.Name = "rptAlvariaSysHdr"
        Me.rptAlvariaSysHdr.ReportSource = New Prirolio.rptPrjHdr()
        Me.rptAlvariaSysHdr.SizeF = New System.Drawing.SizeF(749.9999!, 94.63461!)
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6, Me.XrLine3, Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5})
        Me.PageHeader.HeightF = 55.85411!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 16.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(750.0!, 28.43746!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Bluestake Log"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 53.85411!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(750.0!, 2.0!)
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(589.9999!, 38.85412!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(80.0!, 15.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Date Expiring"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(319.9999!, 38.85412!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(269.9999!, 15.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Project"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(119.9999!, 38.85412!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(200.0!, 15.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Description"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 38.85412!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(120.0!, 15.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Ticket Number" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(669.9999!, 38.85412!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(80.0!, 15.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Date Effective"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.rptAlvariaFtr})
        Me.PageFooter.HeightF = 30.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'rptAlvariaFtr
        '
        Me.rptAlvariaFtr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.rptAlvariaFtr.Name = "rptAlvariaFtr"
        Me.rptAlvariaFtr.SizeF = New System.Drawing.SizeF(750.0!, 30.0!)
        '
        'rptPrj
        '
        Me.rptPrj.Name = "rptPrj"
        Me.rptPrj.Visible = False
        '
        'rptStatus
        '
        Me.rptStatus.Name = "rptStatus"
        Me.rptStatus.Visible = False
        '
        'rptBluLog
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.PageFooter})
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 50.0!, 50.0!)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.rptPrj, Me.rptStatus})
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "22.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents rptAlvariaSysHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents lblBluMaDateEff As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBluMaTic As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBluMaDe As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrjMaIdDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBluMaDateExp As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents rptAlvariaFtr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents rptPrj As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents rptStatus As DevExpress.XtraReports.Parameters.Parameter
End Class
