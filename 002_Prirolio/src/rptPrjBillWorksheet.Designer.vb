<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPrjBillWorksheet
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
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary18 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.hdrType = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblPayType = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCmoPayTypeTot = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCmoPayTypePrev = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCmoPayTyTotCur = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCmoPayTyTotBilled = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCmoPayTyRem = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCorMaTypeTot = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCorMaTyTotCur = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCorMaTyTotBilled = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCorMaTyRem = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCmoPayTypeRet = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrAWO = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblAWO = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCmoPayAWOPrev = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCmoPayAWORet = New DevExpress.XtraReports.UI.XRLabel()
        Me.grpSortPhase = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.hdrPhase = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblPhase = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblDtl0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDtl6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ftrPhase = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblPhaseTotCap = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhaseTypeTot = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCmoPayPhasePrev = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhaseTyTotCur = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhaseTyTotBilled = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhaseTyRem = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCmoPayPhaseRet = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lblPayType.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayTyDe]")})
        Me.lblPayType.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPayType.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblPayType.Name = "lblPayType"
        Me.lblPayType.SizeF = New System.Drawing.SizeF(310.0!, 16.0!)
        Me.lblPayType.StylePriority.UseFont = False
        Me.lblCmoPayTypeTot.LocationFloat = New DevExpress.Utils.PointFloat(310.0!, 0.0!)
        Me.lblCmoPayTypeTot.Name = "lblCmoPayTypeTot"
        Me.lblCmoPayTypeTot.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblCmoPayTypeTot.Summary = XrSummary1
        Me.lblCmoPayTypeTot.TextFormatString = "{0:c0}"
        Me.lblCmoPayTypeTot.StylePriority.UseTextAlignment = False
        Me.lblCmoPayTypeTot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCmoPayTypePrev.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 0.0!)
        Me.lblCmoPayTypePrev.Name = "lblCmoPayTypePrev"
        Me.lblCmoPayTypePrev.SizeF = New System.Drawing.SizeF(80.0!, 16.0!)
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblCmoPayTypePrev.Summary = XrSummary2
        Me.lblCmoPayTypePrev.TextFormatString = "{0:c0}"
        Me.lblCmoPayTypePrev.StylePriority.UseTextAlignment = False
        Me.lblCmoPayTypePrev.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCmoPayTyTotCur.LocationFloat = New DevExpress.Utils.PointFloat(480.0!, 0.0!)
        Me.lblCmoPayTyTotCur.Name = "lblCmoPayTyTotCur"
        Me.lblCmoPayTyTotCur.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblCmoPayTyTotCur.Summary = XrSummary3
        Me.lblCmoPayTyTotCur.TextFormatString = "{0:c0}"
        Me.lblCmoPayTyTotCur.StylePriority.UseTextAlignment = False
        Me.lblCmoPayTyTotCur.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCmoPayTyTotBilled.LocationFloat = New DevExpress.Utils.PointFloat(570.0!, 0.0!)
        Me.lblCmoPayTyTotBilled.Name = "lblCmoPayTyTotBilled"
        Me.lblCmoPayTyTotBilled.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblCmoPayTyTotBilled.Summary = XrSummary4
        Me.lblCmoPayTyTotBilled.TextFormatString = "{0:c0}"
        Me.lblCmoPayTyTotBilled.StylePriority.UseTextAlignment = False
        Me.lblCmoPayTyTotBilled.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCmoPayTyRem.LocationFloat = New DevExpress.Utils.PointFloat(660.0!, 0.0!)
        Me.lblCmoPayTyRem.Name = "lblCmoPayTyRem"
        Me.lblCmoPayTyRem.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblCmoPayTyRem.Summary = XrSummary5
        Me.lblCmoPayTyRem.TextFormatString = "{0:c0}"
        Me.lblCmoPayTyRem.StylePriority.UseTextAlignment = False
        Me.lblCmoPayTyRem.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCorMaTypeTot.LocationFloat = New DevExpress.Utils.PointFloat(310.0!, 18.0!)
        Me.lblCorMaTypeTot.Name = "lblCorMaTypeTot"
        Me.lblCorMaTypeTot.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblCorMaTypeTot.Summary = XrSummary6
        Me.lblCorMaTypeTot.TextFormatString = "{0:c0}"
        Me.lblCorMaTypeTot.StylePriority.UseTextAlignment = False
        Me.lblCorMaTypeTot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCorMaTyTotCur.LocationFloat = New DevExpress.Utils.PointFloat(480.0!, 18.0!)
        Me.lblCorMaTyTotCur.Name = "lblCorMaTyTotCur"
        Me.lblCorMaTyTotCur.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblCorMaTyTotCur.Summary = XrSummary7
        Me.lblCorMaTyTotCur.TextFormatString = "{0:c0}"
        Me.lblCorMaTyTotCur.StylePriority.UseTextAlignment = False
        Me.lblCorMaTyTotCur.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCorMaTyTotBilled.LocationFloat = New DevExpress.Utils.PointFloat(570.0!, 18.0!)
        Me.lblCorMaTyTotBilled.Name = "lblCorMaTyTotBilled"
        Me.lblCorMaTyTotBilled.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblCorMaTyTotBilled.Summary = XrSummary8
        Me.lblCorMaTyTotBilled.TextFormatString = "{0:c0}"
        Me.lblCorMaTyTotBilled.StylePriority.UseTextAlignment = False
        Me.lblCorMaTyTotBilled.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCorMaTyRem.LocationFloat = New DevExpress.Utils.PointFloat(660.0!, 18.0!)
        Me.lblCorMaTyRem.Name = "lblCorMaTyRem"
        Me.lblCorMaTyRem.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblCorMaTyRem.Summary = XrSummary9
        Me.lblCorMaTyRem.TextFormatString = "{0:c0}"
        Me.lblCorMaTyRem.StylePriority.UseTextAlignment = False
        Me.lblCorMaTyRem.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCmoPayTypeRet.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 18.0!)
        Me.lblCmoPayTypeRet.Name = "lblCmoPayTypeRet"
        Me.lblCmoPayTypeRet.SizeF = New System.Drawing.SizeF(80.0!, 16.0!)
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblCmoPayTypeRet.Summary = XrSummary10
        Me.lblCmoPayTypeRet.TextFormatString = "{0:c0}"
        Me.lblCmoPayTypeRet.StylePriority.UseTextAlignment = False
        Me.lblCmoPayTypeRet.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblAWO.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CorMaNu]")})
        Me.lblAWO.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblAWO.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblAWO.Name = "lblAWO"
        Me.lblAWO.SizeF = New System.Drawing.SizeF(310.0!, 16.0!)
        Me.lblAWO.StylePriority.UseFont = False
        Me.lblCmoPayAWOPrev.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 0.0!)
        Me.lblCmoPayAWOPrev.Name = "lblCmoPayAWOPrev"
        Me.lblCmoPayAWOPrev.SizeF = New System.Drawing.SizeF(80.0!, 16.0!)
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblCmoPayAWOPrev.Summary = XrSummary11
        Me.lblCmoPayAWOPrev.TextFormatString = "{0:c0}"
        Me.lblCmoPayAWOPrev.StylePriority.UseTextAlignment = False
        Me.lblCmoPayAWOPrev.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCmoPayAWORet.LocationFloat = New DevExpress.Utils.PointFloat(480.0!, 0.0!)
        Me.lblCmoPayAWORet.Name = "lblCmoPayAWORet"
        Me.lblCmoPayAWORet.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblCmoPayAWORet.Summary = XrSummary12
        Me.lblCmoPayAWORet.TextFormatString = "{0:c0}"
        Me.lblCmoPayAWORet.StylePriority.UseTextAlignment = False
        Me.lblCmoPayAWORet.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblPhase.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PrjPhDe]")})
        Me.lblPhase.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPhase.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblPhase.Name = "lblPhase"
        Me.lblPhase.SizeF = New System.Drawing.SizeF(750.0!, 16.0!)
        Me.lblPhase.StylePriority.UseFont = False
        Me.lblDtl0.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayNo]")})
        Me.lblDtl0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblDtl0.Name = "lblDtl0"
        Me.lblDtl0.SizeF = New System.Drawing.SizeF(60.0!, 16.0!)
        Me.lblDtl1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayDe]")})
        Me.lblDtl1.LocationFloat = New DevExpress.Utils.PointFloat(60.0!, 0.0!)
        Me.lblDtl1.Name = "lblDtl1"
        Me.lblDtl1.SizeF = New System.Drawing.SizeF(250.0!, 16.0!)
        Me.lblDtl2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayTot]")})
        Me.lblDtl2.LocationFloat = New DevExpress.Utils.PointFloat(310.0!, 0.0!)
        Me.lblDtl2.Name = "lblDtl2"
        Me.lblDtl2.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblDtl2.TextFormatString = "{0:c0}"
        Me.lblDtl2.StylePriority.UseTextAlignment = False
        Me.lblDtl2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayPrevBilled]")})
        Me.lblDtl3.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 0.0!)
        Me.lblDtl3.Name = "lblDtl3"
        Me.lblDtl3.SizeF = New System.Drawing.SizeF(80.0!, 16.0!)
        Me.lblDtl3.TextFormatString = "{0:c0}"
        Me.lblDtl3.StylePriority.UseTextAlignment = False
        Me.lblDtl3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayTotCur]")})
        Me.lblDtl4.LocationFloat = New DevExpress.Utils.PointFloat(480.0!, 0.0!)
        Me.lblDtl4.Name = "lblDtl4"
        Me.lblDtl4.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblDtl4.TextFormatString = "{0:c0}"
        Me.lblDtl4.StylePriority.UseTextAlignment = False
        Me.lblDtl4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayTotBilled]")})
        Me.lblDtl5.LocationFloat = New DevExpress.Utils.PointFloat(570.0!, 0.0!)
        Me.lblDtl5.Name = "lblDtl5"
        Me.lblDtl5.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblDtl5.TextFormatString = "{0:c0}"
        Me.lblDtl5.StylePriority.UseTextAlignment = False
        Me.lblDtl5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblDtl6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CmoPayTotRem]")})
        Me.lblDtl6.LocationFloat = New DevExpress.Utils.PointFloat(660.0!, 0.0!)
        Me.lblDtl6.Name = "lblDtl6"
        Me.lblDtl6.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.lblDtl6.TextFormatString = "{0:c0}"
        Me.lblDtl6.StylePriority.UseTextAlignment = False
        Me.lblDtl6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblPhaseTotCap.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPhaseTotCap.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblPhaseTotCap.Name = "lblPhaseTotCap"
        Me.lblPhaseTotCap.SizeF = New System.Drawing.SizeF(310.0!, 16.0!)
        Me.lblPhaseTotCap.StylePriority.UseFont = False
        Me.lblPhaseTotCap.Text = "Phase Total"
        Me.lblPhaseTypeTot.LocationFloat = New DevExpress.Utils.PointFloat(310.0!, 0.0!)
        Me.lblPhaseTypeTot.Name = "lblPhaseTypeTot"
        Me.lblPhaseTypeTot.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblPhaseTypeTot.Summary = XrSummary13
        Me.lblPhaseTypeTot.TextFormatString = "{0:c0}"
        Me.lblPhaseTypeTot.StylePriority.UseTextAlignment = False
        Me.lblPhaseTypeTot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCmoPayPhasePrev.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 0.0!)
        Me.lblCmoPayPhasePrev.Name = "lblCmoPayPhasePrev"
        Me.lblCmoPayPhasePrev.SizeF = New System.Drawing.SizeF(80.0!, 16.0!)
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblCmoPayPhasePrev.Summary = XrSummary14
        Me.lblCmoPayPhasePrev.TextFormatString = "{0:c0}"
        Me.lblCmoPayPhasePrev.StylePriority.UseTextAlignment = False
        Me.lblCmoPayPhasePrev.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblPhaseTyTotCur.LocationFloat = New DevExpress.Utils.PointFloat(480.0!, 0.0!)
        Me.lblPhaseTyTotCur.Name = "lblPhaseTyTotCur"
        Me.lblPhaseTyTotCur.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblPhaseTyTotCur.Summary = XrSummary15
        Me.lblPhaseTyTotCur.TextFormatString = "{0:c0}"
        Me.lblPhaseTyTotCur.StylePriority.UseTextAlignment = False
        Me.lblPhaseTyTotCur.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblPhaseTyTotBilled.LocationFloat = New DevExpress.Utils.PointFloat(570.0!, 0.0!)
        Me.lblPhaseTyTotBilled.Name = "lblPhaseTyTotBilled"
        Me.lblPhaseTyTotBilled.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblPhaseTyTotBilled.Summary = XrSummary16
        Me.lblPhaseTyTotBilled.TextFormatString = "{0:c0}"
        Me.lblPhaseTyTotBilled.StylePriority.UseTextAlignment = False
        Me.lblPhaseTyTotBilled.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblPhaseTyRem.LocationFloat = New DevExpress.Utils.PointFloat(660.0!, 0.0!)
        Me.lblPhaseTyRem.Name = "lblPhaseTyRem"
        Me.lblPhaseTyRem.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblPhaseTyRem.Summary = XrSummary17
        Me.lblPhaseTyRem.TextFormatString = "{0:c0}"
        Me.lblPhaseTyRem.StylePriority.UseTextAlignment = False
        Me.lblPhaseTyRem.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblCmoPayPhaseRet.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 18.0!)
        Me.lblCmoPayPhaseRet.Name = "lblCmoPayPhaseRet"
        Me.lblCmoPayPhaseRet.SizeF = New System.Drawing.SizeF(80.0!, 16.0!)
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblCmoPayPhaseRet.Summary = XrSummary18
        Me.lblCmoPayPhaseRet.TextFormatString = "{0:c0}"
        Me.lblCmoPayPhaseRet.StylePriority.UseTextAlignment = False
        Me.lblCmoPayPhaseRet.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        'hdrType
        '
        Me.hdrType.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPayType, Me.lblCmoPayTypeTot, Me.lblCmoPayTypePrev, Me.lblCmoPayTyTotCur, Me.lblCmoPayTyTotBilled, Me.lblCmoPayTyRem, Me.lblCorMaTypeTot, Me.lblCorMaTyTotCur, Me.lblCorMaTyTotBilled, Me.lblCorMaTyRem, Me.lblCmoPayTypeRet})
        Me.hdrType.Level = 3
        Me.hdrType.HeightF = 36.0!
        Me.hdrType.Name = "hdrType"
        '
        'hdrAWO
        '
        Me.hdrAWO.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblAWO, Me.lblCmoPayAWOPrev, Me.lblCmoPayAWORet})
        Me.hdrAWO.Level = 2
        Me.hdrAWO.HeightF = 18.0!
        Me.hdrAWO.Name = "hdrAWO"
        '
        'grpSortPhase
        '
        Me.grpSortPhase.Level = 1
        Me.grpSortPhase.HeightF = 0.0!
        Me.grpSortPhase.Name = "grpSortPhase"
        '
        'hdrPhase
        '
        Me.hdrPhase.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPhase})
        Me.hdrPhase.Level = 0
        Me.hdrPhase.HeightF = 18.0!
        Me.hdrPhase.Name = "hdrPhase"
        Me.hdrPhase.Visible = False
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDtl0, Me.lblDtl1, Me.lblDtl2, Me.lblDtl3, Me.lblDtl4, Me.lblDtl5, Me.lblDtl6})
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        '
        'ftrPhase
        '
        Me.ftrPhase.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPhaseTotCap, Me.lblPhaseTypeTot, Me.lblCmoPayPhasePrev, Me.lblPhaseTyTotCur, Me.lblPhaseTyTotBilled, Me.lblPhaseTyRem, Me.lblCmoPayPhaseRet})
        Me.ftrPhase.HeightF = 36.0!
        Me.ftrPhase.Name = "ftrPhase"
        Me.ftrPhase.Visible = False
        '
        'rptPrjBillWorksheet
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.hdrType, Me.hdrAWO, Me.grpSortPhase, Me.hdrPhase, Me.Detail, Me.ftrPhase})
        Me.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!)
        Me.Margins = New DevExpress.Drawing.DXMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Version = "23.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents hdrType As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblPayType As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCmoPayTypeTot As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCmoPayTypePrev As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCmoPayTyTotCur As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCmoPayTyTotBilled As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCmoPayTyRem As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCorMaTypeTot As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCorMaTyTotCur As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCorMaTyTotBilled As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCorMaTyRem As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCmoPayTypeRet As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents hdrAWO As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblAWO As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCmoPayAWOPrev As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCmoPayAWORet As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents grpSortPhase As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents hdrPhase As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblPhase As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblDtl0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDtl6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ftrPhase As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents lblPhaseTotCap As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhaseTypeTot As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCmoPayPhasePrev As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhaseTyTotCur As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhaseTyTotBilled As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhaseTyRem As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCmoPayPhaseRet As DevExpress.XtraReports.UI.XRLabel
End Class
