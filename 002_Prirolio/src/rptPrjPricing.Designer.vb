<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPrjPricing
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
        Me.lblContPrice = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDirCost = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOhCost = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTotCost = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEstFee = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEstMargin = New DevExpress.XtraReports.UI.XRLabel()
        Me.prjNu = New DevExpress.XtraReports.Parameters.Parameter()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labels: one line per price figure of the project
        '
        Me.lblContPrice.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('Contract Price: ', FormatString('{0:c0}', [PrjMaContPrice]))")})
        Me.lblContPrice.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblContPrice.Name = "lblContPrice"
        Me.lblContPrice.SizeF = New System.Drawing.SizeF(250.0!, 16.0!)
        Me.lblDirCost.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('Direct Cost: ', FormatString('{0:c0}', [PrjMaDirCost]))")})
        Me.lblDirCost.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 16.0!)
        Me.lblDirCost.Name = "lblDirCost"
        Me.lblDirCost.SizeF = New System.Drawing.SizeF(250.0!, 16.0!)
        Me.lblOhCost.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('Overhead Cost: ', FormatString('{0:c0}', [PrjMaOhCost]))")})
        Me.lblOhCost.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 32.0!)
        Me.lblOhCost.Name = "lblOhCost"
        Me.lblOhCost.SizeF = New System.Drawing.SizeF(250.0!, 16.0!)
        Me.lblTotCost.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('Total Cost: ', FormatString('{0:c0}', [PrjMaTotCost]))")})
        Me.lblTotCost.LocationFloat = New DevExpress.Utils.PointFloat(250.0!, 0.0!)
        Me.lblTotCost.Name = "lblTotCost"
        Me.lblTotCost.SizeF = New System.Drawing.SizeF(250.0!, 16.0!)
        Me.lblEstFee.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('Fee: ', FormatString('{0:c0}', [PrjMaEstFee]))")})
        Me.lblEstFee.LocationFloat = New DevExpress.Utils.PointFloat(250.0!, 16.0!)
        Me.lblEstFee.Name = "lblEstFee"
        Me.lblEstFee.SizeF = New System.Drawing.SizeF(250.0!, 16.0!)
        Me.lblEstMargin.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('Margin: ', FormatString('{0:p2}', [PrjMaEstMargin]))")})
        Me.lblEstMargin.LocationFloat = New DevExpress.Utils.PointFloat(250.0!, 32.0!)
        Me.lblEstMargin.Name = "lblEstMargin"
        Me.lblEstMargin.SizeF = New System.Drawing.SizeF(250.0!, 16.0!)
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblContPrice, Me.lblDirCost, Me.lblOhCost, Me.lblTotCost, Me.lblEstFee, Me.lblEstMargin})
        Me.Detail.HeightF = 50.0!
        Me.Detail.Name = "Detail"
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'prjNu
        '
        Me.prjNu.Name = "prjNu"
        Me.prjNu.Type = GetType(Integer)
        Me.prjNu.ValueInfo = "0"
        Me.prjNu.Visible = False
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.Name = "SqlDataSource1"
        CustomSqlQuery1.Name = "prjma"
        QueryParameter1.Name = "prjNu"
        QueryParameter1.Type = GetType(DevExpress.DataAccess.Expression)
        QueryParameter1.Value = New DevExpress.DataAccess.Expression("?prjNu", GetType(Integer))
        CustomSqlQuery1.Parameters.AddRange(New DevExpress.DataAccess.Sql.QueryParameter() {QueryParameter1})
        CustomSqlQuery1.Sql = "SELECT PrjMaContPrice, PrjMaDirCost, PrjMaOhCost, PrjMaTotCost, PrjMaEstFee, PrjMaEstMargin FROM prjma WHERE PrjMaId = @prjNu"
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
        '
        'rptPrjPricing
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.DataMember = "prjma"
        Me.DataSource = Me.SqlDataSource1
        Me.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!)
        Me.Margins = New DevExpress.Drawing.DXMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.prjNu})
        Me.RequestParameters = False
        Me.Version = "23.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblContPrice As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDirCost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOhCost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTotCost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEstFee As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEstMargin As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents prjNu As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
End Class
