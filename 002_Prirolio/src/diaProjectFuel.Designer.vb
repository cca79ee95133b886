<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class diaProjectFuel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaProjectFuel))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnSaveAndClose = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcPrjFuel = New DevExpress.XtraGrid.GridControl()
        Me.dgvPrjFuel = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn81 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaFuelRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaFuelConsTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaFuelTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFuelId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcPrjFuel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrjFuel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnSaveAndClose})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonControl.MaxItemId = 2
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(737, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Caption = "Save and Close"
        Me.btnSaveAndClose.Id = 1
        Me.btnSaveAndClose.ImageOptions.SvgImage = CType(resources.GetObject("btnSaveAndClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Project Fuel"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSaveAndClose)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Project Fuel"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 458)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(737, 22)
        '
        'grcPrjFuel
        '
        Me.grcPrjFuel.DataMember = "cmoreslifuel"
        Me.grcPrjFuel.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'grcPrjFuel.EmbeddedNavigator
        '
        Me.grcPrjFuel.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(5, 48, 5, 48)
        Me.grcPrjFuel.Location = New System.Drawing.Point(0, 168)
        Me.grcPrjFuel.MainView = Me.dgvPrjFuel
        Me.grcPrjFuel.Margin = New System.Windows.Forms.Padding(5, 48, 5, 48)
        Me.grcPrjFuel.Name = "grcPrjFuel"
        Me.grcPrjFuel.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.grcPrjFuel.Size = New System.Drawing.Size(737, 290)
        Me.grcPrjFuel.TabIndex = 4
        Me.grcPrjFuel.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPrjFuel})
        '
        'dgvPrjFuel
        '
        Me.dgvPrjFuel.ColumnPanelRowHeight = 0
        Me.dgvPrjFuel.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn81, Me.colCmoResMaFuelRate, Me.colCmoResMaFuelConsTotal, Me.colCmoResMaFuelTotal, Me.colFuelId})
        Me.dgvPrjFuel.DetailHeight = 18176
        Me.dgvPrjFuel.FooterPanelHeight = 0
        Me.dgvPrjFuel.GridControl = Me.grcPrjFuel
        Me.dgvPrjFuel.GroupRowHeight = 0
        Me.dgvPrjFuel.LevelIndent = 0
        Me.dgvPrjFuel.Name = "dgvPrjFuel"
        Me.dgvPrjFuel.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvPrjFuel.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvPrjFuel.OptionsEditForm.PopupEditFormWidth = 117
        Me.dgvPrjFuel.OptionsSelection.MultiSelect = True
        Me.dgvPrjFuel.OptionsView.ColumnAutoWidth = False
        Me.dgvPrjFuel.OptionsView.RowAutoHeight = True
        Me.dgvPrjFuel.OptionsView.ShowDetailButtons = False
        Me.dgvPrjFuel.OptionsView.ShowFooter = True
        Me.dgvPrjFuel.OptionsView.ShowGroupPanel = False
        Me.dgvPrjFuel.PreviewIndent = 0
        Me.dgvPrjFuel.RowHeight = 0
        Me.dgvPrjFuel.ViewCaptionHeight = 0
        '
        'GridColumn81
        '
        Me.GridColumn81.Caption = "Project"
        Me.GridColumn81.FieldName = "PrjMaId"
        Me.GridColumn81.MinWidth = 199
        Me.GridColumn81.Name = "GridColumn81"
        Me.GridColumn81.OptionsColumn.AllowEdit = False
        Me.GridColumn81.Width = 384
        '
        'colCmoResMaFuelRate
        '
        Me.colCmoResMaFuelRate.Caption = "Rate"
        Me.colCmoResMaFuelRate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colCmoResMaFuelRate.DisplayFormat.FormatString = "c2"
        Me.colCmoResMaFuelRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResMaFuelRate.FieldName = "CmoResMaFuelRate"
        Me.colCmoResMaFuelRate.MinWidth = 100
        Me.colCmoResMaFuelRate.Name = "colCmoResMaFuelRate"
        Me.colCmoResMaFuelRate.Visible = True
        Me.colCmoResMaFuelRate.VisibleIndex = 1
        Me.colCmoResMaFuelRate.Width = 125
        '
        'colCmoResMaFuelConsTotal
        '
        Me.colCmoResMaFuelConsTotal.Caption = "Consumption Total"
        Me.colCmoResMaFuelConsTotal.DisplayFormat.FormatString = "n0"
        Me.colCmoResMaFuelConsTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResMaFuelConsTotal.FieldName = "CmoResMaFuelConsTotal"
        Me.colCmoResMaFuelConsTotal.MinWidth = 100
        Me.colCmoResMaFuelConsTotal.Name = "colCmoResMaFuelConsTotal"
        Me.colCmoResMaFuelConsTotal.OptionsColumn.AllowEdit = False
        Me.colCmoResMaFuelConsTotal.Visible = True
        Me.colCmoResMaFuelConsTotal.VisibleIndex = 2
        Me.colCmoResMaFuelConsTotal.Width = 125
        '
        'colCmoResMaFuelTotal
        '
        Me.colCmoResMaFuelTotal.Caption = "Total Cost"
        Me.colCmoResMaFuelTotal.DisplayFormat.FormatString = "c2"
        Me.colCmoResMaFuelTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoResMaFuelTotal.FieldName = "CmoResMaFuelTotal"
        Me.colCmoResMaFuelTotal.MinWidth = 100
        Me.colCmoResMaFuelTotal.Name = "colCmoResMaFuelTotal"
        Me.colCmoResMaFuelTotal.OptionsColumn.AllowEdit = False
        Me.colCmoResMaFuelTotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoResMaFuelTotal", "{0:c2}")})
        Me.colCmoResMaFuelTotal.Visible = True
        Me.colCmoResMaFuelTotal.VisibleIndex = 3
        Me.colCmoResMaFuelTotal.Width = 125
        '
        'colFuelId
        '
        Me.colFuelId.Caption = "Fuel"
        Me.colFuelId.FieldName = "CmoResLiFuelId"
        Me.colFuelId.Name = "colFuelId"
        Me.colFuelId.Visible = True
        Me.colFuelId.VisibleIndex = 0
        Me.colFuelId.Width = 303
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.EditFormat.FormatString = "n3"
        Me.RepositoryItemTextEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'diaProjectFuel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(737, 480)
        Me.Controls.Add(Me.grcPrjFuel)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("diaProjectFuel.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "diaProjectFuel"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Project Fuel"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcPrjFuel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPrjFuel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcPrjFuel As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPrjFuel As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn81 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResMaFuelRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResMaFuelConsTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResMaFuelTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSaveAndClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colFuelId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
End Class
