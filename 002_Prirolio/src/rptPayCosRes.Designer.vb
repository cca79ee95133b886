Partial Class rptPayCosRes
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptPayCosRes))
        Me.dtlResources = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblResourceDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.hdrCostItems = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel52 = New DevExpress.XtraReports.UI.XRLabel()
        Me.costSubs = New DevExpress.XtraReports.UI.XRLabel()
        Me.costEqp = New DevExpress.XtraReports.UI.XRLabel()
        Me.costMat = New DevExpress.XtraReports.UI.XRLabel()
        Me.costLabor = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.costTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.costUnit = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCostMaCodeDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCmoPayNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrPayItems = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel76 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.costPayUnit = New DevExpress.XtraReports.UI.XRLabel()
        Me.costPayTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.FormattingRule1 = New DevExpress.XtraReports.UI.FormattingRule()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblRptTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.rptPrjHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel63 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel64 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel65 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel66 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel67 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel68 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel69 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel77 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel78 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel79 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel81 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel82 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.rptHdrPrjTotals = New DevExpress.XtraReports.UI.SubBand()
        Me.lblPrjMaDirCost = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjMaContPrice = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel53 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjMaEstMargin = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel56 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel58 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjMaOhCost = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel59 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjMaEstFee = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjMaTotCost = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel57 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjDirCostEqp = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjMaDirCostLabHr = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjMaDirCostLab = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjDirCostMat = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjMaDirCostOth = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel54 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjDirCostSub = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel55 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRptTitlePage = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCostTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUnitCost = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ftrCostItems = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel75 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCostAltQty = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel74 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel72 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel71 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel70 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel62 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFtrCostItesmManHours = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel73 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.costMatSum = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.costSubsSum = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.costLabSum = New DevExpress.XtraReports.UI.XRLabel()
        Me.costEqpSum = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblFtrUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFtrRptTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel61 = New DevExpress.XtraReports.UI.XRLabel()
        Me.pbxLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.hdrResources = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.ftrResources = New DevExpress.XtraReports.UI.GroupFooterBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'dtlResources
        '
        Me.dtlResources.BackColor = System.Drawing.Color.LavenderBlush
        Me.dtlResources.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.dtlResources.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel12, Me.XrLabel13, Me.XrLabel33, Me.XrLabel35, Me.XrLabel45})
        Me.dtlResources.HeightF = 18.0!
        Me.dtlResources.KeepTogether = True
        Me.dtlResources.Name = "dtlResources"
        Me.dtlResources.Padding = New DevExpress.XtraPrinting.PaddingInfo(0!, 0!, 0!, 0!, 100.0!)
        Me.dtlResources.StylePriority.UseBackColor = False
        Me.dtlResources.StylePriority.UseBorders = False
        Me.dtlResources.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel12.CanGrow = False
        Me.XrLabel12.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Italic)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 0.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(271.0424!, 18.0!)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.Text = "[CmoResLiId] [CmoResLiDe]"
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel13.CanGrow = False
        Me.XrLabel13.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Italic)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(280.0!, 0.0!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(59.99994!, 18.0!)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "[CmoResQty!n2]"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel33
        '
        Me.XrLabel33.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel33.CanGrow = False
        Me.XrLabel33.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Italic)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(340.0!, 0.0!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(50.0!, 18.0!)
        Me.XrLabel33.StylePriority.UseBorders = False
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "[CmoResUm]"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel35
        '
        Me.XrLabel35.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel35.CanGrow = False
        Me.XrLabel35.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Italic)
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 0.0!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(81.50153!, 18.0!)
        Me.XrLabel35.StylePriority.UseBorders = False
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        Me.XrLabel35.Text = "[CmoResRate!c2]"
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel45
        '
        Me.XrLabel45.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel45.CanGrow = False
        Me.XrLabel45.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Italic)
        Me.XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(471.5016!, 0.0!)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel45.SizeF = New System.Drawing.SizeF(60.00003!, 18.0!)
        Me.XrLabel45.StylePriority.UseBorders = False
        Me.XrLabel45.StylePriority.UseFont = False
        Me.XrLabel45.StylePriority.UseTextAlignment = False
        Me.XrLabel45.Text = "[CmoResTotal!c0]"
        Me.XrLabel45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblResourceDesc
        '
        Me.lblResourceDesc.BackColor = System.Drawing.Color.LavenderBlush
        Me.lblResourceDesc.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblResourceDesc.CanGrow = False
        Me.lblResourceDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, CType((DevExpress.Drawing.DXFontStyle.Bold Or DevExpress.Drawing.DXFontStyle.Italic), DevExpress.Drawing.DXFontStyle))
        Me.lblResourceDesc.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 0.0!)
        Me.lblResourceDesc.Name = "lblResourceDesc"
        Me.lblResourceDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblResourceDesc.SizeF = New System.Drawing.SizeF(523.0029!, 18.0!)
        Me.lblResourceDesc.StylePriority.UseBackColor = False
        Me.lblResourceDesc.StylePriority.UseBorders = False
        Me.lblResourceDesc.StylePriority.UseFont = False
        Me.lblResourceDesc.Text = "Resources"
        '
        'XrLabel1
        '
        Me.XrLabel1.BackColor = System.Drawing.Color.White
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(50.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.XrLabel1.StylePriority.UseBackColor = False
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "[CmoPayCl]"
        '
        'XrLabel2
        '
        Me.XrLabel2.BackColor = System.Drawing.Color.White
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(150.0001!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(233.1687!, 18.0!)
        Me.XrLabel2.StylePriority.UseBackColor = False
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "[CmoPayDe]"
        '
        'XrLabel3
        '
        Me.XrLabel3.BackColor = System.Drawing.Color.White
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(383.1687!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(80.0!, 18.0!)
        Me.XrLabel3.StylePriority.UseBackColor = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "[CmoPayQt!n0]"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel4
        '
        Me.XrLabel4.BackColor = System.Drawing.Color.White
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(463.1687!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(34.375!, 18.0!)
        Me.XrLabel4.StylePriority.UseBackColor = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "[CmoPayUm]"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 25.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0!, 0!, 0!, 0!, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 24.08333!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0!, 0!, 0!, 0!, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrCostItems
        '
        Me.hdrCostItems.BackColor = System.Drawing.Color.LightSkyBlue
        Me.hdrCostItems.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdrCostItems.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel25, Me.XrLabel24, Me.XrLabel52, Me.costSubs, Me.costEqp, Me.costMat, Me.costLabor, Me.XrLabel31, Me.costTotal, Me.costUnit, Me.XrLabel6, Me.XrLabel7, Me.lblCostMaCodeDesc})
        Me.hdrCostItems.DrillDownControl = Me.lblCmoPayNo
        Me.hdrCostItems.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("CmoCosLibCc", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("CmoCosMaId", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.hdrCostItems.HeightF = 18.0!
        Me.hdrCostItems.KeepTogether = True
        Me.hdrCostItems.Level = 1
        Me.hdrCostItems.Name = "hdrCostItems"
        Me.hdrCostItems.StylePriority.UseBackColor = False
        Me.hdrCostItems.StylePriority.UseBorders = False
        '
        'XrLabel25
        '
        Me.XrLabel25.BackColor = System.Drawing.Color.Azure
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel25.CanGrow = False
        Me.XrLabel25.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(591.502!, 0.0!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.XrLabel25.StylePriority.UseBackColor = False
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "[CmoCosMHQty!n4]"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel24
        '
        Me.XrLabel24.BackColor = System.Drawing.Color.Azure
        Me.XrLabel24.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel24.CanGrow = False
        Me.XrLabel24.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(531.502!, 0.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.XrLabel24.StylePriority.UseBackColor = False
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "[CmoCosQtyMH!n2]"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel52
        '
        Me.XrLabel52.BackColor = System.Drawing.Color.Azure
        Me.XrLabel52.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel52.CanGrow = False
        Me.XrLabel52.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel52.LocationFloat = New DevExpress.Utils.PointFloat(940.0!, 0.0!)
        Me.XrLabel52.Name = "XrLabel52"
        Me.XrLabel52.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel52.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.XrLabel52.StylePriority.UseBackColor = False
        Me.XrLabel52.StylePriority.UseBorders = False
        Me.XrLabel52.StylePriority.UseFont = False
        Me.XrLabel52.StylePriority.UseTextAlignment = False
        Me.XrLabel52.Text = "[CmoCosResOth!c0]"
        Me.XrLabel52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'costSubs
        '
        Me.costSubs.BackColor = System.Drawing.Color.Azure
        Me.costSubs.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.costSubs.CanGrow = False
        Me.costSubs.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.costSubs.LocationFloat = New DevExpress.Utils.PointFloat(880.0002!, 0.0!)
        Me.costSubs.Name = "costSubs"
        Me.costSubs.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.costSubs.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.costSubs.StylePriority.UseBackColor = False
        Me.costSubs.StylePriority.UseBorders = False
        Me.costSubs.StylePriority.UseFont = False
        Me.costSubs.StylePriority.UseTextAlignment = False
        Me.costSubs.Text = "[CmoCosResSub!c0]"
        Me.costSubs.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'costEqp
        '
        Me.costEqp.BackColor = System.Drawing.Color.Azure
        Me.costEqp.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.costEqp.CanGrow = False
        Me.costEqp.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.costEqp.LocationFloat = New DevExpress.Utils.PointFloat(760.0002!, 0.0!)
        Me.costEqp.Name = "costEqp"
        Me.costEqp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.costEqp.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.costEqp.StylePriority.UseBackColor = False
        Me.costEqp.StylePriority.UseBorders = False
        Me.costEqp.StylePriority.UseFont = False
        Me.costEqp.StylePriority.UseTextAlignment = False
        Me.costEqp.Text = "[CmoCosResEqp!c0]"
        Me.costEqp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'costMat
        '
        Me.costMat.BackColor = System.Drawing.Color.Azure
        Me.costMat.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.costMat.CanGrow = False
        Me.costMat.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.costMat.LocationFloat = New DevExpress.Utils.PointFloat(820.0001!, 0.0!)
        Me.costMat.Name = "costMat"
        Me.costMat.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.costMat.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.costMat.StylePriority.UseBackColor = False
        Me.costMat.StylePriority.UseBorders = False
        Me.costMat.StylePriority.UseFont = False
        Me.costMat.StylePriority.UseTextAlignment = False
        Me.costMat.Text = "[CmoCosResMat!c0]"
        Me.costMat.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'costLabor
        '
        Me.costLabor.BackColor = System.Drawing.Color.Azure
        Me.costLabor.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.costLabor.CanGrow = False
        Me.costLabor.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.costLabor.LocationFloat = New DevExpress.Utils.PointFloat(700.0001!, 0.0!)
        Me.costLabor.Name = "costLabor"
        Me.costLabor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.costLabor.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.costLabor.StylePriority.UseBackColor = False
        Me.costLabor.StylePriority.UseBorders = False
        Me.costLabor.StylePriority.UseFont = False
        Me.costLabor.StylePriority.UseTextAlignment = False
        Me.costLabor.Text = "[CmoCosResLab!c0]"
        Me.costLabor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel31
        '
        Me.XrLabel31.BackColor = System.Drawing.Color.Azure
        Me.XrLabel31.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel31.CanGrow = False
        Me.XrLabel31.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(651.502!, 0.0!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(48.49817!, 18.0!)
        Me.XrLabel31.StylePriority.UseBackColor = False
        Me.XrLabel31.StylePriority.UseBorders = False
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = "[CmoCosResLabHr!n0]"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'costTotal
        '
        Me.costTotal.BackColor = System.Drawing.Color.Azure
        Me.costTotal.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.costTotal.CanGrow = False
        Me.costTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.costTotal.LocationFloat = New DevExpress.Utils.PointFloat(471.5016!, 0.0!)
        Me.costTotal.Name = "costTotal"
        Me.costTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.costTotal.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.costTotal.StylePriority.UseBackColor = False
        Me.costTotal.StylePriority.UseBorders = False
        Me.costTotal.StylePriority.UseFont = False
        Me.costTotal.StylePriority.UseTextAlignment = False
        Me.costTotal.Text = "[CmoCosTot!c0]"
        Me.costTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'costUnit
        '
        Me.costUnit.BackColor = System.Drawing.Color.Azure
        Me.costUnit.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.costUnit.CanGrow = False
        Me.costUnit.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.costUnit.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 0.0!)
        Me.costUnit.Name = "costUnit"
        Me.costUnit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.costUnit.SizeF = New System.Drawing.SizeF(81.50153!, 18.0!)
        Me.costUnit.StylePriority.UseBackColor = False
        Me.costUnit.StylePriority.UseBorders = False
        Me.costUnit.StylePriority.UseFont = False
        Me.costUnit.StylePriority.UseTextAlignment = False
        Me.costUnit.Text = "[CmoCosUp!c2]"
        Me.costUnit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel6
        '
        Me.XrLabel6.BackColor = System.Drawing.Color.Azure
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(280.0!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.XrLabel6.StylePriority.UseBackColor = False
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "[CmoCosMaQ1!n0]"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel7
        '
        Me.XrLabel7.BackColor = System.Drawing.Color.Azure
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(340.0!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(50.0!, 18.0!)
        Me.XrLabel7.StylePriority.UseBackColor = False
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "[CmoCosMaQ1Um]"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblCostMaCodeDesc
        '
        Me.lblCostMaCodeDesc.BackColor = System.Drawing.Color.Azure
        Me.lblCostMaCodeDesc.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblCostMaCodeDesc.CanGrow = False
        Me.lblCostMaCodeDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCostMaCodeDesc.LocationFloat = New DevExpress.Utils.PointFloat(1.041857!, 0.0!)
        Me.lblCostMaCodeDesc.Name = "lblCostMaCodeDesc"
        Me.lblCostMaCodeDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCostMaCodeDesc.SizeF = New System.Drawing.SizeF(280.0!, 18.0!)
        Me.lblCostMaCodeDesc.StylePriority.UseBackColor = False
        Me.lblCostMaCodeDesc.StylePriority.UseBorders = False
        Me.lblCostMaCodeDesc.StylePriority.UseFont = False
        Me.lblCostMaCodeDesc.Text = "[CmoCosLibCc] [CmoCosMaDe]"
        '
        'lblCmoPayNo
        '
        Me.lblCmoPayNo.BackColor = System.Drawing.Color.White
        Me.lblCmoPayNo.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblCmoPayNo.CanGrow = False
        Me.lblCmoPayNo.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCmoPayNo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblCmoPayNo.Name = "lblCmoPayNo"
        Me.lblCmoPayNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCmoPayNo.SizeF = New System.Drawing.SizeF(50.0!, 18.0!)
        Me.lblCmoPayNo.StylePriority.UseBackColor = False
        Me.lblCmoPayNo.StylePriority.UseBorders = False
        Me.lblCmoPayNo.StylePriority.UseFont = False
        Me.lblCmoPayNo.Text = "[CmoPayNo]"
        '
        'XrLabel48
        '
        Me.XrLabel48.BackColor = System.Drawing.Color.White
        Me.XrLabel48.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel48.CanGrow = False
        Me.XrLabel48.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel48.LocationFloat = New DevExpress.Utils.PointFloat(939.9999!, 23.14815!)
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel48.SizeF = New System.Drawing.SizeF(60.00006!, 18.0!)
        Me.XrLabel48.StylePriority.UseBackColor = False
        Me.XrLabel48.StylePriority.UseBorders = False
        Me.XrLabel48.StylePriority.UseFont = False
        Me.XrLabel48.StylePriority.UseTextAlignment = False
        Me.XrLabel48.Text = "Other"
        Me.XrLabel48.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel34
        '
        Me.XrLabel34.BackColor = System.Drawing.Color.White
        Me.XrLabel34.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel34.CanGrow = False
        Me.XrLabel34.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(880.0001!, 23.14815!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.XrLabel34.StylePriority.UseBackColor = False
        Me.XrLabel34.StylePriority.UseBorders = False
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        Me.XrLabel34.Text = "Subs"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel29
        '
        Me.XrLabel29.BackColor = System.Drawing.Color.White
        Me.XrLabel29.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel29.CanGrow = False
        Me.XrLabel29.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(819.9999!, 23.14815!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(60.0!, 18.00001!)
        Me.XrLabel29.StylePriority.UseBackColor = False
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "Materials"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel28
        '
        Me.XrLabel28.BackColor = System.Drawing.Color.White
        Me.XrLabel28.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel28.CanGrow = False
        Me.XrLabel28.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(760.0001!, 23.14815!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(60.0!, 18.00001!)
        Me.XrLabel28.StylePriority.UseBackColor = False
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "Eqp"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel27
        '
        Me.XrLabel27.BackColor = System.Drawing.Color.White
        Me.XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel27.CanGrow = False
        Me.XrLabel27.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(651.502!, 23.14815!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(48.49817!, 18.00001!)
        Me.XrLabel27.StylePriority.UseBackColor = False
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "MH"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel26
        '
        Me.XrLabel26.BackColor = System.Drawing.Color.White
        Me.XrLabel26.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel26.CanGrow = False
        Me.XrLabel26.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(700.0001!, 23.14815!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(60.0!, 18.00001!)
        Me.XrLabel26.StylePriority.UseBackColor = False
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "Labor"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'hdrPayItems
        '
        Me.hdrPayItems.BackColor = System.Drawing.Color.PaleGreen
        Me.hdrPayItems.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdrPayItems.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel20, Me.XrLabel21, Me.XrLabel23, Me.XrLabel40, Me.XrLabel47, Me.XrLabel76, Me.XrLabel43, Me.XrLabel41, Me.XrLabel19, Me.XrLabel17, Me.XrLabel8, Me.XrLabel5, Me.XrLabel18, Me.XrLine2, Me.lblCmoPayNo, Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.costPayUnit, Me.costPayTotal})
        Me.hdrPayItems.HeightF = 38.00002!
        Me.hdrPayItems.KeepTogether = True
        Me.hdrPayItems.Level = 2
        Me.hdrPayItems.Name = "hdrPayItems"
        Me.hdrPayItems.StylePriority.UseBackColor = False
        Me.hdrPayItems.StylePriority.UseBorders = False
        '
        'XrLabel20
        '
        Me.XrLabel20.BackColor = System.Drawing.Color.White
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel20.CanGrow = False
        Me.XrLabel20.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(650.501!, 0.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(48.49817!, 18.0!)
        Me.XrLabel20.StylePriority.UseBackColor = False
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "[CmoPayCostLabHr!n0]"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel21
        '
        Me.XrLabel21.BackColor = System.Drawing.Color.White
        Me.XrLabel21.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel21.CanGrow = False
        Me.XrLabel21.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(698.9991!, 0.0!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.XrLabel21.StylePriority.UseBackColor = False
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = "[CmoPayCostLab!c0]"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel23
        '
        Me.XrLabel23.BackColor = System.Drawing.Color.White
        Me.XrLabel23.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel23.CanGrow = False
        Me.XrLabel23.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(818.9991!, 0.0!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.XrLabel23.StylePriority.UseBackColor = False
        Me.XrLabel23.StylePriority.UseBorders = False
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "[CmoPayCostMat!c0]"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel40
        '
        Me.XrLabel40.BackColor = System.Drawing.Color.White
        Me.XrLabel40.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel40.CanGrow = False
        Me.XrLabel40.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(758.9992!, 0.0!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.XrLabel40.StylePriority.UseBackColor = False
        Me.XrLabel40.StylePriority.UseBorders = False
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.StylePriority.UseTextAlignment = False
        Me.XrLabel40.Text = "[CmoPayCostEqp!c0]"
        Me.XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel47
        '
        Me.XrLabel47.BackColor = System.Drawing.Color.White
        Me.XrLabel47.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel47.CanGrow = False
        Me.XrLabel47.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(880.0002!, 0.0!)
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel47.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.XrLabel47.StylePriority.UseBackColor = False
        Me.XrLabel47.StylePriority.UseBorders = False
        Me.XrLabel47.StylePriority.UseFont = False
        Me.XrLabel47.StylePriority.UseTextAlignment = False
        Me.XrLabel47.Text = "[CmoPayCostSub!c0]"
        Me.XrLabel47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel76
        '
        Me.XrLabel76.BackColor = System.Drawing.Color.White
        Me.XrLabel76.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel76.CanGrow = False
        Me.XrLabel76.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel76.LocationFloat = New DevExpress.Utils.PointFloat(938.999!, 0.0!)
        Me.XrLabel76.Name = "XrLabel76"
        Me.XrLabel76.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel76.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.XrLabel76.StylePriority.UseBackColor = False
        Me.XrLabel76.StylePriority.UseBorders = False
        Me.XrLabel76.StylePriority.UseFont = False
        Me.XrLabel76.StylePriority.UseTextAlignment = False
        Me.XrLabel76.Text = "[CmoPayCostOth!c0]"
        Me.XrLabel76.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel43
        '
        Me.XrLabel43.BackColor = System.Drawing.Color.Azure
        Me.XrLabel43.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel43.CanGrow = False
        Me.XrLabel43.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel43.LocationFloat = New DevExpress.Utils.PointFloat(591.0421!, 20.00001!)
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel43.SizeF = New System.Drawing.SizeF(60.4599!, 18.00001!)
        Me.XrLabel43.StylePriority.UseBackColor = False
        Me.XrLabel43.StylePriority.UseBorders = False
        Me.XrLabel43.StylePriority.UseFont = False
        Me.XrLabel43.StylePriority.UseTextAlignment = False
        Me.XrLabel43.Text = "MH/Qty"
        Me.XrLabel43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel41
        '
        Me.XrLabel41.BackColor = System.Drawing.Color.Azure
        Me.XrLabel41.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel41.CanGrow = False
        Me.XrLabel41.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(531.502!, 20.00001!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(60.0!, 18.00001!)
        Me.XrLabel41.StylePriority.UseBackColor = False
        Me.XrLabel41.StylePriority.UseBorders = False
        Me.XrLabel41.StylePriority.UseFont = False
        Me.XrLabel41.StylePriority.UseTextAlignment = False
        Me.XrLabel41.Text = "Qty/MH"
        Me.XrLabel41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel19
        '
        Me.XrLabel19.BackColor = System.Drawing.Color.Azure
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel19.CanGrow = False
        Me.XrLabel19.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(471.5016!, 20.00001!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(60.0!, 18.00001!)
        Me.XrLabel19.StylePriority.UseBackColor = False
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "Total"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel17
        '
        Me.XrLabel17.BackColor = System.Drawing.Color.Azure
        Me.XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel17.CanGrow = False
        Me.XrLabel17.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 20.00001!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(81.50159!, 18.00001!)
        Me.XrLabel17.StylePriority.UseBackColor = False
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "Unit"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel8
        '
        Me.XrLabel8.BackColor = System.Drawing.Color.Azure
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(340.0!, 20.00001!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(50.0!, 18.00001!)
        Me.XrLabel8.StylePriority.UseBackColor = False
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "UM"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.BackColor = System.Drawing.Color.Azure
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(280.0!, 20.00001!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(60.0!, 18.00001!)
        Me.XrLabel5.StylePriority.UseBackColor = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Qty"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel18
        '
        Me.XrLabel18.BackColor = System.Drawing.Color.Azure
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel18.CanGrow = False
        Me.XrLabel18.Font = New DevExpress.Drawing.DXFont("Times New Roman", 8.0!, CType((DevExpress.Drawing.DXFontStyle.Bold Or DevExpress.Drawing.DXFontStyle.Italic), DevExpress.Drawing.DXFontStyle))
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.00001!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(280.0!, 18.0!)
        Me.XrLabel18.StylePriority.UseBackColor = False
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.Text = "Work Tasks"
        '
        'XrLine2
        '
        Me.XrLine2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLine2.LineWidth = 2
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 18.00003!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1000.0!, 2.083334!)
        Me.XrLine2.StylePriority.UseBorders = False
        '
        'costPayUnit
        '
        Me.costPayUnit.BackColor = System.Drawing.Color.White
        Me.costPayUnit.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.costPayUnit.CanGrow = False
        Me.costPayUnit.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.costPayUnit.LocationFloat = New DevExpress.Utils.PointFloat(497.5437!, 0.0!)
        Me.costPayUnit.Name = "costPayUnit"
        Me.costPayUnit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.costPayUnit.SizeF = New System.Drawing.SizeF(80.0!, 18.0!)
        Me.costPayUnit.StylePriority.UseBackColor = False
        Me.costPayUnit.StylePriority.UseBorders = False
        Me.costPayUnit.StylePriority.UseFont = False
        Me.costPayUnit.StylePriority.UseTextAlignment = False
        Me.costPayUnit.Text = "[CmoPayCostUp!c2]"
        Me.costPayUnit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'costPayTotal
        '
        Me.costPayTotal.BackColor = System.Drawing.Color.White
        Me.costPayTotal.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.costPayTotal.CanGrow = False
        Me.costPayTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.costPayTotal.LocationFloat = New DevExpress.Utils.PointFloat(577.5437!, 0.0!)
        Me.costPayTotal.Name = "costPayTotal"
        Me.costPayTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.costPayTotal.SizeF = New System.Drawing.SizeF(73.95831!, 18.0!)
        Me.costPayTotal.StylePriority.UseBackColor = False
        Me.costPayTotal.StylePriority.UseBorders = False
        Me.costPayTotal.StylePriority.UseFont = False
        Me.costPayTotal.StylePriority.UseTextAlignment = False
        Me.costPayTotal.Text = "[CmoPayCostTot!c0]"
        Me.costPayTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'FormattingRule1
        '
        Me.FormattingRule1.Formatting.BackColor = System.Drawing.Color.Gainsboro
        Me.FormattingRule1.Name = "FormattingRule1"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblRptTitle, Me.rptPrjHdr, Me.XrLine5, Me.XrLabel63, Me.XrLabel64, Me.XrLabel65, Me.XrLabel66, Me.XrLabel67, Me.XrLabel68, Me.XrLabel69, Me.XrLabel77, Me.XrLabel78, Me.XrLabel79, Me.XrLabel81, Me.XrLabel82, Me.XrLabel9})
        Me.ReportHeader.HeightF = 143.2315!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.SubBands.AddRange(New DevExpress.XtraReports.UI.SubBand() {Me.rptHdrPrjTotals})
        '
        'lblRptTitle
        '
        Me.lblRptTitle.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblRptTitle.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblRptTitle.LocationFloat = New DevExpress.Utils.PointFloat(1.042366!, 102.0834!)
        Me.lblRptTitle.Name = "lblRptTitle"
        Me.lblRptTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRptTitle.SizeF = New System.Drawing.SizeF(997.9563!, 23.14815!)
        Me.lblRptTitle.StylePriority.UseBorders = False
        Me.lblRptTitle.StylePriority.UseFont = False
        Me.lblRptTitle.StylePriority.UseTextAlignment = False
        Me.lblRptTitle.Text = "Description"
        Me.lblRptTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'rptPrjHdr
        '
        Me.rptPrjHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1.766064E-05!)
        Me.rptPrjHdr.Name = "rptPrjHdr"
        Me.rptPrjHdr.ReportSource = New Prirolio.rptPrjHdr()
        Me.rptPrjHdr.SizeF = New System.Drawing.SizeF(1000.0!, 100.0!)
        '
        'XrLine5
        '
        Me.XrLine5.LineWidth = 2
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(0.0413877!, 100.0!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(998.9576!, 2.083333!)
        '
        'XrLabel63
        '
        Me.XrLabel63.BackColor = System.Drawing.Color.White
        Me.XrLabel63.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel63.CanGrow = False
        Me.XrLabel63.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel63.LocationFloat = New DevExpress.Utils.PointFloat(148.9985!, 125.2315!)
        Me.XrLabel63.Name = "XrLabel63"
        Me.XrLabel63.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel63.SizeF = New System.Drawing.SizeF(233.1689!, 18.00001!)
        Me.XrLabel63.StylePriority.UseBackColor = False
        Me.XrLabel63.StylePriority.UseBorders = False
        Me.XrLabel63.StylePriority.UseFont = False
        Me.XrLabel63.Text = "Description"
        '
        'XrLabel64
        '
        Me.XrLabel64.BackColor = System.Drawing.Color.White
        Me.XrLabel64.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel64.CanGrow = False
        Me.XrLabel64.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel64.LocationFloat = New DevExpress.Utils.PointFloat(496.5424!, 125.2315!)
        Me.XrLabel64.Name = "XrLabel64"
        Me.XrLabel64.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel64.SizeF = New System.Drawing.SizeF(79.99997!, 18.00001!)
        Me.XrLabel64.StylePriority.UseBackColor = False
        Me.XrLabel64.StylePriority.UseBorders = False
        Me.XrLabel64.StylePriority.UseFont = False
        Me.XrLabel64.StylePriority.UseTextAlignment = False
        Me.XrLabel64.Text = "Unit Cost"
        Me.XrLabel64.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel65
        '
        Me.XrLabel65.BackColor = System.Drawing.Color.White
        Me.XrLabel65.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel65.CanGrow = False
        Me.XrLabel65.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel65.LocationFloat = New DevExpress.Utils.PointFloat(576.5423!, 125.2315!)
        Me.XrLabel65.Name = "XrLabel65"
        Me.XrLabel65.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel65.SizeF = New System.Drawing.SizeF(75.00049!, 18.0!)
        Me.XrLabel65.StylePriority.UseBackColor = False
        Me.XrLabel65.StylePriority.UseBorders = False
        Me.XrLabel65.StylePriority.UseFont = False
        Me.XrLabel65.StylePriority.UseTextAlignment = False
        Me.XrLabel65.Text = "Total"
        Me.XrLabel65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel66
        '
        Me.XrLabel66.BackColor = System.Drawing.Color.White
        Me.XrLabel66.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel66.CanGrow = False
        Me.XrLabel66.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel66.LocationFloat = New DevExpress.Utils.PointFloat(382.1674!, 125.2315!)
        Me.XrLabel66.Name = "XrLabel66"
        Me.XrLabel66.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel66.SizeF = New System.Drawing.SizeF(80.0!, 18.00001!)
        Me.XrLabel66.StylePriority.UseBackColor = False
        Me.XrLabel66.StylePriority.UseBorders = False
        Me.XrLabel66.StylePriority.UseFont = False
        Me.XrLabel66.StylePriority.UseTextAlignment = False
        Me.XrLabel66.Text = "Qty"
        Me.XrLabel66.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel67
        '
        Me.XrLabel67.BackColor = System.Drawing.Color.White
        Me.XrLabel67.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel67.CanGrow = False
        Me.XrLabel67.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel67.LocationFloat = New DevExpress.Utils.PointFloat(462.1672!, 125.2315!)
        Me.XrLabel67.Name = "XrLabel67"
        Me.XrLabel67.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel67.SizeF = New System.Drawing.SizeF(34.37512!, 18.00001!)
        Me.XrLabel67.StylePriority.UseBackColor = False
        Me.XrLabel67.StylePriority.UseBorders = False
        Me.XrLabel67.StylePriority.UseFont = False
        Me.XrLabel67.StylePriority.UseTextAlignment = False
        Me.XrLabel67.Text = "UM"
        Me.XrLabel67.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel68
        '
        Me.XrLabel68.BackColor = System.Drawing.Color.White
        Me.XrLabel68.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel68.CanGrow = False
        Me.XrLabel68.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel68.LocationFloat = New DevExpress.Utils.PointFloat(48.99841!, 125.2315!)
        Me.XrLabel68.Name = "XrLabel68"
        Me.XrLabel68.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel68.SizeF = New System.Drawing.SizeF(100.0!, 18.00001!)
        Me.XrLabel68.StylePriority.UseBackColor = False
        Me.XrLabel68.StylePriority.UseBorders = False
        Me.XrLabel68.StylePriority.UseFont = False
        Me.XrLabel68.Text = "Code"
        '
        'XrLabel69
        '
        Me.XrLabel69.BackColor = System.Drawing.Color.White
        Me.XrLabel69.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel69.CanGrow = False
        Me.XrLabel69.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel69.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 125.2315!)
        Me.XrLabel69.Name = "XrLabel69"
        Me.XrLabel69.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel69.SizeF = New System.Drawing.SizeF(50.0!, 18.00001!)
        Me.XrLabel69.StylePriority.UseBackColor = False
        Me.XrLabel69.StylePriority.UseBorders = False
        Me.XrLabel69.StylePriority.UseFont = False
        Me.XrLabel69.Text = "No."
        '
        'XrLabel77
        '
        Me.XrLabel77.BackColor = System.Drawing.Color.White
        Me.XrLabel77.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel77.CanGrow = False
        Me.XrLabel77.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel77.LocationFloat = New DevExpress.Utils.PointFloat(650.5006!, 125.2315!)
        Me.XrLabel77.Name = "XrLabel77"
        Me.XrLabel77.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel77.SizeF = New System.Drawing.SizeF(48.49817!, 18.00001!)
        Me.XrLabel77.StylePriority.UseBackColor = False
        Me.XrLabel77.StylePriority.UseBorders = False
        Me.XrLabel77.StylePriority.UseFont = False
        Me.XrLabel77.StylePriority.UseTextAlignment = False
        Me.XrLabel77.Text = "MH"
        Me.XrLabel77.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel78
        '
        Me.XrLabel78.BackColor = System.Drawing.Color.White
        Me.XrLabel78.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel78.CanGrow = False
        Me.XrLabel78.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel78.LocationFloat = New DevExpress.Utils.PointFloat(878.9988!, 125.2315!)
        Me.XrLabel78.Name = "XrLabel78"
        Me.XrLabel78.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel78.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.XrLabel78.StylePriority.UseBackColor = False
        Me.XrLabel78.StylePriority.UseBorders = False
        Me.XrLabel78.StylePriority.UseFont = False
        Me.XrLabel78.StylePriority.UseTextAlignment = False
        Me.XrLabel78.Text = "Subs"
        Me.XrLabel78.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel79
        '
        Me.XrLabel79.BackColor = System.Drawing.Color.White
        Me.XrLabel79.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel79.CanGrow = False
        Me.XrLabel79.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel79.LocationFloat = New DevExpress.Utils.PointFloat(758.9988!, 125.2315!)
        Me.XrLabel79.Name = "XrLabel79"
        Me.XrLabel79.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel79.SizeF = New System.Drawing.SizeF(60.0!, 18.00001!)
        Me.XrLabel79.StylePriority.UseBackColor = False
        Me.XrLabel79.StylePriority.UseBorders = False
        Me.XrLabel79.StylePriority.UseFont = False
        Me.XrLabel79.StylePriority.UseTextAlignment = False
        Me.XrLabel79.Text = "Eqp"
        Me.XrLabel79.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel81
        '
        Me.XrLabel81.BackColor = System.Drawing.Color.White
        Me.XrLabel81.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel81.CanGrow = False
        Me.XrLabel81.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel81.LocationFloat = New DevExpress.Utils.PointFloat(698.9987!, 125.2315!)
        Me.XrLabel81.Name = "XrLabel81"
        Me.XrLabel81.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel81.SizeF = New System.Drawing.SizeF(60.0!, 18.00001!)
        Me.XrLabel81.StylePriority.UseBackColor = False
        Me.XrLabel81.StylePriority.UseBorders = False
        Me.XrLabel81.StylePriority.UseFont = False
        Me.XrLabel81.StylePriority.UseTextAlignment = False
        Me.XrLabel81.Text = "Labor"
        Me.XrLabel81.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel82
        '
        Me.XrLabel82.BackColor = System.Drawing.Color.White
        Me.XrLabel82.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel82.CanGrow = False
        Me.XrLabel82.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel82.LocationFloat = New DevExpress.Utils.PointFloat(938.9985!, 125.2315!)
        Me.XrLabel82.Name = "XrLabel82"
        Me.XrLabel82.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel82.SizeF = New System.Drawing.SizeF(60.00006!, 18.0!)
        Me.XrLabel82.StylePriority.UseBackColor = False
        Me.XrLabel82.StylePriority.UseBorders = False
        Me.XrLabel82.StylePriority.UseFont = False
        Me.XrLabel82.StylePriority.UseTextAlignment = False
        Me.XrLabel82.Text = "Other"
        Me.XrLabel82.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel9
        '
        Me.XrLabel9.BackColor = System.Drawing.Color.White
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel9.CanGrow = False
        Me.XrLabel9.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(820.0001!, 125.2315!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(60.0!, 18.00001!)
        Me.XrLabel9.StylePriority.UseBackColor = False
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Materials"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'rptHdrPrjTotals
        '
        Me.rptHdrPrjTotals.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPrjMaDirCost, Me.lblPrjMaContPrice, Me.XrLabel53, Me.lblPrjMaEstMargin, Me.XrLabel56, Me.XrLabel58, Me.lblPrjMaOhCost, Me.XrLabel59, Me.lblPrjMaEstFee, Me.lblPrjMaTotCost, Me.XrLabel57, Me.lblPrjDirCostEqp, Me.XrLabel51, Me.XrLabel11, Me.XrLabel36, Me.XrLabel42, Me.XrLabel46, Me.lblPrjMaDirCostLabHr, Me.lblPrjMaDirCostLab, Me.lblPrjDirCostMat, Me.lblPrjMaDirCostOth, Me.XrLabel54, Me.lblPrjDirCostSub, Me.XrLabel55})
        Me.rptHdrPrjTotals.HeightF = 40.62985!
        Me.rptHdrPrjTotals.Name = "rptHdrPrjTotals"
        '
        'lblPrjMaDirCost
        '
        Me.lblPrjMaDirCost.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblPrjMaDirCost.CanGrow = False
        Me.lblPrjMaDirCost.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPrjMaDirCost.LocationFloat = New DevExpress.Utils.PointFloat(178.999!, 17.99986!)
        Me.lblPrjMaDirCost.Name = "lblPrjMaDirCost"
        Me.lblPrjMaDirCost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrjMaDirCost.SizeF = New System.Drawing.SizeF(90.0!, 18.00003!)
        Me.lblPrjMaDirCost.StylePriority.UseBackColor = False
        Me.lblPrjMaDirCost.StylePriority.UseBorders = False
        Me.lblPrjMaDirCost.StylePriority.UseFont = False
        Me.lblPrjMaDirCost.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:c}"
        Me.lblPrjMaDirCost.Summary = XrSummary1
        Me.lblPrjMaDirCost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPrjMaContPrice
        '
        Me.lblPrjMaContPrice.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblPrjMaContPrice.CanGrow = False
        Me.lblPrjMaContPrice.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPrjMaContPrice.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 17.99986!)
        Me.lblPrjMaContPrice.Name = "lblPrjMaContPrice"
        Me.lblPrjMaContPrice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrjMaContPrice.SizeF = New System.Drawing.SizeF(90.0!, 18.00003!)
        Me.lblPrjMaContPrice.StylePriority.UseBackColor = False
        Me.lblPrjMaContPrice.StylePriority.UseBorders = False
        Me.lblPrjMaContPrice.StylePriority.UseFont = False
        Me.lblPrjMaContPrice.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:$0}"
        Me.lblPrjMaContPrice.Summary = XrSummary2
        Me.lblPrjMaContPrice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel53
        '
        Me.XrLabel53.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel53.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel53.CanGrow = False
        Me.XrLabel53.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel53.LocationFloat = New DevExpress.Utils.PointFloat(178.999!, 0.0!)
        Me.XrLabel53.Name = "XrLabel53"
        Me.XrLabel53.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel53.SizeF = New System.Drawing.SizeF(90.00002!, 18.00002!)
        Me.XrLabel53.StylePriority.UseBackColor = False
        Me.XrLabel53.StylePriority.UseBorders = False
        Me.XrLabel53.StylePriority.UseFont = False
        Me.XrLabel53.StylePriority.UseTextAlignment = False
        Me.XrLabel53.Text = "Direct Cost"
        Me.XrLabel53.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPrjMaEstMargin
        '
        Me.lblPrjMaEstMargin.BackColor = System.Drawing.Color.Transparent
        Me.lblPrjMaEstMargin.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblPrjMaEstMargin.CanGrow = False
        Me.lblPrjMaEstMargin.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPrjMaEstMargin.LocationFloat = New DevExpress.Utils.PointFloat(448.999!, 17.9999!)
        Me.lblPrjMaEstMargin.Name = "lblPrjMaEstMargin"
        Me.lblPrjMaEstMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrjMaEstMargin.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.lblPrjMaEstMargin.StylePriority.UseBackColor = False
        Me.lblPrjMaEstMargin.StylePriority.UseBorders = False
        Me.lblPrjMaEstMargin.StylePriority.UseFont = False
        Me.lblPrjMaEstMargin.StylePriority.UseTextAlignment = False
        Me.lblPrjMaEstMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel56
        '
        Me.XrLabel56.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel56.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel56.CanGrow = False
        Me.XrLabel56.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel56.LocationFloat = New DevExpress.Utils.PointFloat(448.999!, 0.0!)
        Me.XrLabel56.Name = "XrLabel56"
        Me.XrLabel56.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel56.SizeF = New System.Drawing.SizeF(59.99997!, 18.00002!)
        Me.XrLabel56.StylePriority.UseBackColor = False
        Me.XrLabel56.StylePriority.UseBorders = False
        Me.XrLabel56.StylePriority.UseFont = False
        Me.XrLabel56.StylePriority.UseTextAlignment = False
        Me.XrLabel56.Text = "Margin"
        Me.XrLabel56.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel58
        '
        Me.XrLabel58.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel58.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel58.CanGrow = False
        Me.XrLabel58.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel58.LocationFloat = New DevExpress.Utils.PointFloat(268.999!, 0.0001766064!)
        Me.XrLabel58.Name = "XrLabel58"
        Me.XrLabel58.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel58.SizeF = New System.Drawing.SizeF(90.0!, 18.00002!)
        Me.XrLabel58.StylePriority.UseBackColor = False
        Me.XrLabel58.StylePriority.UseBorders = False
        Me.XrLabel58.StylePriority.UseFont = False
        Me.XrLabel58.StylePriority.UseTextAlignment = False
        Me.XrLabel58.Text = "In Direct Cost"
        Me.XrLabel58.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPrjMaOhCost
        '
        Me.lblPrjMaOhCost.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblPrjMaOhCost.CanGrow = False
        Me.lblPrjMaOhCost.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPrjMaOhCost.LocationFloat = New DevExpress.Utils.PointFloat(268.999!, 17.99986!)
        Me.lblPrjMaOhCost.Name = "lblPrjMaOhCost"
        Me.lblPrjMaOhCost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrjMaOhCost.SizeF = New System.Drawing.SizeF(90.0!, 18.00003!)
        Me.lblPrjMaOhCost.StylePriority.UseBackColor = False
        Me.lblPrjMaOhCost.StylePriority.UseBorders = False
        Me.lblPrjMaOhCost.StylePriority.UseFont = False
        Me.lblPrjMaOhCost.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:c}"
        Me.lblPrjMaOhCost.Summary = XrSummary3
        Me.lblPrjMaOhCost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel59
        '
        Me.XrLabel59.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel59.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel59.CanGrow = False
        Me.XrLabel59.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel59.LocationFloat = New DevExpress.Utils.PointFloat(358.999!, 0.0!)
        Me.XrLabel59.Name = "XrLabel59"
        Me.XrLabel59.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel59.SizeF = New System.Drawing.SizeF(90.0!, 18.00002!)
        Me.XrLabel59.StylePriority.UseBackColor = False
        Me.XrLabel59.StylePriority.UseBorders = False
        Me.XrLabel59.StylePriority.UseFont = False
        Me.XrLabel59.StylePriority.UseTextAlignment = False
        Me.XrLabel59.Text = "Fee"
        Me.XrLabel59.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPrjMaEstFee
        '
        Me.lblPrjMaEstFee.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblPrjMaEstFee.CanGrow = False
        Me.lblPrjMaEstFee.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPrjMaEstFee.LocationFloat = New DevExpress.Utils.PointFloat(358.999!, 17.99986!)
        Me.lblPrjMaEstFee.Name = "lblPrjMaEstFee"
        Me.lblPrjMaEstFee.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrjMaEstFee.SizeF = New System.Drawing.SizeF(90.0!, 18.00003!)
        Me.lblPrjMaEstFee.StylePriority.UseBackColor = False
        Me.lblPrjMaEstFee.StylePriority.UseBorders = False
        Me.lblPrjMaEstFee.StylePriority.UseFont = False
        Me.lblPrjMaEstFee.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:c}"
        Me.lblPrjMaEstFee.Summary = XrSummary4
        Me.lblPrjMaEstFee.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPrjMaTotCost
        '
        Me.lblPrjMaTotCost.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblPrjMaTotCost.CanGrow = False
        Me.lblPrjMaTotCost.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPrjMaTotCost.LocationFloat = New DevExpress.Utils.PointFloat(88.99903!, 17.99986!)
        Me.lblPrjMaTotCost.Name = "lblPrjMaTotCost"
        Me.lblPrjMaTotCost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrjMaTotCost.SizeF = New System.Drawing.SizeF(90.0!, 18.00002!)
        Me.lblPrjMaTotCost.StylePriority.UseBackColor = False
        Me.lblPrjMaTotCost.StylePriority.UseBorders = False
        Me.lblPrjMaTotCost.StylePriority.UseFont = False
        Me.lblPrjMaTotCost.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:c}"
        Me.lblPrjMaTotCost.Summary = XrSummary5
        Me.lblPrjMaTotCost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel57
        '
        Me.XrLabel57.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel57.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel57.CanGrow = False
        Me.XrLabel57.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel57.LocationFloat = New DevExpress.Utils.PointFloat(88.99903!, 0.0!)
        Me.XrLabel57.Name = "XrLabel57"
        Me.XrLabel57.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel57.SizeF = New System.Drawing.SizeF(89.99999!, 18.00002!)
        Me.XrLabel57.StylePriority.UseBackColor = False
        Me.XrLabel57.StylePriority.UseBorders = False
        Me.XrLabel57.StylePriority.UseFont = False
        Me.XrLabel57.StylePriority.UseTextAlignment = False
        Me.XrLabel57.Text = "Total Cost"
        Me.XrLabel57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPrjDirCostEqp
        '
        Me.lblPrjDirCostEqp.BackColor = System.Drawing.Color.Transparent
        Me.lblPrjDirCostEqp.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblPrjDirCostEqp.CanGrow = False
        Me.lblPrjDirCostEqp.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPrjDirCostEqp.LocationFloat = New DevExpress.Utils.PointFloat(668.9991!, 18.00004!)
        Me.lblPrjDirCostEqp.Name = "lblPrjDirCostEqp"
        Me.lblPrjDirCostEqp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrjDirCostEqp.SizeF = New System.Drawing.SizeF(80.0!, 18.0!)
        Me.lblPrjDirCostEqp.StylePriority.UseBackColor = False
        Me.lblPrjDirCostEqp.StylePriority.UseBorders = False
        Me.lblPrjDirCostEqp.StylePriority.UseFont = False
        Me.lblPrjDirCostEqp.StylePriority.UseTextAlignment = False
        Me.lblPrjDirCostEqp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel51
        '
        Me.XrLabel51.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel51.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel51.CanGrow = False
        Me.XrLabel51.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel51.LocationFloat = New DevExpress.Utils.PointFloat(908.9996!, 0.0002119276!)
        Me.XrLabel51.Name = "XrLabel51"
        Me.XrLabel51.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel51.SizeF = New System.Drawing.SizeF(89.99966!, 18.0!)
        Me.XrLabel51.StylePriority.UseBackColor = False
        Me.XrLabel51.StylePriority.UseBorders = False
        Me.XrLabel51.StylePriority.UseFont = False
        Me.XrLabel51.StylePriority.UseTextAlignment = False
        Me.XrLabel51.Text = "Other"
        Me.XrLabel51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel11
        '
        Me.XrLabel11.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel11.CanGrow = False
        Me.XrLabel11.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(508.9991!, 0.0!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(80.00003!, 18.00002!)
        Me.XrLabel11.StylePriority.UseBackColor = False
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "Labor"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel36
        '
        Me.XrLabel36.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel36.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel36.CanGrow = False
        Me.XrLabel36.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(588.9991!, 0.0!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(80.0!, 18.00002!)
        Me.XrLabel36.StylePriority.UseBackColor = False
        Me.XrLabel36.StylePriority.UseBorders = False
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        Me.XrLabel36.Text = "Man Hours"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel42
        '
        Me.XrLabel42.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel42.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel42.CanGrow = False
        Me.XrLabel42.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(668.9991!, 3.532127E-05!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(78.49854!, 18.00002!)
        Me.XrLabel42.StylePriority.UseBackColor = False
        Me.XrLabel42.StylePriority.UseBorders = False
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.StylePriority.UseTextAlignment = False
        Me.XrLabel42.Text = "Equipment"
        Me.XrLabel42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel46
        '
        Me.XrLabel46.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel46.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel46.CanGrow = False
        Me.XrLabel46.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(747.4977!, 0.0!)
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel46.SizeF = New System.Drawing.SizeF(81.50159!, 18.00002!)
        Me.XrLabel46.StylePriority.UseBackColor = False
        Me.XrLabel46.StylePriority.UseBorders = False
        Me.XrLabel46.StylePriority.UseFont = False
        Me.XrLabel46.StylePriority.UseTextAlignment = False
        Me.XrLabel46.Text = "Materials"
        Me.XrLabel46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPrjMaDirCostLabHr
        '
        Me.lblPrjMaDirCostLabHr.BackColor = System.Drawing.Color.Transparent
        Me.lblPrjMaDirCostLabHr.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblPrjMaDirCostLabHr.CanGrow = False
        Me.lblPrjMaDirCostLabHr.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPrjMaDirCostLabHr.LocationFloat = New DevExpress.Utils.PointFloat(588.9991!, 17.99976!)
        Me.lblPrjMaDirCostLabHr.Name = "lblPrjMaDirCostLabHr"
        Me.lblPrjMaDirCostLabHr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrjMaDirCostLabHr.SizeF = New System.Drawing.SizeF(80.0!, 18.0!)
        Me.lblPrjMaDirCostLabHr.StylePriority.UseBackColor = False
        Me.lblPrjMaDirCostLabHr.StylePriority.UseBorders = False
        Me.lblPrjMaDirCostLabHr.StylePriority.UseFont = False
        Me.lblPrjMaDirCostLabHr.StylePriority.UseTextAlignment = False
        Me.lblPrjMaDirCostLabHr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPrjMaDirCostLab
        '
        Me.lblPrjMaDirCostLab.BackColor = System.Drawing.Color.Transparent
        Me.lblPrjMaDirCostLab.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblPrjMaDirCostLab.CanGrow = False
        Me.lblPrjMaDirCostLab.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPrjMaDirCostLab.LocationFloat = New DevExpress.Utils.PointFloat(508.9991!, 17.99986!)
        Me.lblPrjMaDirCostLab.Name = "lblPrjMaDirCostLab"
        Me.lblPrjMaDirCostLab.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrjMaDirCostLab.SizeF = New System.Drawing.SizeF(80.0!, 18.0!)
        Me.lblPrjMaDirCostLab.StylePriority.UseBackColor = False
        Me.lblPrjMaDirCostLab.StylePriority.UseBorders = False
        Me.lblPrjMaDirCostLab.StylePriority.UseFont = False
        Me.lblPrjMaDirCostLab.StylePriority.UseTextAlignment = False
        Me.lblPrjMaDirCostLab.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPrjDirCostMat
        '
        Me.lblPrjDirCostMat.BackColor = System.Drawing.Color.Transparent
        Me.lblPrjDirCostMat.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblPrjDirCostMat.CanGrow = False
        Me.lblPrjDirCostMat.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPrjDirCostMat.LocationFloat = New DevExpress.Utils.PointFloat(748.9993!, 17.99976!)
        Me.lblPrjDirCostMat.Name = "lblPrjDirCostMat"
        Me.lblPrjDirCostMat.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrjDirCostMat.SizeF = New System.Drawing.SizeF(80.0!, 18.0!)
        Me.lblPrjDirCostMat.StylePriority.UseBackColor = False
        Me.lblPrjDirCostMat.StylePriority.UseBorders = False
        Me.lblPrjDirCostMat.StylePriority.UseFont = False
        Me.lblPrjDirCostMat.StylePriority.UseTextAlignment = False
        Me.lblPrjDirCostMat.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPrjMaDirCostOth
        '
        Me.lblPrjMaDirCostOth.BackColor = System.Drawing.Color.Transparent
        Me.lblPrjMaDirCostOth.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblPrjMaDirCostOth.CanGrow = False
        Me.lblPrjMaDirCostOth.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPrjMaDirCostOth.LocationFloat = New DevExpress.Utils.PointFloat(908.9993!, 18.00022!)
        Me.lblPrjMaDirCostOth.Name = "lblPrjMaDirCostOth"
        Me.lblPrjMaDirCostOth.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrjMaDirCostOth.SizeF = New System.Drawing.SizeF(90.0!, 18.0!)
        Me.lblPrjMaDirCostOth.StylePriority.UseBackColor = False
        Me.lblPrjMaDirCostOth.StylePriority.UseBorders = False
        Me.lblPrjMaDirCostOth.StylePriority.UseFont = False
        Me.lblPrjMaDirCostOth.StylePriority.UseTextAlignment = False
        Me.lblPrjMaDirCostOth.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel54
        '
        Me.XrLabel54.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel54.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel54.CanGrow = False
        Me.XrLabel54.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel54.LocationFloat = New DevExpress.Utils.PointFloat(828.9993!, 0.0!)
        Me.XrLabel54.Name = "XrLabel54"
        Me.XrLabel54.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel54.SizeF = New System.Drawing.SizeF(80.0!, 18.0!)
        Me.XrLabel54.StylePriority.UseBackColor = False
        Me.XrLabel54.StylePriority.UseBorders = False
        Me.XrLabel54.StylePriority.UseFont = False
        Me.XrLabel54.StylePriority.UseTextAlignment = False
        Me.XrLabel54.Text = "Subs"
        Me.XrLabel54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPrjDirCostSub
        '
        Me.lblPrjDirCostSub.BackColor = System.Drawing.Color.Transparent
        Me.lblPrjDirCostSub.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblPrjDirCostSub.CanGrow = False
        Me.lblPrjDirCostSub.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPrjDirCostSub.LocationFloat = New DevExpress.Utils.PointFloat(828.9993!, 17.99976!)
        Me.lblPrjDirCostSub.Name = "lblPrjDirCostSub"
        Me.lblPrjDirCostSub.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrjDirCostSub.SizeF = New System.Drawing.SizeF(80.0!, 18.0!)
        Me.lblPrjDirCostSub.StylePriority.UseBackColor = False
        Me.lblPrjDirCostSub.StylePriority.UseBorders = False
        Me.lblPrjDirCostSub.StylePriority.UseFont = False
        Me.lblPrjDirCostSub.StylePriority.UseTextAlignment = False
        Me.lblPrjDirCostSub.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel55
        '
        Me.XrLabel55.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel55.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel55.CanGrow = False
        Me.XrLabel55.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel55.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel55.SizeF = New System.Drawing.SizeF(89.99999!, 18.00002!)
        Me.XrLabel55.StylePriority.UseBackColor = False
        Me.XrLabel55.StylePriority.UseBorders = False
        Me.XrLabel55.StylePriority.UseFont = False
        Me.XrLabel55.StylePriority.UseTextAlignment = False
        Me.XrLabel55.Text = "Price"
        Me.XrLabel55.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblRptTitlePage
        '
        Me.lblRptTitlePage.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblRptTitlePage.CanGrow = False
        Me.lblRptTitlePage.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblRptTitlePage.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblRptTitlePage.Name = "lblRptTitlePage"
        Me.lblRptTitlePage.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRptTitlePage.SizeF = New System.Drawing.SizeF(1000.0!, 23.14815!)
        Me.lblRptTitlePage.StylePriority.UseBorders = False
        Me.lblRptTitlePage.StylePriority.UseFont = False
        Me.lblRptTitlePage.StylePriority.UseTextAlignment = False
        Me.lblRptTitlePage.Text = "Description"
        Me.lblRptTitlePage.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblRptTitlePage, Me.XrLabel48, Me.XrLabel26, Me.XrLabel29, Me.XrLabel28, Me.XrLabel34, Me.XrLabel27, Me.XrLabel32, Me.XrLabel30, Me.XrLabel14, Me.XrLabel15, Me.lblCostTotal, Me.lblUnitCost, Me.XrLabel16})
        Me.PageHeader.HeightF = 41.14816!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.PrintOn = DevExpress.XtraReports.UI.PrintOnPages.NotWithReportFooter
        '
        'XrLabel32
        '
        Me.XrLabel32.BackColor = System.Drawing.Color.White
        Me.XrLabel32.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel32.CanGrow = False
        Me.XrLabel32.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.14815!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(50.0!, 18.00001!)
        Me.XrLabel32.StylePriority.UseBackColor = False
        Me.XrLabel32.StylePriority.UseBorders = False
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.Text = "No."
        '
        'XrLabel30
        '
        Me.XrLabel30.BackColor = System.Drawing.Color.White
        Me.XrLabel30.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel30.CanGrow = False
        Me.XrLabel30.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(49.99975!, 23.14815!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(100.0!, 18.00001!)
        Me.XrLabel30.StylePriority.UseBackColor = False
        Me.XrLabel30.StylePriority.UseBorders = False
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.Text = "Code"
        '
        'XrLabel14
        '
        Me.XrLabel14.BackColor = System.Drawing.Color.White
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel14.CanGrow = False
        Me.XrLabel14.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(463.1686!, 23.14815!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(34.37512!, 18.00001!)
        Me.XrLabel14.StylePriority.UseBackColor = False
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "UM"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel15
        '
        Me.XrLabel15.BackColor = System.Drawing.Color.White
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel15.CanGrow = False
        Me.XrLabel15.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(383.1687!, 23.14815!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(80.0!, 18.00001!)
        Me.XrLabel15.StylePriority.UseBackColor = False
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Qty"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblCostTotal
        '
        Me.lblCostTotal.BackColor = System.Drawing.Color.White
        Me.lblCostTotal.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblCostTotal.CanGrow = False
        Me.lblCostTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCostTotal.LocationFloat = New DevExpress.Utils.PointFloat(577.5436!, 23.14815!)
        Me.lblCostTotal.Name = "lblCostTotal"
        Me.lblCostTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCostTotal.SizeF = New System.Drawing.SizeF(75.00049!, 18.0!)
        Me.lblCostTotal.StylePriority.UseBackColor = False
        Me.lblCostTotal.StylePriority.UseBorders = False
        Me.lblCostTotal.StylePriority.UseFont = False
        Me.lblCostTotal.StylePriority.UseTextAlignment = False
        Me.lblCostTotal.Text = "Total"
        Me.lblCostTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblUnitCost
        '
        Me.lblUnitCost.BackColor = System.Drawing.Color.White
        Me.lblUnitCost.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblUnitCost.CanGrow = False
        Me.lblUnitCost.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblUnitCost.LocationFloat = New DevExpress.Utils.PointFloat(497.5437!, 23.14815!)
        Me.lblUnitCost.Name = "lblUnitCost"
        Me.lblUnitCost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUnitCost.SizeF = New System.Drawing.SizeF(79.99997!, 18.00001!)
        Me.lblUnitCost.StylePriority.UseBackColor = False
        Me.lblUnitCost.StylePriority.UseBorders = False
        Me.lblUnitCost.StylePriority.UseFont = False
        Me.lblUnitCost.StylePriority.UseTextAlignment = False
        Me.lblUnitCost.Text = "Unit Cost"
        Me.lblUnitCost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel16
        '
        Me.XrLabel16.BackColor = System.Drawing.Color.White
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel16.CanGrow = False
        Me.XrLabel16.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(149.9998!, 23.14815!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(233.1689!, 18.00001!)
        Me.XrLabel16.StylePriority.UseBackColor = False
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.Text = "Description"
        '
        'ftrCostItems
        '
        Me.ftrCostItems.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel75, Me.lblCostAltQty, Me.XrLabel39, Me.XrLabel38, Me.XrLabel37, Me.XrLabel74, Me.XrLabel72, Me.XrLabel71, Me.XrLabel70, Me.XrLabel62, Me.lblFtrCostItesmManHours, Me.XrLabel22, Me.XrLabel73})
        Me.ftrCostItems.HeightF = 24.25003!
        Me.ftrCostItems.Level = 2
        Me.ftrCostItems.Name = "ftrCostItems"
        '
        'XrLabel75
        '
        Me.XrLabel75.BackColor = System.Drawing.Color.White
        Me.XrLabel75.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel75.CanGrow = False
        Me.XrLabel75.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel75.LocationFloat = New DevExpress.Utils.PointFloat(590.0001!, 0.0!)
        Me.XrLabel75.Name = "XrLabel75"
        Me.XrLabel75.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel75.SizeF = New System.Drawing.SizeF(50.0!, 18.0!)
        Me.XrLabel75.StylePriority.UseBackColor = False
        Me.XrLabel75.StylePriority.UseBorders = False
        Me.XrLabel75.StylePriority.UseFont = False
        Me.XrLabel75.StylePriority.UseTextAlignment = False
        Me.XrLabel75.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblCostAltQty
        '
        Me.lblCostAltQty.BackColor = System.Drawing.Color.White
        Me.lblCostAltQty.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblCostAltQty.CanGrow = False
        Me.lblCostAltQty.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCostAltQty.LocationFloat = New DevExpress.Utils.PointFloat(531.5018!, 0.0!)
        Me.lblCostAltQty.Name = "lblCostAltQty"
        Me.lblCostAltQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCostAltQty.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.lblCostAltQty.StylePriority.UseBackColor = False
        Me.lblCostAltQty.StylePriority.UseBorders = False
        Me.lblCostAltQty.StylePriority.UseFont = False
        Me.lblCostAltQty.StylePriority.UseTextAlignment = False
        Me.lblCostAltQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel39
        '
        Me.XrLabel39.BackColor = System.Drawing.Color.White
        Me.XrLabel39.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel39.CanGrow = False
        Me.XrLabel39.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(471.5016!, 0.0!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(61.50119!, 18.0!)
        Me.XrLabel39.StylePriority.UseBackColor = False
        Me.XrLabel39.StylePriority.UseBorders = False
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.StylePriority.UseTextAlignment = False
        Me.XrLabel39.Text = "[CmoPayCostTot!c0]"
        Me.XrLabel39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel38
        '
        Me.XrLabel38.BackColor = System.Drawing.Color.White
        Me.XrLabel38.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel38.CanGrow = False
        Me.XrLabel38.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 0.0!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(81.50159!, 18.0!)
        Me.XrLabel38.StylePriority.UseBackColor = False
        Me.XrLabel38.StylePriority.UseBorders = False
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        Me.XrLabel38.Text = "[CmoPayCostUp!c2]"
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel37
        '
        Me.XrLabel37.BackColor = System.Drawing.Color.White
        Me.XrLabel37.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel37.CanGrow = False
        Me.XrLabel37.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(340.0!, 0.0!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(50.0!, 18.0!)
        Me.XrLabel37.StylePriority.UseBackColor = False
        Me.XrLabel37.StylePriority.UseBorders = False
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        Me.XrLabel37.Text = "[CmoPayUm]"
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel74
        '
        Me.XrLabel74.BackColor = System.Drawing.Color.White
        Me.XrLabel74.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel74.CanGrow = False
        Me.XrLabel74.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel74.LocationFloat = New DevExpress.Utils.PointFloat(1.042366!, 0.0!)
        Me.XrLabel74.Name = "XrLabel74"
        Me.XrLabel74.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel74.SizeF = New System.Drawing.SizeF(280.0!, 18.0!)
        Me.XrLabel74.StylePriority.UseBackColor = False
        Me.XrLabel74.StylePriority.UseBorders = False
        Me.XrLabel74.StylePriority.UseFont = False
        Me.XrLabel74.Text = "[CmoPayDe]"
        '
        'XrLabel72
        '
        Me.XrLabel72.BackColor = System.Drawing.Color.White
        Me.XrLabel72.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel72.CanGrow = False
        Me.XrLabel72.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel72.LocationFloat = New DevExpress.Utils.PointFloat(880.0001!, 0.0!)
        Me.XrLabel72.Name = "XrLabel72"
        Me.XrLabel72.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel72.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.XrLabel72.StylePriority.UseBackColor = False
        Me.XrLabel72.StylePriority.UseBorders = False
        Me.XrLabel72.StylePriority.UseFont = False
        Me.XrLabel72.StylePriority.UseTextAlignment = False
        Me.XrLabel72.Text = "[CmoPayCostSub!c0]"
        Me.XrLabel72.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel71
        '
        Me.XrLabel71.BackColor = System.Drawing.Color.White
        Me.XrLabel71.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel71.CanGrow = False
        Me.XrLabel71.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel71.LocationFloat = New DevExpress.Utils.PointFloat(760.0001!, 0.0!)
        Me.XrLabel71.Name = "XrLabel71"
        Me.XrLabel71.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel71.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.XrLabel71.StylePriority.UseBackColor = False
        Me.XrLabel71.StylePriority.UseBorders = False
        Me.XrLabel71.StylePriority.UseFont = False
        Me.XrLabel71.StylePriority.UseTextAlignment = False
        Me.XrLabel71.Text = "[CmoPayCostEqp!c0]"
        Me.XrLabel71.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel70
        '
        Me.XrLabel70.BackColor = System.Drawing.Color.White
        Me.XrLabel70.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel70.CanGrow = False
        Me.XrLabel70.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel70.LocationFloat = New DevExpress.Utils.PointFloat(819.9999!, 0.0!)
        Me.XrLabel70.Name = "XrLabel70"
        Me.XrLabel70.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel70.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.XrLabel70.StylePriority.UseBackColor = False
        Me.XrLabel70.StylePriority.UseBorders = False
        Me.XrLabel70.StylePriority.UseFont = False
        Me.XrLabel70.StylePriority.UseTextAlignment = False
        Me.XrLabel70.Text = "[CmoPayCostMat!c0]"
        Me.XrLabel70.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel62
        '
        Me.XrLabel62.BackColor = System.Drawing.Color.White
        Me.XrLabel62.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel62.CanGrow = False
        Me.XrLabel62.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel62.LocationFloat = New DevExpress.Utils.PointFloat(699.9999!, 0.0!)
        Me.XrLabel62.Name = "XrLabel62"
        Me.XrLabel62.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel62.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.XrLabel62.StylePriority.UseBackColor = False
        Me.XrLabel62.StylePriority.UseBorders = False
        Me.XrLabel62.StylePriority.UseFont = False
        Me.XrLabel62.StylePriority.UseTextAlignment = False
        Me.XrLabel62.Text = "[CmoPayCostLab!c0]"
        Me.XrLabel62.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblFtrCostItesmManHours
        '
        Me.lblFtrCostItesmManHours.BackColor = System.Drawing.Color.White
        Me.lblFtrCostItesmManHours.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblFtrCostItesmManHours.CanGrow = False
        Me.lblFtrCostItesmManHours.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblFtrCostItesmManHours.LocationFloat = New DevExpress.Utils.PointFloat(640.0001!, 0.0!)
        Me.lblFtrCostItesmManHours.Name = "lblFtrCostItesmManHours"
        Me.lblFtrCostItesmManHours.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFtrCostItesmManHours.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.lblFtrCostItesmManHours.StylePriority.UseBackColor = False
        Me.lblFtrCostItesmManHours.StylePriority.UseBorders = False
        Me.lblFtrCostItesmManHours.StylePriority.UseFont = False
        Me.lblFtrCostItesmManHours.StylePriority.UseTextAlignment = False
        Me.lblFtrCostItesmManHours.Text = "[CmoPayCostLabHr!n0]"
        Me.lblFtrCostItesmManHours.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel22
        '
        Me.XrLabel22.BackColor = System.Drawing.Color.White
        Me.XrLabel22.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel22.CanGrow = False
        Me.XrLabel22.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(280.0!, 0.0!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.XrLabel22.StylePriority.UseBackColor = False
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "[CmoPayQt!n0]"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel73
        '
        Me.XrLabel73.BackColor = System.Drawing.Color.White
        Me.XrLabel73.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel73.CanGrow = False
        Me.XrLabel73.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel73.LocationFloat = New DevExpress.Utils.PointFloat(939.9999!, 0.0!)
        Me.XrLabel73.Name = "XrLabel73"
        Me.XrLabel73.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel73.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.XrLabel73.StylePriority.UseBackColor = False
        Me.XrLabel73.StylePriority.UseBorders = False
        Me.XrLabel73.StylePriority.UseFont = False
        Me.XrLabel73.StylePriority.UseTextAlignment = False
        Me.XrLabel73.Text = "[CmoPayCostOth!c0]"
        Me.XrLabel73.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.costMatSum, Me.XrLabel49, Me.XrLabel50, Me.costSubsSum, Me.XrLabel44, Me.costLabSum, Me.costEqpSum})
        Me.ReportFooter.Expanded = False
        Me.ReportFooter.HeightF = 18.0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Visible = False
        '
        'costMatSum
        '
        Me.costMatSum.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.costMatSum.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 0.0!)
        Me.costMatSum.Name = "costMatSum"
        Me.costMatSum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.costMatSum.SizeF = New System.Drawing.SizeF(75.0!, 18.0!)
        Me.costMatSum.StylePriority.UseFont = False
        Me.costMatSum.StylePriority.UseTextAlignment = False
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.costMatSum.Summary = XrSummary6
        Me.costMatSum.Text = "[CmoCosResMat!c0]"
        Me.costMatSum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel49
        '
        Me.XrLabel49.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(450.0!, 0.0!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(75.0!, 18.0!)
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.StylePriority.UseTextAlignment = False
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel49.Summary = XrSummary7
        Me.XrLabel49.Text = "[CmoCosResLabHr!n0]"
        Me.XrLabel49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel50
        '
        Me.XrLabel50.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel50.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel50.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel50.SizeF = New System.Drawing.SizeF(75.0!, 18.0!)
        Me.XrLabel50.StylePriority.UseFont = False
        Me.XrLabel50.StylePriority.UseTextAlignment = False
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel50.Summary = XrSummary8
        Me.XrLabel50.Text = "[CmoCosMaHr!n2]"
        Me.XrLabel50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'costSubsSum
        '
        Me.costSubsSum.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.costSubsSum.LocationFloat = New DevExpress.Utils.PointFloat(675.0!, 0.0!)
        Me.costSubsSum.Name = "costSubsSum"
        Me.costSubsSum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.costSubsSum.SizeF = New System.Drawing.SizeF(75.0!, 18.0!)
        Me.costSubsSum.StylePriority.UseFont = False
        Me.costSubsSum.StylePriority.UseTextAlignment = False
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.costSubsSum.Summary = XrSummary9
        Me.costSubsSum.Text = "[CmoCosResSub!c0]"
        Me.costSubsSum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel44
        '
        Me.XrLabel44.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(225.0!, 0.0!)
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel44.SizeF = New System.Drawing.SizeF(75.0!, 18.0!)
        Me.XrLabel44.StylePriority.UseFont = False
        Me.XrLabel44.StylePriority.UseTextAlignment = False
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel44.Summary = XrSummary10
        Me.XrLabel44.Text = "[CmoCosQtyMH!n2]"
        Me.XrLabel44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'costLabSum
        '
        Me.costLabSum.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.costLabSum.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 0.0!)
        Me.costLabSum.Name = "costLabSum"
        Me.costLabSum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.costLabSum.SizeF = New System.Drawing.SizeF(75.0!, 18.0!)
        Me.costLabSum.StylePriority.UseFont = False
        Me.costLabSum.StylePriority.UseTextAlignment = False
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.costLabSum.Summary = XrSummary11
        Me.costLabSum.Text = "[CmoCosResLab!c0]"
        Me.costLabSum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'costEqpSum
        '
        Me.costEqpSum.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.costEqpSum.LocationFloat = New DevExpress.Utils.PointFloat(525.0001!, 0.0!)
        Me.costEqpSum.Name = "costEqpSum"
        Me.costEqpSum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.costEqpSum.SizeF = New System.Drawing.SizeF(75.0!, 18.0!)
        Me.costEqpSum.StylePriority.UseFont = False
        Me.costEqpSum.StylePriority.UseTextAlignment = False
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.costEqpSum.Summary = XrSummary12
        Me.costEqpSum.Text = "[CmoCosResEqp!c0]"
        Me.costEqpSum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFtrUser, Me.lblFtrRptTitle, Me.XrPageInfo1, Me.XrLabel60, Me.XrLabel61, Me.pbxLogo, Me.XrPageInfo2})
        Me.PageFooter.HeightF = 43.95838!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblFtrUser
        '
        Me.lblFtrUser.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblFtrUser.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblFtrUser.LocationFloat = New DevExpress.Utils.PointFloat(760.0002!, 28.95838!)
        Me.lblFtrUser.Name = "lblFtrUser"
        Me.lblFtrUser.NavigateUrl = "www.prirolio-reports.example"
        Me.lblFtrUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFtrUser.SizeF = New System.Drawing.SizeF(238.9988!, 15.0!)
        Me.lblFtrUser.StylePriority.UseBorders = False
        Me.lblFtrUser.StylePriority.UseFont = False
        Me.lblFtrUser.StylePriority.UseTextAlignment = False
        Me.lblFtrUser.Text = "Run by:"
        Me.lblFtrUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblFtrRptTitle
        '
        Me.lblFtrRptTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblFtrRptTitle.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblFtrRptTitle.LocationFloat = New DevExpress.Utils.PointFloat(34.50031!, 0.0!)
        Me.lblFtrRptTitle.Name = "lblFtrRptTitle"
        Me.lblFtrRptTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFtrRptTitle.SizeF = New System.Drawing.SizeF(650.4996!, 15.0!)
        Me.lblFtrRptTitle.StylePriority.UseBorders = False
        Me.lblFtrRptTitle.StylePriority.UseFont = False
        Me.lblFtrRptTitle.StylePriority.UseTextAlignment = False
        Me.lblFtrRptTitle.Text = "lblFtrRptTitle"
        Me.lblFtrRptTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPageInfo1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(950.4191!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(48.58!, 15.0!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel60
        '
        Me.XrLabel60.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel60.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel60.LocationFloat = New DevExpress.Utils.PointFloat(912.0789!, 0.0!)
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel60.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel60.SizeF = New System.Drawing.SizeF(37.5!, 15.0!)
        Me.XrLabel60.StylePriority.UseBorders = False
        Me.XrLabel60.StylePriority.UseFont = False
        Me.XrLabel60.StylePriority.UseTextAlignment = False
        Me.XrLabel60.Text = "Page"
        Me.XrLabel60.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel61
        '
        Me.XrLabel61.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel61.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel61.LocationFloat = New DevExpress.Utils.PointFloat(34.50031!, 15.00003!)
        Me.XrLabel61.Name = "XrLabel61"
        Me.XrLabel61.NavigateUrl = "www.prirolio-reports.example"
        Me.XrLabel61.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel61.SizeF = New System.Drawing.SizeF(316.0001!, 15.0!)
        Me.XrLabel61.StylePriority.UseBorders = False
        Me.XrLabel61.StylePriority.UseFont = False
        Me.XrLabel61.StylePriority.UseTextAlignment = False
        Me.XrLabel61.Text = "Created by ALVARIA's PriroLio"
        Me.XrLabel61.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'pbxLogo
        '
        Me.pbxLogo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.pbxLogo.ImageSource = New DevExpress.XtraPrinting.Drawing.ImageSource("img", resources.GetString("pbxLogo.ImageSource"))
        Me.pbxLogo.LocationFloat = New DevExpress.Utils.PointFloat(0.5002737!, 0.0!)
        Me.pbxLogo.Name = "pbxLogo"
        Me.pbxLogo.NavigateUrl = "www.prirolio-reports.example"
        Me.pbxLogo.SizeF = New System.Drawing.SizeF(34.0!, 30.0!)
        Me.pbxLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.pbxLogo.StylePriority.UseBorders = False
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPageInfo2.LocationFloat = New DevExpress.Utils.PointFloat(760.0002!, 14.91667!)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo2.SizeF = New System.Drawing.SizeF(239.9998!, 15.08333!)
        Me.XrPageInfo2.StylePriority.UseBorders = False
        Me.XrPageInfo2.StylePriority.UseTextAlignment = False
        Me.XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrPageInfo2.TextFormatString = "Created:  {0:M/d/yy h:mm:ss tt}"
        '
        'hdrResources
        '
        Me.hdrResources.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblResourceDesc})
        Me.hdrResources.DrillDownControl = Me.lblCostMaCodeDesc
        Me.hdrResources.DrillDownExpanded = False
        Me.hdrResources.HeightF = 18.0!
        Me.hdrResources.Name = "hdrResources"
        '
        'ftrResources
        '
        Me.ftrResources.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.ftrResources.HeightF = 5.787037!
        Me.ftrResources.Name = "ftrResources"
        Me.ftrResources.StylePriority.UseFont = False
        '
        'rptPayCosRes
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.dtlResources, Me.TopMargin, Me.BottomMargin, Me.hdrCostItems, Me.hdrPayItems, Me.ReportHeader, Me.PageHeader, Me.ftrCostItems, Me.ReportFooter, Me.PageFooter, Me.hdrResources, Me.ftrResources})
        Me.Landscape = True
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 25.0!, 24.08333!)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Version = "22.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


End Class
