<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptAssetItInfoList
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport Designer
    'It can be modified using the XtraReport Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblNotes = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUserPassword = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUserName = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAssetDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.rptPrjHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.rptAlvariaSysHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.rptAlvariaFtr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.grpHdrUser = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblItAccUserInfo = New DevExpress.XtraReports.UI.XRLabel()
        Me.prjNu = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7, Me.XrLine1, Me.lblNotes, Me.lblUserPassword, Me.lblUserName, Me.lblAssetDesc})
        Me.Detail.HeightF = 18.20835!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(125.0002!, 0.6666819!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(174.9999!, 14.0!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "[ItAccLink]"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 14.66668!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(750.0!, 3.541669!)
        '
        'lblNotes
        '
        Me.lblNotes.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblNotes.LocationFloat = New DevExpress.Utils.PointFloat(500.0002!, 0.0!)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNotes.SizeF = New System.Drawing.SizeF(247.9996!, 14.0!)
        Me.lblNotes.StylePriority.UseFont = False
        Me.lblNotes.StylePriority.UseTextAlignment = False
        Me.lblNotes.Text = "[ItAccNotes]"
        Me.lblNotes.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblUserPassword
        '
        Me.lblUserPassword.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblUserPassword.LocationFloat = New DevExpress.Utils.PointFloat(400.0002!, 0.0!)
        Me.lblUserPassword.Name = "lblUserPassword"
        Me.lblUserPassword.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUserPassword.SizeF = New System.Drawing.SizeF(100.0!, 14.0!)
        Me.lblUserPassword.StylePriority.UseFont = False
        Me.lblUserPassword.StylePriority.UseTextAlignment = False
        Me.lblUserPassword.Text = "[ItAccPw]"
        Me.lblUserPassword.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblUserName
        '
        Me.lblUserName.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblUserName.LocationFloat = New DevExpress.Utils.PointFloat(300.0001!, 0.6666819!)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUserName.SizeF = New System.Drawing.SizeF(100.0!, 14.0!)
        Me.lblUserName.StylePriority.UseFont = False
        Me.lblUserName.StylePriority.UseTextAlignment = False
        Me.lblUserName.Text = "[ItAccLogin]"
        Me.lblUserName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblAssetDesc
        '
        Me.lblAssetDesc.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblAssetDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblAssetDesc.LocationFloat = New DevExpress.Utils.PointFloat(0.0001827876!, 0.0!)
        Me.lblAssetDesc.Name = "lblAssetDesc"
        Me.lblAssetDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAssetDesc.SizeF = New System.Drawing.SizeF(125.0!, 14.0!)
        Me.lblAssetDesc.StylePriority.UseBorders = False
        Me.lblAssetDesc.StylePriority.UseFont = False
        Me.lblAssetDesc.StylePriority.UseTextAlignment = False
        Me.lblAssetDesc.Text = "[ItAccDesc]"
        Me.lblAssetDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5, Me.rptPrjHdr, Me.rptAlvariaSysHdr})
        Me.ReportHeader.HeightF = 252.5!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 16.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0001271566!, 229.5!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(747.9997!, 23.0!)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "List of Accounts"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'rptPrjHdr
        '
        Me.rptPrjHdr.LocationFloat = New DevExpress.Utils.PointFloat(2.000205!, 106.4583!)
        Me.rptPrjHdr.Name = "rptPrjHdr"
        Me.rptPrjHdr.ReportSource = New Prirolio.rptPrjHdr()
        Me.rptPrjHdr.SizeF = New System.Drawing.SizeF(747.9998!, 109.1667!)
        '
        'rptAlvariaSysHdr
        '
        Me.rptAlvariaSysHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.rptAlvariaSysHdr.Name = "rptAlvariaSysHdr"
        Me.rptAlvariaSysHdr.ReportSource = New Prirolio.rptPrirolioHeader()
        Me.rptAlvariaSysHdr.SizeF = New System.Drawing.SizeF(747.9999!, 100.0!)
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 24.00001!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(750.0!, 3.541669!)
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6, Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.XrLine2})
        Me.PageHeader.HeightF = 27.54168!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(125.0002!, 10.00001!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(174.9999!, 14.0!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Website"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0001907349!, 10.00001!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(125.0!, 14.0!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Account" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(300.0001!, 10.00001!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(100.0!, 14.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Login"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(400.0002!, 10.00001!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(100.0!, 14.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Password" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(500.0002!, 10.00001!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(247.9996!, 14.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Notes"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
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
        'grpHdrUser
        '
        Me.grpHdrUser.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblItAccUserInfo})
        Me.grpHdrUser.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("ItAccUser", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.grpHdrUser.HeightF = 14.0!
        Me.grpHdrUser.Name = "grpHdrUser"
        '
        'lblItAccUserInfo
        '
        Me.lblItAccUserInfo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblItAccUserInfo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblItAccUserInfo.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat([AddCnFn],' ', [AddCnLn])")})
        Me.lblItAccUserInfo.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblItAccUserInfo.LocationFloat = New DevExpress.Utils.PointFloat(0.0001907349!, 0.0!)
        Me.lblItAccUserInfo.Name = "lblItAccUserInfo"
        Me.lblItAccUserInfo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblItAccUserInfo.SizeF = New System.Drawing.SizeF(747.9997!, 14.0!)
        Me.lblItAccUserInfo.StylePriority.UseBackColor = False
        Me.lblItAccUserInfo.StylePriority.UseBorders = False
        Me.lblItAccUserInfo.StylePriority.UseFont = False
        Me.lblItAccUserInfo.StylePriority.UseTextAlignment = False
        Me.lblItAccUserInfo.Text = "[ItAccUserInfo]"
        Me.lblItAccUserInfo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'prjNu
        '
        Me.prjNu.Description = "Project"
        Me.prjNu.Name = "prjNu"
        Me.prjNu.Type = GetType(Integer)
        Me.prjNu.ValueInfo = "100020"
        Me.prjNu.Visible = False
        '
        'rptAssetItInfoList
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.PageFooter, Me.grpHdrUser})
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 50.0!, 50.0!)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.prjNu})
        Me.RequestParameters = False
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "22.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents rptPrjHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents rptAlvariaSysHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents lblAssetDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUserName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUserPassword As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblNotes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents rptAlvariaFtr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents grpHdrUser As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblItAccUserInfo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents prjNu As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
End Class
