Partial Class rptPrjBillAIA
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(rptPrjBillAIA))
        Dim CustomSqlQuery2 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Detail = New DevExpress.XtraReports.UI.DetailBand()
        XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        XrLabel77 = New DevExpress.XtraReports.UI.XRLabel()
        XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        XrLabel74 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel72 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel73 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel71 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel52 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel51 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel50 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel53 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel70 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel69 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel67 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel68 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel66 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel65 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel64 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel63 = New DevExpress.XtraReports.UI.XRLabel()
        XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        XrLabel62 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel61 = New DevExpress.XtraReports.UI.XRLabel()
        XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        XrLabel60 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel58 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel59 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel57 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel56 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel55 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel54 = New DevExpress.XtraReports.UI.XRLabel()
        XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel48 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel47 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel46 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel45 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel43 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel42 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        lblAppNo = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(components)
        parInvoice = New DevExpress.XtraReports.Parameters.Parameter()
        ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        XrPageInfo5 = New DevExpress.XtraReports.UI.XRPageInfo()
        XrLabel78 = New DevExpress.XtraReports.UI.XRLabel()
        XrPageInfo6 = New DevExpress.XtraReports.UI.XRPageInfo()
        XrLabel75 = New DevExpress.XtraReports.UI.XRLabel()
        XrSubreport1 = New DevExpress.XtraReports.UI.XRSubreport()
        CType(XrTable1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        TopMargin.HeightF = 30.0!
        TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        BottomMargin.HeightF = 30.0!
        BottomMargin.Name = "BottomMargin"
        '
        'Detail
        '
        Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrPageInfo2, XrLabel77, XrPageInfo1, XrLabel74, XrLabel72, XrLabel73, XrLabel71, XrLabel52, XrLabel51, XrLabel50, XrLabel41, XrLabel40, XrLabel35, XrLabel34, XrLabel33, XrLabel32, XrLabel31, XrLabel53, XrLabel70, XrLabel69, XrLabel67, XrLabel68, XrLabel66, XrLabel65, XrLabel64, XrLabel63, XrLine5, XrLabel62, XrLabel61, XrLine4, XrLine3, XrLabel60, XrLabel58, XrLabel59, XrLabel57, XrLabel56, XrLabel55, XrLabel54, XrTable1, XrLabel49, XrLabel48, XrLabel47, XrLabel46, XrLabel45, XrLabel44, XrLabel43, XrLabel42, XrLabel39, XrLabel38, XrLabel37, XrLabel36, XrLabel30, XrLabel29, XrLabel28, XrLabel27, XrLabel26, XrLabel25, XrLabel24, XrLine2, XrLabel23, XrLabel22, XrLabel21, XrLabel20, XrLabel19, XrLabel18, XrLabel17, XrLabel16, XrLabel15, XrLabel14, XrLabel13, XrLabel12, XrLabel11, XrLabel10, XrLabel9, XrLabel8, lblAppNo, XrLabel7, XrLabel6, XrLabel5, XrLabel4, XrLabel3, XrLine1, XrLabel2, XrLabel1})
        Detail.HeightF = 729.8923!
        Detail.Name = "Detail"
        '
        'XrPageInfo2
        '
        XrPageInfo2.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrPageInfo2.Font = New DevExpress.Drawing.DXFont("Arial", 8.0!)
        XrPageInfo2.LocationFloat = New DevExpress.Utils.PointFloat(728.4628!, 0.0!)
        XrPageInfo2.Name = "XrPageInfo2"
        XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        XrPageInfo2.SizeF = New Drawing.SizeF(185.4575!, 15.0!)
        XrPageInfo2.StylePriority.UseBorders = False
        XrPageInfo2.StylePriority.UseFont = False
        XrPageInfo2.StylePriority.UseTextAlignment = False
        XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrPageInfo2.TextFormatString = "Created:  {0:M/d/yy h:mm:ss tt}"
        '
        'XrLabel77
        '
        XrLabel77.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrLabel77.Font = New DevExpress.Drawing.DXFont("Times New Roman", 8.0!)
        XrLabel77.LocationFloat = New DevExpress.Utils.PointFloat(913.9202!, 0.0!)
        XrLabel77.Name = "XrLabel77"
        XrLabel77.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel77.SizeF = New Drawing.SizeF(37.5!, 15.0!)
        XrLabel77.StylePriority.UseBorders = False
        XrLabel77.StylePriority.UseFont = False
        XrLabel77.StylePriority.UseTextAlignment = False
        XrLabel77.Text = "Page"
        XrLabel77.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPageInfo1
        '
        XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrPageInfo1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 8.0!)
        XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(951.4202!, 0.0!)
        XrPageInfo1.Name = "XrPageInfo1"
        XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrPageInfo1.SizeF = New Drawing.SizeF(48.58!, 15.0!)
        XrPageInfo1.StylePriority.UseBorders = False
        XrPageInfo1.StylePriority.UseFont = False
        XrPageInfo1.StylePriority.UseTextAlignment = False
        XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel74
        '
        XrLabel74.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel74.LocationFloat = New DevExpress.Utils.PointFloat(814.5832!, 548.1888!)
        XrLabel74.Multiline = True
        XrLabel74.Name = "XrLabel74"
        XrLabel74.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel74.SizeF = New Drawing.SizeF(185.0002!, 22.0!)
        XrLabel74.StylePriority.UseBorders = False
        XrLabel74.StylePriority.UseTextAlignment = False
        XrLabel74.Text = "$"
        XrLabel74.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel72
        '
        XrLabel72.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 103.0!)
        XrLabel72.Multiline = True
        XrLabel72.Name = "XrLabel72"
        XrLabel72.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel72.SizeF = New Drawing.SizeF(125.0!, 20.0!)
        XrLabel72.StylePriority.UseTextAlignment = False
        XrLabel72.Text = "INVOICE NO."
        XrLabel72.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel73
        '
        XrLabel73.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriMaId]")})
        XrLabel73.LocationFloat = New DevExpress.Utils.PointFloat(775.0!, 103.0!)
        XrLabel73.Multiline = True
        XrLabel73.Name = "XrLabel73"
        XrLabel73.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel73.SizeF = New Drawing.SizeF(126.25!, 20.0!)
        XrLabel73.StylePriority.UseTextAlignment = False
        XrLabel73.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrLabel73.TextFormatString = "{0}"
        '
        'XrLabel71
        '
        XrLabel71.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriMaDesc]")})
        XrLabel71.Font = New DevExpress.Drawing.DXFont("Arial", 10.0!)
        XrLabel71.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 123.0!)
        XrLabel71.Multiline = True
        XrLabel71.Name = "XrLabel71"
        XrLabel71.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel71.SizeF = New Drawing.SizeF(649.5831!, 24.0!)
        XrLabel71.StylePriority.UseFont = False
        XrLabel71.StylePriority.UsePadding = False
        '
        'XrLabel52
        '
        XrLabel52.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel52.CanGrow = False
        XrLabel52.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriMaPrjRem]")})
        XrLabel52.LocationFloat = New DevExpress.Utils.PointFloat(349.9998!, 579.6759!)
        XrLabel52.Multiline = True
        XrLabel52.Name = "XrLabel52"
        XrLabel52.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel52.SizeF = New Drawing.SizeF(150.0001!, 22.28357!)
        XrLabel52.StylePriority.UseBorders = False
        XrLabel52.StylePriority.UsePadding = False
        XrLabel52.Text = "XrLabel53"
        XrLabel52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrLabel52.TextFormatString = "{0:c2}"
        '
        'XrLabel51
        '
        XrLabel51.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel51.CanGrow = False
        XrLabel51.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriMaInvTot]")})
        XrLabel51.LocationFloat = New DevExpress.Utils.PointFloat(349.9998!, 552.3923!)
        XrLabel51.Multiline = True
        XrLabel51.Name = "XrLabel51"
        XrLabel51.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel51.SizeF = New Drawing.SizeF(150.0001!, 22.28363!)
        XrLabel51.StylePriority.UseBorders = False
        XrLabel51.StylePriority.UsePadding = False
        XrLabel51.Text = "XrLabel53"
        XrLabel51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrLabel51.TextFormatString = "{0:c2}"
        '
        'XrLabel50
        '
        XrLabel50.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel50.CanGrow = False
        XrLabel50.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriMaPrevInv]")})
        XrLabel50.LocationFloat = New DevExpress.Utils.PointFloat(350.4901!, 512.3923!)
        XrLabel50.Multiline = True
        XrLabel50.Name = "XrLabel50"
        XrLabel50.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel50.SizeF = New Drawing.SizeF(150.0002!, 22.28363!)
        XrLabel50.StylePriority.UseBorders = False
        XrLabel50.StylePriority.UsePadding = False
        XrLabel50.Text = "XrLabel53"
        XrLabel50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrLabel50.TextFormatString = "{0:c2}"
        '
        'XrLabel41
        '
        XrLabel41.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel41.CanGrow = False
        XrLabel41.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriMaPrjTot]-([AriMaRetTot]+[AriMaPrevRetTot])")})
        XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(349.9998!, 472.3922!)
        XrLabel41.Multiline = True
        XrLabel41.Name = "XrLabel41"
        XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel41.SizeF = New Drawing.SizeF(150.0001!, 22.2836!)
        XrLabel41.StylePriority.UseBorders = False
        XrLabel41.StylePriority.UsePadding = False
        XrLabel41.Text = "XrLabel53"
        XrLabel41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrLabel41.TextFormatString = "{0:c2}"
        '
        'XrLabel40
        '
        XrLabel40.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel40.CanGrow = False
        XrLabel40.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriMaRetTotStoredMat]")})
        XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(289.2158!, 405.7739!)
        XrLabel40.Multiline = True
        XrLabel40.Name = "XrLabel40"
        XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel40.SizeF = New Drawing.SizeF(150.0001!, 20.0!)
        XrLabel40.StylePriority.UseBorders = False
        XrLabel40.StylePriority.UsePadding = False
        XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrLabel40.TextFormatString = "{0:c2}"
        '
        'XrLabel35
        '
        XrLabel35.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel35.CanGrow = False
        XrLabel35.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriMaRetTot]+[AriMaPrevRetTot]-[AriMaRetTotStoredMat]")})
        XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(289.2156!, 365.8649!)
        XrLabel35.Multiline = True
        XrLabel35.Name = "XrLabel35"
        XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel35.SizeF = New Drawing.SizeF(150.0001!, 20.0!)
        XrLabel35.StylePriority.UseBorders = False
        XrLabel35.StylePriority.UsePadding = False
        XrLabel35.Text = "XrLabel53"
        XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrLabel35.TextFormatString = "{0:c2}"
        '
        'XrLabel34
        '
        XrLabel34.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel34.CanGrow = False
        XrLabel34.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriMaRetTot]+[AriMaPrevRetTot]")})
        XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(349.9998!, 445.7739!)
        XrLabel34.Multiline = True
        XrLabel34.Name = "XrLabel34"
        XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel34.SizeF = New Drawing.SizeF(150.0001!, 20.0!)
        XrLabel34.StylePriority.UseBorders = False
        XrLabel34.StylePriority.UsePadding = False
        XrLabel34.Text = "XrLabel53"
        XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrLabel34.TextFormatString = "{0:c2}"
        '
        'XrLabel33
        '
        XrLabel33.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel33.CanGrow = False
        XrLabel33.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriMaPrjTot]")})
        XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(349.9998!, 298.8446!)
        XrLabel33.Multiline = True
        XrLabel33.Name = "XrLabel33"
        XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel33.SizeF = New Drawing.SizeF(150.0001!, 22.2836!)
        XrLabel33.StylePriority.UseBorders = False
        XrLabel33.StylePriority.UsePadding = False
        XrLabel33.Text = "XrLabel53"
        XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrLabel33.TextFormatString = "{0:c2}"
        '
        'XrLabel32
        '
        XrLabel32.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel32.CanGrow = False
        XrLabel32.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PrjMaContPriceOriginal]+[AriMaPrjChgPrice]")})
        XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(349.9998!, 274.0336!)
        XrLabel32.Multiline = True
        XrLabel32.Name = "XrLabel32"
        XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel32.SizeF = New Drawing.SizeF(150.0001!, 22.2836!)
        XrLabel32.StylePriority.UseBorders = False
        XrLabel32.StylePriority.UsePadding = False
        XrLabel32.Text = "XrLabel53"
        XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrLabel32.TextFormatString = "{0:c2}"
        '
        'XrLabel31
        '
        XrLabel31.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel31.CanGrow = False
        XrLabel31.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriMaPrjChgPrice]")})
        XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(349.9998!, 249.2227!)
        XrLabel31.Multiline = True
        XrLabel31.Name = "XrLabel31"
        XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel31.SizeF = New Drawing.SizeF(150.0001!, 22.2836!)
        XrLabel31.StylePriority.UseBorders = False
        XrLabel31.StylePriority.UsePadding = False
        XrLabel31.Text = "XrLabel53"
        XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrLabel31.TextFormatString = "{0:c2}"
        '
        'XrLabel53
        '
        XrLabel53.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel53.CanGrow = False
        XrLabel53.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PrjMaContPriceOriginal]")})
        XrLabel53.LocationFloat = New DevExpress.Utils.PointFloat(349.9999!, 224.4118!)
        XrLabel53.Multiline = True
        XrLabel53.Name = "XrLabel53"
        XrLabel53.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel53.SizeF = New Drawing.SizeF(150.0001!, 22.28363!)
        XrLabel53.StylePriority.UseBorders = False
        XrLabel53.StylePriority.UsePadding = False
        XrLabel53.Text = "XrLabel53"
        XrLabel53.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrLabel53.TextFormatString = "{0:c2}"
        '
        'XrLabel70
        '
        XrLabel70.Font = New DevExpress.Drawing.DXFont("Arial", 8.0!)
        XrLabel70.LocationFloat = New DevExpress.Utils.PointFloat(525.0004!, 676.6616!)
        XrLabel70.Multiline = True
        XrLabel70.Name = "XrLabel70"
        XrLabel70.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 5, 5, 100.0!)
        XrLabel70.SizeF = New Drawing.SizeF(474.9999!, 50.0!)
        XrLabel70.StylePriority.UseFont = False
        XrLabel70.StylePriority.UsePadding = False
        XrLabel70.Text = resources.GetString("XrLabel70.Text")
        '
        'XrLabel69
        '
        XrLabel69.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel69.LocationFloat = New DevExpress.Utils.PointFloat(525.0004!, 648.6616!)
        XrLabel69.Multiline = True
        XrLabel69.Name = "XrLabel69"
        XrLabel69.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel69.SizeF = New Drawing.SizeF(269.6078!, 22.0!)
        XrLabel69.StylePriority.UseBorders = False
        XrLabel69.StylePriority.UseTextAlignment = False
        XrLabel69.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel67
        '
        XrLabel67.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrLabel67.LocationFloat = New DevExpress.Utils.PointFloat(525.0004!, 626.6617!)
        XrLabel67.Multiline = True
        XrLabel67.Name = "XrLabel67"
        XrLabel67.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel67.SizeF = New Drawing.SizeF(269.6078!, 22.0!)
        XrLabel67.StylePriority.UseBorders = False
        XrLabel67.StylePriority.UseTextAlignment = False
        XrLabel67.Text = "ARCHITECT/ENGINEER/OWNER'S REP"
        XrLabel67.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel68
        '
        XrLabel68.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel68.LocationFloat = New DevExpress.Utils.PointFloat(814.5829!, 648.6616!)
        XrLabel68.Multiline = True
        XrLabel68.Name = "XrLabel68"
        XrLabel68.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel68.SizeF = New Drawing.SizeF(185.0002!, 22.0!)
        XrLabel68.StylePriority.UseBorders = False
        XrLabel68.StylePriority.UseTextAlignment = False
        XrLabel68.Text = "DATE:"
        XrLabel68.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel66
        '
        XrLabel66.Font = New DevExpress.Drawing.DXFont("Arial", 8.0!)
        XrLabel66.LocationFloat = New DevExpress.Utils.PointFloat(524.5832!, 570.1888!)
        XrLabel66.Multiline = True
        XrLabel66.Name = "XrLabel66"
        XrLabel66.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 5, 5, 100.0!)
        XrLabel66.SizeF = New Drawing.SizeF(475.0002!, 51.56866!)
        XrLabel66.StylePriority.UseFont = False
        XrLabel66.StylePriority.UsePadding = False
        XrLabel66.Text = resources.GetString("XrLabel66.Text")
        '
        'XrLabel65
        '
        XrLabel65.Font = New DevExpress.Drawing.DXFont("Arial", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel65.LocationFloat = New DevExpress.Utils.PointFloat(525.0005!, 550.189!)
        XrLabel65.Multiline = True
        XrLabel65.Name = "XrLabel65"
        XrLabel65.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel65.SizeF = New Drawing.SizeF(269.6077!, 20.0!)
        XrLabel65.StylePriority.UseFont = False
        XrLabel65.StylePriority.UseTextAlignment = False
        XrLabel65.Text = "AMOUNT CERTIFIED"
        XrLabel65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel64
        '
        XrLabel64.Font = New DevExpress.Drawing.DXFont("Arial", 8.0!)
        XrLabel64.LocationFloat = New DevExpress.Utils.PointFloat(524.5831!, 466.1085!)
        XrLabel64.Multiline = True
        XrLabel64.Name = "XrLabel64"
        XrLabel64.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 5, 5, 100.0!)
        XrLabel64.SizeF = New Drawing.SizeF(475.0001!, 75.0!)
        XrLabel64.StylePriority.UseFont = False
        XrLabel64.StylePriority.UsePadding = False
        XrLabel64.Text = resources.GetString("XrLabel64.Text")
        '
        'XrLabel63
        '
        XrLabel63.Font = New DevExpress.Drawing.DXFont("Arial", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel63.LocationFloat = New DevExpress.Utils.PointFloat(525.0004!, 446.1085!)
        XrLabel63.Multiline = True
        XrLabel63.Name = "XrLabel63"
        XrLabel63.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel63.SizeF = New Drawing.SizeF(474.9999!, 20.0!)
        XrLabel63.StylePriority.UseFont = False
        XrLabel63.StylePriority.UsePadding = False
        XrLabel63.Text = "CERTIFICATE FOR PAYMENT"
        '
        'XrLine5
        '
        XrLine5.LineWidth = 2
        XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(525.0004!, 444.1085!)
        XrLine5.Name = "XrLine5"
        XrLine5.SizeF = New Drawing.SizeF(474.9999!, 2.083333!)
        '
        'XrLabel62
        '
        XrLabel62.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel62.Font = New DevExpress.Drawing.DXFont("Arial", 9.0!)
        XrLabel62.LocationFloat = New DevExpress.Utils.PointFloat(525.0!, 417.4901!)
        XrLabel62.Multiline = True
        XrLabel62.Name = "XrLabel62"
        XrLabel62.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel62.SizeF = New Drawing.SizeF(376.2502!, 20.0!)
        XrLabel62.StylePriority.UseBorders = False
        XrLabel62.StylePriority.UseFont = False
        XrLabel62.StylePriority.UseTextAlignment = False
        XrLabel62.Text = "MY COMMISSION EXPIRES:"
        XrLabel62.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel61
        '
        XrLabel61.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel61.Font = New DevExpress.Drawing.DXFont("Arial", 9.0!)
        XrLabel61.LocationFloat = New DevExpress.Utils.PointFloat(525.0!, 397.4902!)
        XrLabel61.Multiline = True
        XrLabel61.Name = "XrLabel61"
        XrLabel61.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel61.SizeF = New Drawing.SizeF(376.2502!, 20.0!)
        XrLabel61.StylePriority.UseBorders = False
        XrLabel61.StylePriority.UseFont = False
        XrLabel61.StylePriority.UseTextAlignment = False
        XrLabel61.Text = "NOTARY PUBLIC:"
        XrLabel61.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine4
        '
        XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(545.8334!, 382.7843!)
        XrLine4.Name = "XrLine4"
        XrLine4.SizeF = New Drawing.SizeF(248.7747!, 14.70584!)
        '
        'XrLine3
        '
        XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(815.0001!, 377.4901!)
        XrLine3.Name = "XrLine3"
        XrLine3.SizeF = New Drawing.SizeF(34.31378!, 2.003204!)
        '
        'XrLabel60
        '
        XrLabel60.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel60.Font = New DevExpress.Drawing.DXFont("Arial", 9.0!)
        XrLabel60.LocationFloat = New DevExpress.Utils.PointFloat(525.0001!, 357.4901!)
        XrLabel60.Multiline = True
        XrLabel60.Name = "XrLabel60"
        XrLabel60.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel60.SizeF = New Drawing.SizeF(376.2499!, 40.0!)
        XrLabel60.StylePriority.UseBorders = False
        XrLabel60.StylePriority.UseFont = False
        XrLabel60.StylePriority.UseTextAlignment = False
        XrLabel60.Text = "SUBSCRIBED AND SWORN TO BEFORE ME THIS           DAY OF"
        XrLabel60.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel58
        '
        XrLabel58.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel58.Font = New DevExpress.Drawing.DXFont("Arial", 9.0!)
        XrLabel58.LocationFloat = New DevExpress.Utils.PointFloat(525.0!, 317.5812!)
        XrLabel58.Multiline = True
        XrLabel58.Name = "XrLabel58"
        XrLabel58.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel58.SizeF = New Drawing.SizeF(376.2502!, 20.0!)
        XrLabel58.StylePriority.UseBorders = False
        XrLabel58.StylePriority.UseFont = False
        XrLabel58.StylePriority.UseTextAlignment = False
        XrLabel58.Text = "STATE OF:"
        XrLabel58.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel59
        '
        XrLabel59.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel59.Font = New DevExpress.Drawing.DXFont("Arial", 9.0!)
        XrLabel59.LocationFloat = New DevExpress.Utils.PointFloat(525.0001!, 337.5812!)
        XrLabel59.Multiline = True
        XrLabel59.Name = "XrLabel59"
        XrLabel59.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel59.SizeF = New Drawing.SizeF(376.2499!, 20.0!)
        XrLabel59.StylePriority.UseBorders = False
        XrLabel59.StylePriority.UseFont = False
        XrLabel59.StylePriority.UseTextAlignment = False
        XrLabel59.Text = "COUNTY OF:"
        XrLabel59.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel57
        '
        XrLabel57.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel57.LocationFloat = New DevExpress.Utils.PointFloat(815.0001!, 286.9881!)
        XrLabel57.Multiline = True
        XrLabel57.Name = "XrLabel57"
        XrLabel57.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel57.SizeF = New Drawing.SizeF(185.0002!, 22.0!)
        XrLabel57.StylePriority.UseBorders = False
        XrLabel57.StylePriority.UseTextAlignment = False
        XrLabel57.Text = "DATE:"
        XrLabel57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel56
        '
        XrLabel56.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel56.LocationFloat = New DevExpress.Utils.PointFloat(525.0002!, 286.9881!)
        XrLabel56.Multiline = True
        XrLabel56.Name = "XrLabel56"
        XrLabel56.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel56.SizeF = New Drawing.SizeF(269.6078!, 22.0!)
        XrLabel56.StylePriority.UseBorders = False
        XrLabel56.StylePriority.UseTextAlignment = False
        XrLabel56.Text = "BY:"
        XrLabel56.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel55
        '
        XrLabel55.LocationFloat = New DevExpress.Utils.PointFloat(525.0!, 249.2227!)
        XrLabel55.Multiline = True
        XrLabel55.Name = "XrLabel55"
        XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel55.SizeF = New Drawing.SizeF(475.0003!, 19.99997!)
        XrLabel55.StylePriority.UsePadding = False
        XrLabel55.StylePriority.UseTextAlignment = False
        XrLabel55.Text = "CONTRACTOR: [jetbidAddCoNm]"
        XrLabel55.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel54
        '
        XrLabel54.Font = New DevExpress.Drawing.DXFont("Arial", 8.0!)
        XrLabel54.LocationFloat = New DevExpress.Utils.PointFloat(524.9998!, 155.0!)
        XrLabel54.Multiline = True
        XrLabel54.Name = "XrLabel54"
        XrLabel54.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 5, 5, 100.0!)
        XrLabel54.SizeF = New Drawing.SizeF(475.0003!, 82.49998!)
        XrLabel54.StylePriority.UseFont = False
        XrLabel54.StylePriority.UsePadding = False
        XrLabel54.Text = resources.GetString("XrLabel54.Text")
        '
        'XrTable1
        '
        XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 629.8923!)
        XrTable1.Name = "XrTable1"
        XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {XrTableRow1, XrTableRow2, XrTableRow3, XrTableRow5})
        XrTable1.SizeF = New Drawing.SizeF(499.9998!, 100.0!)
        XrTable1.StylePriority.UseBorders = False
        XrTable1.StylePriority.UsePadding = False
        '
        'XrTableRow1
        '
        XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell1, XrTableCell2})
        XrTableRow1.Name = "XrTableRow1"
        XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        XrTableCell1.Multiline = True
        XrTableCell1.Name = "XrTableCell1"
        XrTableCell1.Text = "CHANGE ORDER SUMMARY"
        XrTableCell1.Weight = 2.148318537124295R
        '
        'XrTableCell2
        '
        XrTableCell2.Multiline = True
        XrTableCell2.Name = "XrTableCell2"
        XrTableCell2.StylePriority.UseTextAlignment = False
        XrTableCell2.Text = "AMOUNTS"
        XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        XrTableCell2.Weight = 0.9434452898517882R
        '
        'XrTableRow2
        '
        XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell4, XrTableCell5})
        XrTableRow2.Name = "XrTableRow2"
        XrTableRow2.Weight = 1.0R
        '
        'XrTableCell4
        '
        XrTableCell4.Multiline = True
        XrTableCell4.Name = "XrTableCell4"
        XrTableCell4.Text = "PREVIOUS CHANGES APPROVED"
        XrTableCell4.Weight = 2.148318537124295R
        '
        'XrTableCell5
        '
        XrTableCell5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriMaPrjChgPricePrev]")})
        XrTableCell5.Multiline = True
        XrTableCell5.Name = "XrTableCell5"
        XrTableCell5.StylePriority.UseTextAlignment = False
        XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrTableCell5.TextFormatString = "{0:c2}"
        XrTableCell5.Weight = 0.9434452898517882R
        '
        'XrTableRow3
        '
        XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell7, XrTableCell8})
        XrTableRow3.Name = "XrTableRow3"
        XrTableRow3.Weight = 1.0R
        '
        'XrTableCell7
        '
        XrTableCell7.Multiline = True
        XrTableCell7.Name = "XrTableCell7"
        XrTableCell7.Text = "APPROVED THIS MONTH"
        XrTableCell7.Weight = 2.148318537124295R
        '
        'XrTableCell8
        '
        XrTableCell8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriMaPrjChgPricePeriod]")})
        XrTableCell8.Multiline = True
        XrTableCell8.Name = "XrTableCell8"
        XrTableCell8.StylePriority.UseTextAlignment = False
        XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrTableCell8.TextFormatString = "{0:c2}"
        XrTableCell8.Weight = 0.9434452898517882R
        '
        'XrTableRow5
        '
        XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell13, XrTableCell14})
        XrTableRow5.Name = "XrTableRow5"
        XrTableRow5.Weight = 1.0R
        '
        'XrTableCell13
        '
        XrTableCell13.Multiline = True
        XrTableCell13.Name = "XrTableCell13"
        XrTableCell13.Text = "NET CHANGES"
        XrTableCell13.Weight = 2.148318537124295R
        '
        'XrTableCell14
        '
        XrTableCell14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriMaPrjChgPrice]")})
        XrTableCell14.Multiline = True
        XrTableCell14.Name = "XrTableCell14"
        XrTableCell14.StylePriority.UseTextAlignment = False
        XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrTableCell14.TextFormatString = "{0:c2}"
        XrTableCell14.Weight = 0.9434452898517882R
        '
        'XrLabel49
        '
        XrLabel49.CanGrow = False
        XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(24.01898!, 601.9595!)
        XrLabel49.Multiline = True
        XrLabel49.Name = "XrLabel49"
        XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel49.SizeF = New Drawing.SizeF(325.4903!, 20.0!)
        XrLabel49.StylePriority.UseTextAlignment = False
        XrLabel49.Text = "(LINE 3 LESS LINE 6)"
        XrLabel49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel48
        '
        XrLabel48.CanGrow = False
        XrLabel48.LocationFloat = New DevExpress.Utils.PointFloat(24.5093!, 532.3923!)
        XrLabel48.Multiline = True
        XrLabel48.Name = "XrLabel48"
        XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel48.SizeF = New Drawing.SizeF(325.4903!, 20.0!)
        XrLabel48.StylePriority.UseTextAlignment = False
        XrLabel48.Text = "(LINE 6 FROM PRIOR CERTIFICATE)"
        XrLabel48.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel47
        '
        XrLabel47.CanGrow = False
        XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(24.5093!, 492.3923!)
        XrLabel47.Multiline = True
        XrLabel47.Name = "XrLabel47"
        XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel47.SizeF = New Drawing.SizeF(325.4903!, 20.0!)
        XrLabel47.StylePriority.UseTextAlignment = False
        XrLabel47.Text = "(LINE 4 LESS LINE 5 TOTAL)"
        XrLabel47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel46
        '
        XrLabel46.CanGrow = False
        XrLabel46.Font = New DevExpress.Drawing.DXFont("Arial", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 579.6759!)
        XrLabel46.Multiline = True
        XrLabel46.Name = "XrLabel46"
        XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel46.SizeF = New Drawing.SizeF(350.4902!, 22.28357!)
        XrLabel46.StylePriority.UseFont = False
        XrLabel46.StylePriority.UseTextAlignment = False
        XrLabel46.Text = "9. BALANCE TO FINISH, INCLUDING RETAINAGE"
        XrLabel46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel45
        '
        XrLabel45.CanGrow = False
        XrLabel45.Font = New DevExpress.Drawing.DXFont("Arial", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 512.3923!)
        XrLabel45.Multiline = True
        XrLabel45.Name = "XrLabel45"
        XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel45.SizeF = New Drawing.SizeF(350.4902!, 22.28363!)
        XrLabel45.StylePriority.UseFont = False
        XrLabel45.StylePriority.UseTextAlignment = False
        XrLabel45.Text = "7. LESS PREVIOUS CERTIFICATES FOR PAYMENT"
        XrLabel45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel44
        '
        XrLabel44.CanGrow = False
        XrLabel44.Font = New DevExpress.Drawing.DXFont("Arial", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 552.3923!)
        XrLabel44.Multiline = True
        XrLabel44.Name = "XrLabel44"
        XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel44.SizeF = New Drawing.SizeF(350.4902!, 22.28363!)
        XrLabel44.StylePriority.UseFont = False
        XrLabel44.StylePriority.UseTextAlignment = False
        XrLabel44.Text = "8. CURRENT PAYMENT DUE"
        XrLabel44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel43
        '
        XrLabel43.CanGrow = False
        XrLabel43.Font = New DevExpress.Drawing.DXFont("Arial", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel43.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 472.3923!)
        XrLabel43.Multiline = True
        XrLabel43.Name = "XrLabel43"
        XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel43.SizeF = New Drawing.SizeF(350.4902!, 22.2836!)
        XrLabel43.StylePriority.UseFont = False
        XrLabel43.StylePriority.UseTextAlignment = False
        XrLabel43.Text = "6. TOTAL EARNED LESS RETAINAGE"
        XrLabel43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel42
        '
        XrLabel42.CanGrow = False
        XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(24.99974!, 445.1086!)
        XrLabel42.Multiline = True
        XrLabel42.Name = "XrLabel42"
        XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel42.SizeF = New Drawing.SizeF(325.4903!, 19.99997!)
        XrLabel42.StylePriority.UseTextAlignment = False
        XrLabel42.Text = "TOTAL IN COLUMN I OF CONTINUATION SHEET"
        XrLabel42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel39
        '
        XrLabel39.CanGrow = False
        XrLabel39.Font = New DevExpress.Drawing.DXFont("Arial", 8.5!)
        XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(34.99997!, 425.7739!)
        XrLabel39.Multiline = True
        XrLabel39.Name = "XrLabel39"
        XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel39.SizeF = New Drawing.SizeF(254.2158!, 19.99997!)
        XrLabel39.StylePriority.UseFont = False
        XrLabel39.StylePriority.UseTextAlignment = False
        XrLabel39.Text = "(COLUMN F ON CONTINUATION SHEET"
        XrLabel39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel38
        '
        XrLabel38.CanGrow = False
        XrLabel38.Font = New DevExpress.Drawing.DXFont("Arial", 8.5!)
        XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(34.99997!, 385.774!)
        XrLabel38.Multiline = True
        XrLabel38.Name = "XrLabel38"
        XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel38.SizeF = New Drawing.SizeF(254.2158!, 19.99997!)
        XrLabel38.StylePriority.UseFont = False
        XrLabel38.StylePriority.UseTextAlignment = False
        XrLabel38.Text = "(COLUMN D+E ON CONTINUATION SHEET"
        XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel37
        '
        XrLabel37.CanGrow = False
        XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(24.99993!, 405.7739!)
        XrLabel37.Multiline = True
        XrLabel37.Name = "XrLabel37"
        XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel37.SizeF = New Drawing.SizeF(264.2158!, 19.99997!)
        XrLabel37.StylePriority.UseTextAlignment = False
        XrLabel37.Text = "B. [PrjMaRetDef!N0] % OF STORED MATERIAL"
        XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel36
        '
        XrLabel36.CanGrow = False
        XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(24.99974!, 365.8649!)
        XrLabel36.Multiline = True
        XrLabel36.Name = "XrLabel36"
        XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel36.SizeF = New Drawing.SizeF(264.2158!, 20.0!)
        XrLabel36.StylePriority.UseTextAlignment = False
        XrLabel36.Text = "A. [PrjMaRetDef!N0] % OF COMPLETED WORK"
        XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel30
        '
        XrLabel30.CanGrow = False
        XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(24.99974!, 323.6556!)
        XrLabel30.Multiline = True
        XrLabel30.Name = "XrLabel30"
        XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel30.SizeF = New Drawing.SizeF(325.4903!, 20.0!)
        XrLabel30.StylePriority.UseTextAlignment = False
        XrLabel30.Text = "(COLUMN G ON CONTINUATION SHEET)"
        XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel29
        '
        XrLabel29.CanGrow = False
        XrLabel29.Font = New DevExpress.Drawing.DXFont("Arial", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 345.8649!)
        XrLabel29.Multiline = True
        XrLabel29.Name = "XrLabel29"
        XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel29.SizeF = New Drawing.SizeF(350.4902!, 20.0!)
        XrLabel29.StylePriority.UseFont = False
        XrLabel29.StylePriority.UseTextAlignment = False
        XrLabel29.Text = "5. RETAINAGE"
        XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel28
        '
        XrLabel28.CanGrow = False
        XrLabel28.Font = New DevExpress.Drawing.DXFont("Arial", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 274.0337!)
        XrLabel28.Multiline = True
        XrLabel28.Name = "XrLabel28"
        XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel28.SizeF = New Drawing.SizeF(350.4902!, 22.2836!)
        XrLabel28.StylePriority.UseFont = False
        XrLabel28.StylePriority.UseTextAlignment = False
        XrLabel28.Text = "3. CONTRACT SUM TO DATE (LINE 1+2)"
        XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel27
        '
        XrLabel27.CanGrow = False
        XrLabel27.Font = New DevExpress.Drawing.DXFont("Arial", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 298.8446!)
        XrLabel27.Multiline = True
        XrLabel27.Name = "XrLabel27"
        XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel27.SizeF = New Drawing.SizeF(350.4902!, 22.2836!)
        XrLabel27.StylePriority.UseFont = False
        XrLabel27.StylePriority.UseTextAlignment = False
        XrLabel27.Text = "4. TOTAL COMPLETED AND STORED TO DATE"
        XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel26
        '
        XrLabel26.CanGrow = False
        XrLabel26.Font = New DevExpress.Drawing.DXFont("Arial", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 249.2227!)
        XrLabel26.Multiline = True
        XrLabel26.Name = "XrLabel26"
        XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel26.SizeF = New Drawing.SizeF(350.4902!, 22.2836!)
        XrLabel26.StylePriority.UseFont = False
        XrLabel26.StylePriority.UseTextAlignment = False
        XrLabel26.Text = "2. NET CHANGE BY CHANGE ORDERS"
        XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel25
        '
        XrLabel25.CanGrow = False
        XrLabel25.Font = New DevExpress.Drawing.DXFont("Arial", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 224.4118!)
        XrLabel25.Multiline = True
        XrLabel25.Name = "XrLabel25"
        XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel25.SizeF = New Drawing.SizeF(350.4902!, 22.28363!)
        XrLabel25.StylePriority.UseFont = False
        XrLabel25.StylePriority.UseTextAlignment = False
        XrLabel25.Text = "1. ORIGINAL CONTRACT SUM"
        XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel24
        '
        XrLabel24.Font = New DevExpress.Drawing.DXFont("Arial", 9.75!)
        XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 175.0!)
        XrLabel24.Multiline = True
        XrLabel24.Name = "XrLabel24"
        XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel24.SizeF = New Drawing.SizeF(500.0!, 49.41179!)
        XrLabel24.StylePriority.UseFont = False
        XrLabel24.StylePriority.UsePadding = False
        XrLabel24.Text = "Applications is made for payment as shown below, in connection with the Contract " &
    "Continuation Sheet Attached"
        '
        'XrLine2
        '
        XrLine2.LineWidth = 2
        XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 152.9167!)
        XrLine2.Name = "XrLine2"
        XrLine2.SizeF = New Drawing.SizeF(1000.0!, 2.083333!)
        '
        'XrLabel23
        '
        XrLabel23.Font = New DevExpress.Drawing.DXFont("Microsoft Sans Serif", 6.75!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(924.5833!, 83.91671!)
        XrLabel23.Multiline = True
        XrLabel23.Name = "XrLabel23"
        XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel23.SizeF = New Drawing.SizeF(74.99994!, 19.99998!)
        XrLabel23.StylePriority.UseFont = False
        XrLabel23.StylePriority.UseTextAlignment = False
        XrLabel23.Text = "ARCHITECT"
        XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel22
        '
        XrLabel22.Font = New DevExpress.Drawing.DXFont("Microsoft Sans Serif", 6.75!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(925.0001!, 103.9167!)
        XrLabel22.Multiline = True
        XrLabel22.Name = "XrLabel22"
        XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel22.SizeF = New Drawing.SizeF(75.00006!, 19.99998!)
        XrLabel22.StylePriority.UseFont = False
        XrLabel22.StylePriority.UseTextAlignment = False
        XrLabel22.Text = "CONTRACTOR"
        XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel21
        '
        XrLabel21.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel21.Font = New DevExpress.Drawing.DXFont("Microsoft Sans Serif", 6.75!, DevExpress.Drawing.DXFontStyle.Underline)
        XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(925.0001!, 123.9167!)
        XrLabel21.Multiline = True
        XrLabel21.Name = "XrLabel21"
        XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel21.SizeF = New Drawing.SizeF(74.58313!, 19.99998!)
        XrLabel21.StylePriority.UseBorders = False
        XrLabel21.StylePriority.UseFont = False
        XrLabel21.StylePriority.UseTextAlignment = False
        XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel20
        '
        XrLabel20.Font = New DevExpress.Drawing.DXFont("Microsoft Sans Serif", 6.75!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(925.0001!, 62.99999!)
        XrLabel20.Multiline = True
        XrLabel20.Name = "XrLabel20"
        XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel20.SizeF = New Drawing.SizeF(75.00006!, 19.99998!)
        XrLabel20.StylePriority.UseFont = False
        XrLabel20.StylePriority.UseTextAlignment = False
        XrLabel20.Text = "CM"
        XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel19
        '
        XrLabel19.Font = New DevExpress.Drawing.DXFont("Microsoft Sans Serif", 6.75!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(924.5833!, 43.00002!)
        XrLabel19.Multiline = True
        XrLabel19.Name = "XrLabel19"
        XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel19.SizeF = New Drawing.SizeF(74.99994!, 19.99999!)
        XrLabel19.StylePriority.UseFont = False
        XrLabel19.StylePriority.UseTextAlignment = False
        XrLabel19.Text = "OWNER"
        XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel18
        '
        XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(901.25!, 123.0!)
        XrLabel18.Multiline = True
        XrLabel18.Name = "XrLabel18"
        XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel18.SizeF = New Drawing.SizeF(20.0!, 20.0!)
        XrLabel18.StylePriority.UseBorders = False
        XrLabel18.StylePriority.UsePadding = False
        XrLabel18.StylePriority.UseTextAlignment = False
        XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel17
        '
        XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(901.25!, 103.0!)
        XrLabel17.Multiline = True
        XrLabel17.Name = "XrLabel17"
        XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel17.SizeF = New Drawing.SizeF(20.0!, 20.0!)
        XrLabel17.StylePriority.UseBorders = False
        XrLabel17.StylePriority.UsePadding = False
        XrLabel17.StylePriority.UseTextAlignment = False
        XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel16
        '
        XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(901.25!, 83.0!)
        XrLabel16.Multiline = True
        XrLabel16.Name = "XrLabel16"
        XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel16.SizeF = New Drawing.SizeF(20.0!, 20.0!)
        XrLabel16.StylePriority.UseBorders = False
        XrLabel16.StylePriority.UsePadding = False
        XrLabel16.StylePriority.UseTextAlignment = False
        XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel15
        '
        XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(901.25!, 63.00001!)
        XrLabel15.Multiline = True
        XrLabel15.Name = "XrLabel15"
        XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel15.SizeF = New Drawing.SizeF(20.0!, 20.0!)
        XrLabel15.StylePriority.UseBorders = False
        XrLabel15.StylePriority.UsePadding = False
        XrLabel15.StylePriority.UseTextAlignment = False
        XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel14
        '
        XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(901.2499!, 43.00002!)
        XrLabel14.Multiline = True
        XrLabel14.Name = "XrLabel14"
        XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel14.SizeF = New Drawing.SizeF(20.0!, 20.0!)
        XrLabel14.StylePriority.UseBorders = False
        XrLabel14.StylePriority.UsePadding = False
        XrLabel14.StylePriority.UseTextAlignment = False
        XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel13
        '
        XrLabel13.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PrjMaContractDate]")})
        XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(775.0!, 83.91669!)
        XrLabel13.Multiline = True
        XrLabel13.Name = "XrLabel13"
        XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel13.SizeF = New Drawing.SizeF(126.25!, 20.0!)
        XrLabel13.StylePriority.UseTextAlignment = False
        XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrLabel13.TextFormatString = "{0:MM/dd/yy}"
        '
        'XrLabel12
        '
        XrLabel12.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PrjMaOwnNu]")})
        XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(775.0!, 63.00001!)
        XrLabel12.Multiline = True
        XrLabel12.Name = "XrLabel12"
        XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel12.SizeF = New Drawing.SizeF(126.25!, 20.0!)
        XrLabel12.StylePriority.UseTextAlignment = False
        XrLabel12.Text = "PrjMaOwnNu]"
        XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel11
        '
        XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(775.0!, 43.00002!)
        XrLabel11.Multiline = True
        XrLabel11.Name = "XrLabel11"
        XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel11.SizeF = New Drawing.SizeF(126.25!, 20.0!)
        XrLabel11.StylePriority.UseTextAlignment = False
        XrLabel11.Text = "[AriMaDateThru!MM/dd/yy]"
        XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrLabel11.TextFormatString = "{0:MM/dd/yy}"
        '
        'XrLabel10
        '
        XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 83.91669!)
        XrLabel10.Multiline = True
        XrLabel10.Name = "XrLabel10"
        XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel10.SizeF = New Drawing.SizeF(125.0!, 20.0!)
        XrLabel10.StylePriority.UseTextAlignment = False
        XrLabel10.Text = "CONTRACT DATE:"
        XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel9
        '
        XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 63.9167!)
        XrLabel9.Multiline = True
        XrLabel9.Name = "XrLabel9"
        XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel9.SizeF = New Drawing.SizeF(125.0!, 20.0!)
        XrLabel9.StylePriority.UseTextAlignment = False
        XrLabel9.Text = "PROJECT NO."
        XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel8
        '
        XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 43.9167!)
        XrLabel8.Multiline = True
        XrLabel8.Name = "XrLabel8"
        XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel8.SizeF = New Drawing.SizeF(125.0!, 20.0!)
        XrLabel8.StylePriority.UseTextAlignment = False
        XrLabel8.Text = "PERIOD TO:"
        XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblAppNo
        '
        lblAppNo.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AriMaPayPeriod]")})
        lblAppNo.LocationFloat = New DevExpress.Utils.PointFloat(775.0!, 23.00002!)
        lblAppNo.Multiline = True
        lblAppNo.Name = "lblAppNo"
        lblAppNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblAppNo.SizeF = New Drawing.SizeF(126.25!, 20.0!)
        lblAppNo.StylePriority.UseTextAlignment = False
        lblAppNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel7
        '
        XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(899.5834!, 23.00002!)
        XrLabel7.Multiline = True
        XrLabel7.Name = "XrLabel7"
        XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel7.SizeF = New Drawing.SizeF(100.0!, 20.0!)
        XrLabel7.StylePriority.UseTextAlignment = False
        XrLabel7.Text = "DISTRIBUTION"
        XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel6
        '
        XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 23.00002!)
        XrLabel6.Multiline = True
        XrLabel6.Name = "XrLabel6"
        XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel6.SizeF = New Drawing.SizeF(125.0!, 20.0!)
        XrLabel6.StylePriority.UseTextAlignment = False
        XrLabel6.Text = "APPLICATION NO."
        XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel5
        '
        XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 23.00001!)
        XrLabel5.Multiline = True
        XrLabel5.Name = "XrLabel5"
        XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel5.SizeF = New Drawing.SizeF(250.0!, 60.0!)
        XrLabel5.StylePriority.UsePadding = False
        XrLabel5.StylePriority.UseTextAlignment = False
        XrLabel5.Text = "PROJECT: [PrjMaId] [PrjMaDe]"
        XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel4
        '
        XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 83.91668!)
        XrLabel4.Multiline = True
        XrLabel4.Name = "XrLabel4"
        XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel4.SizeF = New Drawing.SizeF(400.0!, 39.08332!)
        XrLabel4.StylePriority.UsePadding = False
        XrLabel4.StylePriority.UseTextAlignment = False
        XrLabel4.Text = "FROM CONTRACTOR: [jetbidAddCoNm]"
        XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel3
        '
        XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.00002!)
        XrLabel3.Multiline = True
        XrLabel3.Name = "XrLabel3"
        XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel3.SizeF = New Drawing.SizeF(400.0!, 60.00001!)
        XrLabel3.StylePriority.UsePadding = False
        XrLabel3.StylePriority.UseTextAlignment = False
        XrLabel3.Text = "TO OWNER/CONTRACTOR: [contractAddCoNm]"
        XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine1
        '
        XrLine1.LineWidth = 2
        XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.91669!)
        XrLine1.Name = "XrLine1"
        XrLine1.SizeF = New Drawing.SizeF(1000.0!, 2.083333!)
        '
        'XrLabel2
        '
        XrLabel2.Font = New DevExpress.Drawing.DXFont("Arial", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        XrLabel2.Multiline = True
        XrLabel2.Name = "XrLabel2"
        XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel2.SizeF = New Drawing.SizeF(999.5832!, 20.91669!)
        XrLabel2.StylePriority.UseFont = False
        XrLabel2.Text = "APPLICATION AND CERTIFICATE FOR PAYMENT"
        '
        'XrLabel1
        '
        XrLabel1.Font = New DevExpress.Drawing.DXFont("Arial", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 155.0!)
        XrLabel1.Multiline = True
        XrLabel1.Name = "XrLabel1"
        XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        XrLabel1.SizeF = New Drawing.SizeF(500.0!, 20.0!)
        XrLabel1.StylePriority.UseFont = False
        XrLabel1.StylePriority.UsePadding = False
        XrLabel1.Text = "CONTRACTOR'S APPLICATION FOR PAYMENT"
        '
        'SqlDataSource1
        '
        SqlDataSource1.ConnectionName = "alvaria.dyndns.biz_dev_prirolio_demo2_Connection"
        SqlDataSource1.Name = "SqlDataSource1"
        CustomSqlQuery2.Name = "Query"
        QueryParameter2.Name = "Invoice"
        QueryParameter2.Type = GetType(DevExpress.DataAccess.Expression)
        QueryParameter2.Value = New DevExpress.DataAccess.Expression("?parInvoice", GetType(Integer))
        CustomSqlQuery2.Parameters.AddRange(New DevExpress.DataAccess.Sql.QueryParameter() {QueryParameter2})
        CustomSqlQuery2.Sql = "SELECT * From v_invoices " & vbCrLf & "WHERE AriMaId=?Invoice"
        SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery2})
        SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'parInvoice
        '
        parInvoice.Description = "Invoice"
        parInvoice.Name = "parInvoice"
        parInvoice.Type = GetType(Integer)
        parInvoice.ValueInfo = "12024"
        parInvoice.Visible = False
        '
        'ReportFooter
        '
        ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrPageInfo5, XrLabel78, XrPageInfo6, XrLabel75, XrSubreport1})
        ReportFooter.HeightF = 125.5147!
        ReportFooter.Name = "ReportFooter"
        ReportFooter.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        '
        'XrPageInfo5
        '
        XrPageInfo5.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrPageInfo5.Font = New DevExpress.Drawing.DXFont("Arial", 8.0!)
        XrPageInfo5.LocationFloat = New DevExpress.Utils.PointFloat(725.0!, 0.0!)
        XrPageInfo5.Name = "XrPageInfo5"
        XrPageInfo5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrPageInfo5.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        XrPageInfo5.SizeF = New Drawing.SizeF(185.4575!, 15.0!)
        XrPageInfo5.StylePriority.UseBorders = False
        XrPageInfo5.StylePriority.UseFont = False
        XrPageInfo5.StylePriority.UseTextAlignment = False
        XrPageInfo5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrPageInfo5.TextFormatString = "Created:  {0:M/d/yy h:mm:ss tt}"
        '
        'XrLabel78
        '
        XrLabel78.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrLabel78.Font = New DevExpress.Drawing.DXFont("Times New Roman", 8.0!)
        XrLabel78.LocationFloat = New DevExpress.Utils.PointFloat(912.5!, 0.0!)
        XrLabel78.Name = "XrLabel78"
        XrLabel78.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel78.SizeF = New Drawing.SizeF(37.5!, 15.0!)
        XrLabel78.StylePriority.UseBorders = False
        XrLabel78.StylePriority.UseFont = False
        XrLabel78.StylePriority.UseTextAlignment = False
        XrLabel78.Text = "Page"
        XrLabel78.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPageInfo6
        '
        XrPageInfo6.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrPageInfo6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 8.0!)
        XrPageInfo6.LocationFloat = New DevExpress.Utils.PointFloat(950.0!, 0.0!)
        XrPageInfo6.Name = "XrPageInfo6"
        XrPageInfo6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrPageInfo6.SizeF = New Drawing.SizeF(48.58!, 15.0!)
        XrPageInfo6.StylePriority.UseBorders = False
        XrPageInfo6.StylePriority.UseFont = False
        XrPageInfo6.StylePriority.UseTextAlignment = False
        XrPageInfo6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel75
        '
        XrLabel75.CanGrow = False
        XrLabel75.Font = New DevExpress.Drawing.DXFont("Arial", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel75.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        XrLabel75.Multiline = True
        XrLabel75.Name = "XrLabel75"
        XrLabel75.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel75.SizeF = New Drawing.SizeF(350.4902!, 22.28357!)
        XrLabel75.StylePriority.UseFont = False
        XrLabel75.StylePriority.UseTextAlignment = False
        XrLabel75.Text = "CONTINUATION SHEET"
        XrLabel75.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrSubreport1
        '
        XrSubreport1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 63.01473!)
        XrSubreport1.Name = "XrSubreport1"
        XrSubreport1.ParameterBindings.Add(New DevExpress.XtraReports.UI.ParameterBinding("parPrj", Nothing, "Query.PrjMaId"))
        XrSubreport1.ReportSource = New rptBillAIAContinuation()
        XrSubreport1.SizeF = New Drawing.SizeF(999.1661!, 62.5!)
        '
        'rptPrjBillAIA
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {TopMargin, BottomMargin, Detail, ReportFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {SqlDataSource1})
        Me.DataMember = "Query"
        DataSource = SqlDataSource1
        Me.DesignerOptions.ShowExportWarnings = False
        Font = New DevExpress.Drawing.DXFont("Arial", 9.75!)
        Me.Landscape = True
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 30.0!, 30.0!)
        PageHeight = 850
        PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {parInvoice})
        Me.ShowPrintMarginsWarning = False
        Me.SnappingMode = DevExpress.XtraReports.UI.SnappingMode.SnapToGridAndSnapLines
        Version = "23.2"
        CType(XrTable1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me, ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
