Imports DevExpress.XtraReports.UI

''' <summary>
''' Prints a contact list with a title and an embedded header subreport in the top margin, a company
''' block per group header, and one ruled row per contact.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptAddList
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, not from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs on both paths, even when the container is left alone.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dtlContacts = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblAddCnTi = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAddCnFnLn = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAddCnPhNu = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAddCnEm = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.rptCydeTroHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.hdrCompany = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblAddCoPh = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAddCoFa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAddCoAddCiStZi = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAddCoNm = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'dtlContacts
        '
        Me.dtlContacts.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine3, Me.lblAddCnTi, Me.lblAddCnFnLn, Me.lblAddCnPhNu, Me.lblAddCnEm})
        Me.dtlContacts.HeightF = 18.83002!
        Me.dtlContacts.Name = "dtlContacts"
        Me.dtlContacts.Padding = New DevExpress.XtraPrinting.PaddingInfo(0!, 0!, 0!, 0!, 100.0!)
        Me.dtlContacts.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 16.75002!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(750.0!, 2.08!)
        '
        'lblAddCnTi
        '
        Me.lblAddCnTi.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblAddCnTi.LocationFloat = New DevExpress.Utils.PointFloat(217.6671!, 0.0!)
        Me.lblAddCnTi.Name = "lblAddCnTi"
        Me.lblAddCnTi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblAddCnTi.SizeF = New System.Drawing.SizeF(135.4167!, 16.75!)
        Me.lblAddCnTi.StylePriority.UseFont = False
        Me.lblAddCnTi.StylePriority.UseTextAlignment = False
        Me.lblAddCnTi.Text = "lblAddCnTi"
        Me.lblAddCnTi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblAddCnFnLn
        '
        Me.lblAddCnFnLn.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblAddCnFnLn.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblAddCnFnLn.Name = "lblAddCnFnLn"
        Me.lblAddCnFnLn.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblAddCnFnLn.SizeF = New System.Drawing.SizeF(217.6671!, 16.75!)
        Me.lblAddCnFnLn.StylePriority.UseFont = False
        Me.lblAddCnFnLn.StylePriority.UseTextAlignment = False
        Me.lblAddCnFnLn.Text = "lblAddCnFnLn"
        Me.lblAddCnFnLn.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblAddCnPhNu
        '
        Me.lblAddCnPhNu.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblAddCnPhNu.LocationFloat = New DevExpress.Utils.PointFloat(353.0838!, 0.0!)
        Me.lblAddCnPhNu.Name = "lblAddCnPhNu"
        Me.lblAddCnPhNu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblAddCnPhNu.SizeF = New System.Drawing.SizeF(135.5815!, 16.75!)
        Me.lblAddCnPhNu.StylePriority.UseFont = False
        Me.lblAddCnPhNu.StylePriority.UseTextAlignment = False
        Me.lblAddCnPhNu.Text = "lblAddCnPhNu"
        Me.lblAddCnPhNu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblAddCnEm
        '
        Me.lblAddCnEm.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblAddCnEm.LocationFloat = New DevExpress.Utils.PointFloat(488.6653!, 0.0!)
        Me.lblAddCnEm.Name = "lblAddCnEm"
        Me.lblAddCnEm.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblAddCnEm.SizeF = New System.Drawing.SizeF(261.3347!, 16.75!)
        Me.lblAddCnEm.StylePriority.UseFont = False
        Me.lblAddCnEm.StylePriority.UseTextAlignment = False
        Me.lblAddCnEm.Text = "lblAddCnEm"
        Me.lblAddCnEm.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TopMargin
        '
        Me.TopMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.rptCydeTroHdr, Me.XrLabel35, Me.XrLine1})
        Me.TopMargin.HeightF = 136.37!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0!, 0!, 0!, 0!, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'rptCydeTroHdr
        '
        Me.rptCydeTroHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 43.66496!)
        Me.rptCydeTroHdr.Name = "rptCydeTroHdr"
        Me.rptCydeTroHdr.ReportSource = New Prirolio.rptPrjHdr()
        Me.rptCydeTroHdr.SizeF = New System.Drawing.SizeF(748.9998!, 90.62503!)
        '
        'XrLabel35
        '
        Me.XrLabel35.Font = New DevExpress.Drawing.DXFont("Times New Roman", 18.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(750.0!, 40.62!)
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        Me.XrLabel35.Text = "Contact List"
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine1
        '
        Me.XrLine1.LineWidth = 2.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 134.29!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(750.0!, 2.08!)
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 50.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0!, 0!, 0!, 0!, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrCompany
        '
        Me.hdrCompany.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine2, Me.lblAddCoPh, Me.lblAddCoFa, Me.lblAddCoAddCiStZi, Me.XrLabel8, Me.lblAddCoNm, Me.XrLabel6})
        Me.hdrCompany.HeightF = 35.49665!
        Me.hdrCompany.Name = "hdrCompany"
        '
        'XrLine2
        '
        Me.XrLine2.LineWidth = 2.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 33.41665!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(750.0!, 2.08!)
        '
        'lblAddCoPh
        '
        Me.lblAddCoPh.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblAddCoPh.LocationFloat = New DevExpress.Utils.PointFloat(443.7501!, 0.0!)
        Me.lblAddCoPh.Name = "lblAddCoPh"
        Me.lblAddCoPh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblAddCoPh.SizeF = New System.Drawing.SizeF(135.5815!, 16.75!)
        Me.lblAddCoPh.StylePriority.UseFont = False
        Me.lblAddCoPh.StylePriority.UseTextAlignment = False
        Me.lblAddCoPh.Text = "lblAddCoPh"
        Me.lblAddCoPh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblAddCoFa
        '
        Me.lblAddCoFa.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblAddCoFa.LocationFloat = New DevExpress.Utils.PointFloat(610.5817!, 0.0!)
        Me.lblAddCoFa.Name = "lblAddCoFa"
        Me.lblAddCoFa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblAddCoFa.SizeF = New System.Drawing.SizeF(135.5815!, 16.75!)
        Me.lblAddCoFa.StylePriority.UseFont = False
        Me.lblAddCoFa.StylePriority.UseTextAlignment = False
        Me.lblAddCoFa.Text = "lblAddCoFa"
        Me.lblAddCoFa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblAddCoAddCiStZi
        '
        Me.lblAddCoAddCiStZi.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblAddCoAddCiStZi.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 16.74999!)
        Me.lblAddCoAddCiStZi.Name = "lblAddCoAddCiStZi"
        Me.lblAddCoAddCiStZi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblAddCoAddCiStZi.SizeF = New System.Drawing.SizeF(746.1631!, 16.66666!)
        Me.lblAddCoAddCiStZi.StylePriority.UseFont = False
        Me.lblAddCoAddCiStZi.StylePriority.UseTextAlignment = False
        Me.lblAddCoAddCiStZi.Text = "lblAddCoAddCiStZi"
        Me.lblAddCoAddCiStZi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(579.3316!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(31.25006!, 16.75!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Fax:"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblAddCoNm
        '
        Me.lblAddCoNm.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblAddCoNm.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblAddCoNm.Name = "lblAddCoNm"
        Me.lblAddCoNm.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.lblAddCoNm.SizeF = New System.Drawing.SizeF(396.875!, 16.75!)
        Me.lblAddCoNm.StylePriority.UseFont = False
        Me.lblAddCoNm.StylePriority.UseTextAlignment = False
        Me.lblAddCoNm.Text = "lblAddCoNm"
        Me.lblAddCoNm.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0!, 0!, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(46.87509!, 16.75!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Phone:"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'rptAddList
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.dtlContacts, Me.TopMargin, Me.BottomMargin, Me.hdrCompany})
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 136.0!, 50.0!)
        Me.Version = "18.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' The four contact columns tile the 750-wide body with no gap: 217.6671 + 135.4167 + 135.5815
    ''' + 261.3347 = 750, so widening one column means narrowing a neighbour.
    ''' </summary>
    Friend WithEvents dtlContacts As DevExpress.XtraReports.UI.DetailBand
    ''' <summary>
    ''' Its contents stack to the line at 134.29, which is 2.08 high, ending at 136.37, the band
    ''' height.
    ''' </summary>
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    ''' <summary>
    ''' Each caption ends where its value begins, e.g. "Phone:" at 396.875 + 46.87509 = 443.75, the
    ''' phone value's left edge.
    ''' </summary>
    Friend WithEvents hdrCompany As DevExpress.XtraReports.UI.GroupHeaderBand
    ''' <summary>
    ''' The phone value ends at 443.75 + 135.58 = 579.33, where the "Fax:" caption starts.
    ''' </summary>
    Friend WithEvents lblAddCoPh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAddCoFa As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The address line sits at 16.75, directly under the name row.
    ''' </summary>
    Friend WithEvents lblAddCoAddCiStZi As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The fax caption ends at 579.33 + 31.25 = 610.58, the fax value's left edge.
    ''' </summary>
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAddCoNm As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAddCnFnLn As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAddCnPhNu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAddCnEm As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The line sits at 16.75, below the 16.75-high labels; 16.75 + 2.08 = 18.83 is the row height.
    ''' </summary>
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblAddCnTi As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The line ends at 33.42 + 2.08 = 35.50, the header height.
    ''' </summary>
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    ''' <summary>
    ''' Shows a new rptPrjHdr instance, 90.63 high, from 43.66 in the top margin.
    ''' </summary>
    Friend WithEvents rptCydeTroHdr As DevExpress.XtraReports.UI.XRSubreport

End Class
