<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmResourceUtilization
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResourceUtilization))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnOpenProject = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrResUtilization = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcResourceUtilization = New DevExpress.XtraGrid.GridControl()
        Me.dgvResourceUtization = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmoResMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcResourceUtilization, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvResourceUtization, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnOpenProject})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 2
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl.Size = New System.Drawing.Size(1064, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnOpenProject
        '
        Me.btnOpenProject.Caption = "Open Project"
        Me.btnOpenProject.Id = 1
        Me.btnOpenProject.ImageOptions.SvgImage = CType(resources.GetObject("btnOpenProject.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOpenProject.Name = "btnOpenProject"
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrResUtilization})
        Me.rpgHome.MergeOrder = 0
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'pgrResUtilization
        '
        Me.pgrResUtilization.ItemLinks.Add(Me.btnOpenProject)
        Me.pgrResUtilization.MergeOrder = 0
        Me.pgrResUtilization.Name = "pgrResUtilization"
        Me.pgrResUtilization.Text = "Resource Utilization"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 553)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1064, 22)
        '
        'grcResourceUtilization
        '
        Me.grcResourceUtilization.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcResourceUtilization.Location = New System.Drawing.Point(0, 168)
        Me.grcResourceUtilization.MainView = Me.dgvResourceUtization
        Me.grcResourceUtilization.MenuManager = Me.RibbonControl
        Me.grcResourceUtilization.Name = "grcResourceUtilization"
        Me.grcResourceUtilization.Size = New System.Drawing.Size(1064, 385)
        Me.grcResourceUtilization.TabIndex = 2
        Me.grcResourceUtilization.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvResourceUtization})
        '
        'dgvResourceUtization
        '
        Me.dgvResourceUtization.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoResMaId, Me.colCmoResLiId, Me.colCmoResQty, Me.colCmoResRate, Me.colCmoResUm, Me.colPrjMaId, Me.colCorMaId})
        Me.dgvResourceUtization.GridControl = Me.grcResourceUtilization
        Me.dgvResourceUtization.Name = "dgvResourceUtization"
        Me.dgvResourceUtization.OptionsView.ColumnAutoWidth = False
        '
        'colCmoResMaId
        '
        Me.colCmoResMaId.Caption = "Resource Id"
        Me.colCmoResMaId.FieldName = "CmoResMaId"
        Me.colCmoResMaId.Name = "colCmoResMaId"
        Me.colCmoResMaId.OptionsColumn.ReadOnly = True
        Me.colCmoResMaId.Width = 125
        '
        'colCmoResLiId
        '
        Me.colCmoResLiId.Caption = "Resource"
        Me.colCmoResLiId.FieldName = "CmoResLiId"
        Me.colCmoResLiId.Name = "colCmoResLiId"
        Me.colCmoResLiId.OptionsColumn.ReadOnly = True
        Me.colCmoResLiId.Visible = True
        Me.colCmoResLiId.VisibleIndex = 0
        Me.colCmoResLiId.Width = 306
        '
        'colCmoResQty
        '
        Me.colCmoResQty.Caption = "Qty"
        Me.colCmoResQty.FieldName = "CmoResQty"
        Me.colCmoResQty.Name = "colCmoResQty"
        Me.colCmoResQty.OptionsColumn.ReadOnly = True
        Me.colCmoResQty.Visible = True
        Me.colCmoResQty.VisibleIndex = 1
        '
        'colCmoResRate
        '
        Me.colCmoResRate.Caption = "Resource Rate"
        Me.colCmoResRate.DisplayFormat.FormatString = "c2"
        Me.colCmoResRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResRate.FieldName = "CmoResRate"
        Me.colCmoResRate.Name = "colCmoResRate"
        Me.colCmoResRate.OptionsColumn.ReadOnly = True
        Me.colCmoResRate.Visible = True
        Me.colCmoResRate.VisibleIndex = 2
        Me.colCmoResRate.Width = 105
        '
        'colCmoResUm
        '
        Me.colCmoResUm.Caption = "UM"
        Me.colCmoResUm.FieldName = "CmoResUm"
        Me.colCmoResUm.Name = "colCmoResUm"
        Me.colCmoResUm.OptionsColumn.ReadOnly = True
        Me.colCmoResUm.Visible = True
        Me.colCmoResUm.VisibleIndex = 3
        '
        'colPrjMaId
        '
        Me.colPrjMaId.Caption = "Project"
        Me.colPrjMaId.FieldName = "PrjMaId"
        Me.colPrjMaId.Name = "colPrjMaId"
        Me.colPrjMaId.OptionsColumn.ReadOnly = True
        Me.colPrjMaId.Visible = True
        Me.colPrjMaId.VisibleIndex = 4
        Me.colPrjMaId.Width = 113
        '
        'colCorMaId
        '
        Me.colCorMaId.Caption = "Change Order"
        Me.colCorMaId.FieldName = "CorMaId"
        Me.colCorMaId.Name = "colCorMaId"
        Me.colCorMaId.OptionsColumn.ReadOnly = True
        Me.colCorMaId.Visible = True
        Me.colCorMaId.VisibleIndex = 5
        Me.colCorMaId.Width = 126
        '
        'frmResourceUtilization
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1064, 575)
        Me.Controls.Add(Me.grcResourceUtilization)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmResourceUtilization.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "frmResourceUtilization"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Resource Utilization"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcResourceUtilization, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvResourceUtization, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrResUtilization As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcResourceUtilization As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvResourceUtization As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoResMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnOpenProject As DevExpress.XtraBars.BarButtonItem
End Class
