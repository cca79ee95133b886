<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptInvHeader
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
        Me.lblCap0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInv0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInv1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInv2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInv3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCapT0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCapT1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCapT2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCapT3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCapT4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lblCap0.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblCap0.Name = "lblCap0"
        Me.lblCap0.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.lblCap0.StylePriority.UseFont = False
        Me.lblCap0.Text = "Invoice No.:"
        Me.lblInv0.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriMaId]")})
        Me.lblInv0.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 0.0!)
        Me.lblInv0.Name = "lblInv0"
        Me.lblInv0.SizeF = New System.Drawing.SizeF(260.0!, 16.0!)
        Me.lblCap1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 18.0!)
        Me.lblCap1.Name = "lblCap1"
        Me.lblCap1.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.lblCap1.StylePriority.UseFont = False
        Me.lblCap1.Text = "Invoice Date:"
        Me.lblInv1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "FormatString('{0:MM/dd/yyyy}', [AriMaDate])")})
        Me.lblInv1.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 18.0!)
        Me.lblInv1.Name = "lblInv1"
        Me.lblInv1.SizeF = New System.Drawing.SizeF(260.0!, 16.0!)
        Me.lblCap2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 36.0!)
        Me.lblCap2.Name = "lblCap2"
        Me.lblCap2.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.lblCap2.StylePriority.UseFont = False
        Me.lblCap2.Text = "Period:"
        Me.lblInv2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat(FormatString('{0:MM/dd/yyyy}', [AriMaDateBegin]), ' - ', FormatString('{0:MM/dd/yyyy}', [AriMaDateThru]))")})
        Me.lblInv2.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 36.0!)
        Me.lblInv2.Name = "lblInv2"
        Me.lblInv2.SizeF = New System.Drawing.SizeF(260.0!, 16.0!)
        Me.lblCap3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 54.0!)
        Me.lblCap3.Name = "lblCap3"
        Me.lblCap3.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.lblCap3.StylePriority.UseFont = False
        Me.lblCap3.Text = "Description:"
        Me.lblInv3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriMaDesc]")})
        Me.lblInv3.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 54.0!)
        Me.lblInv3.Name = "lblInv3"
        Me.lblInv3.SizeF = New System.Drawing.SizeF(260.0!, 16.0!)
        Me.lblCapT0.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCapT0.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 0.0!)
        Me.lblCapT0.Name = "lblCapT0"
        Me.lblCapT0.SizeF = New System.Drawing.SizeF(150.0!, 16.0!)
        Me.lblCapT0.StylePriority.UseFont = False
        Me.lblCapT0.Text = "Contract Amount:"
        Me.lblTot0.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "FormatString('{0:c2}', [AriMaPrjContract])")})
        Me.lblTot0.LocationFloat = New DevExpress.Utils.PointFloat(540.0!, 0.0!)
        Me.lblTot0.Name = "lblTot0"
        Me.lblTot0.SizeF = New System.Drawing.SizeF(210.0!, 16.0!)
        Me.lblTot0.StylePriority.UseTextAlignment = False
        Me.lblTot0.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCapT1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCapT1.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 18.0!)
        Me.lblCapT1.Name = "lblCapT1"
        Me.lblCapT1.SizeF = New System.Drawing.SizeF(150.0!, 16.0!)
        Me.lblCapT1.StylePriority.UseFont = False
        Me.lblCapT1.Text = "Previously Billed:"
        Me.lblTot1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "FormatString('{0:c2}', [AriMaPrevBilled])")})
        Me.lblTot1.LocationFloat = New DevExpress.Utils.PointFloat(540.0!, 18.0!)
        Me.lblTot1.Name = "lblTot1"
        Me.lblTot1.SizeF = New System.Drawing.SizeF(210.0!, 16.0!)
        Me.lblTot1.StylePriority.UseTextAlignment = False
        Me.lblTot1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCapT2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCapT2.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 36.0!)
        Me.lblCapT2.Name = "lblCapT2"
        Me.lblCapT2.SizeF = New System.Drawing.SizeF(150.0!, 16.0!)
        Me.lblCapT2.StylePriority.UseFont = False
        Me.lblCapT2.Text = "This Invoice:"
        Me.lblTot2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "FormatString('{0:c2}', [AriMaTot])")})
        Me.lblTot2.LocationFloat = New DevExpress.Utils.PointFloat(540.0!, 36.0!)
        Me.lblTot2.Name = "lblTot2"
        Me.lblTot2.SizeF = New System.Drawing.SizeF(210.0!, 16.0!)
        Me.lblTot2.StylePriority.UseTextAlignment = False
        Me.lblTot2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCapT3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCapT3.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 54.0!)
        Me.lblCapT3.Name = "lblCapT3"
        Me.lblCapT3.SizeF = New System.Drawing.SizeF(150.0!, 16.0!)
        Me.lblCapT3.StylePriority.UseFont = False
        Me.lblCapT3.Text = "Retainage:"
        Me.lblTot3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "FormatString('{0:c2}', [AriMaRetTot])")})
        Me.lblTot3.LocationFloat = New DevExpress.Utils.PointFloat(540.0!, 54.0!)
        Me.lblTot3.Name = "lblTot3"
        Me.lblTot3.SizeF = New System.Drawing.SizeF(210.0!, 16.0!)
        Me.lblTot3.StylePriority.UseTextAlignment = False
        Me.lblTot3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCapT4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCapT4.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 72.0!)
        Me.lblCapT4.Name = "lblCapT4"
        Me.lblCapT4.SizeF = New System.Drawing.SizeF(150.0!, 16.0!)
        Me.lblCapT4.StylePriority.UseFont = False
        Me.lblCapT4.Text = "Contract Balance:"
        Me.lblTot4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "FormatString('{0:c2}', [AriMaPrjRem])")})
        Me.lblTot4.LocationFloat = New DevExpress.Utils.PointFloat(540.0!, 72.0!)
        Me.lblTot4.Name = "lblTot4"
        Me.lblTot4.SizeF = New System.Drawing.SizeF(210.0!, 16.0!)
        Me.lblTot4.StylePriority.UseTextAlignment = False
        Me.lblTot4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCap0, Me.lblInv0, Me.lblCap1, Me.lblInv1, Me.lblCap2, Me.lblInv2, Me.lblCap3, Me.lblInv3, Me.lblCapT0, Me.lblTot0, Me.lblCapT1, Me.lblTot1, Me.lblCapT2, Me.lblTot2, Me.lblCapT3, Me.lblTot3, Me.lblCapT4, Me.lblTot4})
        Me.ReportHeader.HeightF = 92.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Detail
        '
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Visible = False
        '
        'rptInvHeader
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.Detail})
        Me.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!)
        Me.Margins = New DevExpress.Drawing.DXMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Version = "23.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblCap0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInv0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInv1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInv2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInv3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCapT0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTot0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCapT1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTot1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCapT2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTot2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCapT3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTot3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCapT4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTot4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
End Class
