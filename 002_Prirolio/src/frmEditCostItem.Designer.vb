<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditCostItem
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditCostItem))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSaveAndClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSaveAndNew = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSave = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateCostDB = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrCostItem = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrResource = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.pnlHeader = New DevExpress.XtraEditors.PanelControl()
        Me.grcCostItem = New DevExpress.XtraGrid.GridControl()
        Me.dgvCostItem = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colCmoCosMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ1Um = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostSource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.pnlCostDetails = New DevExpress.XtraEditors.PanelControl()
        Me.vgcQuoteValues = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.rowCmoCosQuoteUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosQuote = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowQuoteCostType = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowCmoCostQuoteMatUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostQuoteMatTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostQuoteSubUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostQuoteSubTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAwardedVendor = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.vgcPlugValues = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.rowPlugUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosPlug = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowPlugCostType = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowCmoCostPlugLabUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugLabTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugEqpUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugEqpTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugMatUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugMatTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugSubUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugSubTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugOthUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugOthTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.vgcResource = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.rowResourceUnit = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosResTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowResourceCostType = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowResourceLabUnit = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosResLab = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowResourceEqpUnit = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosResEqp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowResourceMatUnit = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosResMat = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowResourceSubUnit = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosResSub = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowResourceOthUnit = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosResOth = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.vgcProduction = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.rowHours = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowQtyHr = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDay = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowQtyDay = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowManhour = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowManhourQty = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowQtyManhour = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowShiftHours = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowLaborCount = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEquipCount = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.grcResource = New DevExpress.XtraGrid.GridControl()
        Me.dgvResource = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colResourceNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceSequence = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProductionBased = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProductionQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.splCostDetails = New DevExpress.XtraEditors.SplitContainerControl()
        Me.repCalcEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        CType(Me.grcCostItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCostItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlCostDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCostDetails.SuspendLayout()
        CType(Me.vgcQuoteValues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vgcPlugValues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vgcResource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vgcProduction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcResource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvResource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splCostDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splCostDetails.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splCostDetails.Panel1.SuspendLayout()
        CType(Me.splCostDetails.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splCostDetails.Panel2.SuspendLayout()
        Me.splCostDetails.SuspendLayout()
        CType(Me.repCalcEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.BarButtonItem1, Me.btnSaveAndClose, Me.btnSaveAndNew, Me.btnSave, Me.btnDelete, Me.btnUpdateCostDB})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonControl.MaxItemId = 8
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(1878, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonControl.Visible = False
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Add Resource"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Caption = "Save and Close"
        Me.btnSaveAndClose.Id = 2
        Me.btnSaveAndClose.ImageOptions.SvgImage = CType(resources.GetObject("btnSaveAndClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSaveAndClose.MergeOrder = -1
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        '
        'btnSaveAndNew
        '
        Me.btnSaveAndNew.Caption = "Save and New"
        Me.btnSaveAndNew.Id = 4
        Me.btnSaveAndNew.ImageOptions.SvgImage = CType(resources.GetObject("btnSaveAndNew.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSaveAndNew.Name = "btnSaveAndNew"
        '
        'btnSave
        '
        Me.btnSave.Caption = "Save"
        Me.btnSave.Id = 5
        Me.btnSave.ImageOptions.SvgImage = CType(resources.GetObject("btnSave.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSave.MergeOrder = -1
        Me.btnSave.Name = "btnSave"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 6
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'btnUpdateCostDB
        '
        Me.btnUpdateCostDB.Caption = "Update Cost DB"
        Me.btnUpdateCostDB.Id = 7
        Me.btnUpdateCostDB.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateCostDB.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateCostDB.Name = "btnUpdateCostDB"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrCostItem, Me.pgrResource})
        Me.RibbonPage1.MergeOrder = 0
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Home"
        '
        'pgrCostItem
        '
        Me.pgrCostItem.ItemLinks.Add(Me.btnSaveAndClose)
        Me.pgrCostItem.ItemLinks.Add(Me.btnSave)
        Me.pgrCostItem.ItemLinks.Add(Me.btnSaveAndNew)
        Me.pgrCostItem.ItemLinks.Add(Me.btnUpdateCostDB)
        Me.pgrCostItem.MergeOrder = 0
        Me.pgrCostItem.Name = "pgrCostItem"
        Me.pgrCostItem.Text = "Home"
        '
        'pgrResource
        '
        Me.pgrResource.ItemLinks.Add(Me.BarButtonItem1)
        Me.pgrResource.ItemLinks.Add(Me.btnDelete)
        Me.pgrResource.MergeOrder = 0
        Me.pgrResource.Name = "pgrResource"
        Me.pgrResource.Text = "Resource"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 1297)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1878, 22)
        Me.RibbonStatusBar.Visible = False
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.grcCostItem)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(0, 168)
        Me.pnlHeader.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(1878, 114)
        Me.pnlHeader.TabIndex = 2
        '
        'grcCostItem
        '
        Me.grcCostItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcCostItem.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcCostItem.Location = New System.Drawing.Point(2, 2)
        Me.grcCostItem.MainView = Me.dgvCostItem
        Me.grcCostItem.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcCostItem.MenuManager = Me.RibbonControl
        Me.grcCostItem.Name = "grcCostItem"
        Me.grcCostItem.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoExEdit1, Me.RepositoryItemMemoEdit1})
        Me.grcCostItem.Size = New System.Drawing.Size(1874, 110)
        Me.grcCostItem.TabIndex = 31
        Me.grcCostItem.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvCostItem})
        '
        'dgvCostItem
        '
        Me.dgvCostItem.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvCostItem.Appearance.GroupRow.Options.UseFont = True
        Me.dgvCostItem.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvCostItem.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvCostItem.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvCostItem.Appearance.Row.Options.UseFont = True
        Me.dgvCostItem.AutoFillColumn = Me.colNotes
        Me.dgvCostItem.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoCosMaId, Me.colCmoCosMaDe, Me.colCmoCosMaQ1, Me.colCmoCosMaQ1Um, Me.colCostSource, Me.colCmoCosUp, Me.colCmoCosTot, Me.colNotes})
        Me.dgvCostItem.GridControl = Me.grcCostItem
        Me.dgvCostItem.Name = "dgvCostItem"
        Me.dgvCostItem.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvCostItem.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvCostItem.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvCostItem.OptionsCustomization.AllowColumnMoving = False
        Me.dgvCostItem.OptionsCustomization.AllowColumnResizing = False
        Me.dgvCostItem.OptionsCustomization.AllowFilter = False
        Me.dgvCostItem.OptionsCustomization.AllowGroup = False
        Me.dgvCostItem.OptionsCustomization.AllowMergedGrouping = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvCostItem.OptionsCustomization.AllowQuickHideColumns = False
        Me.dgvCostItem.OptionsCustomization.AllowSort = False
        Me.dgvCostItem.OptionsView.ColumnAutoWidth = False
        Me.dgvCostItem.OptionsView.ShowGroupPanel = False
        '
        'colNotes
        '
        Me.colNotes.Caption = "Notes"
        Me.colNotes.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colNotes.FieldName = "CmoCosMaNo"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.Visible = True
        Me.colNotes.VisibleIndex = 7
        Me.colNotes.Width = 444
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colCmoCosMaId
        '
        Me.colCmoCosMaId.Caption = "Work Task Id"
        Me.colCmoCosMaId.FieldName = "CmoCosMaId"
        Me.colCmoCosMaId.Name = "colCmoCosMaId"
        Me.colCmoCosMaId.OptionsColumn.AllowEdit = False
        Me.colCmoCosMaId.OptionsColumn.ReadOnly = True
        Me.colCmoCosMaId.Visible = True
        Me.colCmoCosMaId.VisibleIndex = 0
        Me.colCmoCosMaId.Width = 136
        '
        'colCmoCosMaDe
        '
        Me.colCmoCosMaDe.Caption = "Description"
        Me.colCmoCosMaDe.FieldName = "CmoCosMaDe"
        Me.colCmoCosMaDe.Name = "colCmoCosMaDe"
        Me.colCmoCosMaDe.Visible = True
        Me.colCmoCosMaDe.VisibleIndex = 1
        Me.colCmoCosMaDe.Width = 514
        '
        'colCmoCosMaQ1
        '
        Me.colCmoCosMaQ1.Caption = "Quantity"
        Me.colCmoCosMaQ1.DisplayFormat.FormatString = "n2"
        Me.colCmoCosMaQ1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMaQ1.FieldName = "CmoCosMaQ1"
        Me.colCmoCosMaQ1.Name = "colCmoCosMaQ1"
        Me.colCmoCosMaQ1.Tag = "Calc"
        Me.colCmoCosMaQ1.Visible = True
        Me.colCmoCosMaQ1.VisibleIndex = 2
        Me.colCmoCosMaQ1.Width = 192
        '
        'colCmoCosMaQ1Um
        '
        Me.colCmoCosMaQ1Um.Caption = "UM"
        Me.colCmoCosMaQ1Um.FieldName = "CmoCosMaQ1Um"
        Me.colCmoCosMaQ1Um.Name = "colCmoCosMaQ1Um"
        Me.colCmoCosMaQ1Um.Visible = True
        Me.colCmoCosMaQ1Um.VisibleIndex = 3
        Me.colCmoCosMaQ1Um.Width = 106
        '
        'colCostSource
        '
        Me.colCostSource.Caption = "Cost Source"
        Me.colCostSource.FieldName = "CmoCosSource"
        Me.colCostSource.Name = "colCostSource"
        Me.colCostSource.Tag = "Calc"
        Me.colCostSource.Visible = True
        Me.colCostSource.VisibleIndex = 6
        Me.colCostSource.Width = 181
        '
        'colCmoCosUp
        '
        Me.colCmoCosUp.Caption = "Unit Cost"
        Me.colCmoCosUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosUp.FieldName = "CmoCosUp"
        Me.colCmoCosUp.Name = "colCmoCosUp"
        Me.colCmoCosUp.OptionsColumn.AllowEdit = False
        Me.colCmoCosUp.OptionsColumn.ReadOnly = True
        Me.colCmoCosUp.Tag = "Calc"
        Me.colCmoCosUp.Visible = True
        Me.colCmoCosUp.VisibleIndex = 4
        Me.colCmoCosUp.Width = 199
        '
        'colCmoCosTot
        '
        Me.colCmoCosTot.Caption = "Total Cost"
        Me.colCmoCosTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCosTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosTot.FieldName = "CmoCosTot"
        Me.colCmoCosTot.Name = "colCmoCosTot"
        Me.colCmoCosTot.OptionsColumn.AllowEdit = False
        Me.colCmoCosTot.OptionsColumn.ReadOnly = True
        Me.colCmoCosTot.Tag = "Calc"
        Me.colCmoCosTot.Visible = True
        Me.colCmoCosTot.VisibleIndex = 5
        Me.colCmoCosTot.Width = 199
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'pnlCostDetails
        '
        Me.pnlCostDetails.Controls.Add(Me.vgcQuoteValues)
        Me.pnlCostDetails.Controls.Add(Me.vgcPlugValues)
        Me.pnlCostDetails.Controls.Add(Me.vgcResource)
        Me.pnlCostDetails.Controls.Add(Me.vgcProduction)
        Me.pnlCostDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlCostDetails.Location = New System.Drawing.Point(0, 0)
        Me.pnlCostDetails.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.pnlCostDetails.Name = "pnlCostDetails"
        Me.pnlCostDetails.Size = New System.Drawing.Size(1878, 370)
        Me.pnlCostDetails.TabIndex = 25
        '
        'vgcQuoteValues
        '
        Me.vgcQuoteValues.Caption = "Quote Values"
        Me.vgcQuoteValues.Dock = System.Windows.Forms.DockStyle.Left
        Me.vgcQuoteValues.Location = New System.Drawing.Point(1298, 2)
        Me.vgcQuoteValues.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.vgcQuoteValues.MenuManager = Me.RibbonControl
        Me.vgcQuoteValues.Name = "vgcQuoteValues"
        Me.vgcQuoteValues.OptionsView.MinRowAutoHeight = 12
        Me.vgcQuoteValues.OptionsView.ShowCaption = True
        Me.vgcQuoteValues.RecordWidth = 199
        Me.vgcQuoteValues.RowHeaderWidth = 199
        Me.vgcQuoteValues.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowCmoCosQuoteUp, Me.rowCmoCosQuote, Me.rowQuoteCostType, Me.rowCmoCostQuoteMatUp, Me.rowCmoCostQuoteMatTot, Me.rowCmoCostQuoteSubUp, Me.rowCmoCostQuoteSubTot, Me.rowAwardedVendor})
        Me.vgcQuoteValues.Size = New System.Drawing.Size(432, 366)
        Me.vgcQuoteValues.TabIndex = 2
        '
        'rowCmoCosQuoteUp
        '
        Me.rowCmoCosQuoteUp.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.rowCmoCosQuoteUp.AppearanceCell.Options.UseFont = True
        Me.rowCmoCosQuoteUp.Name = "rowCmoCosQuoteUp"
        Me.rowCmoCosQuoteUp.Properties.Caption = "Quote Unit"
        Me.rowCmoCosQuoteUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosQuoteUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosQuoteUp.Properties.FieldName = "CmoCosQuoteUp"
        Me.rowCmoCosQuoteUp.Properties.ReadOnly = True
        '
        'rowCmoCosQuote
        '
        Me.rowCmoCosQuote.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.rowCmoCosQuote.AppearanceCell.Options.UseFont = True
        Me.rowCmoCosQuote.Name = "rowCmoCosQuote"
        Me.rowCmoCosQuote.Properties.Caption = "Quote Total"
        Me.rowCmoCosQuote.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosQuote.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosQuote.Properties.FieldName = "CmoCosQuote"
        Me.rowCmoCosQuote.Properties.ReadOnly = True
        '
        'rowQuoteCostType
        '
        Me.rowQuoteCostType.Name = "rowQuoteCostType"
        Me.rowQuoteCostType.Properties.Caption = "Quote Cost Types"
        '
        'rowCmoCostQuoteMatUp
        '
        Me.rowCmoCostQuoteMatUp.Name = "rowCmoCostQuoteMatUp"
        Me.rowCmoCostQuoteMatUp.Properties.Caption = "Material Unit"
        Me.rowCmoCostQuoteMatUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostQuoteMatUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostQuoteMatUp.Properties.FieldName = "CmoCostQuoteMatUp"
        Me.rowCmoCostQuoteMatUp.Properties.ReadOnly = True
        Me.rowCmoCostQuoteMatUp.Tag = "10"
        '
        'rowCmoCostQuoteMatTot
        '
        Me.rowCmoCostQuoteMatTot.Name = "rowCmoCostQuoteMatTot"
        Me.rowCmoCostQuoteMatTot.Properties.Caption = "Material Total"
        Me.rowCmoCostQuoteMatTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostQuoteMatTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostQuoteMatTot.Properties.FieldName = "CmoCostQuoteMatTot"
        Me.rowCmoCostQuoteMatTot.Properties.ReadOnly = True
        Me.rowCmoCostQuoteMatTot.Tag = "10"
        '
        'rowCmoCostQuoteSubUp
        '
        Me.rowCmoCostQuoteSubUp.Name = "rowCmoCostQuoteSubUp"
        Me.rowCmoCostQuoteSubUp.Properties.Caption = "Subcontract Unit"
        Me.rowCmoCostQuoteSubUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostQuoteSubUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostQuoteSubUp.Properties.FieldName = "CmoCostQuoteSubUp"
        Me.rowCmoCostQuoteSubUp.Properties.ReadOnly = True
        Me.rowCmoCostQuoteSubUp.Tag = "10"
        '
        'rowCmoCostQuoteSubTot
        '
        Me.rowCmoCostQuoteSubTot.Name = "rowCmoCostQuoteSubTot"
        Me.rowCmoCostQuoteSubTot.Properties.Caption = "Subcontract Total"
        Me.rowCmoCostQuoteSubTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostQuoteSubTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostQuoteSubTot.Properties.FieldName = "CmoCostQuoteSubTot"
        Me.rowCmoCostQuoteSubTot.Properties.ReadOnly = True
        Me.rowCmoCostQuoteSubTot.Tag = "10"
        '
        'rowAwardedVendor
        '
        Me.rowAwardedVendor.Name = "rowAwardedVendor"
        Me.rowAwardedVendor.Properties.AllowEdit = False
        Me.rowAwardedVendor.Properties.FieldName = "AwardedVendor"
        '
        'vgcPlugValues
        '
        Me.vgcPlugValues.Caption = "Plug Values"
        Me.vgcPlugValues.Dock = System.Windows.Forms.DockStyle.Left
        Me.vgcPlugValues.Location = New System.Drawing.Point(866, 2)
        Me.vgcPlugValues.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.vgcPlugValues.MenuManager = Me.RibbonControl
        Me.vgcPlugValues.Name = "vgcPlugValues"
        Me.vgcPlugValues.OptionsView.MinRowAutoHeight = 12
        Me.vgcPlugValues.OptionsView.ShowCaption = True
        Me.vgcPlugValues.RecordWidth = 199
        Me.vgcPlugValues.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repCalcEdit})
        Me.vgcPlugValues.RowHeaderWidth = 199
        Me.vgcPlugValues.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowPlugUp, Me.rowCmoCosPlug, Me.rowPlugCostType, Me.rowCmoCostPlugLabUp, Me.rowCmoCostPlugLabTot, Me.rowCmoCostPlugEqpUp, Me.rowCmoCostPlugEqpTot, Me.rowCmoCostPlugMatUp, Me.rowCmoCostPlugMatTot, Me.rowCmoCostPlugSubUp, Me.rowCmoCostPlugSubTot, Me.rowCmoCostPlugOthUp, Me.rowCmoCostPlugOthTot})
        Me.vgcPlugValues.Size = New System.Drawing.Size(432, 366)
        Me.vgcPlugValues.TabIndex = 1
        '
        'rowPlugUp
        '
        Me.rowPlugUp.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.rowPlugUp.AppearanceCell.Options.UseFont = True
        Me.rowPlugUp.Name = "rowPlugUp"
        Me.rowPlugUp.Properties.Caption = "Plug Unit Cost"
        Me.rowPlugUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowPlugUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowPlugUp.Properties.FieldName = "CmoCosPlugUp"
        Me.rowPlugUp.Properties.ReadOnly = True
        '
        'rowCmoCosPlug
        '
        Me.rowCmoCosPlug.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.rowCmoCosPlug.AppearanceCell.Options.UseFont = True
        Me.rowCmoCosPlug.Name = "rowCmoCosPlug"
        Me.rowCmoCosPlug.Properties.AllowEdit = False
        Me.rowCmoCosPlug.Properties.Caption = "Plug Total Cost"
        Me.rowCmoCosPlug.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosPlug.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosPlug.Properties.FieldName = "CmoCosPlug"
        Me.rowCmoCosPlug.Properties.ReadOnly = True
        '
        'rowPlugCostType
        '
        Me.rowPlugCostType.Name = "rowPlugCostType"
        Me.rowPlugCostType.Properties.AllowEdit = False
        Me.rowPlugCostType.Properties.Caption = "Plug Cost Types"
        '
        'rowCmoCostPlugLabUp
        '
        Me.rowCmoCostPlugLabUp.Name = "rowCmoCostPlugLabUp"
        Me.rowCmoCostPlugLabUp.Properties.Caption = "Labor Unit"
        Me.rowCmoCostPlugLabUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugLabUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugLabUp.Properties.FieldName = "CmoCostPlugLabUp"
        Me.rowCmoCostPlugLabUp.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugLabUp.Tag = "10"
        '
        'rowCmoCostPlugLabTot
        '
        Me.rowCmoCostPlugLabTot.Name = "rowCmoCostPlugLabTot"
        Me.rowCmoCostPlugLabTot.Properties.Caption = "Labor Total"
        Me.rowCmoCostPlugLabTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugLabTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugLabTot.Properties.FieldName = "CmoCostPlugLabTot"
        Me.rowCmoCostPlugLabTot.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugLabTot.Tag = "20"
        '
        'rowCmoCostPlugEqpUp
        '
        Me.rowCmoCostPlugEqpUp.Name = "rowCmoCostPlugEqpUp"
        Me.rowCmoCostPlugEqpUp.Properties.Caption = "Equip Unit"
        Me.rowCmoCostPlugEqpUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugEqpUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugEqpUp.Properties.FieldName = "CmoCostPlugEqpUp"
        Me.rowCmoCostPlugEqpUp.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugEqpUp.Tag = "10"
        '
        'rowCmoCostPlugEqpTot
        '
        Me.rowCmoCostPlugEqpTot.Name = "rowCmoCostPlugEqpTot"
        Me.rowCmoCostPlugEqpTot.Properties.Caption = "Equip Total"
        Me.rowCmoCostPlugEqpTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugEqpTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugEqpTot.Properties.FieldName = "CmoCostPlugEqpTot"
        Me.rowCmoCostPlugEqpTot.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugEqpTot.Tag = "20"
        '
        'rowCmoCostPlugMatUp
        '
        Me.rowCmoCostPlugMatUp.Name = "rowCmoCostPlugMatUp"
        Me.rowCmoCostPlugMatUp.Properties.Caption = "Material Unit"
        Me.rowCmoCostPlugMatUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugMatUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugMatUp.Properties.FieldName = "CmoCostPlugMatUp"
        Me.rowCmoCostPlugMatUp.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugMatUp.Tag = "10"
        '
        'rowCmoCostPlugMatTot
        '
        Me.rowCmoCostPlugMatTot.Name = "rowCmoCostPlugMatTot"
        Me.rowCmoCostPlugMatTot.Properties.Caption = "Material Total"
        Me.rowCmoCostPlugMatTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugMatTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugMatTot.Properties.FieldName = "CmoCostPlugMatTot"
        Me.rowCmoCostPlugMatTot.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugMatTot.Tag = "20"
        '
        'rowCmoCostPlugSubUp
        '
        Me.rowCmoCostPlugSubUp.Name = "rowCmoCostPlugSubUp"
        Me.rowCmoCostPlugSubUp.Properties.Caption = "Subcontract Unit"
        Me.rowCmoCostPlugSubUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugSubUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugSubUp.Properties.FieldName = "CmoCostPlugSubUp"
        Me.rowCmoCostPlugSubUp.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugSubUp.Tag = "10"
        '
        'rowCmoCostPlugSubTot
        '
        Me.rowCmoCostPlugSubTot.Name = "rowCmoCostPlugSubTot"
        Me.rowCmoCostPlugSubTot.Properties.Caption = "Subcontract Total"
        Me.rowCmoCostPlugSubTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugSubTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugSubTot.Properties.FieldName = "CmoCostPlugSubTot"
        Me.rowCmoCostPlugSubTot.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugSubTot.Tag = "20"
        '
        'rowCmoCostPlugOthUp
        '
        Me.rowCmoCostPlugOthUp.Name = "rowCmoCostPlugOthUp"
        Me.rowCmoCostPlugOthUp.Properties.Caption = "Other Unit"
        Me.rowCmoCostPlugOthUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugOthUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugOthUp.Properties.FieldName = "CmoCostPlugOthUp"
        Me.rowCmoCostPlugOthUp.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugOthUp.Tag = "10"
        '
        'rowCmoCostPlugOthTot
        '
        Me.rowCmoCostPlugOthTot.Name = "rowCmoCostPlugOthTot"
        Me.rowCmoCostPlugOthTot.Properties.Caption = "Other Total"
        Me.rowCmoCostPlugOthTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugOthTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugOthTot.Properties.FieldName = "CmoCostPlugOthTot"
        Me.rowCmoCostPlugOthTot.Properties.RowEdit = Me.repCalcEdit
        Me.rowCmoCostPlugOthTot.Tag = "20"
        '
        'vgcResource
        '
        Me.vgcResource.Caption = "Detail Values"
        Me.vgcResource.Dock = System.Windows.Forms.DockStyle.Left
        Me.vgcResource.Location = New System.Drawing.Point(434, 2)
        Me.vgcResource.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.vgcResource.MenuManager = Me.RibbonControl
        Me.vgcResource.Name = "vgcResource"
        Me.vgcResource.OptionsView.MinRowAutoHeight = 12
        Me.vgcResource.OptionsView.ShowCaption = True
        Me.vgcResource.RecordWidth = 199
        Me.vgcResource.RowHeaderWidth = 199
        Me.vgcResource.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowResourceUnit, Me.rowCmoCosResTot, Me.rowResourceCostType, Me.rowResourceLabUnit, Me.rowCmoCosResLab, Me.rowResourceEqpUnit, Me.rowCmoCosResEqp, Me.rowResourceMatUnit, Me.rowCmoCosResMat, Me.rowResourceSubUnit, Me.rowCmoCosResSub, Me.rowResourceOthUnit, Me.rowCmoCosResOth})
        Me.vgcResource.Size = New System.Drawing.Size(432, 366)
        Me.vgcResource.TabIndex = 3
        '
        'rowResourceUnit
        '
        Me.rowResourceUnit.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.rowResourceUnit.AppearanceCell.Options.UseFont = True
        Me.rowResourceUnit.Height = 33
        Me.rowResourceUnit.Name = "rowResourceUnit"
        Me.rowResourceUnit.Properties.AllowEdit = False
        Me.rowResourceUnit.Properties.Caption = "Detail Unit"
        Me.rowResourceUnit.Properties.DisplayFormat.FormatString = "c2"
        Me.rowResourceUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowResourceUnit.Properties.FieldName = "CmoCosResUp"
        Me.rowResourceUnit.Properties.ReadOnly = True
        '
        'rowCmoCosResTot
        '
        Me.rowCmoCosResTot.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.rowCmoCosResTot.AppearanceCell.Options.UseFont = True
        Me.rowCmoCosResTot.Name = "rowCmoCosResTot"
        Me.rowCmoCosResTot.Properties.AllowEdit = False
        Me.rowCmoCosResTot.Properties.Caption = "Detail Total"
        Me.rowCmoCosResTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosResTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosResTot.Properties.FieldName = "CmoCosResTot"
        Me.rowCmoCosResTot.Properties.ReadOnly = True
        '
        'rowResourceCostType
        '
        Me.rowResourceCostType.Name = "rowResourceCostType"
        Me.rowResourceCostType.Properties.Caption = "Detail Cost Types"
        '
        'rowResourceLabUnit
        '
        Me.rowResourceLabUnit.Name = "rowResourceLabUnit"
        Me.rowResourceLabUnit.Properties.AllowEdit = False
        Me.rowResourceLabUnit.Properties.Caption = "Labor Unit"
        Me.rowResourceLabUnit.Properties.DisplayFormat.FormatString = "c2"
        Me.rowResourceLabUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowResourceLabUnit.Properties.FieldName = "ResourceLabUnit"
        Me.rowResourceLabUnit.Properties.ReadOnly = True
        Me.rowResourceLabUnit.Tag = "10"
        '
        'rowCmoCosResLab
        '
        Me.rowCmoCosResLab.Name = "rowCmoCosResLab"
        Me.rowCmoCosResLab.Properties.AllowEdit = False
        Me.rowCmoCosResLab.Properties.Caption = "Labor Total"
        Me.rowCmoCosResLab.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosResLab.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosResLab.Properties.FieldName = "CmoCosResLab"
        Me.rowCmoCosResLab.Properties.ReadOnly = True
        Me.rowCmoCosResLab.Tag = "10"
        '
        'rowResourceEqpUnit
        '
        Me.rowResourceEqpUnit.Name = "rowResourceEqpUnit"
        Me.rowResourceEqpUnit.Properties.AllowEdit = False
        Me.rowResourceEqpUnit.Properties.Caption = "Equip Unit"
        Me.rowResourceEqpUnit.Properties.DisplayFormat.FormatString = "c2"
        Me.rowResourceEqpUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowResourceEqpUnit.Properties.FieldName = "ResourceEqpUnit"
        Me.rowResourceEqpUnit.Properties.ReadOnly = True
        Me.rowResourceEqpUnit.Tag = "10"
        '
        'rowCmoCosResEqp
        '
        Me.rowCmoCosResEqp.Name = "rowCmoCosResEqp"
        Me.rowCmoCosResEqp.Properties.AllowEdit = False
        Me.rowCmoCosResEqp.Properties.Caption = "Equip Total"
        Me.rowCmoCosResEqp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosResEqp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosResEqp.Properties.FieldName = "CmoCosResEqp"
        Me.rowCmoCosResEqp.Properties.ReadOnly = True
        Me.rowCmoCosResEqp.Tag = "10"
        '
        'rowResourceMatUnit
        '
        Me.rowResourceMatUnit.Name = "rowResourceMatUnit"
        Me.rowResourceMatUnit.Properties.AllowEdit = False
        Me.rowResourceMatUnit.Properties.Caption = "Material Unit"
        Me.rowResourceMatUnit.Properties.DisplayFormat.FormatString = "c2"
        Me.rowResourceMatUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowResourceMatUnit.Properties.FieldName = "ResourceMatUnit"
        Me.rowResourceMatUnit.Properties.ReadOnly = True
        Me.rowResourceMatUnit.Tag = "10"
        '
        'rowCmoCosResMat
        '
        Me.rowCmoCosResMat.Name = "rowCmoCosResMat"
        Me.rowCmoCosResMat.Properties.AllowEdit = False
        Me.rowCmoCosResMat.Properties.Caption = "Material Total"
        Me.rowCmoCosResMat.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosResMat.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosResMat.Properties.FieldName = "CmoCosResMat"
        Me.rowCmoCosResMat.Properties.ReadOnly = True
        Me.rowCmoCosResMat.Tag = "10"
        '
        'rowResourceSubUnit
        '
        Me.rowResourceSubUnit.Name = "rowResourceSubUnit"
        Me.rowResourceSubUnit.Properties.AllowEdit = False
        Me.rowResourceSubUnit.Properties.Caption = "Subcontract Unit"
        Me.rowResourceSubUnit.Properties.DisplayFormat.FormatString = "c2"
        Me.rowResourceSubUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowResourceSubUnit.Properties.FieldName = "ResourceSubUnit"
        Me.rowResourceSubUnit.Properties.ReadOnly = True
        Me.rowResourceSubUnit.Tag = "10"
        '
        'rowCmoCosResSub
        '
        Me.rowCmoCosResSub.Name = "rowCmoCosResSub"
        Me.rowCmoCosResSub.Properties.AllowEdit = False
        Me.rowCmoCosResSub.Properties.Caption = "Subcontract Total"
        Me.rowCmoCosResSub.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosResSub.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosResSub.Properties.FieldName = "CmoCosResSub"
        Me.rowCmoCosResSub.Properties.ReadOnly = True
        Me.rowCmoCosResSub.Tag = "10"
        '
        'rowResourceOthUnit
        '
        Me.rowResourceOthUnit.Name = "rowResourceOthUnit"
        Me.rowResourceOthUnit.Properties.AllowEdit = False
        Me.rowResourceOthUnit.Properties.Caption = "Other Unit"
        Me.rowResourceOthUnit.Properties.DisplayFormat.FormatString = "c2"
        Me.rowResourceOthUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowResourceOthUnit.Properties.FieldName = "ResourceOthUnit"
        Me.rowResourceOthUnit.Properties.ReadOnly = True
        Me.rowResourceOthUnit.Tag = "10"
        '
        'rowCmoCosResOth
        '
        Me.rowCmoCosResOth.Name = "rowCmoCosResOth"
        Me.rowCmoCosResOth.Properties.AllowEdit = False
        Me.rowCmoCosResOth.Properties.Caption = "Other Total"
        Me.rowCmoCosResOth.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosResOth.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosResOth.Properties.FieldName = "CmoCosResOth"
        Me.rowCmoCosResOth.Properties.ReadOnly = True
        Me.rowCmoCosResOth.Tag = "10"
        '
        'vgcProduction
        '
        Me.vgcProduction.Caption = "Production Details"
        Me.vgcProduction.Dock = System.Windows.Forms.DockStyle.Left
        Me.vgcProduction.Location = New System.Drawing.Point(2, 2)
        Me.vgcProduction.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.vgcProduction.MenuManager = Me.RibbonControl
        Me.vgcProduction.Name = "vgcProduction"
        Me.vgcProduction.OptionsView.MinRowAutoHeight = 12
        Me.vgcProduction.OptionsView.ShowCaption = True
        Me.vgcProduction.RecordWidth = 199
        Me.vgcProduction.RowHeaderWidth = 199
        Me.vgcProduction.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowHours, Me.rowQtyHr, Me.rowDay, Me.rowQtyDay, Me.rowManhour, Me.rowManhourQty, Me.rowQtyManhour, Me.rowShiftHours, Me.rowLaborCount, Me.rowEquipCount})
        Me.vgcProduction.Size = New System.Drawing.Size(432, 366)
        Me.vgcProduction.TabIndex = 0
        '
        'rowHours
        '
        Me.rowHours.Name = "rowHours"
        Me.rowHours.Properties.Caption = "Hours"
        Me.rowHours.Properties.DisplayFormat.FormatString = "n4"
        Me.rowHours.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowHours.Properties.FieldName = "CmoCosMaHr"
        '
        'rowQtyHr
        '
        Me.rowQtyHr.Name = "rowQtyHr"
        Me.rowQtyHr.Properties.Caption = "Qty per Hour"
        Me.rowQtyHr.Properties.DisplayFormat.FormatString = "n4"
        Me.rowQtyHr.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowQtyHr.Properties.FieldName = "CmoCosQtyHr"
        '
        'rowDay
        '
        Me.rowDay.Name = "rowDay"
        Me.rowDay.Properties.Caption = "Days"
        Me.rowDay.Properties.DisplayFormat.FormatString = "n4"
        Me.rowDay.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowDay.Properties.FieldName = "CmoCosDay"
        '
        'rowQtyDay
        '
        Me.rowQtyDay.Name = "rowQtyDay"
        Me.rowQtyDay.Properties.Caption = "Qty per Day"
        Me.rowQtyDay.Properties.DisplayFormat.FormatString = "n4"
        Me.rowQtyDay.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowQtyDay.Properties.FieldName = "CmoCosQtyDay"
        '
        'rowManhour
        '
        Me.rowManhour.Name = "rowManhour"
        Me.rowManhour.Properties.Caption = "Manhours"
        Me.rowManhour.Properties.DisplayFormat.FormatString = "n4"
        Me.rowManhour.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowManhour.Properties.FieldName = "CmoCosResLabHr"
        Me.rowManhour.Properties.ReadOnly = False
        '
        'rowManhourQty
        '
        Me.rowManhourQty.Name = "rowManhourQty"
        Me.rowManhourQty.Properties.Caption = "Manhours per Qty"
        Me.rowManhourQty.Properties.DisplayFormat.FormatString = "n4"
        Me.rowManhourQty.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowManhourQty.Properties.FieldName = "CmoCosMHQty"
        Me.rowManhourQty.Properties.ReadOnly = False
        '
        'rowQtyManhour
        '
        Me.rowQtyManhour.Name = "rowQtyManhour"
        Me.rowQtyManhour.Properties.Caption = "Qty per Manhours"
        Me.rowQtyManhour.Properties.DisplayFormat.FormatString = "n4"
        Me.rowQtyManhour.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowQtyManhour.Properties.FieldName = "CmoCosQtyMH"
        Me.rowQtyManhour.Properties.ReadOnly = False
        '
        'rowShiftHours
        '
        Me.rowShiftHours.Name = "rowShiftHours"
        Me.rowShiftHours.Properties.Caption = "Shift Hours"
        Me.rowShiftHours.Properties.DisplayFormat.FormatString = "n2"
        Me.rowShiftHours.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowShiftHours.Properties.FieldName = "ShiftHours"
        '
        'rowLaborCount
        '
        Me.rowLaborCount.Name = "rowLaborCount"
        Me.rowLaborCount.Properties.Caption = "Labor Count"
        Me.rowLaborCount.Properties.DisplayFormat.FormatString = "n2"
        Me.rowLaborCount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowLaborCount.Properties.FieldName = "CmoCosLabCount"
        Me.rowLaborCount.Properties.ReadOnly = True
        '
        'rowEquipCount
        '
        Me.rowEquipCount.Name = "rowEquipCount"
        Me.rowEquipCount.Properties.Caption = "Equipment Count"
        Me.rowEquipCount.Properties.DisplayFormat.FormatString = "n2"
        Me.rowEquipCount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowEquipCount.Properties.FieldName = "CmoCosEqpCount"
        Me.rowEquipCount.Properties.ReadOnly = True
        '
        'grcResource
        '
        Me.grcResource.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcResource.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcResource.Location = New System.Drawing.Point(0, 0)
        Me.grcResource.MainView = Me.dgvResource
        Me.grcResource.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcResource.MenuManager = Me.RibbonControl
        Me.grcResource.Name = "grcResource"
        Me.grcResource.Size = New System.Drawing.Size(1878, 635)
        Me.grcResource.TabIndex = 28
        Me.grcResource.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvResource})
        '
        'dgvResource
        '
        Me.dgvResource.AutoFillColumn = Me.colResourceNotes
        Me.dgvResource.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoResMaId, Me.colResourceSequence, Me.colResourceDesc, Me.colResourceType, Me.colResourceQty, Me.colResourceUm, Me.colResourceRate, Me.colResourceTotal, Me.colProductionBased, Me.colProductionQty, Me.colResourceNotes})
        Me.dgvResource.GridControl = Me.grcResource
        Me.dgvResource.Name = "dgvResource"
        Me.dgvResource.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvResource.OptionsView.ColumnAutoWidth = False
        Me.dgvResource.OptionsView.ShowGroupPanel = False
        Me.dgvResource.OptionsView.ShowViewCaption = True
        Me.dgvResource.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colResourceSequence, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colResourceDesc, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvResource.ViewCaption = "Work Task Resources"
        '
        'colResourceNotes
        '
        Me.colResourceNotes.Caption = "Notes"
        Me.colResourceNotes.FieldName = "CmoResMaNotes"
        Me.colResourceNotes.Name = "colResourceNotes"
        Me.colResourceNotes.Visible = True
        Me.colResourceNotes.VisibleIndex = 10
        Me.colResourceNotes.Width = 507
        '
        'colCmoResMaId
        '
        Me.colCmoResMaId.Caption = "Resource Id"
        Me.colCmoResMaId.FieldName = "CmoResMaId"
        Me.colCmoResMaId.Name = "colCmoResMaId"
        Me.colCmoResMaId.OptionsColumn.AllowEdit = False
        Me.colCmoResMaId.OptionsColumn.ReadOnly = True
        Me.colCmoResMaId.Visible = True
        Me.colCmoResMaId.VisibleIndex = 0
        Me.colCmoResMaId.Width = 125
        '
        'colResourceSequence
        '
        Me.colResourceSequence.Caption = "Sequence"
        Me.colResourceSequence.FieldName = "CmoResSequence"
        Me.colResourceSequence.Name = "colResourceSequence"
        Me.colResourceSequence.Visible = True
        Me.colResourceSequence.VisibleIndex = 1
        Me.colResourceSequence.Width = 100
        '
        'colResourceDesc
        '
        Me.colResourceDesc.Caption = "Description"
        Me.colResourceDesc.FieldName = "CmoResLiId"
        Me.colResourceDesc.Name = "colResourceDesc"
        Me.colResourceDesc.Visible = True
        Me.colResourceDesc.VisibleIndex = 2
        Me.colResourceDesc.Width = 300
        '
        'colResourceType
        '
        Me.colResourceType.Caption = "Type"
        Me.colResourceType.FieldName = "CmoResMaTy"
        Me.colResourceType.Name = "colResourceType"
        Me.colResourceType.OptionsColumn.AllowEdit = False
        Me.colResourceType.OptionsColumn.ReadOnly = True
        Me.colResourceType.Visible = True
        Me.colResourceType.VisibleIndex = 3
        Me.colResourceType.Width = 150
        '
        'colResourceQty
        '
        Me.colResourceQty.Caption = "Qty"
        Me.colResourceQty.DisplayFormat.FormatString = "n4"
        Me.colResourceQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colResourceQty.FieldName = "CmoResQty"
        Me.colResourceQty.Name = "colResourceQty"
        Me.colResourceQty.Visible = True
        Me.colResourceQty.VisibleIndex = 4
        Me.colResourceQty.Width = 150
        '
        'colResourceUm
        '
        Me.colResourceUm.Caption = "UM"
        Me.colResourceUm.FieldName = "CmoResUm"
        Me.colResourceUm.Name = "colResourceUm"
        Me.colResourceUm.OptionsColumn.ReadOnly = True
        Me.colResourceUm.Visible = True
        Me.colResourceUm.VisibleIndex = 5
        '
        'colResourceRate
        '
        Me.colResourceRate.Caption = "Rate"
        Me.colResourceRate.DisplayFormat.FormatString = "c2"
        Me.colResourceRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colResourceRate.FieldName = "CmoResRate"
        Me.colResourceRate.Name = "colResourceRate"
        Me.colResourceRate.Visible = True
        Me.colResourceRate.VisibleIndex = 6
        Me.colResourceRate.Width = 150
        '
        'colResourceTotal
        '
        Me.colResourceTotal.Caption = "Total"
        Me.colResourceTotal.DisplayFormat.FormatString = "c2"
        Me.colResourceTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colResourceTotal.FieldName = "CmoResTotal"
        Me.colResourceTotal.Name = "colResourceTotal"
        Me.colResourceTotal.OptionsColumn.ReadOnly = True
        Me.colResourceTotal.Visible = True
        Me.colResourceTotal.VisibleIndex = 7
        Me.colResourceTotal.Width = 150
        '
        'colProductionBased
        '
        Me.colProductionBased.Caption = "Production Based"
        Me.colProductionBased.FieldName = "ProductionBased"
        Me.colProductionBased.Name = "colProductionBased"
        Me.colProductionBased.Visible = True
        Me.colProductionBased.VisibleIndex = 8
        Me.colProductionBased.Width = 125
        '
        'colProductionQty
        '
        Me.colProductionQty.Caption = "Production Qty"
        Me.colProductionQty.DisplayFormat.FormatString = "n2"
        Me.colProductionQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colProductionQty.FieldName = "CmoResManHr"
        Me.colProductionQty.Name = "colProductionQty"
        Me.colProductionQty.OptionsColumn.AllowEdit = False
        Me.colProductionQty.OptionsColumn.ReadOnly = True
        Me.colProductionQty.Visible = True
        Me.colProductionQty.VisibleIndex = 9
        Me.colProductionQty.Width = 150
        '
        'splCostDetails
        '
        Me.splCostDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splCostDetails.Horizontal = False
        Me.splCostDetails.Location = New System.Drawing.Point(0, 282)
        Me.splCostDetails.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.splCostDetails.Name = "splCostDetails"
        '
        'splCostDetails.Panel1
        '
        Me.splCostDetails.Panel1.Controls.Add(Me.pnlCostDetails)
        Me.splCostDetails.Panel1.Text = "Panel1"
        '
        'splCostDetails.Panel2
        '
        Me.splCostDetails.Panel2.Controls.Add(Me.grcResource)
        Me.splCostDetails.Panel2.Text = "Panel2"
        Me.splCostDetails.Size = New System.Drawing.Size(1878, 1015)
        Me.splCostDetails.SplitterPosition = 370
        Me.splCostDetails.TabIndex = 31
        '
        'repCalcEdit
        '
        Me.repCalcEdit.AutoHeight = False
        Me.repCalcEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repCalcEdit.Name = "repCalcEdit"
        '
        'frmEditCostItem
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1878, 1319)
        Me.Controls.Add(Me.splCostDetails)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmEditCostItem.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MinimizeBox = False
        Me.Name = "frmEditCostItem"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Edit Work Task"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        CType(Me.grcCostItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCostItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlCostDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCostDetails.ResumeLayout(False)
        CType(Me.vgcQuoteValues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vgcPlugValues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vgcResource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vgcProduction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcResource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvResource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.splCostDetails.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splCostDetails.Panel1.ResumeLayout(False)
        CType(Me.splCostDetails.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splCostDetails.Panel2.ResumeLayout(False)
        CType(Me.splCostDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splCostDetails.ResumeLayout(False)
        CType(Me.repCalcEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrCostItem As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents pnlHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pnlCostDetails As DevExpress.XtraEditors.PanelControl
    Friend WithEvents vgcProduction As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents rowHours As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowQtyHr As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents grcCostItem As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvCostItem As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoCosMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ1Um As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pgrResource As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSaveAndClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colCostSource As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents vgcPlugValues As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents rowPlugUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCosPlug As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugLabUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugLabTot As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugEqpUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugEqpTot As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugMatUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugMatTot As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugSubUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugSubTot As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugOthUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugOthTot As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents btnSaveAndNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents grcResource As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvResource As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoResMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceSequence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProductionBased As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProductionQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents vgcQuoteValues As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents rowCmoCosQuoteUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCosQuote As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostQuoteMatUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostQuoteMatTot As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostQuoteSubUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostQuoteSubTot As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents vgcResource As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents rowResourceUnit As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCosResTot As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowResourceLabUnit As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCosResLab As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowResourceEqpUnit As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCosResEqp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowResourceMatUnit As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCosResMat As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowResourceSubUnit As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCosResSub As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowResourceOthUnit As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCosResOth As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowQuoteCostType As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowPlugCostType As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowResourceCostType As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowDay As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowQtyDay As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowManhour As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowManhourQty As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowQtyManhour As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowShiftHours As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents rowLaborCount As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEquipCount As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAwardedVendor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents btnSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents splCostDetails As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents btnUpdateCostDB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents repCalcEdit As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
End Class
