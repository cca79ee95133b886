<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptAssetITInfo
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

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblItAccCompany = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNotes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUserName = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUserPassword = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAssetDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.rptAlvariaSysHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.rptPrjHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.rptAlvariaFtr = New DevExpress.XtraReports.UI.XRSubreport()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.lblItAccCompany, Me.lblNotes, Me.XrLabel44, Me.lblUserName, Me.lblUserPassword, Me.XrLabel4, Me.XrLabel5, Me.lblAssetDesc})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 190.625!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 100.0!
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 11.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.79166!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(98.95825!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Vendor:"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblItAccCompany
        '
        Me.lblItAccCompany.Dpi = 100.0!
        Me.lblItAccCompany.Font = New DevExpress.Drawing.DXFont("Times New Roman", 11.0!)
        Me.lblItAccCompany.LocationFloat = New DevExpress.Utils.PointFloat(98.95815!, 23.79166!)
        Me.lblItAccCompany.Name = "lblItAccCompany"
        Me.lblItAccCompany.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblItAccCompany.SizeF = New System.Drawing.SizeF(639.0417!, 23.0!)
        Me.lblItAccCompany.StylePriority.UseFont = False
        Me.lblItAccCompany.StylePriority.UseTextAlignment = False
        Me.lblItAccCompany.Text = "[ItAccCompany]"
        Me.lblItAccCompany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblNotes
        '
        Me.lblNotes.Dpi = 100.0!
        Me.lblNotes.Font = New DevExpress.Drawing.DXFont("Times New Roman", 11.0!)
        Me.lblNotes.LocationFloat = New DevExpress.Utils.PointFloat(1.000126!, 119.9584!)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNotes.SizeF = New System.Drawing.SizeF(736.9998!, 23.00001!)
        Me.lblNotes.StylePriority.UseFont = False
        Me.lblNotes.StylePriority.UseTextAlignment = False
        Me.lblNotes.Text = "[ItAccNotes]"
        Me.lblNotes.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel44
        '
        Me.XrLabel44.Dpi = 100.0!
        Me.XrLabel44.Font = New DevExpress.Drawing.DXFont("Times New Roman", 11.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 96.95835!)
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel44.SizeF = New System.Drawing.SizeF(98.95825!, 23.0!)
        Me.XrLabel44.StylePriority.UseFont = False
        Me.XrLabel44.StylePriority.UseTextAlignment = False
        Me.XrLabel44.Text = "Notes"
        Me.XrLabel44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblUserName
        '
        Me.lblUserName.Dpi = 100.0!
        Me.lblUserName.Font = New DevExpress.Drawing.DXFont("Times New Roman", 11.0!)
        Me.lblUserName.LocationFloat = New DevExpress.Utils.PointFloat(98.95814!, 46.79165!)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUserName.SizeF = New System.Drawing.SizeF(639.0417!, 23.0!)
        Me.lblUserName.StylePriority.UseFont = False
        Me.lblUserName.StylePriority.UseTextAlignment = False
        Me.lblUserName.Text = "[ItAccLogin]"
        Me.lblUserName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblUserPassword
        '
        Me.lblUserPassword.Dpi = 100.0!
        Me.lblUserPassword.Font = New DevExpress.Drawing.DXFont("Times New Roman", 11.0!)
        Me.lblUserPassword.LocationFloat = New DevExpress.Utils.PointFloat(98.95814!, 69.79166!)
        Me.lblUserPassword.Name = "lblUserPassword"
        Me.lblUserPassword.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUserPassword.SizeF = New System.Drawing.SizeF(639.0417!, 23.0!)
        Me.lblUserPassword.StylePriority.UseFont = False
        Me.lblUserPassword.StylePriority.UseTextAlignment = False
        Me.lblUserPassword.Text = "[ItAccPw]"
        Me.lblUserPassword.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 11.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 46.79165!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(98.95825!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "User Name:"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 100.0!
        Me.XrLabel5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 11.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 69.79166!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(98.95825!, 23.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Password:"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblAssetDesc
        '
        Me.lblAssetDesc.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblAssetDesc.Dpi = 100.0!
        Me.lblAssetDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblAssetDesc.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblAssetDesc.Name = "lblAssetDesc"
        Me.lblAssetDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAssetDesc.SizeF = New System.Drawing.SizeF(747.9997!, 23.0!)
        Me.lblAssetDesc.StylePriority.UseBorders = False
        Me.lblAssetDesc.StylePriority.UseFont = False
        Me.lblAssetDesc.StylePriority.UseTextAlignment = False
        Me.lblAssetDesc.Text = "[ItAccDesc]"
        Me.lblAssetDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 50.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 50.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.rptAlvariaSysHdr, Me.rptPrjHdr})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 261.25!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel2.Dpi = 100.0!
        Me.XrLabel2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 238.25!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(747.9997!, 23.0!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Account Info for:"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'rptAlvariaSysHdr
        '
        Me.rptAlvariaSysHdr.Dpi = 100.0!
        Me.rptAlvariaSysHdr.LocationFloat = New DevExpress.Utils.PointFloat(1.000031!, 0.0!)
        Me.rptAlvariaSysHdr.Name = "rptAlvariaSysHdr"
        Me.rptAlvariaSysHdr.ReportSource = New Prirolio.rptPrirolioHeader()
        Me.rptAlvariaSysHdr.SizeF = New System.Drawing.SizeF(747.9999!, 100.0!)
        '
        'rptPrjHdr
        '
        Me.rptPrjHdr.Dpi = 100.0!
        Me.rptPrjHdr.LocationFloat = New DevExpress.Utils.PointFloat(1.000126!, 110.0!)
        Me.rptPrjHdr.Name = "rptPrjHdr"
        Me.rptPrjHdr.ReportSource = New Prirolio.rptPrjHdr()
        Me.rptPrjHdr.SizeF = New System.Drawing.SizeF(747.9998!, 109.1667!)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.rptAlvariaFtr})
        Me.PageFooter.Dpi = 100.0!
        Me.PageFooter.HeightF = 30.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'rptAlvariaFtr
        '
        Me.rptAlvariaFtr.Dpi = 100.0!
        Me.rptAlvariaFtr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.rptAlvariaFtr.Name = "rptAlvariaFtr"
        Me.rptAlvariaFtr.SizeF = New System.Drawing.SizeF(750.0!, 30.0!)
        '
        'rptAssetITInfo
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageFooter})
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 50.0!, 50.0!)
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents rptAlvariaSysHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents rptPrjHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents lblAssetDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUserName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUserPassword As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNotes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel44 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblItAccCompany As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents rptAlvariaFtr As DevExpress.XtraReports.UI.XRSubreport
End Class
