<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPrjPhBudget
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblQty = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUnitCost = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMHQty = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMH = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblPhCostEqp = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhCostOth = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhCostLab = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhCostSub = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhCostMat = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhCostTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhaseCode = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjInfo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHdr = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.rptCydeTroHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblMHTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhTotLab = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhTotOth = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhTotEqp = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhTotTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhTotMat = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhTotSub = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblQty, Me.lblUnitCost, Me.lblMHQty, Me.lblMH, Me.XrLine2, Me.lblPhCostEqp, Me.lblPhCostOth, Me.lblPhCostLab, Me.lblPhCostSub, Me.lblPhCostMat, Me.lblPhCostTotal, Me.lblPhDesc, Me.lblPhaseCode})
        Me.Detail.HeightF = 17.08333!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0.0!, 0.0!, 0.0!, 0.0!, 100.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("CmoCosAccCode", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblQty
        '
        Me.lblQty.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblQty.LocationFloat = New DevExpress.Utils.PointFloat(269.9999!, 0.0!)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblQty.SizeF = New System.Drawing.SizeF(65.0!, 15.0!)
        Me.lblQty.StylePriority.UseFont = False
        Me.lblQty.StylePriority.UseTextAlignment = False
        Me.lblQty.Text = "Qty"
        Me.lblQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblUnitCost
        '
        Me.lblUnitCost.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblUnitCost.LocationFloat = New DevExpress.Utils.PointFloat(335.0!, 0.0!)
        Me.lblUnitCost.Name = "lblUnitCost"
        Me.lblUnitCost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblUnitCost.SizeF = New System.Drawing.SizeF(85.0!, 15.0!)
        Me.lblUnitCost.StylePriority.UseFont = False
        Me.lblUnitCost.StylePriority.UseTextAlignment = False
        Me.lblUnitCost.Text = "Unit Cost"
        Me.lblUnitCost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblMHQty
        '
        Me.lblMHQty.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblMHQty.LocationFloat = New DevExpress.Utils.PointFloat(564.9999!, 0.0!)
        Me.lblMHQty.Name = "lblMHQty"
        Me.lblMHQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblMHQty.SizeF = New System.Drawing.SizeF(60.0!, 15.0!)
        Me.lblMHQty.StylePriority.UseFont = False
        Me.lblMHQty.StylePriority.UseTextAlignment = False
        Me.lblMHQty.Text = "MH/Qty"
        Me.lblMHQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblMH
        '
        Me.lblMH.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblMH.LocationFloat = New DevExpress.Utils.PointFloat(504.9999!, 0.0!)
        Me.lblMH.Name = "lblMH"
        Me.lblMH.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblMH.SizeF = New System.Drawing.SizeF(60.0!, 15.0!)
        Me.lblMH.StylePriority.UseFont = False
        Me.lblMH.StylePriority.UseTextAlignment = False
        Me.lblMH.Text = "lblMH"
        Me.lblMH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 14.99999!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(999.9999!, 2.083333!)
        '
        'lblPhCostEqp
        '
        Me.lblPhCostEqp.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPhCostEqp.LocationFloat = New DevExpress.Utils.PointFloat(700.0!, 0.0!)
        Me.lblPhCostEqp.Name = "lblPhCostEqp"
        Me.lblPhCostEqp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblPhCostEqp.SizeF = New System.Drawing.SizeF(75.0!, 15.0!)
        Me.lblPhCostEqp.StylePriority.UseFont = False
        Me.lblPhCostEqp.StylePriority.UseTextAlignment = False
        Me.lblPhCostEqp.Text = "lblPhaseCode"
        Me.lblPhCostEqp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPhCostOth
        '
        Me.lblPhCostOth.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPhCostOth.LocationFloat = New DevExpress.Utils.PointFloat(925.0!, 0.0!)
        Me.lblPhCostOth.Name = "lblPhCostOth"
        Me.lblPhCostOth.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblPhCostOth.SizeF = New System.Drawing.SizeF(75.0!, 15.0!)
        Me.lblPhCostOth.StylePriority.UseFont = False
        Me.lblPhCostOth.StylePriority.UseTextAlignment = False
        Me.lblPhCostOth.Text = "lblPhaseCode"
        Me.lblPhCostOth.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPhCostLab
        '
        Me.lblPhCostLab.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPhCostLab.LocationFloat = New DevExpress.Utils.PointFloat(625.0!, 0.0!)
        Me.lblPhCostLab.Name = "lblPhCostLab"
        Me.lblPhCostLab.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblPhCostLab.SizeF = New System.Drawing.SizeF(75.0!, 15.0!)
        Me.lblPhCostLab.StylePriority.UseFont = False
        Me.lblPhCostLab.StylePriority.UseTextAlignment = False
        Me.lblPhCostLab.Text = "lblPhaseCode"
        Me.lblPhCostLab.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPhCostSub
        '
        Me.lblPhCostSub.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPhCostSub.LocationFloat = New DevExpress.Utils.PointFloat(850.0!, 0.0!)
        Me.lblPhCostSub.Name = "lblPhCostSub"
        Me.lblPhCostSub.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblPhCostSub.SizeF = New System.Drawing.SizeF(75.0!, 15.0!)
        Me.lblPhCostSub.StylePriority.UseFont = False
        Me.lblPhCostSub.StylePriority.UseTextAlignment = False
        Me.lblPhCostSub.Text = "lblPhaseCode"
        Me.lblPhCostSub.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPhCostMat
        '
        Me.lblPhCostMat.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPhCostMat.LocationFloat = New DevExpress.Utils.PointFloat(775.0!, 0.0!)
        Me.lblPhCostMat.Name = "lblPhCostMat"
        Me.lblPhCostMat.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblPhCostMat.SizeF = New System.Drawing.SizeF(75.0!, 15.0!)
        Me.lblPhCostMat.StylePriority.UseFont = False
        Me.lblPhCostMat.StylePriority.UseTextAlignment = False
        Me.lblPhCostMat.Text = "lblPhaseCode"
        Me.lblPhCostMat.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPhCostTotal
        '
        Me.lblPhCostTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPhCostTotal.LocationFloat = New DevExpress.Utils.PointFloat(419.9999!, 0.0!)
        Me.lblPhCostTotal.Name = "lblPhCostTotal"
        Me.lblPhCostTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblPhCostTotal.SizeF = New System.Drawing.SizeF(85.0!, 15.0!)
        Me.lblPhCostTotal.StylePriority.UseFont = False
        Me.lblPhCostTotal.StylePriority.UseTextAlignment = False
        Me.lblPhCostTotal.Text = "lblPhaseCode"
        Me.lblPhCostTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPhDesc
        '
        Me.lblPhDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPhDesc.LocationFloat = New DevExpress.Utils.PointFloat(75.0!, 0.0!)
        Me.lblPhDesc.Name = "lblPhDesc"
        Me.lblPhDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblPhDesc.SizeF = New System.Drawing.SizeF(194.9999!, 15.0!)
        Me.lblPhDesc.StylePriority.UseFont = False
        Me.lblPhDesc.Text = "lblPhaseCode"
        '
        'lblPhaseCode
        '
        Me.lblPhaseCode.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.lblPhaseCode.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblPhaseCode.Name = "lblPhaseCode"
        Me.lblPhaseCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblPhaseCode.SizeF = New System.Drawing.SizeF(75.0!, 15.0!)
        Me.lblPhaseCode.StylePriority.UseFont = False
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 25.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0.0!, 0.0!, 0.0!, 0.0!, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 25.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0.0!, 0.0!, 0.0!, 0.0!, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel14, Me.XrLabel11, Me.XrLabel10, Me.XrLabel9, Me.lblPrjInfo, Me.lblHdr, Me.XrLine1, Me.XrLabel6, Me.XrLabel5, Me.XrLabel8, Me.XrLabel7, Me.XrLabel2, Me.XrLabel1, Me.XrLabel4, Me.XrLabel3})
        Me.PageHeader.HeightF = 75.75002!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLabel14
        '
        Me.XrLabel14.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(564.9999!, 58.66664!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(60.0!, 15.0!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "MH/Qty"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel11
        '
        Me.XrLabel11.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(504.9999!, 58.66664!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(60.0!, 15.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "MH"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(335.0!, 58.66668!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(85.0!, 15.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "Unit Cost"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(269.9999!, 58.66664!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(65.0!, 15.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Qty"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPrjInfo
        '
        Me.lblPrjInfo.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPrjInfo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 29.99999!)
        Me.lblPrjInfo.Name = "lblPrjInfo"
        Me.lblPrjInfo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblPrjInfo.SizeF = New System.Drawing.SizeF(999.9999!, 17.0!)
        Me.lblPrjInfo.StylePriority.UseFont = False
        Me.lblPrjInfo.StylePriority.UseTextAlignment = False
        Me.lblPrjInfo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'lblHdr
        '
        Me.lblHdr.Font = New DevExpress.Drawing.DXFont("Times New Roman", 16.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblHdr.Name = "lblHdr"
        Me.lblHdr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblHdr.SizeF = New System.Drawing.SizeF(999.9999!, 30.0!)
        Me.lblHdr.StylePriority.UseFont = False
        Me.lblHdr.StylePriority.UseTextAlignment = False
        Me.lblHdr.Text = "Cost Account Budget"
        Me.lblHdr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLine1
        '
        Me.XrLine1.LineWidth = 2.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 73.66667!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(999.9999!, 2.083328!)
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(624.9999!, 58.66668!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(75.0!, 15.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Labor"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(849.9999!, 58.66664!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(75.0!, 15.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Subs"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(699.9999!, 58.66668!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(75.0!, 15.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Equipment"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(924.9999!, 58.66664!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(75.0!, 15.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Others"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(75.0!, 58.66668!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(194.9999!, 15.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "Cost Account Description"
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 58.66668!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(75.0!, 15.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "Cost Account"
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(774.9999!, 58.66664!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(75.0!, 15.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Materials"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(419.9999!, 58.66664!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(85.0!, 15.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Total Cost"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.rptCydeTroHdr})
        Me.ReportHeader.Name = "ReportHeader"
        '
        'rptCydeTroHdr
        '
        Me.rptCydeTroHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.rptCydeTroHdr.Name = "rptCydeTroHdr"
        Me.rptCydeTroHdr.ReportSource = New rptPrjHdr()
        Me.rptCydeTroHdr.SizeF = New System.Drawing.SizeF(999.9999!, 100.0!)
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMHTotal, Me.lblPhTotLab, Me.lblPhTotOth, Me.lblPhTotEqp, Me.lblPhTotTotal, Me.lblPhTotMat, Me.lblPhTotSub})
        Me.ReportFooter.HeightF = 18.33333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblMHTotal
        '
        Me.lblMHTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblMHTotal.LocationFloat = New DevExpress.Utils.PointFloat(504.9999!, 0.0!)
        Me.lblMHTotal.Name = "lblMHTotal"
        Me.lblMHTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblMHTotal.SizeF = New System.Drawing.SizeF(60.0!, 15.0!)
        Me.lblMHTotal.StylePriority.UseFont = False
        Me.lblMHTotal.StylePriority.UseTextAlignment = False
        Me.lblMHTotal.Text = "lblPhaseCode"
        Me.lblMHTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPhTotLab
        '
        Me.lblPhTotLab.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPhTotLab.LocationFloat = New DevExpress.Utils.PointFloat(624.9999!, 0.0!)
        Me.lblPhTotLab.Name = "lblPhTotLab"
        Me.lblPhTotLab.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblPhTotLab.SizeF = New System.Drawing.SizeF(75.0!, 15.0!)
        Me.lblPhTotLab.StylePriority.UseFont = False
        Me.lblPhTotLab.StylePriority.UseTextAlignment = False
        Me.lblPhTotLab.Text = "lblPhaseCode"
        Me.lblPhTotLab.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPhTotOth
        '
        Me.lblPhTotOth.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPhTotOth.LocationFloat = New DevExpress.Utils.PointFloat(925.0!, 0.0!)
        Me.lblPhTotOth.Name = "lblPhTotOth"
        Me.lblPhTotOth.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblPhTotOth.SizeF = New System.Drawing.SizeF(75.0!, 15.0!)
        Me.lblPhTotOth.StylePriority.UseFont = False
        Me.lblPhTotOth.StylePriority.UseTextAlignment = False
        Me.lblPhTotOth.Text = "lblPhaseCode"
        Me.lblPhTotOth.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPhTotEqp
        '
        Me.lblPhTotEqp.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPhTotEqp.LocationFloat = New DevExpress.Utils.PointFloat(699.9999!, 0.0!)
        Me.lblPhTotEqp.Name = "lblPhTotEqp"
        Me.lblPhTotEqp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblPhTotEqp.SizeF = New System.Drawing.SizeF(75.0!, 15.0!)
        Me.lblPhTotEqp.StylePriority.UseFont = False
        Me.lblPhTotEqp.StylePriority.UseTextAlignment = False
        Me.lblPhTotEqp.Text = "lblPhaseCode"
        Me.lblPhTotEqp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPhTotTotal
        '
        Me.lblPhTotTotal.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPhTotTotal.LocationFloat = New DevExpress.Utils.PointFloat(419.9999!, 0.0!)
        Me.lblPhTotTotal.Name = "lblPhTotTotal"
        Me.lblPhTotTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblPhTotTotal.SizeF = New System.Drawing.SizeF(85.0!, 15.0!)
        Me.lblPhTotTotal.StylePriority.UseFont = False
        Me.lblPhTotTotal.StylePriority.UseTextAlignment = False
        Me.lblPhTotTotal.Text = "lblPhaseCode"
        Me.lblPhTotTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPhTotMat
        '
        Me.lblPhTotMat.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPhTotMat.LocationFloat = New DevExpress.Utils.PointFloat(774.9999!, 0.0!)
        Me.lblPhTotMat.Name = "lblPhTotMat"
        Me.lblPhTotMat.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblPhTotMat.SizeF = New System.Drawing.SizeF(75.0!, 15.0!)
        Me.lblPhTotMat.StylePriority.UseFont = False
        Me.lblPhTotMat.StylePriority.UseTextAlignment = False
        Me.lblPhTotMat.Text = "lblPhaseCode"
        Me.lblPhTotMat.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPhTotSub
        '
        Me.lblPhTotSub.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPhTotSub.LocationFloat = New DevExpress.Utils.PointFloat(849.9999!, 0.0!)
        Me.lblPhTotSub.Name = "lblPhTotSub"
        Me.lblPhTotSub.Padding = New DevExpress.XtraPrinting.PaddingInfo(2.0!, 2.0!, 0.0!, 0.0!, 100.0!)
        Me.lblPhTotSub.SizeF = New System.Drawing.SizeF(75.0!, 15.0!)
        Me.lblPhTotSub.StylePriority.UseFont = False
        Me.lblPhTotSub.StylePriority.UseTextAlignment = False
        Me.lblPhTotSub.Text = "lblPhaseCode"
        Me.lblPhTotSub.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'rptPrjPhBudget
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.ReportHeader, Me.ReportFooter})
        Me.Landscape = True
        Me.Margins = New DevExpress.Drawing.DXMargins(48.0!, 52.0!, 25.0!, 25.0!)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "18.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblPhCostEqp As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhCostOth As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhCostLab As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhCostSub As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhCostMat As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhCostTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhaseCode As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents rptCydeTroHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents lblHdr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblPhTotLab As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhTotOth As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhTotEqp As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhTotTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhTotMat As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhTotSub As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrjInfo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblQty As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUnitCost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMHQty As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMH As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMHTotal As DevExpress.XtraReports.UI.XRLabel
End Class
