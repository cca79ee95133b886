<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPrjInfo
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
        Me.lblRptTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblCap0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInfo0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInfo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInfo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInfo3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInfo4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInfo5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInfo6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInfo7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCap8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInfo8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Project = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rptAlvariaSysHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.rptAlvariaSysHdr.Name = "rptAlvariaSysHdr"
        Me.rptAlvariaSysHdr.SizeF = New System.Drawing.SizeF(750.0!, 70.0!)
        Me.rptPrjHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 72.0!)
        Me.rptPrjHdr.Name = "rptPrjHdr"
        Me.rptPrjHdr.ReportSource = New rptPrjHdr()
        Me.rptPrjHdr.SizeF = New System.Drawing.SizeF(750.0!, 56.0!)
        Me.lblRptTitle.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblRptTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 130.0!)
        Me.lblRptTitle.Name = "lblRptTitle"
        Me.lblRptTitle.SizeF = New System.Drawing.SizeF(750.0!, 24.0!)
        Me.lblRptTitle.StylePriority.UseFont = False
        Me.lblRptTitle.Text = "Project Information"
        Me.lblCap0.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblCap0.Name = "lblCap0"
        Me.lblCap0.SizeF = New System.Drawing.SizeF(150.0!, 16.0!)
        Me.lblCap0.StylePriority.UseFont = False
        Me.lblCap0.Text = "Project:"
        Me.lblInfo0.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat([PrjMaId], ' ', [PrjMaDe])")})
        Me.lblInfo0.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 0.0!)
        Me.lblInfo0.Name = "lblInfo0"
        Me.lblInfo0.SizeF = New System.Drawing.SizeF(600.0!, 16.0!)
        Me.lblCap1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 18.0!)
        Me.lblCap1.Name = "lblCap1"
        Me.lblCap1.SizeF = New System.Drawing.SizeF(150.0!, 16.0!)
        Me.lblCap1.StylePriority.UseFont = False
        Me.lblCap1.Text = "Owner:"
        Me.lblInfo1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[OwnerName]")})
        Me.lblInfo1.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 18.0!)
        Me.lblInfo1.Name = "lblInfo1"
        Me.lblInfo1.SizeF = New System.Drawing.SizeF(600.0!, 16.0!)
        Me.lblCap2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 36.0!)
        Me.lblCap2.Name = "lblCap2"
        Me.lblCap2.SizeF = New System.Drawing.SizeF(150.0!, 16.0!)
        Me.lblCap2.StylePriority.UseFont = False
        Me.lblCap2.Text = "Location:"
        Me.lblInfo2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat([PrjMaLoc], ' ', [PrjMaLocCity], ' ', [PrjMaLocState], ' ', [PrjMaLocZip])")})
        Me.lblInfo2.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 36.0!)
        Me.lblInfo2.Name = "lblInfo2"
        Me.lblInfo2.SizeF = New System.Drawing.SizeF(600.0!, 16.0!)
        Me.lblCap3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 54.0!)
        Me.lblCap3.Name = "lblCap3"
        Me.lblCap3.SizeF = New System.Drawing.SizeF(150.0!, 16.0!)
        Me.lblCap3.StylePriority.UseFont = False
        Me.lblCap3.Text = "Status:"
        Me.lblInfo3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PrjStPhDe]")})
        Me.lblInfo3.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 54.0!)
        Me.lblInfo3.Name = "lblInfo3"
        Me.lblInfo3.SizeF = New System.Drawing.SizeF(600.0!, 16.0!)
        Me.lblCap4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 72.0!)
        Me.lblCap4.Name = "lblCap4"
        Me.lblCap4.SizeF = New System.Drawing.SizeF(150.0!, 16.0!)
        Me.lblCap4.StylePriority.UseFont = False
        Me.lblCap4.Text = "Bid Date:"
        Me.lblInfo4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "FormatString('{0:MM/dd/yyyy}', [PrjMaBidDate])")})
        Me.lblInfo4.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 72.0!)
        Me.lblInfo4.Name = "lblInfo4"
        Me.lblInfo4.SizeF = New System.Drawing.SizeF(600.0!, 16.0!)
        Me.lblCap5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 90.0!)
        Me.lblCap5.Name = "lblCap5"
        Me.lblCap5.SizeF = New System.Drawing.SizeF(150.0!, 16.0!)
        Me.lblCap5.StylePriority.UseFont = False
        Me.lblCap5.Text = "Contract Price:"
        Me.lblInfo5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "FormatString('{0:c0}', [PrjMaContPrice])")})
        Me.lblInfo5.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 90.0!)
        Me.lblInfo5.Name = "lblInfo5"
        Me.lblInfo5.SizeF = New System.Drawing.SizeF(600.0!, 16.0!)
        Me.lblCap6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 108.0!)
        Me.lblCap6.Name = "lblCap6"
        Me.lblCap6.SizeF = New System.Drawing.SizeF(150.0!, 16.0!)
        Me.lblCap6.StylePriority.UseFont = False
        Me.lblCap6.Text = "Estimated Cost:"
        Me.lblInfo6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "FormatString('{0:c0}', [PrjMaTotCost])")})
        Me.lblInfo6.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 108.0!)
        Me.lblInfo6.Name = "lblInfo6"
        Me.lblInfo6.SizeF = New System.Drawing.SizeF(600.0!, 16.0!)
        Me.lblCap7.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 126.0!)
        Me.lblCap7.Name = "lblCap7"
        Me.lblCap7.SizeF = New System.Drawing.SizeF(150.0!, 16.0!)
        Me.lblCap7.StylePriority.UseFont = False
        Me.lblCap7.Text = "Scheduled Start:"
        Me.lblInfo7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "FormatString('{0:MM/dd/yyyy}', [PrjMaSchStartDate])")})
        Me.lblInfo7.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 126.0!)
        Me.lblInfo7.Name = "lblInfo7"
        Me.lblInfo7.SizeF = New System.Drawing.SizeF(600.0!, 16.0!)
        Me.lblCap8.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCap8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 144.0!)
        Me.lblCap8.Name = "lblCap8"
        Me.lblCap8.SizeF = New System.Drawing.SizeF(150.0!, 16.0!)
        Me.lblCap8.StylePriority.UseFont = False
        Me.lblCap8.Text = "Scheduled End:"
        Me.lblInfo8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "FormatString('{0:MM/dd/yyyy}', [PrjMaSchEndDate])")})
        Me.lblInfo8.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 144.0!)
        Me.lblInfo8.Name = "lblInfo8"
        Me.lblInfo8.SizeF = New System.Drawing.SizeF(600.0!, 16.0!)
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.rptAlvariaSysHdr, Me.rptPrjHdr, Me.lblRptTitle})
        Me.ReportHeader.HeightF = 156.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCap0, Me.lblInfo0, Me.lblCap1, Me.lblInfo1, Me.lblCap2, Me.lblInfo2, Me.lblCap3, Me.lblInfo3, Me.lblCap4, Me.lblInfo4, Me.lblCap5, Me.lblInfo5, Me.lblCap6, Me.lblInfo6, Me.lblCap7, Me.lblInfo7, Me.lblCap8, Me.lblInfo8})
        Me.Detail.HeightF = 162.0!
        Me.Detail.Name = "Detail"
        '
        'Project
        '
        Me.Project.Description = "Project"
        Me.Project.Name = "Project"
        Me.Project.Type = GetType(Integer)
        Me.Project.ValueInfo = "0"
        '
        'rptPrjInfo
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.Detail})
        Me.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!)
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 25.0!, 25.0!)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.Project})
        Me.Version = "23.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents rptAlvariaSysHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents rptPrjHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents lblRptTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblCap0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInfo0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInfo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInfo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInfo3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInfo4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInfo5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInfo6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInfo7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCap8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInfo8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Project As DevExpress.XtraReports.Parameters.Parameter
End Class
