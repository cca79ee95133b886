<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProjectSoftCostLibrary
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProjectSoftCostLibrary))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnOkDialog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancelDialog = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrPrjAddLibrary = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcProjectSoftCostLibrary = New DevExpress.XtraGrid.GridControl()
        Me.dgvProjectSoftCostLibrary = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colProjectSoftCostLibId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectSoftCostSequence = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectSoftCostDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectSoftCostValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectSoftCostType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectSoftCostCalcBasisLabor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectSoftCostCalcBasisEquip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectSoftCostCalcBasisMaterial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectSoftCostCalcBasisSubcontract = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectSoftCostCalcBasisOther = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectSoftCostCalcType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectSoftCostCalcItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectSoftCostNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectSoftCostDefault = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcProjectSoftCostLibrary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvProjectSoftCostLibrary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnOkDialog, Me.btnCancelDialog})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 3
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl.Size = New System.Drawing.Size(1447, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnOkDialog
        '
        Me.btnOkDialog.Caption = "OK"
        Me.btnOkDialog.Id = 1
        Me.btnOkDialog.ImageOptions.SvgImage = CType(resources.GetObject("btnOkDialog.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOkDialog.Name = "btnOkDialog"
        '
        'btnCancelDialog
        '
        Me.btnCancelDialog.Caption = "Cancel"
        Me.btnCancelDialog.Id = 2
        Me.btnCancelDialog.ImageOptions.SvgImage = CType(resources.GetObject("btnCancelDialog.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancelDialog.Name = "btnCancelDialog"
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog, Me.pgrPrjAddLibrary})
        Me.rpgHome.MergeOrder = 0
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'pgrDialog
        '
        Me.pgrDialog.ItemLinks.Add(Me.btnOkDialog)
        Me.pgrDialog.ItemLinks.Add(Me.btnCancelDialog)
        Me.pgrDialog.Name = "pgrDialog"
        Me.pgrDialog.Text = "Dialog"
        Me.pgrDialog.Visible = False
        '
        'pgrPrjAddLibrary
        '
        Me.pgrPrjAddLibrary.MergeOrder = 0
        Me.pgrPrjAddLibrary.Name = "pgrPrjAddLibrary"
        Me.pgrPrjAddLibrary.Text = "Soft Cost Library"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 840)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1447, 22)
        '
        'grcProjectSoftCostLibrary
        '
        Me.grcProjectSoftCostLibrary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcProjectSoftCostLibrary.Location = New System.Drawing.Point(0, 168)
        Me.grcProjectSoftCostLibrary.MainView = Me.dgvProjectSoftCostLibrary
        Me.grcProjectSoftCostLibrary.MenuManager = Me.RibbonControl
        Me.grcProjectSoftCostLibrary.Name = "grcProjectSoftCostLibrary"
        Me.grcProjectSoftCostLibrary.Size = New System.Drawing.Size(1447, 672)
        Me.grcProjectSoftCostLibrary.TabIndex = 2
        Me.grcProjectSoftCostLibrary.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvProjectSoftCostLibrary})
        '
        'dgvProjectSoftCostLibrary
        '
        Me.dgvProjectSoftCostLibrary.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.dgvProjectSoftCostLibrary.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.dgvProjectSoftCostLibrary.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.dgvProjectSoftCostLibrary.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colProjectSoftCostLibId, Me.colProjectSoftCostSequence, Me.colProjectSoftCostDesc, Me.colProjectSoftCostValue, Me.colProjectSoftCostType, Me.colProjectSoftCostCalcBasisLabor, Me.colProjectSoftCostCalcBasisEquip, Me.colProjectSoftCostCalcBasisMaterial, Me.colProjectSoftCostCalcBasisSubcontract, Me.colProjectSoftCostCalcBasisOther, Me.colProjectSoftCostCalcType, Me.colProjectSoftCostCalcItem, Me.colProjectSoftCostNotes, Me.colProjectSoftCostDefault})
        Me.dgvProjectSoftCostLibrary.DetailHeight = 295
        Me.dgvProjectSoftCostLibrary.FixedLineWidth = 3
        Me.dgvProjectSoftCostLibrary.GridControl = Me.grcProjectSoftCostLibrary
        Me.dgvProjectSoftCostLibrary.Name = "dgvProjectSoftCostLibrary"
        Me.dgvProjectSoftCostLibrary.OptionsEditForm.PopupEditFormWidth = 622
        Me.dgvProjectSoftCostLibrary.OptionsSelection.MultiSelect = True
        Me.dgvProjectSoftCostLibrary.OptionsView.ColumnAutoWidth = False
        Me.dgvProjectSoftCostLibrary.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvProjectSoftCostLibrary.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colProjectSoftCostSequence, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colProjectSoftCostLibId
        '
        Me.colProjectSoftCostLibId.Caption = "Soft Cost Library Id"
        Me.colProjectSoftCostLibId.FieldName = "ProjectSoftCostLibId"
        Me.colProjectSoftCostLibId.MinWidth = 24
        Me.colProjectSoftCostLibId.Name = "colProjectSoftCostLibId"
        Me.colProjectSoftCostLibId.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colProjectSoftCostLibId.OptionsColumn.ReadOnly = True
        Me.colProjectSoftCostLibId.Width = 94
        '
        'colProjectSoftCostSequence
        '
        Me.colProjectSoftCostSequence.Caption = "Sequence"
        Me.colProjectSoftCostSequence.FieldName = "ProjectSoftCostSequence"
        Me.colProjectSoftCostSequence.MinWidth = 26
        Me.colProjectSoftCostSequence.Name = "colProjectSoftCostSequence"
        Me.colProjectSoftCostSequence.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colProjectSoftCostSequence.Visible = True
        Me.colProjectSoftCostSequence.VisibleIndex = 0
        Me.colProjectSoftCostSequence.Width = 122
        '
        'colProjectSoftCostDesc
        '
        Me.colProjectSoftCostDesc.Caption = "Description"
        Me.colProjectSoftCostDesc.FieldName = "ProjectSoftCostDesc"
        Me.colProjectSoftCostDesc.MinWidth = 24
        Me.colProjectSoftCostDesc.Name = "colProjectSoftCostDesc"
        Me.colProjectSoftCostDesc.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colProjectSoftCostDesc.Visible = True
        Me.colProjectSoftCostDesc.VisibleIndex = 1
        Me.colProjectSoftCostDesc.Width = 316
        '
        'colProjectSoftCostValue
        '
        Me.colProjectSoftCostValue.Caption = "Value"
        Me.colProjectSoftCostValue.DisplayFormat.FormatString = "n4"
        Me.colProjectSoftCostValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colProjectSoftCostValue.FieldName = "ProjectSoftCostValue"
        Me.colProjectSoftCostValue.MinWidth = 24
        Me.colProjectSoftCostValue.Name = "colProjectSoftCostValue"
        Me.colProjectSoftCostValue.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colProjectSoftCostValue.Visible = True
        Me.colProjectSoftCostValue.VisibleIndex = 4
        Me.colProjectSoftCostValue.Width = 94
        '
        'colProjectSoftCostType
        '
        Me.colProjectSoftCostType.Caption = "Type"
        Me.colProjectSoftCostType.FieldName = "ProjectSoftCostType"
        Me.colProjectSoftCostType.MinWidth = 24
        Me.colProjectSoftCostType.Name = "colProjectSoftCostType"
        Me.colProjectSoftCostType.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colProjectSoftCostType.OptionsColumn.ReadOnly = True
        Me.colProjectSoftCostType.Width = 158
        '
        'colProjectSoftCostCalcBasisLabor
        '
        Me.colProjectSoftCostCalcBasisLabor.Caption = "Labor"
        Me.colProjectSoftCostCalcBasisLabor.FieldName = "ProjectSoftCostCalcBasisLabor"
        Me.colProjectSoftCostCalcBasisLabor.MinWidth = 24
        Me.colProjectSoftCostCalcBasisLabor.Name = "colProjectSoftCostCalcBasisLabor"
        Me.colProjectSoftCostCalcBasisLabor.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colProjectSoftCostCalcBasisLabor.Visible = True
        Me.colProjectSoftCostCalcBasisLabor.VisibleIndex = 5
        '
        'colProjectSoftCostCalcBasisEquip
        '
        Me.colProjectSoftCostCalcBasisEquip.Caption = "Equip"
        Me.colProjectSoftCostCalcBasisEquip.FieldName = "ProjectSoftCostCalcBasisEquip"
        Me.colProjectSoftCostCalcBasisEquip.MinWidth = 24
        Me.colProjectSoftCostCalcBasisEquip.Name = "colProjectSoftCostCalcBasisEquip"
        Me.colProjectSoftCostCalcBasisEquip.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colProjectSoftCostCalcBasisEquip.Visible = True
        Me.colProjectSoftCostCalcBasisEquip.VisibleIndex = 6
        Me.colProjectSoftCostCalcBasisEquip.Width = 80
        '
        'colProjectSoftCostCalcBasisMaterial
        '
        Me.colProjectSoftCostCalcBasisMaterial.Caption = "Material"
        Me.colProjectSoftCostCalcBasisMaterial.FieldName = "ProjectSoftCostCalcBasisMaterial"
        Me.colProjectSoftCostCalcBasisMaterial.MinWidth = 24
        Me.colProjectSoftCostCalcBasisMaterial.Name = "colProjectSoftCostCalcBasisMaterial"
        Me.colProjectSoftCostCalcBasisMaterial.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colProjectSoftCostCalcBasisMaterial.Visible = True
        Me.colProjectSoftCostCalcBasisMaterial.VisibleIndex = 7
        Me.colProjectSoftCostCalcBasisMaterial.Width = 84
        '
        'colProjectSoftCostCalcBasisSubcontract
        '
        Me.colProjectSoftCostCalcBasisSubcontract.Caption = "Sub"
        Me.colProjectSoftCostCalcBasisSubcontract.FieldName = "ProjectSoftCostCalcBasisSubcontract"
        Me.colProjectSoftCostCalcBasisSubcontract.MinWidth = 24
        Me.colProjectSoftCostCalcBasisSubcontract.Name = "colProjectSoftCostCalcBasisSubcontract"
        Me.colProjectSoftCostCalcBasisSubcontract.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colProjectSoftCostCalcBasisSubcontract.Visible = True
        Me.colProjectSoftCostCalcBasisSubcontract.VisibleIndex = 8
        Me.colProjectSoftCostCalcBasisSubcontract.Width = 68
        '
        'colProjectSoftCostCalcBasisOther
        '
        Me.colProjectSoftCostCalcBasisOther.Caption = "Other"
        Me.colProjectSoftCostCalcBasisOther.FieldName = "ProjectSoftCostCalcBasisOther"
        Me.colProjectSoftCostCalcBasisOther.MinWidth = 24
        Me.colProjectSoftCostCalcBasisOther.Name = "colProjectSoftCostCalcBasisOther"
        Me.colProjectSoftCostCalcBasisOther.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colProjectSoftCostCalcBasisOther.Visible = True
        Me.colProjectSoftCostCalcBasisOther.VisibleIndex = 9
        '
        'colProjectSoftCostCalcType
        '
        Me.colProjectSoftCostCalcType.Caption = "Calc type"
        Me.colProjectSoftCostCalcType.FieldName = "ProjectSoftCostCalcType"
        Me.colProjectSoftCostCalcType.MinWidth = 24
        Me.colProjectSoftCostCalcType.Name = "colProjectSoftCostCalcType"
        Me.colProjectSoftCostCalcType.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colProjectSoftCostCalcType.Visible = True
        Me.colProjectSoftCostCalcType.VisibleIndex = 3
        Me.colProjectSoftCostCalcType.Width = 152
        '
        'colProjectSoftCostCalcItem
        '
        Me.colProjectSoftCostCalcItem.Caption = "Allocated"
        Me.colProjectSoftCostCalcItem.FieldName = "ProjectSoftCostCalcItem"
        Me.colProjectSoftCostCalcItem.MinWidth = 24
        Me.colProjectSoftCostCalcItem.Name = "colProjectSoftCostCalcItem"
        Me.colProjectSoftCostCalcItem.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colProjectSoftCostCalcItem.OptionsColumn.ReadOnly = True
        Me.colProjectSoftCostCalcItem.Visible = True
        Me.colProjectSoftCostCalcItem.VisibleIndex = 10
        Me.colProjectSoftCostCalcItem.Width = 158
        '
        'colProjectSoftCostNotes
        '
        Me.colProjectSoftCostNotes.Caption = "Notes"
        Me.colProjectSoftCostNotes.FieldName = "ProjectSoftCostNotes"
        Me.colProjectSoftCostNotes.MinWidth = 201
        Me.colProjectSoftCostNotes.Name = "colProjectSoftCostNotes"
        Me.colProjectSoftCostNotes.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colProjectSoftCostNotes.Visible = True
        Me.colProjectSoftCostNotes.VisibleIndex = 11
        Me.colProjectSoftCostNotes.Width = 285
        '
        'colProjectSoftCostDefault
        '
        Me.colProjectSoftCostDefault.Caption = "Default"
        Me.colProjectSoftCostDefault.FieldName = "ProjectSoftCostDefault"
        Me.colProjectSoftCostDefault.Name = "colProjectSoftCostDefault"
        Me.colProjectSoftCostDefault.Visible = True
        Me.colProjectSoftCostDefault.VisibleIndex = 2
        Me.colProjectSoftCostDefault.Width = 87
        '
        'frmProjectSoftCostLibrary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1447, 862)
        Me.Controls.Add(Me.grcProjectSoftCostLibrary)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmProjectSoftCostLibrary.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "frmProjectSoftCostLibrary"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Soft Cost Library"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcProjectSoftCostLibrary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvProjectSoftCostLibrary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrPrjAddLibrary As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcProjectSoftCostLibrary As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvProjectSoftCostLibrary As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colProjectSoftCostLibId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostSequence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostCalcBasisLabor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostCalcBasisEquip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostCalcBasisMaterial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostCalcBasisSubcontract As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostCalcBasisOther As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostCalcType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostCalcItem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnOkDialog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancelDialog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colProjectSoftCostDefault As DevExpress.XtraGrid.Columns.GridColumn
End Class
