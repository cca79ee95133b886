<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFuelLibrary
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFuelLibrary))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrFuel = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcFuelLibrary = New DevExpress.XtraGrid.GridControl()
        Me.dgvFuelLibrary = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiFuelId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiFuelDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiFuelRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResLiFuelUm = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcFuelLibrary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvFuelLibrary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 1
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl.Size = New System.Drawing.Size(876, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrFuel})
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'pgrFuel
        '
        Me.pgrFuel.MergeOrder = 0
        Me.pgrFuel.Name = "pgrFuel"
        Me.pgrFuel.Text = "Fuel Library"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 488)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(876, 22)
        '
        'grcFuelLibrary
        '
        Me.grcFuelLibrary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcFuelLibrary.Location = New System.Drawing.Point(0, 168)
        Me.grcFuelLibrary.MainView = Me.dgvFuelLibrary
        Me.grcFuelLibrary.MenuManager = Me.RibbonControl
        Me.grcFuelLibrary.Name = "grcFuelLibrary"
        Me.grcFuelLibrary.Size = New System.Drawing.Size(876, 320)
        Me.grcFuelLibrary.TabIndex = 2
        Me.grcFuelLibrary.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvFuelLibrary})
        '
        'dgvFuelLibrary
        '
        Me.dgvFuelLibrary.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa, Me.colCmoResLiFuelId, Me.colCmoResLiFuelDesc, Me.colCmoResLiFuelRate, Me.colCmoResLiFuelUm})
        Me.dgvFuelLibrary.GridControl = Me.grcFuelLibrary
        Me.dgvFuelLibrary.Name = "dgvFuelLibrary"
        Me.dgvFuelLibrary.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvFuelLibrary.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.dgvFuelLibrary.OptionsView.ColumnAutoWidth = False
        Me.dgvFuelLibrary.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvFuelLibrary.OptionsView.ShowGroupPanel = False
        '
        'colAlvariaCrBy
        '
        Me.colAlvariaCrBy.Caption = "Created By"
        Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
        Me.colAlvariaCrBy.OptionsColumn.ReadOnly = True
        Me.colAlvariaCrBy.Width = 200
        '
        'colAlvariaCrByDa
        '
        Me.colAlvariaCrByDa.Caption = "Created"
        Me.colAlvariaCrByDa.DisplayFormat.FormatString = "G"
        Me.colAlvariaCrByDa.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        Me.colAlvariaCrByDa.OptionsColumn.ReadOnly = True
        Me.colAlvariaCrByDa.Width = 150
        '
        'colAlvariaMoBy
        '
        Me.colAlvariaMoBy.Caption = "Modified By"
        Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
        Me.colAlvariaMoBy.OptionsColumn.ReadOnly = True
        Me.colAlvariaMoBy.Width = 200
        '
        'colAlvariaMoByDa
        '
        Me.colAlvariaMoByDa.Caption = "Modified"
        Me.colAlvariaMoByDa.DisplayFormat.FormatString = "G"
        Me.colAlvariaMoByDa.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        Me.colAlvariaMoByDa.OptionsColumn.ReadOnly = True
        Me.colAlvariaMoByDa.Width = 150
        '
        'colCmoResLiFuelId
        '
        Me.colCmoResLiFuelId.Caption = "Id"
        Me.colCmoResLiFuelId.FieldName = "CmoResLiFuelId"
        Me.colCmoResLiFuelId.Name = "colCmoResLiFuelId"
        Me.colCmoResLiFuelId.OptionsColumn.ReadOnly = True
        '
        'colCmoResLiFuelDesc
        '
        Me.colCmoResLiFuelDesc.Caption = "Description"
        Me.colCmoResLiFuelDesc.FieldName = "CmoResLiFuelDesc"
        Me.colCmoResLiFuelDesc.Name = "colCmoResLiFuelDesc"
        Me.colCmoResLiFuelDesc.Visible = True
        Me.colCmoResLiFuelDesc.VisibleIndex = 0
        Me.colCmoResLiFuelDesc.Width = 319
        '
        'colCmoResLiFuelRate
        '
        Me.colCmoResLiFuelRate.Caption = "Rate"
        Me.colCmoResLiFuelRate.DisplayFormat.FormatString = "c"
        Me.colCmoResLiFuelRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResLiFuelRate.FieldName = "CmoResLiFuelRate"
        Me.colCmoResLiFuelRate.Name = "colCmoResLiFuelRate"
        Me.colCmoResLiFuelRate.Visible = True
        Me.colCmoResLiFuelRate.VisibleIndex = 1
        Me.colCmoResLiFuelRate.Width = 137
        '
        'colCmoResLiFuelUm
        '
        Me.colCmoResLiFuelUm.Caption = "UM"
        Me.colCmoResLiFuelUm.FieldName = "CmoResLiFuelUm"
        Me.colCmoResLiFuelUm.Name = "colCmoResLiFuelUm"
        Me.colCmoResLiFuelUm.Visible = True
        Me.colCmoResLiFuelUm.VisibleIndex = 2
        '
        'frmFuelLibrary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(876, 510)
        Me.Controls.Add(Me.grcFuelLibrary)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmFuelLibrary.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "frmFuelLibrary"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmFuelLibrary"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcFuelLibrary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvFuelLibrary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrFuel As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcFuelLibrary As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvFuelLibrary As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiFuelId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiFuelDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiFuelRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResLiFuelUm As DevExpress.XtraGrid.Columns.GridColumn
End Class
