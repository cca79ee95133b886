<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSagePhase
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSagePhase))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnImportSelected = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcSagePhase = New DevExpress.XtraGrid.GridControl()
        Me.dgvSagePhase = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPhaseId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhaseDivision = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhaseSection = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhase = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhaseCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcSagePhase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSagePhase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnImportSelected})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 2
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl.Size = New System.Drawing.Size(940, 209)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnImportSelected
        '
        Me.btnImportSelected.Caption = "Import Selected"
        Me.btnImportSelected.Id = 1
        Me.btnImportSelected.ImageOptions.SvgImage = CType(resources.GetObject("btnImportSelected.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImportSelected.Name = "btnImportSelected"
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnImportSelected)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Sage Phase"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 618)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(940, 39)
        '
        'grcSagePhase
        '
        Me.grcSagePhase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcSagePhase.Location = New System.Drawing.Point(0, 209)
        Me.grcSagePhase.MainView = Me.dgvSagePhase
        Me.grcSagePhase.MenuManager = Me.RibbonControl
        Me.grcSagePhase.Name = "grcSagePhase"
        Me.grcSagePhase.Size = New System.Drawing.Size(940, 409)
        Me.grcSagePhase.TabIndex = 2
        Me.grcSagePhase.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvSagePhase})
        '
        'dgvSagePhase
        '
        Me.dgvSagePhase.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPhaseId, Me.colPhaseDivision, Me.colPhaseSection, Me.colPhase, Me.colPhaseCode, Me.colDescription, Me.colUnitName, Me.colIsGroup})
        Me.dgvSagePhase.GridControl = Me.grcSagePhase
        Me.dgvSagePhase.Name = "dgvSagePhase"
        Me.dgvSagePhase.OptionsSelection.MultiSelect = True
        Me.dgvSagePhase.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.dgvSagePhase.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvSagePhase.OptionsView.ColumnAutoWidth = False
        Me.dgvSagePhase.ViewCaption = "Sage Phases"
        '
        'colPhaseId
        '
        Me.colPhaseId.Caption = "Phase Id"
        Me.colPhaseId.FieldName = "PhaseId"
        Me.colPhaseId.Name = "colPhaseId"
        '
        'colPhaseDivision
        '
        Me.colPhaseDivision.Caption = "Phase Division"
        Me.colPhaseDivision.FieldName = "PhaseDivision"
        Me.colPhaseDivision.Name = "colPhaseDivision"
        Me.colPhaseDivision.Visible = True
        Me.colPhaseDivision.VisibleIndex = 1
        Me.colPhaseDivision.Width = 122
        '
        'colPhaseSection
        '
        Me.colPhaseSection.Caption = "Phase Section"
        Me.colPhaseSection.FieldName = "PhaseSection"
        Me.colPhaseSection.Name = "colPhaseSection"
        Me.colPhaseSection.Visible = True
        Me.colPhaseSection.VisibleIndex = 2
        '
        'colPhase
        '
        Me.colPhase.Caption = "Phase"
        Me.colPhase.FieldName = "Phase"
        Me.colPhase.Name = "colPhase"
        Me.colPhase.Visible = True
        Me.colPhase.VisibleIndex = 3
        '
        'colPhaseCode
        '
        Me.colPhaseCode.Caption = "Phase Code"
        Me.colPhaseCode.FieldName = "PhaseCode"
        Me.colPhaseCode.Name = "colPhaseCode"
        Me.colPhaseCode.Visible = True
        Me.colPhaseCode.VisibleIndex = 4
        Me.colPhaseCode.Width = 148
        '
        'colDescription
        '
        Me.colDescription.Caption = "Description"
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 5
        Me.colDescription.Width = 422
        '
        'colUnitName
        '
        Me.colUnitName.Caption = "Unit Name"
        Me.colUnitName.FieldName = "UnitName"
        Me.colUnitName.Name = "colUnitName"
        Me.colUnitName.Visible = True
        Me.colUnitName.VisibleIndex = 6
        '
        'colIsGroup
        '
        Me.colIsGroup.Caption = "Is Group"
        Me.colIsGroup.FieldName = "IsGroup"
        Me.colIsGroup.Name = "colIsGroup"
        Me.colIsGroup.Visible = True
        Me.colIsGroup.VisibleIndex = 7
        '
        'frmSagePhase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(940, 657)
        Me.Controls.Add(Me.grcSagePhase)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Me.Name = "frmSagePhase"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmSagePhase"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcSagePhase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSagePhase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcSagePhase As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvSagePhase As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPhaseId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPhaseCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPhaseDivision As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPhaseSection As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPhase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnImportSelected As DevExpress.XtraBars.BarButtonItem
End Class
