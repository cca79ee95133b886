<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptAddLicense
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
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
        Detail = New DevExpress.XtraReports.UI.DetailBand()
        lblLicenseDateObtained = New DevExpress.XtraReports.UI.XRLabel()
        lblLicenseDateExp = New DevExpress.XtraReports.UI.XRLabel()
        lblLicenseDesc = New DevExpress.XtraReports.UI.XRLabel()
        lblLicenseNu = New DevExpress.XtraReports.UI.XRLabel()
        lblLicenseClass = New DevExpress.XtraReports.UI.XRLabel()
        TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        ' 
        ' Detail
        ' 
        Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {lblLicenseDateObtained, lblLicenseDateExp, lblLicenseDesc, lblLicenseNu, lblLicenseClass})
        Detail.HeightF = 16.66667F
        Detail.Name = "Detail"
        Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0F, 0F, 0F, 0F, 100F)
        Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' lblLicenseDateObtained
        ' 
        lblLicenseDateObtained.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F)
        lblLicenseDateObtained.LocationFloat = New DevExpress.Utils.PointFloat(536.5001F, 0F)
        lblLicenseDateObtained.Name = "lblLicenseDateObtained"
        lblLicenseDateObtained.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblLicenseDateObtained.SizeF = New SizeF(107.25F, 15.70833F)
        lblLicenseDateObtained.StylePriority.UseFont = False
        lblLicenseDateObtained.StylePriority.UseTextAlignment = False
        lblLicenseDateObtained.Text = "lblLicenseDateObtained"
        lblLicenseDateObtained.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' lblLicenseDateExp
        ' 
        lblLicenseDateExp.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F)
        lblLicenseDateExp.LocationFloat = New DevExpress.Utils.PointFloat(643.75F, 0F)
        lblLicenseDateExp.Name = "lblLicenseDateExp"
        lblLicenseDateExp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblLicenseDateExp.SizeF = New SizeF(96.25F, 15.70833F)
        lblLicenseDateExp.StylePriority.UseFont = False
        lblLicenseDateExp.StylePriority.UseTextAlignment = False
        lblLicenseDateExp.Text = "lblLicenseDateExp"
        lblLicenseDateExp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' lblLicenseDesc
        ' 
        lblLicenseDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F)
        lblLicenseDesc.LocationFloat = New DevExpress.Utils.PointFloat(146.7916F, 0F)
        lblLicenseDesc.Name = "lblLicenseDesc"
        lblLicenseDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblLicenseDesc.SizeF = New SizeF(389.7085F, 15.70833F)
        lblLicenseDesc.StylePriority.UseFont = False
        lblLicenseDesc.Text = "lblLicenseDesc"
        ' 
        ' lblLicenseNu
        ' 
        lblLicenseNu.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F)
        lblLicenseNu.LocationFloat = New DevExpress.Utils.PointFloat(0F, 0F)
        lblLicenseNu.Name = "lblLicenseNu"
        lblLicenseNu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblLicenseNu.SizeF = New SizeF(78.08335F, 15.70833F)
        lblLicenseNu.StylePriority.UseFont = False
        lblLicenseNu.StylePriority.UseTextAlignment = False
        lblLicenseNu.Text = "lblLicenseNu"
        lblLicenseNu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' lblLicenseClass
        ' 
        lblLicenseClass.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F)
        lblLicenseClass.LocationFloat = New DevExpress.Utils.PointFloat(78.08329F, 0F)
        lblLicenseClass.Name = "lblLicenseClass"
        lblLicenseClass.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        lblLicenseClass.SizeF = New SizeF(68.70829F, 15.70833F)
        lblLicenseClass.StylePriority.UseFont = False
        lblLicenseClass.StylePriority.UseTextAlignment = False
        lblLicenseClass.Text = "lblLicenseClass"
        lblLicenseClass.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' TopMargin
        ' 
        TopMargin.HeightF = 0F
        TopMargin.Name = "TopMargin"
        TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0F, 0F, 0F, 0F, 100F)
        TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' BottomMargin
        ' 
        BottomMargin.HeightF = 0F
        BottomMargin.Name = "BottomMargin"
        BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0F, 0F, 0F, 0F, 100F)
        BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' ReportHeader
        ' 
        ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrLabel6, XrLabel5, XrLabel4, XrLabel2, XrLabel1, XrLabel3})
        ReportHeader.HeightF = 42.02724F
        ReportHeader.Name = "ReportHeader"
        ' 
        ' XrLabel6
        ' 
        XrLabel6.BackColor = Color.Gainsboro
        XrLabel6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(643.75F, 25.33334F)
        XrLabel6.Name = "XrLabel6"
        XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel6.SizeF = New SizeF(96.25F, 15.70833F)
        XrLabel6.StylePriority.UseBackColor = False
        XrLabel6.StylePriority.UseFont = False
        XrLabel6.StylePriority.UseTextAlignment = False
        XrLabel6.Text = "Date Expires"
        XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' XrLabel5
        ' 
        XrLabel5.BackColor = Color.Gainsboro
        XrLabel5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(536.5001F, 25.33334F)
        XrLabel5.Name = "XrLabel5"
        XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel5.SizeF = New SizeF(107.25F, 15.70833F)
        XrLabel5.StylePriority.UseBackColor = False
        XrLabel5.StylePriority.UseFont = False
        XrLabel5.StylePriority.UseTextAlignment = False
        XrLabel5.Text = "Date Obtained"
        XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' XrLabel4
        ' 
        XrLabel4.BackColor = Color.Gainsboro
        XrLabel4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(146.7916F, 25.33334F)
        XrLabel4.Name = "XrLabel4"
        XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel4.SizeF = New SizeF(389.7086F, 15.70833F)
        XrLabel4.StylePriority.UseBackColor = False
        XrLabel4.StylePriority.UseFont = False
        XrLabel4.Text = "Description"
        ' 
        ' XrLabel2
        ' 
        XrLabel2.BackColor = Color.Gainsboro
        XrLabel2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(78.08329F, 25.33334F)
        XrLabel2.Name = "XrLabel2"
        XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel2.SizeF = New SizeF(68.70829F, 15.70833F)
        XrLabel2.StylePriority.UseBackColor = False
        XrLabel2.StylePriority.UseFont = False
        XrLabel2.StylePriority.UseTextAlignment = False
        XrLabel2.Text = "Class"
        XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' XrLabel1
        ' 
        XrLabel1.BackColor = Color.Gainsboro
        XrLabel1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0F, 25.33334F)
        XrLabel1.Name = "XrLabel1"
        XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel1.SizeF = New SizeF(78.08335F, 15.70833F)
        XrLabel1.StylePriority.UseBackColor = False
        XrLabel1.StylePriority.UseFont = False
        XrLabel1.StylePriority.UseTextAlignment = False
        XrLabel1.Text = "Number"
        XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' XrLabel3
        ' 
        XrLabel3.BackColor = Color.Gainsboro
        XrLabel3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0F, 0F)
        XrLabel3.Name = "XrLabel3"
        XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2F, 2F, 0F, 0F, 100F)
        XrLabel3.SizeF = New SizeF(740F, 25.33334F)
        XrLabel3.StylePriority.UseBackColor = False
        XrLabel3.StylePriority.UseFont = False
        XrLabel3.Text = "License Info:"
        ' 
        ' rptAddLicense
        ' 
        Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Detail, TopMargin, BottomMargin, ReportHeader})
        Margins = New DevExpress.Drawing.DXMargins(50F, 50F, 0F, 0F)
        Version = "12.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblLicenseDateObtained As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLicenseDateExp As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLicenseDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLicenseNu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLicenseClass As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
End Class
