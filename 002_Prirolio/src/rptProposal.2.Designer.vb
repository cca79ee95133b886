Partial Class rptProposal
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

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
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery2 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery3 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.srtHeader = New DevExpress.XtraReports.UI.XRSubreport()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjSubToCo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjSubToCn = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.dtlPayItems = New DevExpress.XtraReports.UI.DetailBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.pnlSigAccBy = New DevExpress.XtraReports.UI.XRPanel()
        Me.label17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSigBoxToCo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSigBoxToCn = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.dptScopes = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.ReportHeader1 = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghdScopeType = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.dtlScopes = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblScopeDe = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox2 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.ReportHeader2 = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.GroupHeader5 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.grhPhase = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.grhPayItem = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.grfPhase = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.dsProposal = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.ProposalId = New DevExpress.XtraReports.Parameters.Parameter()
        Me.WorkOrderId = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.srtHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.srtHeader.Name = "srtHeader"
        Me.srtHeader.SizeF = New System.Drawing.SizeF(750.0!, 72.0!)
        Me.XrLabel4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 16.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(750.0!, 28.0!)
        Me.XrLabel4.Text = "PROPOSAL"
        Me.XrLabel5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat([PrjMaId], ' ', [PrjMaDe])")})
        Me.XrLabel5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 28.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(750.0!, 20.0!)
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 50.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(750.0!, 2.0!)
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(60.0!, 16.0!)
        Me.XrLabel1.Text = "To:"
        Me.lblPrjSubToCo.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AddCoNm]")})
        Me.lblPrjSubToCo.LocationFloat = New DevExpress.Utils.PointFloat(60.0!, 56.0!)
        Me.lblPrjSubToCo.Name = "lblPrjSubToCo"
        Me.lblPrjSubToCo.SizeF = New System.Drawing.SizeF(360.0!, 16.0!)
        Me.lblPrjSubToCn.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AddCnFnLn]")})
        Me.lblPrjSubToCn.LocationFloat = New DevExpress.Utils.PointFloat(60.0!, 72.0!)
        Me.lblPrjSubToCn.Name = "lblPrjSubToCn"
        Me.lblPrjSubToCn.SizeF = New System.Drawing.SizeF(360.0!, 16.0!)
        Me.XrLabel3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(450.0!, 56.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.XrLabel3.Text = "Date:"
        Me.lblProDate.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[prjProDa]")})
        Me.lblProDate.LocationFloat = New DevExpress.Utils.PointFloat(540.0!, 56.0!)
        Me.lblProDate.Name = "lblProDate"
        Me.lblProDate.SizeF = New System.Drawing.SizeF(210.0!, 16.0!)
        Me.lblProDate.TextFormatString = "{0:MMMM d, yyyy}"
        Me.label3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label3.StylePriority.UseFont = False
        Me.label3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 94.0!)
        Me.label3.Name = "label3"
        Me.label3.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.label3.Text = "Project:"
        Me.label4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat([PrjMaId], ' ', [PrjMaDe])")})
        Me.label4.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 94.0!)
        Me.label4.Name = "label4"
        Me.label4.SizeF = New System.Drawing.SizeF(640.0!, 16.0!)
        Me.label5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label5.StylePriority.UseFont = False
        Me.label5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 110.0!)
        Me.label5.Name = "label5"
        Me.label5.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.label5.Text = "Location:"
        Me.label7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat([PrjMaLoc], ' ', [PrjMaLocCity], ' ', [PrjMaLocState])")})
        Me.label7.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 110.0!)
        Me.label7.Name = "label7"
        Me.label7.SizeF = New System.Drawing.SizeF(640.0!, 16.0!)
        Me.label8.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label8.StylePriority.UseFont = False
        Me.label8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 126.0!)
        Me.label8.Name = "label8"
        Me.label8.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.label8.Text = "Owner:"
        Me.label9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[OwnerName]")})
        Me.label9.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 126.0!)
        Me.label9.Name = "label9"
        Me.label9.SizeF = New System.Drawing.SizeF(640.0!, 16.0!)
        Me.label10.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label10.StylePriority.UseFont = False
        Me.label10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 142.0!)
        Me.label10.Name = "label10"
        Me.label10.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.label10.Text = "Proposal No.:"
        Me.label11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PrjProCnNo]")})
        Me.label11.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 142.0!)
        Me.label11.Name = "label11"
        Me.label11.SizeF = New System.Drawing.SizeF(640.0!, 16.0!)
        Me.label12.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label12.StylePriority.UseFont = False
        Me.label12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 158.0!)
        Me.label12.Name = "label12"
        Me.label12.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.label12.Text = "Valid until:"
        Me.label13.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "FormatString('{0:MM/dd/yyyy}', [ProposalExpiration])")})
        Me.label13.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 158.0!)
        Me.label13.Name = "label13"
        Me.label13.SizeF = New System.Drawing.SizeF(640.0!, 16.0!)
        Me.label14.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label14.StylePriority.UseFont = False
        Me.label14.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 174.0!)
        Me.label14.Name = "label14"
        Me.label14.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.label14.Text = "Prepared by:"
        Me.label15.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[SubByName]")})
        Me.label15.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 174.0!)
        Me.label15.Name = "label15"
        Me.label15.SizeF = New System.Drawing.SizeF(640.0!, 16.0!)
        Me.XrLabel33.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 196.0!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(110.0!, 16.0!)
        Me.XrLabel33.Text = "Re:"
        Me.label16.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat([prjProDe], ' ', [PrjProRevNotes])")})
        Me.label16.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 196.0!)
        Me.label16.Name = "label16"
        Me.label16.SizeF = New System.Drawing.SizeF(640.0!, 32.0!)
        Me.label16.Multiline = True
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 230.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(750.0!, 2.0!)
        Me.pnlSigAccBy.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.label17, Me.XrLabel12, Me.lblSigBoxToCo, Me.lblSigBoxToCn, Me.XrLabel14})
        Me.pnlSigAccBy.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 10.0!)
        Me.pnlSigAccBy.Name = "pnlSigAccBy"
        Me.pnlSigAccBy.SizeF = New System.Drawing.SizeF(360.0!, 100.0!)
        Me.label17.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label17.StylePriority.UseFont = False
        Me.label17.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.label17.Name = "label17"
        Me.label17.SizeF = New System.Drawing.SizeF(360.0!, 16.0!)
        Me.label17.Text = "Accepted by:"
        Me.lblSigBoxToCo.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AddCoNm]")})
        Me.lblSigBoxToCo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 18.0!)
        Me.lblSigBoxToCo.Name = "lblSigBoxToCo"
        Me.lblSigBoxToCo.SizeF = New System.Drawing.SizeF(360.0!, 16.0!)
        Me.lblSigBoxToCn.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AddCnFnLn]")})
        Me.lblSigBoxToCn.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 34.0!)
        Me.lblSigBoxToCn.Name = "lblSigBoxToCn"
        Me.lblSigBoxToCn.SizeF = New System.Drawing.SizeF(360.0!, 16.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 60.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(240.0!, 16.0!)
        Me.XrLabel12.Text = "Signature: ______________________"
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(240.0!, 60.0!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(120.0!, 16.0!)
        Me.XrLabel14.Text = "Date: __________"
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(750.0!, 2.0!)
        Me.XrLabel10.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(750.0!, 22.0!)
        Me.XrLabel10.Text = "Scope of Work"
        Me.XrLabel9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ScopeGroup]")})
        Me.XrLabel9.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(750.0!, 18.0!)
        Me.lblScopeDe.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat([PrjProScopeNu], '. ', [PrjProScopeDe])")})
        Me.lblScopeDe.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 0.0!)
        Me.lblScopeDe.Name = "lblScopeDe"
        Me.lblScopeDe.SizeF = New System.Drawing.SizeF(500.0!, 16.0!)
        Me.lblScopeDe.Multiline = True
        Me.XrPictureBox2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "ImageSource", "[DocMaBlob]")})
        Me.XrPictureBox2.LocationFloat = New DevExpress.Utils.PointFloat(530.0!, 0.0!)
        Me.XrPictureBox2.Name = "XrPictureBox2"
        Me.XrPictureBox2.SizeF = New System.Drawing.SizeF(220.0!, 16.0!)
        Me.XrPictureBox2.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.SizeF = New System.Drawing.SizeF(750.0!, 0.0!)
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 4.0!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.SizeF = New System.Drawing.SizeF(750.0!, 18.0!)
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell19})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        Me.XrTableCell13.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = "Pay Item"
        Me.XrTableCell13.Weight = 4.0R
        Me.XrTableCell19.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Text = "Amount"
        Me.XrTableCell19.Weight = 1.0R
        Me.XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayCl]")})
        Me.XrLabel2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(750.0!, 18.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.SizeF = New System.Drawing.SizeF(750.0!, 18.0!)
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        Me.XrTableCell1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayNo]")})
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Weight = 0.6R
        Me.XrTableCell2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayDe]")})
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Weight = 2.4R
        Me.XrTableCell3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ItemQty]")})
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.TextFormatString = "{0:n2}"
        Me.XrTableCell3.Weight = 0.6R
        Me.XrTableCell4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayUm]")})
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Weight = 0.4R
        Me.XrTableCell5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ItemPrice]")})
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.TextFormatString = "{0:c2}"
        Me.XrTableCell5.Weight = 0.8R
        Me.XrTableCell6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ItemTotal]")})
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.TextFormatString = "{0:c2}"
        Me.XrTableCell6.Weight = 1.0R
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.SizeF = New System.Drawing.SizeF(750.0!, 16.0!)
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell24, Me.XrTableCell25})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Text = ""
        Me.XrTableCell21.Weight = 0.6R
        Me.XrTableCell22.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayNotes]")})
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Weight = 4.2R
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Text = ""
        Me.XrTableCell23.Weight = 0.001R
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Text = ""
        Me.XrTableCell24.Weight = 0.001R
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Text = ""
        Me.XrTableCell25.Weight = 1.0R
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.SizeF = New System.Drawing.SizeF(750.0!, 18.0!)
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell20, Me.XrTableCell14})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        Me.XrTableCell20.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('Total ', [CmoPayCl])")})
        Me.XrTableCell20.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrTableCell20.StylePriority.UseFont = False
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Weight = 4.0R
        Me.XrTableCell14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ItemTotal]")})
        Me.XrTableCell14.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrTableCell14.StylePriority.UseFont = False
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.TextFormatString = "{0:c2}"
        Me.XrTableCell14.Weight = 1.0R
        Me.XrTableCell14.Summary = New DevExpress.XtraReports.UI.XRSummary() With {.Running = DevExpress.XtraReports.UI.SummaryRunning.Group}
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.srtHeader})
        Me.ReportHeader.HeightF = 74.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4, Me.XrLabel5, Me.XrLabel1, Me.XrLabel3, Me.lblProDate, Me.lblPrjSubToCo, Me.lblPrjSubToCn, Me.XrLabel33, Me.label3, Me.label4, Me.label5, Me.label7, Me.label8, Me.label9, Me.label10, Me.label11, Me.label12, Me.label13, Me.label14, Me.label15, Me.label16, Me.XrLine1, Me.XrLine2})
        Me.PageHeader.HeightF = 234.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'dtlPayItems
        '
        Me.dtlPayItems.HeightF = 0.0!
        Me.dtlPayItems.Name = "dtlPayItems"
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel10})
        Me.ReportHeader1.HeightF = 26.0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ghdScopeType
        '
        Me.ghdScopeType.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel9})
        Me.ghdScopeType.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("PrjProScopeType")})
        Me.ghdScopeType.HeightF = 20.0!
        Me.ghdScopeType.Name = "ghdScopeType"
        '
        'dtlScopes
        '
        Me.dtlScopes.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblScopeDe, Me.XrPictureBox2})
        Me.dtlScopes.HeightF = 18.0!
        Me.dtlScopes.Name = "dtlScopes"
        '
        'dptScopes
        '
        Me.dptScopes.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.ReportHeader1, Me.ghdScopeType, Me.dtlScopes})
        Me.dptScopes.DataMember = "Scopes"
        Me.dptScopes.DataSource = Me.dsProposal
        Me.dptScopes.Level = 0
        Me.dptScopes.HeightF = 0.0!
        Me.dptScopes.Name = "dptScopes"
        '
        'ReportHeader2
        '
        Me.ReportHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.ReportHeader2.HeightF = 0.0!
        Me.ReportHeader2.Name = "ReportHeader2"
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.GroupHeader5.Level = 2
        Me.GroupHeader5.RepeatEveryPage = True
        Me.GroupHeader5.HeightF = 24.0!
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'grhPhase
        '
        Me.grhPhase.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2})
        Me.grhPhase.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("CmoPayCl")})
        Me.grhPhase.Level = 1
        Me.grhPhase.HeightF = 20.0!
        Me.grhPhase.Name = "grhPhase"
        '
        'grhPayItem
        '
        Me.grhPayItem.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.grhPayItem.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("CmoPayNo")})
        Me.grhPayItem.Level = 0
        Me.grhPayItem.HeightF = 18.0!
        Me.grhPayItem.Name = "grhPayItem"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        '
        'grfPhase
        '
        Me.grfPhase.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.grfPhase.Level = 1
        Me.grfPhase.HeightF = 20.0!
        Me.grfPhase.Name = "grfPhase"
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.ReportHeader2, Me.GroupHeader5, Me.grhPhase, Me.grhPayItem, Me.Detail, Me.grfPhase})
        Me.DetailReport.DataMember = "Items"
        Me.DetailReport.DataSource = Me.dsProposal
        Me.DetailReport.Level = 1
        Me.DetailReport.HeightF = 0.0!
        Me.DetailReport.Name = "DetailReport"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine3, Me.pnlSigAccBy})
        Me.ReportFooter.HeightF = 112.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'dsProposal
        '
        Me.dsProposal.Name = "dsProposal"
        CustomSqlQuery1.Name = "Proposal"
        Dim QueryParameter1_1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        QueryParameter1_1.Name = "ProposalId"
        QueryParameter1_1.Type = GetType(DevExpress.DataAccess.Expression)
        QueryParameter1_1.Value = New DevExpress.DataAccess.Expression("?ProposalId", GetType(Integer))
        CustomSqlQuery1.Parameters.AddRange(New DevExpress.DataAccess.Sql.QueryParameter() {QueryParameter1_1})
        CustomSqlQuery1.Sql = "SELECT pc.PrjProCnId, pc.PrjProCnNo, pc.prjProDe, pc.prjProDa, pc.ProposalExpiration, pc.PrjProRevNotes, p.PrjMaId, p.PrjMaDe, p.PrjMaLoc, p.PrjMaLocCity, p.PrjMaLocState, o.AddCoNm AS OwnerName, v.AddCnFnLn, v.AddCoNm, s.AddCnFnLn AS SubByName FROM prjprocn pc LEFT JOIN prjma p ON p.PrjMaId = pc.PrjMaId LEFT JOIN addcoma o ON o.AddCoNu = p.PrjMaOwn LEFT JOIN vwaddcocninfo v ON v.AddCoCnId = pc.AddCoCnId LEFT JOIN vwaddcocninfo s ON s.AddCoCnId = pc.prjProSubBy WHERE pc.PrjProCnId = @ProposalId"
        CustomSqlQuery2.Name = "Scopes"
        Dim QueryParameter2_1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        QueryParameter2_1.Name = "ProposalId"
        QueryParameter2_1.Type = GetType(DevExpress.DataAccess.Expression)
        QueryParameter2_1.Value = New DevExpress.DataAccess.Expression("?ProposalId", GetType(Integer))
        Dim QueryParameter2_2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        QueryParameter2_2.Name = "WorkOrderId"
        QueryParameter2_2.Type = GetType(DevExpress.DataAccess.Expression)
        QueryParameter2_2.Value = New DevExpress.DataAccess.Expression("?WorkOrderId", GetType(Integer))
        CustomSqlQuery2.Parameters.AddRange(New DevExpress.DataAccess.Sql.QueryParameter() {QueryParameter2_1, QueryParameter2_2})
        CustomSqlQuery2.Sql = "SELECT s.PrjProScopeType, g.EntityItemDesc AS ScopeGroup, s.PrjProScopeNu, s.PrjProScopeDe, s.DocMaBlob FROM prjproscopes s LEFT JOIN entityitems g ON g.EntityItemId = s.PrjProScopeType WHERE s.PrjMaId = (SELECT PrjMaId FROM prjprocn WHERE PrjProCnId = @ProposalId) AND IFNULL(s.CorMaId, 0) = @WorkOrderId AND IFNULL(s.PrjProScopeExcluded, 0) = 0 ORDER BY s.PrjProScopeType, s.PrjProScopeNu"
        CustomSqlQuery3.Name = "Items"
        Dim QueryParameter3_1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        QueryParameter3_1.Name = "ProposalId"
        QueryParameter3_1.Type = GetType(DevExpress.DataAccess.Expression)
        QueryParameter3_1.Value = New DevExpress.DataAccess.Expression("?ProposalId", GetType(Integer))
        CustomSqlQuery3.Parameters.AddRange(New DevExpress.DataAccess.Sql.QueryParameter() {QueryParameter3_1})
        CustomSqlQuery3.Sql = "SELECT pay.CmoPayCl, pay.CmoPayNo, pay.CmoPayDe, pay.CmoPayNotes, pi.ItemQty, pay.CmoPayUm, pi.ItemPrice, pi.ItemQty * pi.ItemPrice AS ItemTotal FROM proposal_items pi INNER JOIN cmopayma pay ON pay.CmoPayId = pi.PayItemId WHERE pi.ProposalId = @ProposalId ORDER BY pay.CmoPayCl, pay.CmoPayNo"
        Me.dsProposal.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1, CustomSqlQuery2, CustomSqlQuery3})
        Me.ProposalId.Description = "Proposal"
        Me.ProposalId.Name = "ProposalId"
        Me.ProposalId.Type = GetType(Integer)
        Me.ProposalId.ValueInfo = "0"
        Me.ProposalId.Visible = False
        Me.WorkOrderId.Description = "Work order"
        Me.WorkOrderId.Name = "WorkOrderId"
        Me.WorkOrderId.Type = GetType(Integer)
        Me.WorkOrderId.ValueInfo = "0"
        Me.WorkOrderId.Visible = False
        '
        'rptProposal
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.dtlPayItems, Me.dptScopes, Me.DetailReport, Me.ReportFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.dsProposal})
        Me.DataMember = "Proposal"
        Me.DataSource = Me.dsProposal
        Me.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!)
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 25.0!, 25.0!)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.ProposalId, Me.WorkOrderId})
        Me.RequestParameters = False
        Me.Version = "23.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents lblScopeDe As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ProposalId As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents WorkOrderId As DevExpress.XtraReports.Parameters.Parameter
End Class
