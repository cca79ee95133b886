<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xucEstimates
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        grcEstimates = New DevExpress.XtraGrid.GridControl()
        dgvEstimates = New DevExpress.XtraGrid.Views.Grid.GridView()
        colEstimateId = New DevExpress.XtraGrid.Columns.GridColumn()
        colEstimateName = New DevExpress.XtraGrid.Columns.GridColumn()
        colEstimateStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(grcEstimates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvEstimates, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' grcEstimates
        ' 
        grcEstimates.Dock = DockStyle.Fill
        grcEstimates.Location = New Point(0, 0)
        grcEstimates.MainView = dgvEstimates
        grcEstimates.Name = "grcEstimates"
        grcEstimates.Size = New Size(771, 569)
        grcEstimates.TabIndex = 0
        grcEstimates.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvEstimates})
        ' 
        ' dgvEstimates
        ' 
        dgvEstimates.AutoFillColumn = colEstimateName
        dgvEstimates.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colEstimateId, colEstimateName, colEstimateStatus})
        dgvEstimates.GridControl = grcEstimates
        dgvEstimates.Name = "dgvEstimates"
        dgvEstimates.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        dgvEstimates.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        dgvEstimates.OptionsBehavior.AutoExpandAllGroups = True
        dgvEstimates.OptionsBehavior.ReadOnly = True
        dgvEstimates.OptionsView.ColumnAutoWidth = False
        ' 
        ' colEstimateId
        ' 
        colEstimateId.Caption = "Estimate Id"
        colEstimateId.FieldName = "CorMaId"
        colEstimateId.Name = "colEstimateId"
        colEstimateId.Visible = True
        colEstimateId.VisibleIndex = 0
        colEstimateId.Width = 102
        ' 
        ' colEstimateName
        ' 
        colEstimateName.Caption = "Estimate Name"
        colEstimateName.FieldName = "CorMaDe"
        colEstimateName.Name = "colEstimateName"
        colEstimateName.Visible = True
        colEstimateName.VisibleIndex = 1
        colEstimateName.Width = 457
        ' 
        ' colEstimateStatus
        ' 
        colEstimateStatus.Caption = "Status"
        colEstimateStatus.FieldName = "CorMaSt"
        colEstimateStatus.Name = "colEstimateStatus"
        colEstimateStatus.Visible = True
        colEstimateStatus.VisibleIndex = 2
        colEstimateStatus.Width = 222
        ' 
        ' xucEstimates
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        Controls.Add(grcEstimates)
        Name = "xucEstimates"
        Size = New Size(771, 569)
        CType(grcEstimates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dgvEstimates, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents grcEstimates As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvEstimates As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colEstimateId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstimateName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstimateStatus As DevExpress.XtraGrid.Columns.GridColumn

End Class
