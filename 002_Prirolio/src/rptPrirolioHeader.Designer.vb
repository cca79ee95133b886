<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPrirolioHeader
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
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim ComponentResourceManager As Global.System.ComponentModel.ComponentResourceManager = New Global.System.ComponentModel.ComponentResourceManager(GetType(rptPrirolioHeader))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.lblCompanyAddress = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPhoneNu = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCompanyName = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.Company = New DevExpress.XtraReports.Parameters.Parameter()
        Me.rptDataSource = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblCompanyAddress
        '
        Me.lblCompanyAddress.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat([AddCoAdd],' ',[AddCoCi],' ', [AddCoSt], ' ',[AddCoZi] )")})
        Me.lblCompanyAddress.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCompanyAddress.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 40.20831!)
        Me.lblCompanyAddress.Name = "lblCompanyAddress"
        Me.lblCompanyAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompanyAddress.SizeF = New System.Drawing.SizeF(749.0001!, 15.0!)
        Me.lblCompanyAddress.StylePriority.UseFont = False
        Me.lblCompanyAddress.StylePriority.UseTextAlignment = False
        Me.lblCompanyAddress.Text = "[AddCoAddCiStZip]"
        Me.lblCompanyAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPhoneNu
        '
        Me.lblPhoneNu.Font = New DevExpress.Drawing.DXFont("Times New Roman", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPhoneNu.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 55.20833!)
        Me.lblPhoneNu.Name = "lblPhoneNu"
        Me.lblPhoneNu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPhoneNu.SizeF = New System.Drawing.SizeF(749.0001!, 15.0!)
        Me.lblPhoneNu.StylePriority.UseFont = False
        Me.lblPhoneNu.StylePriority.UseTextAlignment = False
        Me.lblPhoneNu.Text = "[AddCoPh!(###) ### - ####]"
        Me.lblPhoneNu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblCompanyName
        '
        Me.lblCompanyName.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AddCoNm]")})
        Me.lblCompanyName.Font = New DevExpress.Drawing.DXFont("Times New Roman", 18.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblCompanyName.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompanyName.SizeF = New System.Drawing.SizeF(749.0001!, 40.20832!)
        Me.lblCompanyName.StylePriority.UseFont = False
        Me.lblCompanyName.StylePriority.UseTextAlignment = False
        Me.lblCompanyName.Text = "lblCompanyName"
        Me.lblCompanyName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCompanyAddress, Me.lblPhoneNu, Me.lblCompanyName})
        Me.ReportHeader.HeightF = 70.20833!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Company
        '
        Me.Company.Name = "Company"
        Me.Company.Type = GetType(Integer)
        Me.Company.ValueInfo = "1092"
        Me.Company.Visible = False
        '
        'rptDataSource
        '
        Me.rptDataSource.ConnectionName = "alvaria.dyndns.biz_prirolio_xaf_dev_Connection"
        Me.rptDataSource.Name = "rptDataSource"
        CustomSqlQuery1.Name = "Company"
        QueryParameter1.Name = "Company"
        QueryParameter1.Type = GetType(DevExpress.DataAccess.Expression)
        QueryParameter1.Value = New DevExpress.DataAccess.Expression("?Company", GetType(Integer))
        CustomSqlQuery1.Parameters.AddRange(New DevExpress.DataAccess.Sql.QueryParameter() {QueryParameter1})
        CustomSqlQuery1.Sql = "SELECT * FROM addcoma c" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE c.AddCoNu = @Company"
        Me.rptDataSource.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
        Me.rptDataSource.ResultSchemaSerializable = ComponentResourceManager.GetString("rptDataSource.ResultSchemaSerializable")
        '
        'rptPrirolioHeader
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.rptDataSource})
        Me.DataMember = "Company"
        Me.DataSource = Me.rptDataSource
        Me.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 0.0!, 0.0!)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.Company})
        Me.Version = "23.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblCompanyAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhoneNu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompanyName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents Company As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents rptDataSource As DevExpress.DataAccess.Sql.SqlDataSource
End Class
