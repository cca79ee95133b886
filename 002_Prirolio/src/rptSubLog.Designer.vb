<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptSubLog
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSubLog))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblSpecRef = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVendor = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDateRet = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSubTo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStatusCode = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSubDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSubNumber = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDateSent = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDateSch = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCapVendor = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.srtAlvariaHdr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.phdrProject = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.srtHdrPrjMgr = New DevExpress.XtraReports.UI.XRSubreport()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblFtrPrjProDe = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.pbxLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine3, Me.lblSpecRef, Me.lblVendor, Me.lblDateRet, Me.lblSubTo, Me.lblStatusCode, Me.lblSubDesc, Me.lblSubNumber, Me.lblDateSent, Me.lblDateSch})
        Me.Detail.HeightF = 17.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0003051758!, 15.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(999.9998!, 2.0!)
        '
        'lblSpecRef
        '
        Me.lblSpecRef.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblSpecRef.LocationFloat = New DevExpress.Utils.PointFloat(350.8336!, 0.0!)
        Me.lblSpecRef.Name = "lblSpecRef"
        Me.lblSpecRef.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSpecRef.SizeF = New System.Drawing.SizeF(111.6667!, 15.0!)
        Me.lblSpecRef.StylePriority.UseFont = False
        Me.lblSpecRef.Text = "[SubMaSpec]"
        '
        'lblVendor
        '
        Me.lblVendor.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblVendor.LocationFloat = New DevExpress.Utils.PointFloat(462.5001!, 0.0!)
        Me.lblVendor.Name = "lblVendor"
        Me.lblVendor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVendor.SizeF = New System.Drawing.SizeF(139.3334!, 15.0!)
        Me.lblVendor.StylePriority.UseFont = False
        Me.lblVendor.Text = "[vendor_AddFnLnCo]"
        '
        'lblDateRet
        '
        Me.lblDateRet.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblDateRet.LocationFloat = New DevExpress.Utils.PointFloat(920.0!, 0.0!)
        Me.lblDateRet.Name = "lblDateRet"
        Me.lblDateRet.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDateRet.SizeF = New System.Drawing.SizeF(80.0!, 15.0!)
        Me.lblDateRet.StylePriority.UseFont = False
        Me.lblDateRet.StylePriority.UseTextAlignment = False
        Me.lblDateRet.Text = "[SubMaDaRet!MM'/'dd'/'yyyy]"
        Me.lblDateRet.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblSubTo
        '
        Me.lblSubTo.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblSubTo.LocationFloat = New DevExpress.Utils.PointFloat(601.8335!, 0.0!)
        Me.lblSubTo.Name = "lblSubTo"
        Me.lblSubTo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSubTo.SizeF = New System.Drawing.SizeF(158.1666!, 15.0!)
        Me.lblSubTo.StylePriority.UseFont = False
        Me.lblSubTo.Text = "[sentto_AddFnLnCo]"
        '
        'lblStatusCode
        '
        Me.lblStatusCode.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblStatusCode.LocationFloat = New DevExpress.Utils.PointFloat(300.8336!, 0.0!)
        Me.lblStatusCode.Name = "lblStatusCode"
        Me.lblStatusCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStatusCode.SizeF = New System.Drawing.SizeF(50.0!, 15.0!)
        Me.lblStatusCode.StylePriority.UseFont = False
        Me.lblStatusCode.StylePriority.UseTextAlignment = False
        Me.lblStatusCode.Text = "[SubStAc]"
        Me.lblStatusCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblSubDesc
        '
        Me.lblSubDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblSubDesc.LocationFloat = New DevExpress.Utils.PointFloat(50.00031!, 0.0!)
        Me.lblSubDesc.Name = "lblSubDesc"
        Me.lblSubDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSubDesc.SizeF = New System.Drawing.SizeF(250.8333!, 15.0!)
        Me.lblSubDesc.StylePriority.UseFont = False
        Me.lblSubDesc.Text = "[SubMaDe]"
        '
        'lblSubNumber
        '
        Me.lblSubNumber.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblSubNumber.LocationFloat = New DevExpress.Utils.PointFloat(0.0003051758!, 0.0!)
        Me.lblSubNumber.Name = "lblSubNumber"
        Me.lblSubNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSubNumber.SizeF = New System.Drawing.SizeF(50.0!, 15.0!)
        Me.lblSubNumber.StylePriority.UseFont = False
        Me.lblSubNumber.StylePriority.UseTextAlignment = False
        Me.lblSubNumber.Text = "[SubMaId]"
        Me.lblSubNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblDateSent
        '
        Me.lblDateSent.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblDateSent.LocationFloat = New DevExpress.Utils.PointFloat(840.0!, 0.0!)
        Me.lblDateSent.Name = "lblDateSent"
        Me.lblDateSent.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDateSent.SizeF = New System.Drawing.SizeF(80.0!, 14.99999!)
        Me.lblDateSent.StylePriority.UseFont = False
        Me.lblDateSent.StylePriority.UseTextAlignment = False
        Me.lblDateSent.Text = "[SubMaDaSen!MM'/'dd'/'yyyy]"
        Me.lblDateSent.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblDateSch
        '
        Me.lblDateSch.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblDateSch.LocationFloat = New DevExpress.Utils.PointFloat(760.0002!, 0.0!)
        Me.lblDateSch.Name = "lblDateSch"
        Me.lblDateSch.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDateSch.SizeF = New System.Drawing.SizeF(79.99982!, 14.99999!)
        Me.lblDateSch.StylePriority.UseFont = False
        Me.lblDateSch.StylePriority.UseTextAlignment = False
        Me.lblDateSch.Text = "[SubMaDaSch!MM'/'dd'/'yyyy]"
        Me.lblDateSch.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(350.8334!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(111.6667!, 15.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Spec/Ref"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblCapVendor
        '
        Me.lblCapVendor.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblCapVendor.LocationFloat = New DevExpress.Utils.PointFloat(462.5001!, 0.0!)
        Me.lblCapVendor.Name = "lblCapVendor"
        Me.lblCapVendor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCapVendor.SizeF = New System.Drawing.SizeF(139.3333!, 15.0!)
        Me.lblCapVendor.StylePriority.UseFont = False
        Me.lblCapVendor.StylePriority.UseTextAlignment = False
        Me.lblCapVendor.Text = "Vendor"
        Me.lblCapVendor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 50.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'srtAlvariaHdr
        '
        Me.srtAlvariaHdr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.srtAlvariaHdr.Name = "srtAlvariaHdr"
        Me.srtAlvariaHdr.SizeF = New System.Drawing.SizeF(1000.0!, 120.0!)
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 50.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine2, Me.XrLabel1, Me.XrLabel2, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.XrLabel9, Me.XrLabel3, Me.lblCapVendor})
        Me.GroupHeader1.HeightF = 17.00002!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 15.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1000.0!, 2.000002!)
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(50.0!, 15.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "No."
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(50.0!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(250.8333!, 15.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "Description"
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(300.8334!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(50.0!, 15.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Status"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(601.8333!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(158.1666!, 15.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "Submitted To"
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(759.9999!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(80.0!, 15.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Date Sched"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(840.0!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(80.0!, 15.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Date Sent"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(920.0!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(80.0!, 15.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Date Ret"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.srtAlvariaHdr})
        Me.ReportHeader.HeightF = 132.5!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'phdrProject
        '
        Me.phdrProject.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.srtHdrPrjMgr})
        Me.phdrProject.HeightF = 84.16666!
        Me.phdrProject.Name = "phdrProject"
        '
        'srtHdrPrjMgr
        '
        Me.srtHdrPrjMgr.LocationFloat = New DevExpress.Utils.PointFloat(0.0003051758!, 0.0!)
        Me.srtHdrPrjMgr.Name = "srtHdrPrjMgr"
        Me.srtHdrPrjMgr.SizeF = New System.Drawing.SizeF(999.9997!, 74.16666!)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFtrPrjProDe, Me.XrPageInfo1, Me.XrLabel15, Me.XrLabel4, Me.pbxLogo, Me.XrPageInfo2})
        Me.PageFooter.HeightF = 30.08329!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblFtrPrjProDe
        '
        Me.lblFtrPrjProDe.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblFtrPrjProDe.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.lblFtrPrjProDe.LocationFloat = New DevExpress.Utils.PointFloat(34.00014!, 0.0!)
        Me.lblFtrPrjProDe.Name = "lblFtrPrjProDe"
        Me.lblFtrPrjProDe.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFtrPrjProDe.SizeF = New System.Drawing.SizeF(316.0001!, 15.0!)
        Me.lblFtrPrjProDe.StylePriority.UseBorders = False
        Me.lblFtrPrjProDe.StylePriority.UseFont = False
        Me.lblFtrPrjProDe.StylePriority.UseTextAlignment = False
        Me.lblFtrPrjProDe.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPageInfo1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(951.4201!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(48.58!, 15.0!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel15.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(913.0798!, 0.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(37.5!, 15.0!)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Page"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(34.00014!, 14.99996!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.NavigateUrl = "www.bidcrm.example"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(316.0001!, 15.0!)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Created by ALVARIA's BidCRM"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'pbxLogo
        '
        Me.pbxLogo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.pbxLogo.Image = CType(resources.GetObject("pbxLogo.Image"), System.Drawing.Image)
        Me.pbxLogo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.pbxLogo.Name = "pbxLogo"
        Me.pbxLogo.NavigateUrl = "www.bidcrm.example"
        Me.pbxLogo.SizeF = New System.Drawing.SizeF(34.0!, 30.0!)
        Me.pbxLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.pbxLogo.StylePriority.UseBorders = False
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPageInfo2.Format = "Created:  {0:M/d/yy h:mm:ss tt}"
        Me.XrPageInfo2.LocationFloat = New DevExpress.Utils.PointFloat(815.5434!, 14.99996!)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo2.SizeF = New System.Drawing.SizeF(184.4566!, 15.08333!)
        Me.XrPageInfo2.StylePriority.UseBorders = False
        Me.XrPageInfo2.StylePriority.UseTextAlignment = False
        Me.XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'rptSubLog
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1, Me.ReportHeader, Me.phdrProject, Me.PageFooter})
        Me.Landscape = True
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 50.0!, 50.0!)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblSubNumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSubDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCapVendor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVendor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDateRet As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDateSent As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDateSch As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSubTo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStatusCode As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSpecRef As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents srtAlvariaHdr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents phdrProject As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents srtHdrPrjMgr As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblFtrPrjProDe As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents pbxLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
End Class
