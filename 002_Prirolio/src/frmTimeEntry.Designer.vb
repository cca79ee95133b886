<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmTimeEntry
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTimeEntry))
        Me.grcCrew = New DevExpress.XtraGrid.GridControl()
        Me.dgvCrew = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colResource_Labor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQty_Labor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colTimePayType_Labor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcTimeDetails = New DevExpress.XtraGrid.GridControl()
        Me.dgvTimeDetails = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colTimePeriodId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateWorked_Details = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId_Details = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSelectProjectCol = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colPrjMaDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccId_Details = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostAccountDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSelectCostAccountCol = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colDateFrom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateFromTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTimeEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.colDateThru = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.bbtSubmitTime = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtClearCrew = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSubmit = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefreshEquipment = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClockIn = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNextDate = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNextWeek = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSelectProject = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSelectCostAccount = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSelectResource = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEnterLabor = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgTimeEntry = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrTimeEntry = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrTimeClock = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.tabResources = New DevExpress.XtraBars.Navigation.TabPane()
        Me.tnpLabor = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tnpEquipment = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcEquip = New DevExpress.XtraGrid.GridControl()
        Me.dgvEquip = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colResource_Equip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQty_Equip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tnpMaterials = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcMaterials = New DevExpress.XtraGrid.GridControl()
        Me.dgvMaterials = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colResource_Material = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQty_Material = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tnpSubcontract = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcSubcontract = New DevExpress.XtraGrid.GridControl()
        Me.dgvSubcontract = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colResource_Subcontract = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQty_Resource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tnpOther = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcOther = New DevExpress.XtraGrid.GridControl()
        Me.dgvOther = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colResource_Other = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQty_Other = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.grcCrew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCrew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcTimeDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTimeDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSelectProjectCol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSelectCostAccountCol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabResources, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabResources.SuspendLayout()
        Me.tnpLabor.SuspendLayout()
        Me.tnpEquipment.SuspendLayout()
        CType(Me.grcEquip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvEquip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tnpMaterials.SuspendLayout()
        CType(Me.grcMaterials, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvMaterials, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tnpSubcontract.SuspendLayout()
        CType(Me.grcSubcontract, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSubcontract, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tnpOther.SuspendLayout()
        CType(Me.grcOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvOther, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grcCrew
        '
        Me.grcCrew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcCrew.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.grcCrew.Location = New System.Drawing.Point(0, 0)
        Me.grcCrew.MainView = Me.dgvCrew
        Me.grcCrew.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcCrew.Name = "grcCrew"
        Me.grcCrew.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSpinEdit1})
        Me.grcCrew.Size = New System.Drawing.Size(1391, 570)
        Me.grcCrew.TabIndex = 5
        Me.grcCrew.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvCrew})
        '
        'dgvCrew
        '
        Me.dgvCrew.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colResource_Labor, Me.colQty_Labor, Me.colTimePayType_Labor})
        Me.dgvCrew.GridControl = Me.grcCrew
        Me.dgvCrew.Name = "dgvCrew"
        Me.dgvCrew.OptionsView.ColumnAutoWidth = False
        Me.dgvCrew.OptionsView.ShowGroupPanel = False
        Me.dgvCrew.OptionsView.ShowViewCaption = True
        Me.dgvCrew.ViewCaption = "Resources"
        Me.dgvCrew.ViewCaptionHeight = 39
        '
        'colResource_Labor
        '
        Me.colResource_Labor.Caption = "Resource"
        Me.colResource_Labor.FieldName = "Resource"
        Me.colResource_Labor.Name = "colResource_Labor"
        Me.colResource_Labor.Visible = True
        Me.colResource_Labor.VisibleIndex = 0
        Me.colResource_Labor.Width = 231
        '
        'colQty_Labor
        '
        Me.colQty_Labor.Caption = "Qty"
        Me.colQty_Labor.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.colQty_Labor.FieldName = "Qty"
        Me.colQty_Labor.Name = "colQty_Labor"
        Me.colQty_Labor.Visible = True
        Me.colQty_Labor.VisibleIndex = 1
        Me.colQty_Labor.Width = 127
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.EditFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.RepositoryItemSpinEdit1.MaskSettings.Set("mask", "n2")
        Me.RepositoryItemSpinEdit1.MaxValue = New Decimal(New Integer() {24, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'colTimePayType_Labor
        '
        Me.colTimePayType_Labor.Caption = "Time Pay Type"
        Me.colTimePayType_Labor.FieldName = "TimePayType"
        Me.colTimePayType_Labor.Name = "colTimePayType_Labor"
        Me.colTimePayType_Labor.Visible = True
        Me.colTimePayType_Labor.VisibleIndex = 2
        Me.colTimePayType_Labor.Width = 222
        '
        'grcTimeDetails
        '
        Me.grcTimeDetails.Dock = System.Windows.Forms.DockStyle.Top
        Me.grcTimeDetails.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.grcTimeDetails.Location = New System.Drawing.Point(0, 168)
        Me.grcTimeDetails.MainView = Me.dgvTimeDetails
        Me.grcTimeDetails.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcTimeDetails.Name = "grcTimeDetails"
        Me.grcTimeDetails.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTimeEdit1, Me.RepositoryItemMemoExEdit1, Me.RepositoryItemMemoEdit1, Me.btnSelectProjectCol, Me.btnSelectCostAccountCol})
        Me.grcTimeDetails.Size = New System.Drawing.Size(1391, 143)
        Me.grcTimeDetails.TabIndex = 5
        Me.grcTimeDetails.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvTimeDetails})
        '
        'dgvTimeDetails
        '
        Me.dgvTimeDetails.AutoFillColumn = Me.colNotes
        Me.dgvTimeDetails.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTimePeriodId, Me.colDateWorked_Details, Me.colPrjMaId_Details, Me.colPrjMaDesc, Me.colCmoCosAccId_Details, Me.colCostAccountDesc, Me.colDateFrom, Me.colDateFromTime, Me.colDateThru, Me.colNotes})
        Me.dgvTimeDetails.GridControl = Me.grcTimeDetails
        Me.dgvTimeDetails.Name = "dgvTimeDetails"
        Me.dgvTimeDetails.OptionsView.ColumnAutoWidth = False
        Me.dgvTimeDetails.OptionsView.RowAutoHeight = True
        Me.dgvTimeDetails.OptionsView.ShowGroupPanel = False
        Me.dgvTimeDetails.OptionsView.ShowViewCaption = True
        Me.dgvTimeDetails.ViewCaption = "Project Info"
        Me.dgvTimeDetails.ViewCaptionHeight = 39
        '
        'colNotes
        '
        Me.colNotes.Caption = "Notes"
        Me.colNotes.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.Visible = True
        Me.colNotes.VisibleIndex = 6
        Me.colNotes.Width = 196
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colTimePeriodId
        '
        Me.colTimePeriodId.Caption = "Pay Period"
        Me.colTimePeriodId.FieldName = "TimePeriodId"
        Me.colTimePeriodId.Name = "colTimePeriodId"
        Me.colTimePeriodId.OptionsColumn.ReadOnly = True
        Me.colTimePeriodId.Width = 171
        '
        'colDateWorked_Details
        '
        Me.colDateWorked_Details.Caption = "Date Worked"
        Me.colDateWorked_Details.FieldName = "DateWorked"
        Me.colDateWorked_Details.Name = "colDateWorked_Details"
        Me.colDateWorked_Details.Width = 142
        '
        'colPrjMaId_Details
        '
        Me.colPrjMaId_Details.Caption = "Project"
        Me.colPrjMaId_Details.ColumnEdit = Me.btnSelectProjectCol
        Me.colPrjMaId_Details.FieldName = "PrjMaId"
        Me.colPrjMaId_Details.Name = "colPrjMaId_Details"
        Me.colPrjMaId_Details.OptionsColumn.ReadOnly = True
        Me.colPrjMaId_Details.Visible = True
        Me.colPrjMaId_Details.VisibleIndex = 0
        Me.colPrjMaId_Details.Width = 89
        '
        'btnSelectProjectCol
        '
        Me.btnSelectProjectCol.AutoHeight = False
        Me.btnSelectProjectCol.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnSelectProjectCol.Name = "btnSelectProjectCol"
        '
        'colPrjMaDesc
        '
        Me.colPrjMaDesc.Caption = "Project Description"
        Me.colPrjMaDesc.FieldName = "PrjMaDe"
        Me.colPrjMaDesc.Name = "colPrjMaDesc"
        Me.colPrjMaDesc.OptionsColumn.ReadOnly = True
        Me.colPrjMaDesc.Visible = True
        Me.colPrjMaDesc.VisibleIndex = 1
        Me.colPrjMaDesc.Width = 258
        '
        'colCmoCosAccId_Details
        '
        Me.colCmoCosAccId_Details.Caption = "Cost Account Id"
        Me.colCmoCosAccId_Details.FieldName = "CmoCosAccId"
        Me.colCmoCosAccId_Details.Name = "colCmoCosAccId_Details"
        Me.colCmoCosAccId_Details.OptionsColumn.ReadOnly = True
        Me.colCmoCosAccId_Details.Width = 121
        '
        'colCostAccountDesc
        '
        Me.colCostAccountDesc.Caption = "Cost Account"
        Me.colCostAccountDesc.ColumnEdit = Me.btnSelectCostAccountCol
        Me.colCostAccountDesc.FieldName = "CmoCosAccDe"
        Me.colCostAccountDesc.Name = "colCostAccountDesc"
        Me.colCostAccountDesc.OptionsColumn.ReadOnly = True
        Me.colCostAccountDesc.Visible = True
        Me.colCostAccountDesc.VisibleIndex = 2
        Me.colCostAccountDesc.Width = 283
        '
        'btnSelectCostAccountCol
        '
        Me.btnSelectCostAccountCol.AutoHeight = False
        Me.btnSelectCostAccountCol.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnSelectCostAccountCol.Name = "btnSelectCostAccountCol"
        '
        'colDateFrom
        '
        Me.colDateFrom.Caption = "Date From"
        Me.colDateFrom.FieldName = "DateFrom"
        Me.colDateFrom.Name = "colDateFrom"
        Me.colDateFrom.Visible = True
        Me.colDateFrom.VisibleIndex = 3
        Me.colDateFrom.Width = 87
        '
        'colDateFromTime
        '
        Me.colDateFromTime.Caption = "Start Time"
        Me.colDateFromTime.ColumnEdit = Me.RepositoryItemTimeEdit1
        Me.colDateFromTime.DisplayFormat.FormatString = "t"
        Me.colDateFromTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDateFromTime.FieldName = "DateFromTime"
        Me.colDateFromTime.Name = "colDateFromTime"
        Me.colDateFromTime.Visible = True
        Me.colDateFromTime.VisibleIndex = 4
        Me.colDateFromTime.Width = 90
        '
        'RepositoryItemTimeEdit1
        '
        Me.RepositoryItemTimeEdit1.AutoHeight = False
        Me.RepositoryItemTimeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit1.Name = "RepositoryItemTimeEdit1"
        Me.RepositoryItemTimeEdit1.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        '
        'colDateThru
        '
        Me.colDateThru.Caption = "Date Thru"
        Me.colDateThru.FieldName = "DateThru"
        Me.colDateThru.Name = "colDateThru"
        Me.colDateThru.Visible = True
        Me.colDateThru.VisibleIndex = 5
        Me.colDateThru.Width = 97
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.bbtSubmitTime, Me.bbtClearCrew, Me.btnSubmit, Me.btnRefreshEquipment, Me.btnClockIn, Me.btnCancel, Me.btnNextDate, Me.btnNextWeek, Me.btnSelectProject, Me.btnSelectCostAccount, Me.btnSelectResource, Me.btnEnterLabor})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonControl1.MaxItemId = 16
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgTimeEntry})
        Me.RibbonControl1.Size = New System.Drawing.Size(1391, 168)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'bbtSubmitTime
        '
        Me.bbtSubmitTime.Caption = "Save and Close"
        Me.bbtSubmitTime.Id = 2
        Me.bbtSubmitTime.ImageOptions.SvgImage = CType(resources.GetObject("bbtSubmitTime.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.bbtSubmitTime.Name = "bbtSubmitTime"
        '
        'bbtClearCrew
        '
        Me.bbtClearCrew.Caption = "Clear Crew"
        Me.bbtClearCrew.Id = 3
        Me.bbtClearCrew.ImageOptions.SvgImage = CType(resources.GetObject("bbtClearCrew.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.bbtClearCrew.Name = "bbtClearCrew"
        '
        'btnSubmit
        '
        Me.btnSubmit.Caption = "Submit Time"
        Me.btnSubmit.Id = 4
        Me.btnSubmit.ImageOptions.SvgImage = CType(resources.GetObject("btnSubmit.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSubmit.Name = "btnSubmit"
        '
        'btnRefreshEquipment
        '
        Me.btnRefreshEquipment.Caption = "Refresh Equipment"
        Me.btnRefreshEquipment.Id = 6
        Me.btnRefreshEquipment.ImageOptions.SvgImage = CType(resources.GetObject("btnRefreshEquipment.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefreshEquipment.Name = "btnRefreshEquipment"
        '
        'btnClockIn
        '
        Me.btnClockIn.Caption = "Clock In"
        Me.btnClockIn.Id = 8
        Me.btnClockIn.ImageOptions.SvgImage = CType(resources.GetObject("btnClockIn.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnClockIn.Name = "btnClockIn"
        '
        'btnCancel
        '
        Me.btnCancel.Caption = "Cancel"
        Me.btnCancel.Id = 9
        Me.btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancel.Name = "btnCancel"
        '
        'btnNextDate
        '
        Me.btnNextDate.Caption = "Next Day"
        Me.btnNextDate.Id = 10
        Me.btnNextDate.ImageOptions.SvgImage = CType(resources.GetObject("btnNextDate.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnNextDate.Name = "btnNextDate"
        '
        'btnNextWeek
        '
        Me.btnNextWeek.Caption = "Next Week"
        Me.btnNextWeek.Id = 11
        Me.btnNextWeek.ImageOptions.SvgImage = CType(resources.GetObject("btnNextWeek.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnNextWeek.Name = "btnNextWeek"
        '
        'btnSelectProject
        '
        Me.btnSelectProject.Caption = "Select Project"
        Me.btnSelectProject.Id = 12
        Me.btnSelectProject.ImageOptions.Image = CType(resources.GetObject("btnSelectProject.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSelectProject.Name = "btnSelectProject"
        Me.btnSelectProject.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnSelectCostAccount
        '
        Me.btnSelectCostAccount.Caption = "Select Cost Account"
        Me.btnSelectCostAccount.Id = 13
        Me.btnSelectCostAccount.ImageOptions.SvgImage = CType(resources.GetObject("btnSelectCostAccount.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSelectCostAccount.Name = "btnSelectCostAccount"
        '
        'btnSelectResource
        '
        Me.btnSelectResource.Caption = "Select Resource"
        Me.btnSelectResource.Id = 14
        Me.btnSelectResource.ImageOptions.SvgImage = CType(resources.GetObject("btnSelectResource.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSelectResource.Name = "btnSelectResource"
        Me.btnSelectResource.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnEnterLabor
        '
        Me.btnEnterLabor.Caption = "Select Labor"
        Me.btnEnterLabor.Id = 15
        Me.btnEnterLabor.ImageOptions.SvgImage = CType(resources.GetObject("btnEnterLabor.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEnterLabor.Name = "btnEnterLabor"
        '
        'rpgTimeEntry
        '
        Me.rpgTimeEntry.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrTimeEntry, Me.pgrTimeClock, Me.RibbonPageGroup1})
        Me.rpgTimeEntry.Name = "rpgTimeEntry"
        Me.rpgTimeEntry.Text = "Home"
        '
        'pgrTimeEntry
        '
        Me.pgrTimeEntry.ItemLinks.Add(Me.bbtSubmitTime)
        Me.pgrTimeEntry.ItemLinks.Add(Me.btnCancel)
        Me.pgrTimeEntry.ItemLinks.Add(Me.btnSubmit)
        Me.pgrTimeEntry.ItemLinks.Add(Me.btnSelectProject)
        Me.pgrTimeEntry.ItemLinks.Add(Me.btnSelectCostAccount)
        Me.pgrTimeEntry.ItemLinks.Add(Me.btnEnterLabor)
        Me.pgrTimeEntry.ItemLinks.Add(Me.btnSelectResource)
        Me.pgrTimeEntry.ItemLinks.Add(Me.bbtClearCrew)
        Me.pgrTimeEntry.ItemLinks.Add(Me.btnRefreshEquipment)
        Me.pgrTimeEntry.MergeOrder = 0
        Me.pgrTimeEntry.Name = "pgrTimeEntry"
        Me.pgrTimeEntry.Text = "Time Entry"
        '
        'pgrTimeClock
        '
        Me.pgrTimeClock.ItemLinks.Add(Me.btnClockIn)
        Me.pgrTimeClock.MergeOrder = 0
        Me.pgrTimeClock.Name = "pgrTimeClock"
        Me.pgrTimeClock.Text = "Time Clock"
        Me.pgrTimeClock.Visible = False
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnNextDate)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnNextWeek)
        Me.RibbonPageGroup1.MergeOrder = 0
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Scheduling"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 937)
        Me.RibbonStatusBar1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1391, 22)
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'tabResources
        '
        Me.tabResources.Controls.Add(Me.tnpLabor)
        Me.tabResources.Controls.Add(Me.tnpEquipment)
        Me.tabResources.Controls.Add(Me.tnpMaterials)
        Me.tabResources.Controls.Add(Me.tnpSubcontract)
        Me.tabResources.Controls.Add(Me.tnpOther)
        Me.tabResources.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabResources.Location = New System.Drawing.Point(0, 311)
        Me.tabResources.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tabResources.Name = "tabResources"
        Me.tabResources.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.tnpLabor, Me.tnpEquipment, Me.tnpMaterials, Me.tnpSubcontract, Me.tnpOther})
        Me.tabResources.RegularSize = New System.Drawing.Size(1391, 626)
        Me.tabResources.SelectedPage = Me.tnpLabor
        Me.tabResources.Size = New System.Drawing.Size(1391, 626)
        Me.tabResources.TabIndex = 8
        Me.tabResources.Text = "TabPane1"
        '
        'tnpLabor
        '
        Me.tnpLabor.Caption = "TabNavigationPage1"
        Me.tnpLabor.Controls.Add(Me.grcCrew)
        Me.tnpLabor.ImageOptions.SvgImage = CType(resources.GetObject("tnpLabor.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.tnpLabor.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpLabor.Name = "tnpLabor"
        Me.tnpLabor.Size = New System.Drawing.Size(1391, 570)
        Me.tnpLabor.Tag = "100"
        Me.tnpLabor.ToolTip = "Labor"
        '
        'tnpEquipment
        '
        Me.tnpEquipment.Caption = "Equipment"
        Me.tnpEquipment.Controls.Add(Me.grcEquip)
        Me.tnpEquipment.ImageOptions.SvgImage = CType(resources.GetObject("tnpEquipment.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.tnpEquipment.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpEquipment.Name = "tnpEquipment"
        Me.tnpEquipment.Size = New System.Drawing.Size(1100, 346)
        Me.tnpEquipment.Tag = "200"
        Me.tnpEquipment.ToolTip = "Equipment"
        '
        'grcEquip
        '
        Me.grcEquip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcEquip.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.grcEquip.Location = New System.Drawing.Point(0, 0)
        Me.grcEquip.MainView = Me.dgvEquip
        Me.grcEquip.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcEquip.Name = "grcEquip"
        Me.grcEquip.Size = New System.Drawing.Size(1100, 346)
        Me.grcEquip.TabIndex = 6
        Me.grcEquip.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvEquip})
        '
        'dgvEquip
        '
        Me.dgvEquip.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colResource_Equip, Me.colQty_Equip})
        Me.dgvEquip.GridControl = Me.grcEquip
        Me.dgvEquip.Name = "dgvEquip"
        Me.dgvEquip.OptionsView.ColumnAutoWidth = False
        Me.dgvEquip.OptionsView.ShowGroupPanel = False
        Me.dgvEquip.OptionsView.ShowViewCaption = True
        Me.dgvEquip.ViewCaption = "Equipment"
        Me.dgvEquip.ViewCaptionHeight = 39
        '
        'colResource_Equip
        '
        Me.colResource_Equip.Caption = "Resource"
        Me.colResource_Equip.FieldName = "Resource"
        Me.colResource_Equip.Name = "colResource_Equip"
        Me.colResource_Equip.Visible = True
        Me.colResource_Equip.VisibleIndex = 0
        Me.colResource_Equip.Width = 231
        '
        'colQty_Equip
        '
        Me.colQty_Equip.Caption = "Qty"
        Me.colQty_Equip.FieldName = "Qty"
        Me.colQty_Equip.Name = "colQty_Equip"
        Me.colQty_Equip.Visible = True
        Me.colQty_Equip.VisibleIndex = 1
        Me.colQty_Equip.Width = 127
        '
        'tnpMaterials
        '
        Me.tnpMaterials.Caption = "Materials"
        Me.tnpMaterials.Controls.Add(Me.grcMaterials)
        Me.tnpMaterials.ImageOptions.SvgImage = CType(resources.GetObject("tnpMaterials.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.tnpMaterials.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpMaterials.Name = "tnpMaterials"
        Me.tnpMaterials.Size = New System.Drawing.Size(1100, 346)
        Me.tnpMaterials.Tag = "300"
        Me.tnpMaterials.ToolTip = "Materials"
        '
        'grcMaterials
        '
        Me.grcMaterials.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcMaterials.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.grcMaterials.Location = New System.Drawing.Point(0, 0)
        Me.grcMaterials.MainView = Me.dgvMaterials
        Me.grcMaterials.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcMaterials.Name = "grcMaterials"
        Me.grcMaterials.Size = New System.Drawing.Size(1100, 346)
        Me.grcMaterials.TabIndex = 7
        Me.grcMaterials.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvMaterials})
        '
        'dgvMaterials
        '
        Me.dgvMaterials.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colResource_Material, Me.colQty_Material})
        Me.dgvMaterials.GridControl = Me.grcMaterials
        Me.dgvMaterials.Name = "dgvMaterials"
        Me.dgvMaterials.OptionsView.ColumnAutoWidth = False
        Me.dgvMaterials.OptionsView.ShowGroupPanel = False
        Me.dgvMaterials.OptionsView.ShowViewCaption = True
        Me.dgvMaterials.ViewCaption = "Materials"
        Me.dgvMaterials.ViewCaptionHeight = 39
        '
        'colResource_Material
        '
        Me.colResource_Material.Caption = "Resource"
        Me.colResource_Material.FieldName = "Resource"
        Me.colResource_Material.Name = "colResource_Material"
        Me.colResource_Material.Visible = True
        Me.colResource_Material.VisibleIndex = 0
        Me.colResource_Material.Width = 231
        '
        'colQty_Material
        '
        Me.colQty_Material.Caption = "Qty"
        Me.colQty_Material.FieldName = "Qty"
        Me.colQty_Material.Name = "colQty_Material"
        Me.colQty_Material.Visible = True
        Me.colQty_Material.VisibleIndex = 1
        Me.colQty_Material.Width = 127
        '
        'tnpSubcontract
        '
        Me.tnpSubcontract.Caption = "Subcontractors"
        Me.tnpSubcontract.Controls.Add(Me.grcSubcontract)
        Me.tnpSubcontract.ImageOptions.SvgImage = CType(resources.GetObject("tnpSubcontract.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.tnpSubcontract.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpSubcontract.Name = "tnpSubcontract"
        Me.tnpSubcontract.Size = New System.Drawing.Size(1100, 346)
        Me.tnpSubcontract.Tag = "400"
        Me.tnpSubcontract.ToolTip = "Subcontractors"
        '
        'grcSubcontract
        '
        Me.grcSubcontract.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcSubcontract.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.grcSubcontract.Location = New System.Drawing.Point(0, 0)
        Me.grcSubcontract.MainView = Me.dgvSubcontract
        Me.grcSubcontract.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcSubcontract.Name = "grcSubcontract"
        Me.grcSubcontract.Size = New System.Drawing.Size(1100, 346)
        Me.grcSubcontract.TabIndex = 7
        Me.grcSubcontract.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvSubcontract})
        '
        'dgvSubcontract
        '
        Me.dgvSubcontract.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colResource_Subcontract, Me.colQty_Resource})
        Me.dgvSubcontract.GridControl = Me.grcSubcontract
        Me.dgvSubcontract.Name = "dgvSubcontract"
        Me.dgvSubcontract.OptionsView.ColumnAutoWidth = False
        Me.dgvSubcontract.OptionsView.ShowGroupPanel = False
        Me.dgvSubcontract.OptionsView.ShowViewCaption = True
        Me.dgvSubcontract.ViewCaption = "Subcontractors"
        Me.dgvSubcontract.ViewCaptionHeight = 39
        '
        'colResource_Subcontract
        '
        Me.colResource_Subcontract.Caption = "Resource"
        Me.colResource_Subcontract.FieldName = "Resource"
        Me.colResource_Subcontract.Name = "colResource_Subcontract"
        Me.colResource_Subcontract.Visible = True
        Me.colResource_Subcontract.VisibleIndex = 0
        Me.colResource_Subcontract.Width = 231
        '
        'colQty_Resource
        '
        Me.colQty_Resource.Caption = "Qty"
        Me.colQty_Resource.FieldName = "Qty"
        Me.colQty_Resource.Name = "colQty_Resource"
        Me.colQty_Resource.Visible = True
        Me.colQty_Resource.VisibleIndex = 1
        Me.colQty_Resource.Width = 127
        '
        'tnpOther
        '
        Me.tnpOther.Caption = "Other"
        Me.tnpOther.Controls.Add(Me.grcOther)
        Me.tnpOther.ImageOptions.SvgImage = CType(resources.GetObject("tnpOther.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.tnpOther.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tnpOther.Name = "tnpOther"
        Me.tnpOther.Size = New System.Drawing.Size(1100, 346)
        Me.tnpOther.Tag = "500"
        Me.tnpOther.ToolTip = "Other"
        '
        'grcOther
        '
        Me.grcOther.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcOther.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.grcOther.Location = New System.Drawing.Point(0, 0)
        Me.grcOther.MainView = Me.dgvOther
        Me.grcOther.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcOther.Name = "grcOther"
        Me.grcOther.Size = New System.Drawing.Size(1100, 346)
        Me.grcOther.TabIndex = 7
        Me.grcOther.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvOther})
        '
        'dgvOther
        '
        Me.dgvOther.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colResource_Other, Me.colQty_Other})
        Me.dgvOther.GridControl = Me.grcOther
        Me.dgvOther.Name = "dgvOther"
        Me.dgvOther.OptionsView.ColumnAutoWidth = False
        Me.dgvOther.OptionsView.ShowGroupPanel = False
        Me.dgvOther.OptionsView.ShowViewCaption = True
        Me.dgvOther.ViewCaption = "Other Resources"
        Me.dgvOther.ViewCaptionHeight = 39
        '
        'colResource_Other
        '
        Me.colResource_Other.Caption = "Resource"
        Me.colResource_Other.FieldName = "Resource"
        Me.colResource_Other.Name = "colResource_Other"
        Me.colResource_Other.Visible = True
        Me.colResource_Other.VisibleIndex = 0
        Me.colResource_Other.Width = 231
        '
        'colQty_Other
        '
        Me.colQty_Other.Caption = "Qty"
        Me.colQty_Other.FieldName = "Qty"
        Me.colQty_Other.Name = "colQty_Other"
        Me.colQty_Other.Visible = True
        Me.colQty_Other.VisibleIndex = 1
        Me.colQty_Other.Width = 127
        '
        'frmTimeEntry
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1391, 959)
        Me.Controls.Add(Me.tabResources)
        Me.Controls.Add(Me.grcTimeDetails)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.IconOptions.Image = CType(resources.GetObject("frmTimeEntry.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmTimeEntry"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Time Entry"
        CType(Me.grcCrew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCrew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcTimeDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTimeDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSelectProjectCol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSelectCostAccountCol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabResources, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabResources.ResumeLayout(False)
        Me.tnpLabor.ResumeLayout(False)
        Me.tnpEquipment.ResumeLayout(False)
        CType(Me.grcEquip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvEquip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tnpMaterials.ResumeLayout(False)
        CType(Me.grcMaterials, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvMaterials, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tnpSubcontract.ResumeLayout(False)
        CType(Me.grcSubcontract, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSubcontract, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tnpOther.ResumeLayout(False)
        CType(Me.grcOther, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvOther, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grcCrew As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvCrew As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grcTimeDetails As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvTimeDetails As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgTimeEntry As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrTimeEntry As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents bbtSubmitTime As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtClearCrew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colTimePeriodId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateWorked_Details As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId_Details As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosAccId_Details As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResource_Labor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQty_Labor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTimePayType_Labor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSubmit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRefreshEquipment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colDateFrom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateThru As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTimeEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents pgrTimeClock As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClockIn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colDateFromTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnNextDate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNextWeek As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSelectProjectCol As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents colPrjMaDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSelectCostAccountCol As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents btnSelectProject As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colCostAccountDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSelectCostAccount As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSelectResource As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tabResources As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents tnpLabor As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tnpEquipment As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tnpMaterials As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tnpSubcontract As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tnpOther As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents grcEquip As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvEquip As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colResource_Equip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQty_Equip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grcMaterials As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvMaterials As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colResource_Material As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQty_Material As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grcSubcontract As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvSubcontract As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colResource_Subcontract As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQty_Resource As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grcOther As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvOther As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colResource_Other As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQty_Other As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnEnterLabor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
