<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPrjHdr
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblPrjNuDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjOwner = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrjLocation = New DevExpress.XtraReports.UI.XRLabel()
        Me.Project = New DevExpress.XtraReports.Parameters.Parameter()
        Me.rptDataSource = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'lblPrjNuDesc
        '
        Me.lblPrjNuDesc.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('Project: ', [PrjMaId], ' ', [PrjMaDe])")})
        Me.lblPrjNuDesc.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblPrjNuDesc.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblPrjNuDesc.Name = "lblPrjNuDesc"
        Me.lblPrjNuDesc.SizeF = New System.Drawing.SizeF(749.0!, 20.0!)
        Me.lblPrjNuDesc.StylePriority.UseFont = False
        '
        'lblPrjOwner
        '
        Me.lblPrjOwner.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('Owner: ', [AddCoNm])")})
        Me.lblPrjOwner.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.0!)
        Me.lblPrjOwner.Name = "lblPrjOwner"
        Me.lblPrjOwner.SizeF = New System.Drawing.SizeF(749.0!, 16.0!)
        '
        'lblPrjLocation
        '
        Me.lblPrjLocation.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('Location: ', [PrjMaLoc], ' ', [PrjMaLocCity], ' ', [PrjMaLocState], ' ', [PrjMaLocZip])")})
        Me.lblPrjLocation.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 36.0!)
        Me.lblPrjLocation.Name = "lblPrjLocation"
        Me.lblPrjLocation.SizeF = New System.Drawing.SizeF(749.0!, 16.0!)
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPrjNuDesc, Me.lblPrjOwner, Me.lblPrjLocation})
        Me.ReportHeader.HeightF = 54.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Project
        '
        Me.Project.Name = "Project"
        Me.Project.Type = GetType(Integer)
        Me.Project.ValueInfo = "0"
        Me.Project.Visible = False
        '
        'rptDataSource
        '
        Me.rptDataSource.Name = "rptDataSource"
        CustomSqlQuery1.Name = "Project"
        QueryParameter1.Name = "Project"
        QueryParameter1.Type = GetType(DevExpress.DataAccess.Expression)
        QueryParameter1.Value = New DevExpress.DataAccess.Expression("?Project", GetType(Integer))
        CustomSqlQuery1.Parameters.AddRange(New DevExpress.DataAccess.Sql.QueryParameter() {QueryParameter1})
        CustomSqlQuery1.Sql = "SELECT p.PrjMaId, p.PrjMaDe, p.PrjMaLoc, p.PrjMaLocCity, p.PrjMaLocState, p.PrjMaLocZip, o.AddCoNm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM prjma p LEFT JOIN addcoma o ON o.AddCoNu = p.PrjMaOwn" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE p.PrjMaId = @Project"
        Me.rptDataSource.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
        '
        'rptPrjHdr
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.rptDataSource})
        Me.DataMember = "Project"
        Me.DataSource = Me.rptDataSource
        Me.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!)
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 0.0!, 0.0!)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.Project})
        Me.Version = "23.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblPrjNuDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrjOwner As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrjLocation As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Project As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents rptDataSource As DevExpress.DataAccess.Sql.SqlDataSource
End Class
