Imports DevExpress.XtraReports.UI
''' <summary>
''' Title and project header sit in the top margin band so they print on every page, while the line
''' items come from a subreport in the detail band.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptPrjContract
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, not from the finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called on both paths so the base report releases its own resources even when components
        ' is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the report Designer
    Private components As System.ComponentModel.IContainer

    'Do not modify using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.subRptItems = New DevExpress.XtraReports.UI.XRSubreport()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.lblAgreement = New DevExpress.XtraReports.UI.XRLabel()
        Me.subRptPrjHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.subRptItems})
        Me.Detail.HeightF = 313.5417!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0.0!, 0.0!, 0.0!, 0.0!, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'subRptItems
        '
        Me.subRptItems.LocationFloat = New DevExpress.Utils.PointFloat(1.041698!, 197.9167!)
        Me.subRptItems.Name = "subRptItems"
        Me.subRptItems.ReportSource = New Prirolio.rptQteRfqItems()
        Me.subRptItems.SizeF = New System.Drawing.SizeF(699.9583!, 90.0!)
        '
        'TopMargin
        '
        Me.TopMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblAgreement, Me.subRptPrjHdr})
        Me.TopMargin.HeightF = 153.125!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0.0!, 0.0!, 0.0!, 0.0!, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblAgreement
        '
        Me.lblAgreement.Font = New DevExpress.Drawing.DXFont("Times New Roman", 18.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblAgreement.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 1.041667!)
        Me.lblAgreement.Name = "lblAgreement"
        Me.lblAgreement.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblAgreement.SizeF = New System.Drawing.SizeF(697.9583!, 35.41666!)
        Me.lblAgreement.StylePriority.UseFont = False
        Me.lblAgreement.StylePriority.UseTextAlignment = False
        Me.lblAgreement.Text = "Subcontract Agreement"
        Me.lblAgreement.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'subRptPrjHdr
        '
        Me.subRptPrjHdr.LocationFloat = New DevExpress.Utils.PointFloat(9.536743E-05!, 50.0!)
        Me.subRptPrjHdr.Name = "subRptPrjHdr"
        Me.subRptPrjHdr.ReportSource = New Prirolio.rptPrjHdr()
        Me.subRptPrjHdr.SizeF = New System.Drawing.SizeF(698.9999!, 103.125!)
        '
        'BottomMargin
        '
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0.0!, 0.0!, 0.0!, 0.0!, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'rptPrjContract
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Margins = New DevExpress.Drawing.DXMargins(100.0F, 49.0F, 153.0F, 100.0F)
        Me.Version = "12.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    ''' <summary>
    ''' Starts 50 units down and is 103.125 high, so it ends at 153.125, exactly the top margin
    ''' band's height.
    ''' </summary>
    Friend WithEvents subRptPrjHdr As DevExpress.XtraReports.UI.XRSubreport
    ''' <summary>
    ''' Its StylePriority flags are off, so its own bold 18-point font and centered alignment win
    ''' over any assigned style.
    ''' </summary>
    Friend WithEvents lblAgreement As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Spans 197.9167 to 287.9167 in the 313.5417-high detail band, leaving 25.625 units blank
    ''' beneath it.
    ''' </summary>
    Friend WithEvents subRptItems As DevExpress.XtraReports.UI.XRSubreport
End Class
