<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptTaskSummary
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
        Me.lblHeader = New DevExpress.XtraReports.UI.XRLabel()
        Me.grpResponse = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblStatus = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblTaskId = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTaskDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.parWorkOrder = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lblHeader.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.SizeF = New System.Drawing.SizeF(750.0!, 22.0!)
        Me.lblHeader.StylePriority.UseFont = False
        Me.lblHeader.Text = "Tasks"
        Me.lblStatus.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat('Status: ', [IssueStatus])")})
        Me.lblStatus.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.lblStatus.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.SizeF = New System.Drawing.SizeF(750.0!, 16.0!)
        Me.lblStatus.StylePriority.UseFont = False
        Me.lblTaskId.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[IssMaId]")})
        Me.lblTaskId.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTaskId.Name = "lblTaskId"
        Me.lblTaskId.SizeF = New System.Drawing.SizeF(80.0!, 16.0!)
        Me.lblTaskDesc.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[IssMaDe]")})
        Me.lblTaskDesc.LocationFloat = New DevExpress.Utils.PointFloat(80.0!, 0.0!)
        Me.lblTaskDesc.Name = "lblTaskDesc"
        Me.lblTaskDesc.SizeF = New System.Drawing.SizeF(670.0!, 16.0!)
        Me.lblTaskDesc.Multiline = True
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblHeader})
        Me.ReportHeader.HeightF = 26.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'grpResponse
        '
        Me.grpResponse.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblStatus})
        Me.grpResponse.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("IssMaStId", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.grpResponse.HeightF = 20.0!
        Me.grpResponse.Name = "grpResponse"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTaskId, Me.lblTaskDesc})
        Me.Detail.HeightF = 18.0!
        Me.Detail.Name = "Detail"
        '
        'parWorkOrder
        '
        Me.parWorkOrder.Description = "Work order"
        Me.parWorkOrder.Name = "parWorkOrder"
        Me.parWorkOrder.Type = GetType(Integer)
        Me.parWorkOrder.ValueInfo = "0"
        Me.parWorkOrder.Visible = False
        '
        'rptTaskSummary
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.grpResponse, Me.Detail})
        Me.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!)
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 25.0!, 25.0!)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.parWorkOrder})
        Me.Version = "23.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblHeader As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents grpResponse As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblStatus As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblTaskId As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTaskDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents parWorkOrder As DevExpress.XtraReports.Parameters.Parameter
End Class
