<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class xucPrjInfo
	Inherits DevExpress.XtraEditors.XtraUserControl

	'UserControl overrides dispose to clean up the component list.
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
		pnlPrjSetup = New DevExpress.XtraEditors.PanelControl()
		grcProjects = New DevExpress.XtraGrid.GridControl()
		dgvProjects = New DevExpress.XtraGrid.Views.Grid.GridView()
		colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjStPhId = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjTyId = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaBidDate = New DevExpress.XtraGrid.Columns.GridColumn()
		RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
		colPrjCostVersion = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaActCost = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaActCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaActCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaActCostLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaActCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaActCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaActCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaActEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaActMargin = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaActStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaBidDateOnly = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaBidTime = New DevExpress.XtraGrid.Columns.GridColumn()
		RepositoryItemTimeEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
		colPrjMaBillingDetailReport = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaBillingDetailType = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaBond = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaChgPriceMTD = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaChgPrice = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaTotBilledStoredMat = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaContBilled = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaContPrice = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaContPriceOriginal = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaContract = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaContRem = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaDirCost = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaDirCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaDirCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaDirCostLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaDirCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaDirCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaDirCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaDur = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaDurTy = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaEstAssId = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaEstFee = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaEstId = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaEstMargin = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaEstVal = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaLender = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaLiqDam = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaLoc = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaLocCity = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaLocGoogle = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaLocParcel = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaLocState = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaLocZip = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaNo = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaOhCost = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaOwn = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaOwnNu = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaPlanRoomLink = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaPreBidDate = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaPreBidMan = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaPrjManId = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaRetDef = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaRetTotal = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaSchEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaSchStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaSco = New DevExpress.XtraGrid.Columns.GridColumn()
		RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
		colPrjMaTargetMarkup = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaTargetFee = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaTargetPrice = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaTotCost = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjPayItemLockPw = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjPlStId = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjStateId = New DevExpress.XtraGrid.Columns.GridColumn()
		colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
		colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
		colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
		colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaOhCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaOhCostLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaOhCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaOhCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaOhCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaOhCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaEstCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaEstCostLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaEstCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaEstCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaEstCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaEstCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaContractDate = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjMaAccId = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjPriority = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjSoftCost = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjBidLow = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjBidAvg = New DevExpress.XtraGrid.Columns.GridColumn()
		colPrjBidders = New DevExpress.XtraGrid.Columns.GridColumn()
		colItDirId = New DevExpress.XtraGrid.Columns.GridColumn()
		colAddenda = New DevExpress.XtraGrid.Columns.GridColumn()
		RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
		CType(pnlPrjSetup, System.ComponentModel.ISupportInitialize).BeginInit()
		pnlPrjSetup.SuspendLayout()
		CType(grcProjects, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(dgvProjects, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
		SuspendLayout()
		' 
		' pnlPrjSetup
		' 
		pnlPrjSetup.Controls.Add(grcProjects)
		pnlPrjSetup.Dock = DockStyle.Fill
		pnlPrjSetup.Location = New Point(0, 0)
		pnlPrjSetup.Margin = New Padding(4, 2, 4, 2)
		pnlPrjSetup.Name = "pnlPrjSetup"
		pnlPrjSetup.Size = New Size(1373, 530)
		pnlPrjSetup.TabIndex = 15
		' 
		' grcProjects
		' 
		grcProjects.DataMember = "prjma"
		grcProjects.Dock = DockStyle.Fill
		' 
		' 
		' 
		grcProjects.EmbeddedNavigator.Margin = New Padding(4)
		grcProjects.Location = New Point(2, 2)
		grcProjects.MainView = dgvProjects
		grcProjects.Margin = New Padding(4)
		grcProjects.Name = "grcProjects"
		grcProjects.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {RepositoryItemTimeEdit1, RepositoryItemDateEdit1, RepositoryItemMemoExEdit1, RepositoryItemCheckEdit1})
		grcProjects.Size = New Size(1369, 526)
		grcProjects.TabIndex = 12
		grcProjects.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvProjects})
		' 
		' dgvProjects
		' 
		dgvProjects.Appearance.HeaderPanel.Font = New Font("Tahoma", 10F, FontStyle.Bold)
		dgvProjects.Appearance.HeaderPanel.Options.UseFont = True
		dgvProjects.Appearance.Row.Font = New Font("Tahoma", 10F)
		dgvProjects.Appearance.Row.Options.UseFont = True
		dgvProjects.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colPrjMaId, colPrjMaDe, colPrjStPhId, colPrjTyId, colPrjMaBidDate, colPrjCostVersion, colPrjMaActCost, colPrjMaActCostEqp, colPrjMaActCostLab, colPrjMaActCostLabHr, colPrjMaActCostMat, colPrjMaActCostOth, colPrjMaActCostSub, colPrjMaActEndDate, colPrjMaActMargin, colPrjMaActStartDate, colPrjMaBidDateOnly, colPrjMaBidTime, colPrjMaBillingDetailReport, colPrjMaBillingDetailType, colPrjMaBond, colPrjMaChgPriceMTD, colPrjMaChgPrice, colPrjMaTotBilledStoredMat, colPrjMaContBilled, colPrjMaContPrice, colPrjMaContPriceOriginal, colPrjMaContract, colPrjMaContRem, colPrjMaDirCost, colPrjMaDirCostEqp, colPrjMaDirCostLab, colPrjMaDirCostLabHr, colPrjMaDirCostMat, colPrjMaDirCostOth, colPrjMaDirCostSub, colPrjMaDur, colPrjMaDurTy, colPrjMaEstAssId, colPrjMaEstFee, colPrjMaEstId, colPrjMaEstMargin, colPrjMaEstVal, colPrjMaLender, colPrjMaLiqDam, colPrjMaLoc, colPrjMaLocCity, colPrjMaLocGoogle, colPrjMaLocParcel, colPrjMaLocState, colPrjMaLocZip, colPrjMaNo, colPrjMaOhCost, colPrjMaOwn, colPrjMaOwnNu, colPrjMaPlanRoomLink, colPrjMaPreBidDate, colPrjMaPreBidMan, colPrjMaPrjManId, colPrjMaRetDef, colPrjMaRetTotal, colPrjMaSchEndDate, colPrjMaSchStartDate, colPrjMaSco, colPrjMaTargetMarkup, colPrjMaTargetFee, colPrjMaTargetPrice, colPrjMaTotCost, colPrjPayItemLockPw, colPrjPlStId, colPrjStateId, colAlvariaCrBy, colAlvariaCrByDa, colAlvariaMoBy, colAlvariaMoByDa, colPrjMaOhCostLab, colPrjMaOhCostLabHr, colPrjMaOhCostMat, colPrjMaOhCostEqp, colPrjMaOhCostSub, colPrjMaOhCostOth, colPrjMaEstCostLab, colPrjMaEstCostLabHr, colPrjMaEstCostMat, colPrjMaEstCostEqp, colPrjMaEstCostSub, colPrjMaEstCostOth, colPrjMaContractDate, colPrjMaAccId, colPrjPriority, colPrjSoftCost, colPrjBidLow, colPrjBidAvg, colPrjBidders, colItDirId, colAddenda})
		dgvProjects.CustomizationFormBounds = New Rectangle(1513, 324, 259, 364)
		dgvProjects.DetailHeight = 431
		dgvProjects.GridControl = grcProjects
		dgvProjects.Name = "dgvProjects"
		dgvProjects.OptionsBehavior.AutoExpandAllGroups = True
		dgvProjects.OptionsBehavior.KeepFocusedRowOnUpdate = False
		dgvProjects.OptionsBehavior.KeepGroupExpandedOnSorting = False
		dgvProjects.OptionsBehavior.SummariesIgnoreNullValues = True
		dgvProjects.OptionsCustomization.CustomizationFormSearchBoxVisible = True
		dgvProjects.OptionsLayout.StoreFormatRules = True
		dgvProjects.OptionsMenu.ShowConditionalFormattingItem = True
		dgvProjects.OptionsMenu.ShowGroupSummaryEditorItem = True
		dgvProjects.OptionsSelection.MultiSelect = True
		dgvProjects.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
		dgvProjects.OptionsView.ColumnAutoWidth = False
		dgvProjects.OptionsView.RowAutoHeight = True
		dgvProjects.OptionsView.ShowGroupPanel = False
		dgvProjects.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colPrjMaBidDate, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colPrjMaId, DevExpress.Data.ColumnSortOrder.Descending)})
		' 
		' colPrjMaId
		' 
		colPrjMaId.AppearanceCell.Options.UseTextOptions = True
		colPrjMaId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaId.Caption = "Project No."
		colPrjMaId.FieldName = "PrjMaId"
		colPrjMaId.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
		colPrjMaId.MinWidth = 23
		colPrjMaId.Name = "colPrjMaId"
		colPrjMaId.OptionsColumn.AllowEdit = False
		colPrjMaId.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
		colPrjMaId.Visible = True
		colPrjMaId.VisibleIndex = 0
		colPrjMaId.Width = 103
		' 
		' colPrjMaDe
		' 
		colPrjMaDe.Caption = "Project Name"
		colPrjMaDe.FieldName = "PrjMaDe"
		colPrjMaDe.MinWidth = 23
		colPrjMaDe.Name = "colPrjMaDe"
		colPrjMaDe.Visible = True
		colPrjMaDe.VisibleIndex = 1
		colPrjMaDe.Width = 503
		' 
		' colPrjStPhId
		' 
		colPrjStPhId.Caption = "Status"
		colPrjStPhId.FieldName = "PrjStPhId"
		colPrjStPhId.MinWidth = 23
		colPrjStPhId.Name = "colPrjStPhId"
		colPrjStPhId.Width = 169
		' 
		' colPrjTyId
		' 
		colPrjTyId.Caption = "Type"
		colPrjTyId.FieldName = "PrjTyId"
		colPrjTyId.MinWidth = 23
		colPrjTyId.Name = "colPrjTyId"
		colPrjTyId.Width = 91
		' 
		' colPrjMaBidDate
		' 
		colPrjMaBidDate.AppearanceCell.Options.UseTextOptions = True
		colPrjMaBidDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaBidDate.Caption = "Bid Date - Time"
		colPrjMaBidDate.ColumnEdit = RepositoryItemDateEdit1
		colPrjMaBidDate.DisplayFormat.FormatString = "MM/d/yyyy hh:mm tt"
		colPrjMaBidDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
		colPrjMaBidDate.FieldName = "PrjMaBidDate"
		colPrjMaBidDate.MinWidth = 23
		colPrjMaBidDate.Name = "colPrjMaBidDate"
		colPrjMaBidDate.Width = 213
		' 
		' RepositoryItemDateEdit1
		' 
		RepositoryItemDateEdit1.AutoHeight = False
		RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
		' 
		' colPrjCostVersion
		' 
		colPrjCostVersion.Caption = "Cost Version"
		colPrjCostVersion.FieldName = "PrjCostVersion"
		colPrjCostVersion.MinWidth = 23
		colPrjCostVersion.Name = "colPrjCostVersion"
		colPrjCostVersion.Tag = "11"
		colPrjCostVersion.Width = 87
		' 
		' colPrjMaActCost
		' 
		colPrjMaActCost.AppearanceCell.Options.UseTextOptions = True
		colPrjMaActCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaActCost.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaActCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaActCost.Caption = "Actual Cost"
		colPrjMaActCost.DisplayFormat.FormatString = "c2"
		colPrjMaActCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaActCost.FieldName = "PrjMaActCost"
		colPrjMaActCost.MinWidth = 23
		colPrjMaActCost.Name = "colPrjMaActCost"
		colPrjMaActCost.OptionsColumn.AllowEdit = False
		colPrjMaActCost.Tag = "11"
		colPrjMaActCost.Width = 87
		' 
		' colPrjMaActCostEqp
		' 
		colPrjMaActCostEqp.AppearanceCell.Options.UseTextOptions = True
		colPrjMaActCostEqp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaActCostEqp.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaActCostEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaActCostEqp.Caption = "Actual Cost Equip"
		colPrjMaActCostEqp.DisplayFormat.FormatString = "c2"
		colPrjMaActCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaActCostEqp.FieldName = "PrjMaActCostEqp"
		colPrjMaActCostEqp.MinWidth = 23
		colPrjMaActCostEqp.Name = "colPrjMaActCostEqp"
		colPrjMaActCostEqp.OptionsColumn.AllowEdit = False
		colPrjMaActCostEqp.Tag = "11"
		colPrjMaActCostEqp.Width = 87
		' 
		' colPrjMaActCostLab
		' 
		colPrjMaActCostLab.AppearanceCell.Options.UseTextOptions = True
		colPrjMaActCostLab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaActCostLab.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaActCostLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaActCostLab.Caption = "Actual Cost Labor"
		colPrjMaActCostLab.DisplayFormat.FormatString = "c2"
		colPrjMaActCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaActCostLab.FieldName = "PrjMaActCostLab"
		colPrjMaActCostLab.MinWidth = 23
		colPrjMaActCostLab.Name = "colPrjMaActCostLab"
		colPrjMaActCostLab.OptionsColumn.AllowEdit = False
		colPrjMaActCostLab.Tag = "11"
		colPrjMaActCostLab.Width = 87
		' 
		' colPrjMaActCostLabHr
		' 
		colPrjMaActCostLabHr.AppearanceCell.Options.UseTextOptions = True
		colPrjMaActCostLabHr.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaActCostLabHr.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaActCostLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaActCostLabHr.Caption = "Actual Man Hours"
		colPrjMaActCostLabHr.DisplayFormat.FormatString = "n2"
		colPrjMaActCostLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaActCostLabHr.FieldName = "PrjMaActCostLabHr"
		colPrjMaActCostLabHr.MinWidth = 23
		colPrjMaActCostLabHr.Name = "colPrjMaActCostLabHr"
		colPrjMaActCostLabHr.OptionsColumn.AllowEdit = False
		colPrjMaActCostLabHr.Tag = "11"
		colPrjMaActCostLabHr.Width = 87
		' 
		' colPrjMaActCostMat
		' 
		colPrjMaActCostMat.AppearanceCell.Options.UseTextOptions = True
		colPrjMaActCostMat.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaActCostMat.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaActCostMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaActCostMat.Caption = "Actual Cost Materials"
		colPrjMaActCostMat.DisplayFormat.FormatString = "c2"
		colPrjMaActCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaActCostMat.FieldName = "PrjMaActCostMat"
		colPrjMaActCostMat.MinWidth = 23
		colPrjMaActCostMat.Name = "colPrjMaActCostMat"
		colPrjMaActCostMat.OptionsColumn.AllowEdit = False
		colPrjMaActCostMat.Tag = "11"
		colPrjMaActCostMat.Width = 87
		' 
		' colPrjMaActCostOth
		' 
		colPrjMaActCostOth.AppearanceCell.Options.UseTextOptions = True
		colPrjMaActCostOth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaActCostOth.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaActCostOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaActCostOth.Caption = "Actual Cost Other"
		colPrjMaActCostOth.DisplayFormat.FormatString = "c2"
		colPrjMaActCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaActCostOth.FieldName = "PrjMaActCostOth"
		colPrjMaActCostOth.MinWidth = 23
		colPrjMaActCostOth.Name = "colPrjMaActCostOth"
		colPrjMaActCostOth.OptionsColumn.AllowEdit = False
		colPrjMaActCostOth.Tag = "11"
		colPrjMaActCostOth.Width = 87
		' 
		' colPrjMaActCostSub
		' 
		colPrjMaActCostSub.AppearanceCell.Options.UseTextOptions = True
		colPrjMaActCostSub.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaActCostSub.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaActCostSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaActCostSub.Caption = "Actual Cost Subs"
		colPrjMaActCostSub.DisplayFormat.FormatString = "c2"
		colPrjMaActCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaActCostSub.FieldName = "PrjMaActCostSub"
		colPrjMaActCostSub.MinWidth = 23
		colPrjMaActCostSub.Name = "colPrjMaActCostSub"
		colPrjMaActCostSub.OptionsColumn.AllowEdit = False
		colPrjMaActCostSub.Tag = "11"
		colPrjMaActCostSub.Width = 87
		' 
		' colPrjMaActEndDate
		' 
		colPrjMaActEndDate.Caption = "Actual Finsh Date"
		colPrjMaActEndDate.FieldName = "PrjMaActEndDate"
		colPrjMaActEndDate.MinWidth = 23
		colPrjMaActEndDate.Name = "colPrjMaActEndDate"
		colPrjMaActEndDate.Width = 87
		' 
		' colPrjMaActMargin
		' 
		colPrjMaActMargin.Caption = "Actual Margin"
		colPrjMaActMargin.DisplayFormat.FormatString = "{0:p2}"
		colPrjMaActMargin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaActMargin.FieldName = "PrjMaActMargin"
		colPrjMaActMargin.MinWidth = 23
		colPrjMaActMargin.Name = "colPrjMaActMargin"
		colPrjMaActMargin.OptionsColumn.AllowEdit = False
		colPrjMaActMargin.Tag = "11"
		colPrjMaActMargin.Width = 87
		' 
		' colPrjMaActStartDate
		' 
		colPrjMaActStartDate.Caption = "Actual Start Date"
		colPrjMaActStartDate.FieldName = "PrjMaActStartDate"
		colPrjMaActStartDate.MinWidth = 23
		colPrjMaActStartDate.Name = "colPrjMaActStartDate"
		colPrjMaActStartDate.Width = 87
		' 
		' colPrjMaBidDateOnly
		' 
		colPrjMaBidDateOnly.AppearanceCell.Options.UseTextOptions = True
		colPrjMaBidDateOnly.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaBidDateOnly.Caption = "Bid Date"
		colPrjMaBidDateOnly.FieldName = "PrjMaBidDateOnly"
		colPrjMaBidDateOnly.MinWidth = 23
		colPrjMaBidDateOnly.Name = "colPrjMaBidDateOnly"
		colPrjMaBidDateOnly.Width = 87
		' 
		' colPrjMaBidTime
		' 
		colPrjMaBidTime.AppearanceCell.Options.UseTextOptions = True
		colPrjMaBidTime.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaBidTime.Caption = "Bid Time"
		colPrjMaBidTime.ColumnEdit = RepositoryItemTimeEdit1
		colPrjMaBidTime.DisplayFormat.FormatString = "hh:mm tt"
		colPrjMaBidTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
		colPrjMaBidTime.FieldName = "PrjMaBidTime"
		colPrjMaBidTime.MinWidth = 23
		colPrjMaBidTime.Name = "colPrjMaBidTime"
		colPrjMaBidTime.Width = 87
		' 
		' RepositoryItemTimeEdit1
		' 
		RepositoryItemTimeEdit1.AutoHeight = False
		RepositoryItemTimeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		RepositoryItemTimeEdit1.Name = "RepositoryItemTimeEdit1"
		' 
		' colPrjMaBillingDetailReport
		' 
		colPrjMaBillingDetailReport.Caption = "Billing Detail Report"
		colPrjMaBillingDetailReport.FieldName = "PrjMaBillingDetailReport"
		colPrjMaBillingDetailReport.MinWidth = 23
		colPrjMaBillingDetailReport.Name = "colPrjMaBillingDetailReport"
		colPrjMaBillingDetailReport.Tag = "11"
		colPrjMaBillingDetailReport.Width = 87
		' 
		' colPrjMaBillingDetailType
		' 
		colPrjMaBillingDetailType.Caption = "Billing Detail Type"
		colPrjMaBillingDetailType.FieldName = "PrjMaBillingDetailType"
		colPrjMaBillingDetailType.MinWidth = 23
		colPrjMaBillingDetailType.Name = "colPrjMaBillingDetailType"
		colPrjMaBillingDetailType.Tag = "11"
		colPrjMaBillingDetailType.Width = 87
		' 
		' colPrjMaBond
		' 
		colPrjMaBond.Caption = "Bonding Company"
		colPrjMaBond.FieldName = "PrjMaBond"
		colPrjMaBond.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
		colPrjMaBond.MinWidth = 23
		colPrjMaBond.Name = "colPrjMaBond"
		colPrjMaBond.Width = 87
		' 
		' colPrjMaChgPriceMTD
		' 
		colPrjMaChgPriceMTD.Caption = "WO Approved MTD"
		colPrjMaChgPriceMTD.DisplayFormat.FormatString = "c2"
		colPrjMaChgPriceMTD.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaChgPriceMTD.FieldName = "PrjMaChgPriceMTD"
		colPrjMaChgPriceMTD.Name = "colPrjMaChgPriceMTD"
		colPrjMaChgPriceMTD.OptionsColumn.AllowEdit = False
		colPrjMaChgPriceMTD.Tag = "11"
		' 
		' colPrjMaChgPrice
		' 
		colPrjMaChgPrice.AppearanceCell.Options.UseTextOptions = True
		colPrjMaChgPrice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		colPrjMaChgPrice.Caption = "Work Order Totals"
		colPrjMaChgPrice.DisplayFormat.FormatString = "c2"
		colPrjMaChgPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaChgPrice.FieldName = "PrjMaChgPrice"
		colPrjMaChgPrice.MinWidth = 23
		colPrjMaChgPrice.Name = "colPrjMaChgPrice"
		colPrjMaChgPrice.OptionsColumn.AllowEdit = False
		colPrjMaChgPrice.Tag = "11"
		colPrjMaChgPrice.Width = 87
		' 
		' colPrjMaTotBilledStoredMat
		' 
		colPrjMaTotBilledStoredMat.Caption = "Stored Materials"
		colPrjMaTotBilledStoredMat.DisplayFormat.FormatString = "c2"
		colPrjMaTotBilledStoredMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaTotBilledStoredMat.FieldName = "PrjMaTotBilledStoredMat"
		colPrjMaTotBilledStoredMat.Name = "colPrjMaTotBilledStoredMat"
		colPrjMaTotBilledStoredMat.OptionsColumn.AllowEdit = False
		colPrjMaTotBilledStoredMat.Tag = "11"
		' 
		' colPrjMaContBilled
		' 
		colPrjMaContBilled.AppearanceCell.Options.UseTextOptions = True
		colPrjMaContBilled.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaContBilled.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaContBilled.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaContBilled.Caption = "Contract Billed "
		colPrjMaContBilled.DisplayFormat.FormatString = "c2"
		colPrjMaContBilled.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaContBilled.FieldName = "PrjMaContBilled"
		colPrjMaContBilled.MinWidth = 23
		colPrjMaContBilled.Name = "colPrjMaContBilled"
		colPrjMaContBilled.OptionsColumn.AllowEdit = False
		colPrjMaContBilled.Tag = "11"
		colPrjMaContBilled.Width = 87
		' 
		' colPrjMaContPrice
		' 
		colPrjMaContPrice.AppearanceCell.Options.UseTextOptions = True
		colPrjMaContPrice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		colPrjMaContPrice.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaContPrice.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaContPrice.Caption = "Total Contract Price"
		colPrjMaContPrice.DisplayFormat.FormatString = "c2"
		colPrjMaContPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaContPrice.FieldName = "PrjMaContPrice"
		colPrjMaContPrice.MinWidth = 23
		colPrjMaContPrice.Name = "colPrjMaContPrice"
		colPrjMaContPrice.OptionsColumn.AllowEdit = False
		colPrjMaContPrice.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PrjMaContPrice", "SUM={0:c2}")})
		colPrjMaContPrice.Tag = "11"
		colPrjMaContPrice.ToolTip = "Original Contract Price plus Approved Change Orders"
		colPrjMaContPrice.Width = 224
		' 
		' colPrjMaContPriceOriginal
		' 
		colPrjMaContPriceOriginal.AppearanceCell.Options.UseTextOptions = True
		colPrjMaContPriceOriginal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		colPrjMaContPriceOriginal.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaContPriceOriginal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaContPriceOriginal.Caption = "Original Contract Price"
		colPrjMaContPriceOriginal.DisplayFormat.FormatString = "c2"
		colPrjMaContPriceOriginal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaContPriceOriginal.FieldName = "PrjMaContPriceOriginal"
		colPrjMaContPriceOriginal.MinWidth = 23
		colPrjMaContPriceOriginal.Name = "colPrjMaContPriceOriginal"
		colPrjMaContPriceOriginal.OptionsColumn.AllowEdit = False
		colPrjMaContPriceOriginal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PrjMaContPriceOriginal", "SUM={0:c2}")})
		colPrjMaContPriceOriginal.Tag = "11"
		colPrjMaContPriceOriginal.Width = 171
		' 
		' colPrjMaContract
		' 
		colPrjMaContract.Caption = "Contract"
		colPrjMaContract.FieldName = "PrjMaContract"
		colPrjMaContract.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
		colPrjMaContract.MinWidth = 23
		colPrjMaContract.Name = "colPrjMaContract"
		colPrjMaContract.Width = 87
		' 
		' colPrjMaContRem
		' 
		colPrjMaContRem.AppearanceCell.Options.UseTextOptions = True
		colPrjMaContRem.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaContRem.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaContRem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaContRem.Caption = "Contract Remaining"
		colPrjMaContRem.DisplayFormat.FormatString = "c2"
		colPrjMaContRem.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaContRem.FieldName = "PrjMaContRem"
		colPrjMaContRem.MinWidth = 23
		colPrjMaContRem.Name = "colPrjMaContRem"
		colPrjMaContRem.Tag = "11"
		colPrjMaContRem.Width = 87
		' 
		' colPrjMaDirCost
		' 
		colPrjMaDirCost.AppearanceCell.Options.UseTextOptions = True
		colPrjMaDirCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaDirCost.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaDirCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaDirCost.Caption = "Direct Cost"
		colPrjMaDirCost.DisplayFormat.FormatString = "c2"
		colPrjMaDirCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaDirCost.FieldName = "PrjMaDirCost"
		colPrjMaDirCost.MinWidth = 23
		colPrjMaDirCost.Name = "colPrjMaDirCost"
		colPrjMaDirCost.OptionsColumn.AllowEdit = False
		colPrjMaDirCost.Tag = "11"
		colPrjMaDirCost.Width = 133
		' 
		' colPrjMaDirCostEqp
		' 
		colPrjMaDirCostEqp.AppearanceCell.Options.UseTextOptions = True
		colPrjMaDirCostEqp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaDirCostEqp.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaDirCostEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaDirCostEqp.Caption = "Direct Equipment Cost"
		colPrjMaDirCostEqp.DisplayFormat.FormatString = "c2"
		colPrjMaDirCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaDirCostEqp.FieldName = "PrjMaDirCostEqp"
		colPrjMaDirCostEqp.MinWidth = 23
		colPrjMaDirCostEqp.Name = "colPrjMaDirCostEqp"
		colPrjMaDirCostEqp.OptionsColumn.AllowEdit = False
		colPrjMaDirCostEqp.Tag = "11"
		colPrjMaDirCostEqp.Width = 87
		' 
		' colPrjMaDirCostLab
		' 
		colPrjMaDirCostLab.AppearanceCell.Options.UseTextOptions = True
		colPrjMaDirCostLab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaDirCostLab.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaDirCostLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaDirCostLab.Caption = "Direct Labor Cost"
		colPrjMaDirCostLab.DisplayFormat.FormatString = "c2"
		colPrjMaDirCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaDirCostLab.FieldName = "PrjMaDirCostLab"
		colPrjMaDirCostLab.MinWidth = 23
		colPrjMaDirCostLab.Name = "colPrjMaDirCostLab"
		colPrjMaDirCostLab.OptionsColumn.AllowEdit = False
		colPrjMaDirCostLab.Tag = "11"
		colPrjMaDirCostLab.Width = 87
		' 
		' colPrjMaDirCostLabHr
		' 
		colPrjMaDirCostLabHr.AppearanceCell.Options.UseTextOptions = True
		colPrjMaDirCostLabHr.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaDirCostLabHr.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaDirCostLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaDirCostLabHr.Caption = "Direct Man Hours"
		colPrjMaDirCostLabHr.DisplayFormat.FormatString = "n2"
		colPrjMaDirCostLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaDirCostLabHr.FieldName = "PrjMaDirCostLabHr"
		colPrjMaDirCostLabHr.MinWidth = 23
		colPrjMaDirCostLabHr.Name = "colPrjMaDirCostLabHr"
		colPrjMaDirCostLabHr.OptionsColumn.AllowEdit = False
		colPrjMaDirCostLabHr.Tag = "11"
		colPrjMaDirCostLabHr.Width = 87
		' 
		' colPrjMaDirCostMat
		' 
		colPrjMaDirCostMat.AppearanceCell.Options.UseTextOptions = True
		colPrjMaDirCostMat.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaDirCostMat.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaDirCostMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaDirCostMat.Caption = "Direct Material Cost"
		colPrjMaDirCostMat.DisplayFormat.FormatString = "c2"
		colPrjMaDirCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaDirCostMat.FieldName = "PrjMaDirCostMat"
		colPrjMaDirCostMat.MinWidth = 23
		colPrjMaDirCostMat.Name = "colPrjMaDirCostMat"
		colPrjMaDirCostMat.OptionsColumn.AllowEdit = False
		colPrjMaDirCostMat.Tag = "11"
		colPrjMaDirCostMat.Width = 87
		' 
		' colPrjMaDirCostOth
		' 
		colPrjMaDirCostOth.AppearanceCell.Options.UseTextOptions = True
		colPrjMaDirCostOth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaDirCostOth.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaDirCostOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaDirCostOth.Caption = "Direct Other Cost"
		colPrjMaDirCostOth.DisplayFormat.FormatString = "c2"
		colPrjMaDirCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaDirCostOth.FieldName = "PrjMaDirCostOth"
		colPrjMaDirCostOth.MinWidth = 23
		colPrjMaDirCostOth.Name = "colPrjMaDirCostOth"
		colPrjMaDirCostOth.OptionsColumn.AllowEdit = False
		colPrjMaDirCostOth.Tag = "11"
		colPrjMaDirCostOth.Width = 87
		' 
		' colPrjMaDirCostSub
		' 
		colPrjMaDirCostSub.AppearanceCell.Options.UseTextOptions = True
		colPrjMaDirCostSub.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaDirCostSub.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaDirCostSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaDirCostSub.Caption = "Direct Sub Cost"
		colPrjMaDirCostSub.DisplayFormat.FormatString = "c2"
		colPrjMaDirCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaDirCostSub.FieldName = "PrjMaDirCostSub"
		colPrjMaDirCostSub.MinWidth = 23
		colPrjMaDirCostSub.Name = "colPrjMaDirCostSub"
		colPrjMaDirCostSub.OptionsColumn.AllowEdit = False
		colPrjMaDirCostSub.Tag = "11"
		colPrjMaDirCostSub.Width = 87
		' 
		' colPrjMaDur
		' 
		colPrjMaDur.Caption = "Duration"
		colPrjMaDur.FieldName = "PrjMaDur"
		colPrjMaDur.MinWidth = 23
		colPrjMaDur.Name = "colPrjMaDur"
		colPrjMaDur.Width = 87
		' 
		' colPrjMaDurTy
		' 
		colPrjMaDurTy.Caption = "Duration Type"
		colPrjMaDurTy.FieldName = "PrjMaDurTy"
		colPrjMaDurTy.MinWidth = 23
		colPrjMaDurTy.Name = "colPrjMaDurTy"
		colPrjMaDurTy.Width = 87
		' 
		' colPrjMaEstAssId
		' 
		colPrjMaEstAssId.Caption = "Support Estimator"
		colPrjMaEstAssId.FieldName = "PrjMaEstAssId"
		colPrjMaEstAssId.MinWidth = 23
		colPrjMaEstAssId.Name = "colPrjMaEstAssId"
		colPrjMaEstAssId.Width = 87
		' 
		' colPrjMaEstFee
		' 
		colPrjMaEstFee.Caption = "Estimated Fee"
		colPrjMaEstFee.DisplayFormat.FormatString = "c2"
		colPrjMaEstFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaEstFee.FieldName = "PrjMaEstFee"
		colPrjMaEstFee.MinWidth = 23
		colPrjMaEstFee.Name = "colPrjMaEstFee"
		colPrjMaEstFee.OptionsColumn.AllowEdit = False
		colPrjMaEstFee.Tag = "11"
		colPrjMaEstFee.Width = 131
		' 
		' colPrjMaEstId
		' 
		colPrjMaEstId.Caption = "Lead Estimator"
		colPrjMaEstId.FieldName = "PrjMaEstId"
		colPrjMaEstId.MinWidth = 23
		colPrjMaEstId.Name = "colPrjMaEstId"
		colPrjMaEstId.Width = 87
		' 
		' colPrjMaEstMargin
		' 
		colPrjMaEstMargin.Caption = "Estimated Margin"
		colPrjMaEstMargin.DisplayFormat.FormatString = "{0:p2}"
		colPrjMaEstMargin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaEstMargin.FieldName = "PrjMaEstMargin"
		colPrjMaEstMargin.MinWidth = 23
		colPrjMaEstMargin.Name = "colPrjMaEstMargin"
		colPrjMaEstMargin.OptionsColumn.AllowEdit = False
		colPrjMaEstMargin.OptionsColumn.ReadOnly = True
		colPrjMaEstMargin.Tag = "11"
		colPrjMaEstMargin.Width = 131
		' 
		' colPrjMaEstVal
		' 
		colPrjMaEstVal.AppearanceCell.Options.UseTextOptions = True
		colPrjMaEstVal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaEstVal.Caption = "Estimated Value"
		colPrjMaEstVal.DisplayFormat.FormatString = "c2"
		colPrjMaEstVal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaEstVal.FieldName = "PrjMaEstVal"
		colPrjMaEstVal.MinWidth = 23
		colPrjMaEstVal.Name = "colPrjMaEstVal"
		colPrjMaEstVal.Width = 255
		' 
		' colPrjMaLender
		' 
		colPrjMaLender.Caption = "Lender"
		colPrjMaLender.FieldName = "PrjMaLender"
		colPrjMaLender.MinWidth = 23
		colPrjMaLender.Name = "colPrjMaLender"
		colPrjMaLender.Width = 87
		' 
		' colPrjMaLiqDam
		' 
		colPrjMaLiqDam.Caption = "Liquidated Damages"
		colPrjMaLiqDam.FieldName = "PrjMaLiqDam"
		colPrjMaLiqDam.MinWidth = 23
		colPrjMaLiqDam.Name = "colPrjMaLiqDam"
		colPrjMaLiqDam.Width = 87
		' 
		' colPrjMaLoc
		' 
		colPrjMaLoc.Caption = "Location/Address"
		colPrjMaLoc.FieldName = "PrjMaLoc"
		colPrjMaLoc.MinWidth = 23
		colPrjMaLoc.Name = "colPrjMaLoc"
		colPrjMaLoc.Width = 285
		' 
		' colPrjMaLocCity
		' 
		colPrjMaLocCity.Caption = "City"
		colPrjMaLocCity.FieldName = "PrjMaLocCity"
		colPrjMaLocCity.MinWidth = 23
		colPrjMaLocCity.Name = "colPrjMaLocCity"
		colPrjMaLocCity.Width = 87
		' 
		' colPrjMaLocGoogle
		' 
		colPrjMaLocGoogle.Caption = "Map Link"
		colPrjMaLocGoogle.FieldName = "PrjMaLocGoogle"
		colPrjMaLocGoogle.MinWidth = 23
		colPrjMaLocGoogle.Name = "colPrjMaLocGoogle"
		colPrjMaLocGoogle.Width = 87
		' 
		' colPrjMaLocParcel
		' 
		colPrjMaLocParcel.Caption = "Parcel"
		colPrjMaLocParcel.FieldName = "PrjMaLocParcel"
		colPrjMaLocParcel.MinWidth = 23
		colPrjMaLocParcel.Name = "colPrjMaLocParcel"
		colPrjMaLocParcel.Width = 87
		' 
		' colPrjMaLocState
		' 
		colPrjMaLocState.AppearanceCell.Options.UseTextOptions = True
		colPrjMaLocState.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaLocState.Caption = "State"
		colPrjMaLocState.FieldName = "PrjMaLocState"
		colPrjMaLocState.MinWidth = 23
		colPrjMaLocState.Name = "colPrjMaLocState"
		colPrjMaLocState.Width = 87
		' 
		' colPrjMaLocZip
		' 
		colPrjMaLocZip.AppearanceCell.Options.UseTextOptions = True
		colPrjMaLocZip.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaLocZip.Caption = "Zip Code"
		colPrjMaLocZip.FieldName = "PrjMaLocZip"
		colPrjMaLocZip.MinWidth = 23
		colPrjMaLocZip.Name = "colPrjMaLocZip"
		colPrjMaLocZip.Width = 87
		' 
		' colPrjMaNo
		' 
		colPrjMaNo.Caption = "Notes"
		colPrjMaNo.FieldName = "PrjMaNo"
		colPrjMaNo.MinWidth = 23
		colPrjMaNo.Name = "colPrjMaNo"
		colPrjMaNo.Width = 87
		' 
		' colPrjMaOhCost
		' 
		colPrjMaOhCost.AppearanceCell.Options.UseTextOptions = True
		colPrjMaOhCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaOhCost.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaOhCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaOhCost.Caption = "OH Cost"
		colPrjMaOhCost.DisplayFormat.FormatString = "c2"
		colPrjMaOhCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaOhCost.FieldName = "PrjMaOhCost"
		colPrjMaOhCost.MinWidth = 23
		colPrjMaOhCost.Name = "colPrjMaOhCost"
		colPrjMaOhCost.OptionsColumn.AllowEdit = False
		colPrjMaOhCost.Tag = "11"
		colPrjMaOhCost.Width = 143
		' 
		' colPrjMaOwn
		' 
		colPrjMaOwn.Caption = "Owner"
		colPrjMaOwn.FieldName = "PrjMaOwn"
		colPrjMaOwn.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
		colPrjMaOwn.MinWidth = 23
		colPrjMaOwn.Name = "colPrjMaOwn"
		colPrjMaOwn.Width = 301
		' 
		' colPrjMaOwnNu
		' 
		colPrjMaOwnNu.AppearanceCell.Options.UseTextOptions = True
		colPrjMaOwnNu.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaOwnNu.Caption = "Owner Prj No."
		colPrjMaOwnNu.FieldName = "PrjMaOwnNu"
		colPrjMaOwnNu.MinWidth = 23
		colPrjMaOwnNu.Name = "colPrjMaOwnNu"
		colPrjMaOwnNu.Width = 265
		' 
		' colPrjMaPlanRoomLink
		' 
		colPrjMaPlanRoomLink.Caption = "Plan Room Link"
		colPrjMaPlanRoomLink.FieldName = "PrjMaPlanRoomLink"
		colPrjMaPlanRoomLink.MinWidth = 23
		colPrjMaPlanRoomLink.Name = "colPrjMaPlanRoomLink"
		colPrjMaPlanRoomLink.Width = 87
		' 
		' colPrjMaPreBidDate
		' 
		colPrjMaPreBidDate.Caption = "Pre-Bid Date-Time"
		colPrjMaPreBidDate.ColumnEdit = RepositoryItemDateEdit1
		colPrjMaPreBidDate.DisplayFormat.FormatString = "MM/d/yyyy hh:mm tt"
		colPrjMaPreBidDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
		colPrjMaPreBidDate.FieldName = "PrjMaPreBidDate"
		colPrjMaPreBidDate.MinWidth = 23
		colPrjMaPreBidDate.Name = "colPrjMaPreBidDate"
		colPrjMaPreBidDate.Width = 87
		' 
		' colPrjMaPreBidMan
		' 
		colPrjMaPreBidMan.Caption = "Pre-Bid Mandatory"
		colPrjMaPreBidMan.FieldName = "PrjMaPreBidMan"
		colPrjMaPreBidMan.MinWidth = 23
		colPrjMaPreBidMan.Name = "colPrjMaPreBidMan"
		colPrjMaPreBidMan.Width = 87
		' 
		' colPrjMaPrjManId
		' 
		colPrjMaPrjManId.Caption = "Project Manager"
		colPrjMaPrjManId.FieldName = "PrjMaPrjManId"
		colPrjMaPrjManId.MinWidth = 23
		colPrjMaPrjManId.Name = "colPrjMaPrjManId"
		colPrjMaPrjManId.Width = 87
		' 
		' colPrjMaRetDef
		' 
		colPrjMaRetDef.Caption = "Retention"
		colPrjMaRetDef.FieldName = "PrjMaRetDef"
		colPrjMaRetDef.MinWidth = 23
		colPrjMaRetDef.Name = "colPrjMaRetDef"
		colPrjMaRetDef.Width = 87
		' 
		' colPrjMaRetTotal
		' 
		colPrjMaRetTotal.Caption = "Retention Amount"
		colPrjMaRetTotal.DisplayFormat.FormatString = "c2"
		colPrjMaRetTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaRetTotal.FieldName = "PrjMaRetTotal"
		colPrjMaRetTotal.MinWidth = 23
		colPrjMaRetTotal.Name = "colPrjMaRetTotal"
		colPrjMaRetTotal.Width = 87
		' 
		' colPrjMaSchEndDate
		' 
		colPrjMaSchEndDate.Caption = "Sched Finish Date"
		colPrjMaSchEndDate.FieldName = "PrjMaSchEndDate"
		colPrjMaSchEndDate.MinWidth = 23
		colPrjMaSchEndDate.Name = "colPrjMaSchEndDate"
		colPrjMaSchEndDate.Width = 87
		' 
		' colPrjMaSchStartDate
		' 
		colPrjMaSchStartDate.Caption = "Sched Start Date"
		colPrjMaSchStartDate.FieldName = "PrjMaSchStartDate"
		colPrjMaSchStartDate.MinWidth = 23
		colPrjMaSchStartDate.Name = "colPrjMaSchStartDate"
		colPrjMaSchStartDate.Width = 87
		' 
		' colPrjMaSco
		' 
		colPrjMaSco.Caption = "Project Scope"
		colPrjMaSco.ColumnEdit = RepositoryItemMemoExEdit1
		colPrjMaSco.FieldName = "PrjMaSco"
		colPrjMaSco.MinWidth = 23
		colPrjMaSco.Name = "colPrjMaSco"
		colPrjMaSco.Width = 87
		' 
		' RepositoryItemMemoExEdit1
		' 
		RepositoryItemMemoExEdit1.AutoHeight = False
		RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
		' 
		' colPrjMaTargetMarkup
		' 
		colPrjMaTargetMarkup.AppearanceCell.Options.UseTextOptions = True
		colPrjMaTargetMarkup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaTargetMarkup.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaTargetMarkup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaTargetMarkup.Caption = "Target Markup"
		colPrjMaTargetMarkup.DisplayFormat.FormatString = "{0:p0} "
		colPrjMaTargetMarkup.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaTargetMarkup.FieldName = "PrjMaTarget"
		colPrjMaTargetMarkup.MinWidth = 23
		colPrjMaTargetMarkup.Name = "colPrjMaTargetMarkup"
		colPrjMaTargetMarkup.OptionsColumn.ReadOnly = True
		colPrjMaTargetMarkup.Tag = "11"
		colPrjMaTargetMarkup.Width = 105
		' 
		' colPrjMaTargetFee
		' 
		colPrjMaTargetFee.AppearanceCell.Options.UseTextOptions = True
		colPrjMaTargetFee.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaTargetFee.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaTargetFee.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaTargetFee.Caption = "Target Fee"
		colPrjMaTargetFee.DisplayFormat.FormatString = "c2"
		colPrjMaTargetFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaTargetFee.FieldName = "PrjMaTargetFee"
		colPrjMaTargetFee.MinWidth = 23
		colPrjMaTargetFee.Name = "colPrjMaTargetFee"
		colPrjMaTargetFee.OptionsColumn.ReadOnly = True
		colPrjMaTargetFee.Tag = "11"
		colPrjMaTargetFee.Width = 122
		' 
		' colPrjMaTargetPrice
		' 
		colPrjMaTargetPrice.AppearanceCell.Options.UseTextOptions = True
		colPrjMaTargetPrice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaTargetPrice.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaTargetPrice.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaTargetPrice.Caption = "Target Price"
		colPrjMaTargetPrice.DisplayFormat.FormatString = "c2"
		colPrjMaTargetPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaTargetPrice.FieldName = "PrjMaTargetPrice"
		colPrjMaTargetPrice.MinWidth = 23
		colPrjMaTargetPrice.Name = "colPrjMaTargetPrice"
		colPrjMaTargetPrice.OptionsColumn.ReadOnly = True
		colPrjMaTargetPrice.Tag = "11"
		colPrjMaTargetPrice.Width = 128
		' 
		' colPrjMaTotCost
		' 
		colPrjMaTotCost.AppearanceCell.Options.UseTextOptions = True
		colPrjMaTotCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaTotCost.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaTotCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaTotCost.Caption = "Estimated Total Cost"
		colPrjMaTotCost.DisplayFormat.FormatString = "c2"
		colPrjMaTotCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaTotCost.FieldName = "PrjMaTotCost"
		colPrjMaTotCost.MinWidth = 23
		colPrjMaTotCost.Name = "colPrjMaTotCost"
		colPrjMaTotCost.OptionsColumn.AllowEdit = False
		colPrjMaTotCost.Tag = "11"
		colPrjMaTotCost.Width = 164
		' 
		' colPrjPayItemLockPw
		' 
		colPrjPayItemLockPw.Caption = "Pay Item Lock Password"
		colPrjPayItemLockPw.FieldName = "PrjPayItemLockPw"
		colPrjPayItemLockPw.MinWidth = 23
		colPrjPayItemLockPw.Name = "colPrjPayItemLockPw"
		colPrjPayItemLockPw.Tag = "11"
		colPrjPayItemLockPw.Width = 87
		' 
		' colPrjPlStId
		' 
		colPrjPlStId.Caption = "Plan Status"
		colPrjPlStId.FieldName = "PrjPlStId"
		colPrjPlStId.MinWidth = 23
		colPrjPlStId.Name = "colPrjPlStId"
		colPrjPlStId.Width = 87
		' 
		' colPrjStateId
		' 
		colPrjStateId.Caption = "Project Stage"
		colPrjStateId.FieldName = "PrjStateId"
		colPrjStateId.MinWidth = 23
		colPrjStateId.Name = "colPrjStateId"
		colPrjStateId.Width = 87
		' 
		' colAlvariaCrBy
		' 
		colAlvariaCrBy.Caption = "Created By"
		colAlvariaCrBy.FieldName = "AlvariaCrBy"
		colAlvariaCrBy.MinWidth = 23
		colAlvariaCrBy.Name = "colAlvariaCrBy"
		colAlvariaCrBy.Width = 87
		' 
		' colAlvariaCrByDa
		' 
		colAlvariaCrByDa.Caption = "Created"
		colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
		colAlvariaCrByDa.MinWidth = 23
		colAlvariaCrByDa.Name = "colAlvariaCrByDa"
		colAlvariaCrByDa.Width = 87
		' 
		' colAlvariaMoBy
		' 
		colAlvariaMoBy.Caption = "Modified By"
		colAlvariaMoBy.FieldName = "AlvariaMoBy"
		colAlvariaMoBy.MinWidth = 23
		colAlvariaMoBy.Name = "colAlvariaMoBy"
		colAlvariaMoBy.Width = 87
		' 
		' colAlvariaMoByDa
		' 
		colAlvariaMoByDa.Caption = "Modified "
		colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
		colAlvariaMoByDa.MinWidth = 23
		colAlvariaMoByDa.Name = "colAlvariaMoByDa"
		colAlvariaMoByDa.Width = 87
		' 
		' colPrjMaOhCostLab
		' 
		colPrjMaOhCostLab.AppearanceCell.Options.UseTextOptions = True
		colPrjMaOhCostLab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		colPrjMaOhCostLab.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaOhCostLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaOhCostLab.Caption = "OH Labor"
		colPrjMaOhCostLab.DisplayFormat.FormatString = "c2"
		colPrjMaOhCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaOhCostLab.FieldName = "PrjMaOhCostLab"
		colPrjMaOhCostLab.Name = "colPrjMaOhCostLab"
		colPrjMaOhCostLab.OptionsColumn.AllowEdit = False
		colPrjMaOhCostLab.Tag = "11"
		' 
		' colPrjMaOhCostLabHr
		' 
		colPrjMaOhCostLabHr.AppearanceCell.Options.UseTextOptions = True
		colPrjMaOhCostLabHr.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaOhCostLabHr.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaOhCostLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaOhCostLabHr.Caption = "OH Labor Hours"
		colPrjMaOhCostLabHr.DisplayFormat.FormatString = "n2"
		colPrjMaOhCostLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaOhCostLabHr.FieldName = "PrjMaOhCostLabHr"
		colPrjMaOhCostLabHr.Name = "colPrjMaOhCostLabHr"
		colPrjMaOhCostLabHr.OptionsColumn.AllowEdit = False
		colPrjMaOhCostLabHr.Tag = "11"
		' 
		' colPrjMaOhCostMat
		' 
		colPrjMaOhCostMat.AppearanceCell.Options.UseTextOptions = True
		colPrjMaOhCostMat.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		colPrjMaOhCostMat.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaOhCostMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaOhCostMat.Caption = "OH Materials"
		colPrjMaOhCostMat.DisplayFormat.FormatString = "c2"
		colPrjMaOhCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaOhCostMat.FieldName = "PrjMaOhCostMat"
		colPrjMaOhCostMat.Name = "colPrjMaOhCostMat"
		colPrjMaOhCostMat.OptionsColumn.AllowEdit = False
		colPrjMaOhCostMat.Tag = "11"
		' 
		' colPrjMaOhCostEqp
		' 
		colPrjMaOhCostEqp.AppearanceCell.Options.UseTextOptions = True
		colPrjMaOhCostEqp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		colPrjMaOhCostEqp.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaOhCostEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaOhCostEqp.Caption = "OH Equipment"
		colPrjMaOhCostEqp.DisplayFormat.FormatString = "c2"
		colPrjMaOhCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaOhCostEqp.FieldName = "PrjMaOhCostEqp"
		colPrjMaOhCostEqp.Name = "colPrjMaOhCostEqp"
		colPrjMaOhCostEqp.OptionsColumn.AllowEdit = False
		colPrjMaOhCostEqp.Tag = "11"
		' 
		' colPrjMaOhCostSub
		' 
		colPrjMaOhCostSub.AppearanceCell.Options.UseTextOptions = True
		colPrjMaOhCostSub.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		colPrjMaOhCostSub.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaOhCostSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaOhCostSub.Caption = "OH Subs"
		colPrjMaOhCostSub.DisplayFormat.FormatString = "c2"
		colPrjMaOhCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaOhCostSub.FieldName = "PrjMaOhCostSub"
		colPrjMaOhCostSub.Name = "colPrjMaOhCostSub"
		colPrjMaOhCostSub.OptionsColumn.AllowEdit = False
		colPrjMaOhCostSub.Tag = "11"
		' 
		' colPrjMaOhCostOth
		' 
		colPrjMaOhCostOth.AppearanceCell.Options.UseTextOptions = True
		colPrjMaOhCostOth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		colPrjMaOhCostOth.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaOhCostOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaOhCostOth.Caption = "OH Other"
		colPrjMaOhCostOth.DisplayFormat.FormatString = "c2"
		colPrjMaOhCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaOhCostOth.FieldName = "PrjMaOhCostOth"
		colPrjMaOhCostOth.Name = "colPrjMaOhCostOth"
		colPrjMaOhCostOth.OptionsColumn.AllowEdit = False
		colPrjMaOhCostOth.Tag = "11"
		' 
		' colPrjMaEstCostLab
		' 
		colPrjMaEstCostLab.AppearanceCell.Options.UseTextOptions = True
		colPrjMaEstCostLab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		colPrjMaEstCostLab.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaEstCostLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaEstCostLab.Caption = "Est Labor"
		colPrjMaEstCostLab.DisplayFormat.FormatString = "c2"
		colPrjMaEstCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaEstCostLab.FieldName = "PrjMaEstCostLab"
		colPrjMaEstCostLab.Name = "colPrjMaEstCostLab"
		colPrjMaEstCostLab.OptionsColumn.AllowEdit = False
		colPrjMaEstCostLab.Tag = "11"
		' 
		' colPrjMaEstCostLabHr
		' 
		colPrjMaEstCostLabHr.AppearanceCell.Options.UseTextOptions = True
		colPrjMaEstCostLabHr.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaEstCostLabHr.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaEstCostLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaEstCostLabHr.Caption = "Est Labor Hrs"
		colPrjMaEstCostLabHr.DisplayFormat.FormatString = "n2"
		colPrjMaEstCostLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaEstCostLabHr.FieldName = "PrjMaEstCostLabHr"
		colPrjMaEstCostLabHr.Name = "colPrjMaEstCostLabHr"
		colPrjMaEstCostLabHr.OptionsColumn.AllowEdit = False
		colPrjMaEstCostLabHr.Tag = "11"
		' 
		' colPrjMaEstCostMat
		' 
		colPrjMaEstCostMat.AppearanceCell.Options.UseTextOptions = True
		colPrjMaEstCostMat.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		colPrjMaEstCostMat.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaEstCostMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaEstCostMat.Caption = "Est Materials"
		colPrjMaEstCostMat.DisplayFormat.FormatString = "c2"
		colPrjMaEstCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaEstCostMat.FieldName = "PrjMaEstCostMat"
		colPrjMaEstCostMat.Name = "colPrjMaEstCostMat"
		colPrjMaEstCostMat.OptionsColumn.AllowEdit = False
		colPrjMaEstCostMat.Tag = "11"
		' 
		' colPrjMaEstCostEqp
		' 
		colPrjMaEstCostEqp.AppearanceCell.Options.UseTextOptions = True
		colPrjMaEstCostEqp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		colPrjMaEstCostEqp.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaEstCostEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaEstCostEqp.Caption = "Est Equipment"
		colPrjMaEstCostEqp.DisplayFormat.FormatString = "c2"
		colPrjMaEstCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaEstCostEqp.FieldName = "PrjMaEstCostEqp"
		colPrjMaEstCostEqp.Name = "colPrjMaEstCostEqp"
		colPrjMaEstCostEqp.OptionsColumn.AllowEdit = False
		colPrjMaEstCostEqp.Tag = "11"
		' 
		' colPrjMaEstCostSub
		' 
		colPrjMaEstCostSub.AppearanceCell.Options.UseTextOptions = True
		colPrjMaEstCostSub.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		colPrjMaEstCostSub.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaEstCostSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaEstCostSub.Caption = "Est Subs"
		colPrjMaEstCostSub.DisplayFormat.FormatString = "c2"
		colPrjMaEstCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaEstCostSub.FieldName = "PrjMaEstCostSub"
		colPrjMaEstCostSub.Name = "colPrjMaEstCostSub"
		colPrjMaEstCostSub.OptionsColumn.AllowEdit = False
		colPrjMaEstCostSub.Tag = "11"
		' 
		' colPrjMaEstCostOth
		' 
		colPrjMaEstCostOth.AppearanceCell.Options.UseTextOptions = True
		colPrjMaEstCostOth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		colPrjMaEstCostOth.AppearanceHeader.Options.UseTextOptions = True
		colPrjMaEstCostOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colPrjMaEstCostOth.Caption = "Est Other "
		colPrjMaEstCostOth.DisplayFormat.FormatString = "c2"
		colPrjMaEstCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjMaEstCostOth.FieldName = "PrjMaEstCostOth"
		colPrjMaEstCostOth.Name = "colPrjMaEstCostOth"
		colPrjMaEstCostOth.OptionsColumn.AllowEdit = False
		colPrjMaEstCostOth.Tag = "11"
		' 
		' colPrjMaContractDate
		' 
		colPrjMaContractDate.Caption = "Contract Date"
		colPrjMaContractDate.FieldName = "PrjMaContractDate"
		colPrjMaContractDate.Name = "colPrjMaContractDate"
		' 
		' colPrjMaAccId
		' 
		colPrjMaAccId.Caption = "Accounting Prj No."
		colPrjMaAccId.FieldName = "PrjMaAccId"
		colPrjMaAccId.MinWidth = 23
		colPrjMaAccId.Name = "colPrjMaAccId"
		colPrjMaAccId.Width = 87
		' 
		' colPrjPriority
		' 
		colPrjPriority.Caption = "Priority"
		colPrjPriority.FieldName = "PrjPriority"
		colPrjPriority.Name = "colPrjPriority"
		' 
		' colPrjSoftCost
		' 
		colPrjSoftCost.Caption = "Soft Cost"
		colPrjSoftCost.DisplayFormat.FormatString = "c2"
		colPrjSoftCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjSoftCost.FieldName = "PrjSoftCost"
		colPrjSoftCost.Name = "colPrjSoftCost"
		colPrjSoftCost.OptionsColumn.ReadOnly = True
		colPrjSoftCost.Tag = "11"
		' 
		' colPrjBidLow
		' 
		colPrjBidLow.Caption = "Low Bid"
		colPrjBidLow.DisplayFormat.FormatString = "c2"
		colPrjBidLow.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjBidLow.FieldName = "PrjBidLow"
		colPrjBidLow.Name = "colPrjBidLow"
		' 
		' colPrjBidAvg
		' 
		colPrjBidAvg.Caption = "Avg Bid"
		colPrjBidAvg.DisplayFormat.FormatString = "c2"
		colPrjBidAvg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjBidAvg.FieldName = "PrjBidAvg"
		colPrjBidAvg.Name = "colPrjBidAvg"
		' 
		' colPrjBidders
		' 
		colPrjBidders.Caption = "No. of Bidders"
		colPrjBidders.DisplayFormat.FormatString = "n0"
		colPrjBidders.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		colPrjBidders.FieldName = "PrjBidders"
		colPrjBidders.Name = "colPrjBidders"
		' 
		' colItDirId
		' 
		colItDirId.Caption = "Directory"
		colItDirId.FieldName = "ItDirId"
		colItDirId.Name = "colItDirId"
		colItDirId.OptionsColumn.ReadOnly = True
		' 
		' colAddenda
		' 
		colAddenda.AppearanceCell.Options.UseTextOptions = True
		colAddenda.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colAddenda.AppearanceHeader.Options.UseTextOptions = True
		colAddenda.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		colAddenda.Caption = "Addenda"
		colAddenda.FieldName = "Addenda"
		colAddenda.Name = "colAddenda"
		' 
		' RepositoryItemCheckEdit1
		' 
		RepositoryItemCheckEdit1.AutoHeight = False
		RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
		RepositoryItemCheckEdit1.ValueUnchecked = True
		' 
		' xucPrjInfo
		' 
		AutoScaleDimensions = New SizeF(7F, 16F)
		AutoScaleMode = AutoScaleMode.Font
		Controls.Add(pnlPrjSetup)
		Margin = New Padding(4, 2, 4, 2)
		Name = "xucPrjInfo"
		Size = New Size(1373, 530)
		CType(pnlPrjSetup, System.ComponentModel.ISupportInitialize).EndInit()
		pnlPrjSetup.ResumeLayout(False)
		CType(grcProjects, System.ComponentModel.ISupportInitialize).EndInit()
		CType(dgvProjects, System.ComponentModel.ISupportInitialize).EndInit()
		CType(RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
		ResumeLayout(False)
	End Sub
	Friend WithEvents pnlPrjSetup As DevExpress.XtraEditors.PanelControl
	Friend WithEvents grcProjects As DevExpress.XtraGrid.GridControl
	Friend WithEvents dgvProjects As DevExpress.XtraGrid.Views.Grid.GridView
	Friend WithEvents colPrjMaId As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaDe As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjStPhId As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjTyId As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaBidDate As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
	Friend WithEvents colPrjCostVersion As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaActCost As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaActCostEqp As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaActCostLab As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaActCostLabHr As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaActCostMat As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaActCostOth As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaActCostSub As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaActEndDate As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaActMargin As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaActStartDate As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaBidDateOnly As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaBidTime As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents RepositoryItemTimeEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
	Friend WithEvents colPrjMaBillingDetailReport As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaBillingDetailType As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaBond As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaChgPrice As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaContBilled As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaContPrice As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaContPriceOriginal As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaContract As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaContRem As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaDirCost As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaDirCostEqp As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaDirCostLab As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaDirCostLabHr As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaDirCostMat As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaDirCostOth As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaDirCostSub As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaDur As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaDurTy As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaEstAssId As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaEstFee As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaEstId As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaEstMargin As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaEstVal As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaLender As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaLiqDam As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaLoc As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaLocCity As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaLocGoogle As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaLocParcel As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaLocState As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaLocZip As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaNo As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaOhCost As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaOwn As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaOwnNu As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaPlanRoomLink As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaPreBidDate As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaPreBidMan As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaPrjManId As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaRetDef As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaRetTotal As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaSchEndDate As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaSchStartDate As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaSco As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaTargetMarkup As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaTargetFee As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaTargetPrice As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaTotCost As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjPayItemLockPw As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjPlStId As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjStateId As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaOhCostLab As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaOhCostLabHr As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaOhCostMat As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaOhCostEqp As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaOhCostSub As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaOhCostOth As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaEstCostLab As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaEstCostLabHr As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaEstCostMat As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaEstCostEqp As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaEstCostSub As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaEstCostOth As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaContractDate As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaChgPriceMTD As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaTotBilledStoredMat As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjMaAccId As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjPriority As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
	Friend WithEvents colPrjSoftCost As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjBidLow As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjBidAvg As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrjBidders As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colItDirId As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colAddenda As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit

End Class
