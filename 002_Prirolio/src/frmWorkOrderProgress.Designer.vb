<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmWorkOrderProgress
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcWorkOrderScope = New DevExpress.XtraGrid.GridControl()
        Me.dgvWoScope = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCorMaSco = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colCorMaWorkPerfSummary = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcWorkOrderScope, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvWoScope, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        '
        '
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 1
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(1066, 209)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Home"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 454)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1066, 39)
        '
        'grcWorkOrderScope
        '
        Me.grcWorkOrderScope.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcWorkOrderScope.Location = New System.Drawing.Point(0, 209)
        Me.grcWorkOrderScope.MainView = Me.dgvWoScope
        Me.grcWorkOrderScope.Name = "grcWorkOrderScope"
        Me.grcWorkOrderScope.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.grcWorkOrderScope.Size = New System.Drawing.Size(1066, 245)
        Me.grcWorkOrderScope.TabIndex = 5
        Me.grcWorkOrderScope.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvWoScope})
        Me.grcWorkOrderScope.Visible = False
        '
        'dgvWoScope
        '
        Me.dgvWoScope.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCorMaSco, Me.colCorMaWorkPerfSummary})
        Me.dgvWoScope.GridControl = Me.grcWorkOrderScope
        Me.dgvWoScope.Name = "dgvWoScope"
        Me.dgvWoScope.OptionsView.ShowGroupPanel = False
        Me.dgvWoScope.RowHeight = 400
        '
        'colCorMaSco
        '
        Me.colCorMaSco.AppearanceCell.Options.UseTextOptions = True
        Me.colCorMaSco.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCorMaSco.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colCorMaSco.AppearanceHeader.Options.UseTextOptions = True
        Me.colCorMaSco.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCorMaSco.Caption = "Work Order Scope"
        Me.colCorMaSco.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colCorMaSco.FieldName = "CorMaSco"
        Me.colCorMaSco.Name = "colCorMaSco"
        Me.colCorMaSco.Visible = True
        Me.colCorMaSco.VisibleIndex = 0
        Me.colCorMaSco.Width = 595
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colCorMaWorkPerfSummary
        '
        Me.colCorMaWorkPerfSummary.Caption = "Work Performed Summary"
        Me.colCorMaWorkPerfSummary.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colCorMaWorkPerfSummary.FieldName = "CorMaWorkPerfSummary"
        Me.colCorMaWorkPerfSummary.Name = "colCorMaWorkPerfSummary"
        Me.colCorMaWorkPerfSummary.Visible = True
        Me.colCorMaWorkPerfSummary.VisibleIndex = 1
        Me.colCorMaWorkPerfSummary.Width = 984
        '
        'frmWorkOrderProgress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1066, 493)
        Me.Controls.Add(Me.grcWorkOrderScope)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Me.Name = "frmWorkOrderProgress"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Change Order Progress"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcWorkOrderScope, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvWoScope, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcWorkOrderScope As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvWoScope As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCorMaSco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colCorMaWorkPerfSummary As DevExpress.XtraGrid.Columns.GridColumn
End Class
