Partial Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.colCostUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriceUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.nfmCostModel = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.npgSpreadsheet = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.grcProject = New DevExpress.XtraGrid.GridControl()
        Me.dgvProject = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPrjMaContPriceOriginal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaDirCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaEstFee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaEstMargin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaOhCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaTargetMarkup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colPrjMaTargetFee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaTargetPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaTotCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjSoftCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.npgQuotes = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.tabLegacyQuotes = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tabQuoteRequests = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcQuoteRequests = New DevExpress.XtraGrid.GridControl()
        Me.dgvQuoteRequests = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.npgPhases = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.npgSoftCosts = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.npgPrjQuantity = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.grcPrjQuantity = New DevExpress.XtraGrid.GridControl()
        Me.dgvPrjQuantity = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentFactor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModifiedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModifiedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalCostUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalPriceUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rpgDocuments = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RepositoryItemRibbonSearchEdit1 = New DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit()
        Me.bsPayItems = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsCostItems = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsResources = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsPayItemQuotes = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsCostItemQuotes = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsPayItemDocuments = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dgvCmoCosMa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repNumeric2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memDropDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gluPayItemStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit3View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gluAddCoCnIdAddCoFnLn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gluPrjQuantity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcPrjCmo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCmoQteMaPay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCmoPayMa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cedPlugTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dedDateOnly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dedDateOnly.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rilCmoResource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repNumeric4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.luePayItemType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPayItemTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCmoResMa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCmoQteMaCos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCostItemTakeoffItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRfqMaCn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcQuotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRfqTdeSel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRfqMaAtt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRfqMa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvQteMa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvQteMaPay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popPayItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popCostItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popResources, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Document2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Document3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Document4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Document1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmgCostModel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dplCostCategories.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        CType(Me.vgrCostCategories, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chtCostType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcPrjPhases, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrjPhases, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nfmCostModel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.nfmCostModel.SuspendLayout()
        Me.npgSpreadsheet.SuspendLayout()
        CType(Me.grcProject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvProject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.npgQuotes.SuspendLayout()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.tabLegacyQuotes.SuspendLayout()
        Me.tabQuoteRequests.SuspendLayout()
        CType(Me.grcQuoteRequests, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvQuoteRequests, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.npgPhases.SuspendLayout()
        Me.npgPrjQuantity.SuspendLayout()
        CType(Me.grcPrjQuantity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrjQuantity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRibbonSearchEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPayItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCostItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsResources, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPayItemQuotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCostItemQuotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPayItemDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvCmoCosMa
        '
        Me.dgvCmoCosMa.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.dgvCmoCosMa.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvCmoCosMa.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dgvCmoCosMa.Appearance.Row.Options.UseFont = True
        Me.dgvCmoCosMa.ColumnPanelRowHeight = 0
        Me.dgvCmoCosMa.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoPayCostLab_Cost, Me.colCmoPayCostEqp_Cost, Me.colCmoPayCostMat_Cost, Me.colCmoPayCostSub_Cost, Me.colCmoPayCostOth_Cost, Me.colCmoCostPlugLabUp, Me.colCmoCostPlugLabTot, Me.colCmoCostPlugEqpUp, Me.colCmoCostPlugEqpTot, Me.colCmoCostPlugMatUp, Me.colCmoCostPlugMatTot, Me.colCmoCostPlugSubUp, Me.colCmoCostPlugSubTot, Me.colCmoCostPlugOthUp, Me.colCmoCostPlugOthTot, Me.colCmoCostQuoteMatUp, Me.colCmoCostQuoteMatTot, Me.colCmoCostQuoteSubUp, Me.colCmoCostQuoteSubTot, Me.colCmoCosMaId, Me.colCmoCosLibId, Me.colCmoCosMaDe, Me.colCmoCosMaQ1, Me.colCmoCosMaQ1Um, Me.colCmoCosMaQ2, Me.colCmoCosMaQ2Um, Me.colCmoCosMaQ3, Me.colCmoCosMaQ3Um, Me.colCmoCosQtyHr, Me.colCmoCosQtyDay, Me.colCmoCosQtyMH, Me.colCmoCosMHQty, Me.colCmoCosDay, Me.colCmoCosMaHr, Me.colCmoCosResLabHr, Me.colCmoCosResUp, Me.colCmoCosPlugUp, Me.colCmoCosPlug, Me.colCmoCosQuoteUp, Me.colCmoCosQuote, Me.colCmoCosSource, Me.colCmoCosUp, Me.colCmoCosTot, Me.colCmoCosResTot, Me.colCmoCosResLab, Me.colCmoCosLabCount, Me.colCmoCosResEqp, Me.colCmoCosEqpCount, Me.colCmoCosResMat, Me.colCmoCosResSub, Me.colCmoCosResOth, Me.colCmoCosMaNo, Me.colCmoCosMaCal, Me.colPrjMaId_Cos, Me.colCorMaId_Cos, Me.colCmoPayId_Cos, Me.colCmoPaySt_Cos, Me.colPrjPhaId, Me.colAlvariaCrBy_Cos, Me.colAlvariaCrByDa_Cos, Me.colAlvariaMoBy_Cos, Me.colAlvariaMoByDa_Cos, Me.colCmoCosAccId_Cos, Me.colRfqCnId_CmoCos, Me.colCmoCosMaSeq, Me.colCmoCosDiameter, Me.colCmoCosWidth, Me.colCmoCosThickness, Me.colTag01, Me.colTag02, Me.colTag03, Me.colTag04, Me.colTag05, Me.colTag06, Me.colTag07, Me.colTag08, Me.colTag09, Me.colTag10, Me.colCmoCosPriceUp, Me.colCmoCosPriceTot, Me.colCmoCosMarkUp, Me.colTdeId_Cos, Me.colSoftCostLab, Me.colSoftCostMat, Me.colSoftCostEqp, Me.colSoftCostSub, Me.colSoftCostOth, Me.colDirectCostUnit, Me.colDirectCostTotal, Me.colPayQtyRatio, Me.colShiftHours, Me.colPrjQuantity_Cost, Me.colResourceLabUnit, Me.colResourceMatUnit, Me.colResourceEqpUnit, Me.colResourceSubUnit, Me.colResourceOthUnit, Me.colCostLabUnit, Me.colCostEqpUnit, Me.colCostMatUnit, Me.colCostSubUnit, Me.colOthUnit, Me.colParentQtyRatio, Me.colCostAccount_Cos, Me.colPlanswiftPath, Me.colWorkMinutesPerQty, Me.colWorkHoursPerQty, Me.colChildQtyRatio})
        Me.dgvCmoCosMa.CustomizationFormBounds = New System.Drawing.Rectangle(0, -388, 259, 364)
        Me.dgvCmoCosMa.DetailHeight = 1500
        Me.dgvCmoCosMa.FooterPanelHeight = 0
        Me.dgvCmoCosMa.GridControl = Me.grcPrjCmo
        Me.dgvCmoCosMa.GroupRowHeight = 0
        Me.dgvCmoCosMa.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoCosTot", Me.colCmoCosTot, "{0:c2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoCosMaHr", Me.colCmoCosMaHr, "{0:n2}")})
        Me.dgvCmoCosMa.LevelIndent = 0
        Me.dgvCmoCosMa.Name = "dgvCmoCosMa"
        Me.dgvCmoCosMa.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvCmoCosMa.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvCmoCosMa.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.dgvCmoCosMa.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvCmoCosMa.OptionsEditForm.PopupEditFormWidth = 1599
        Me.dgvCmoCosMa.OptionsLayout.StoreAllOptions = True
        Me.dgvCmoCosMa.OptionsLayout.StoreAppearance = True
        Me.dgvCmoCosMa.OptionsLayout.StoreFormatRules = True
        Me.dgvCmoCosMa.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvCmoCosMa.OptionsMenu.ShowFooterItem = True
        Me.dgvCmoCosMa.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.dgvCmoCosMa.OptionsSelection.MultiSelect = True
        Me.dgvCmoCosMa.OptionsView.ColumnAutoWidth = False
        Me.dgvCmoCosMa.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvCmoCosMa.OptionsView.RowAutoHeight = True
        Me.dgvCmoCosMa.OptionsView.ShowDetailButtons = False
        Me.dgvCmoCosMa.OptionsView.ShowFooter = True
        Me.dgvCmoCosMa.OptionsView.ShowGroupedColumns = True
        Me.dgvCmoCosMa.OptionsView.ShowGroupPanel = False
        Me.dgvCmoCosMa.OptionsView.ShowGroupPanelColumnsAsSingleRow = True
        Me.dgvCmoCosMa.PreviewIndent = 0
        Me.dgvCmoCosMa.RowHeight = 0
        Me.dgvCmoCosMa.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.None
        Me.dgvCmoCosMa.ViewCaption = "Work Items"
        Me.dgvCmoCosMa.ViewCaptionHeight = 0
        '
        'colCmoPayCostLab_Cost
        '
        Me.colCmoPayCostLab_Cost.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostLab_Cost.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPayCostLab_Cost.Caption = "Labor Cost"
        Me.colCmoPayCostLab_Cost.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colCmoPayCostLab_Cost.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostLab_Cost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostLab_Cost.FieldName = "CmoPayCostLab"
        Me.colCmoPayCostLab_Cost.MinWidth = 120
        Me.colCmoPayCostLab_Cost.Name = "colCmoPayCostLab_Cost"
        Me.colCmoPayCostLab_Cost.OptionsColumn.ReadOnly = True
        Me.colCmoPayCostLab_Cost.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'colCmoPayCostEqp_Cost
        '
        Me.colCmoPayCostEqp_Cost.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostEqp_Cost.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPayCostEqp_Cost.Caption = "Equipment Cost"
        Me.colCmoPayCostEqp_Cost.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostEqp_Cost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostEqp_Cost.FieldName = "CmoPayCostEqp"
        Me.colCmoPayCostEqp_Cost.MinWidth = 120
        Me.colCmoPayCostEqp_Cost.Name = "colCmoPayCostEqp_Cost"
        Me.colCmoPayCostEqp_Cost.OptionsColumn.ReadOnly = True
        Me.colCmoPayCostEqp_Cost.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colCmoPayCostMat_Cost
        '
        Me.colCmoPayCostMat_Cost.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostMat_Cost.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPayCostMat_Cost.Caption = "Material Cost"
        Me.colCmoPayCostMat_Cost.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostMat_Cost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostMat_Cost.FieldName = "CmoPayCostMat"
        Me.colCmoPayCostMat_Cost.MinWidth = 120
        Me.colCmoPayCostMat_Cost.Name = "colCmoPayCostMat_Cost"
        Me.colCmoPayCostMat_Cost.OptionsColumn.ReadOnly = True
        Me.colCmoPayCostMat_Cost.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colCmoPayCostSub_Cost
        '
        Me.colCmoPayCostSub_Cost.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostSub_Cost.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPayCostSub_Cost.Caption = "Sub Cost"
        Me.colCmoPayCostSub_Cost.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostSub_Cost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostSub_Cost.FieldName = "CmoPayCostSub"
        Me.colCmoPayCostSub_Cost.MinWidth = 120
        Me.colCmoPayCostSub_Cost.Name = "colCmoPayCostSub_Cost"
        Me.colCmoPayCostSub_Cost.OptionsColumn.ReadOnly = True
        Me.colCmoPayCostSub_Cost.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colCmoPayCostOth_Cost
        '
        Me.colCmoPayCostOth_Cost.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostOth_Cost.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPayCostOth_Cost.Caption = "Other Cost"
        Me.colCmoPayCostOth_Cost.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostOth_Cost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostOth_Cost.FieldName = "CmoPayCostOth"
        Me.colCmoPayCostOth_Cost.MinWidth = 120
        Me.colCmoPayCostOth_Cost.Name = "colCmoPayCostOth_Cost"
        Me.colCmoPayCostOth_Cost.OptionsColumn.ReadOnly = True
        Me.colCmoPayCostOth_Cost.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colCmoCostPlugLabUp
        '
        Me.colCmoCostPlugLabUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCostPlugLabUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCostPlugLabUp.Caption = "Plug Labor Unit"
        Me.colCmoCostPlugLabUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugLabUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugLabUp.FieldName = "CmoCostPlugLabUp"
        Me.colCmoCostPlugLabUp.MinWidth = 150
        Me.colCmoCostPlugLabUp.Name = "colCmoCostPlugLabUp"
        Me.colCmoCostPlugLabUp.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCostPlugLabUp.Tag = "10"
        Me.colCmoCostPlugLabUp.Width = 150
        '
        'colCmoCostPlugLabTot
        '
        Me.colCmoCostPlugLabTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCostPlugLabTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCostPlugLabTot.Caption = "Plug Labor Total"
        Me.colCmoCostPlugLabTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugLabTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugLabTot.FieldName = "CmoCostPlugLabTot"
        Me.colCmoCostPlugLabTot.MinWidth = 125
        Me.colCmoCostPlugLabTot.Name = "colCmoCostPlugLabTot"
        Me.colCmoCostPlugLabTot.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCostPlugLabTot.Tag = "20"
        Me.colCmoCostPlugLabTot.Width = 150
        '
        'colCmoCostPlugEqpUp
        '
        Me.colCmoCostPlugEqpUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCostPlugEqpUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCostPlugEqpUp.Caption = "Plug Equip Unit"
        Me.colCmoCostPlugEqpUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugEqpUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugEqpUp.FieldName = "CmoCostPlugEqpUp"
        Me.colCmoCostPlugEqpUp.MinWidth = 150
        Me.colCmoCostPlugEqpUp.Name = "colCmoCostPlugEqpUp"
        Me.colCmoCostPlugEqpUp.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCostPlugEqpUp.Tag = "10"
        Me.colCmoCostPlugEqpUp.Width = 150
        '
        'colCmoCostPlugEqpTot
        '
        Me.colCmoCostPlugEqpTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCostPlugEqpTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCostPlugEqpTot.Caption = "Plug Equip Total"
        Me.colCmoCostPlugEqpTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugEqpTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugEqpTot.FieldName = "CmoCostPlugEqpTot"
        Me.colCmoCostPlugEqpTot.MinWidth = 125
        Me.colCmoCostPlugEqpTot.Name = "colCmoCostPlugEqpTot"
        Me.colCmoCostPlugEqpTot.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCostPlugEqpTot.Tag = "20"
        Me.colCmoCostPlugEqpTot.Width = 150
        '
        'colCmoCostPlugMatUp
        '
        Me.colCmoCostPlugMatUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCostPlugMatUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCostPlugMatUp.Caption = "Plug Material Unit"
        Me.colCmoCostPlugMatUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugMatUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugMatUp.FieldName = "CmoCostPlugMatUp"
        Me.colCmoCostPlugMatUp.MinWidth = 150
        Me.colCmoCostPlugMatUp.Name = "colCmoCostPlugMatUp"
        Me.colCmoCostPlugMatUp.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCostPlugMatUp.Tag = "10"
        Me.colCmoCostPlugMatUp.Width = 150
        '
        'colCmoCostPlugMatTot
        '
        Me.colCmoCostPlugMatTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCostPlugMatTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCostPlugMatTot.Caption = "Plug Material Total"
        Me.colCmoCostPlugMatTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugMatTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugMatTot.FieldName = "CmoCostPlugMatTot"
        Me.colCmoCostPlugMatTot.MinWidth = 125
        Me.colCmoCostPlugMatTot.Name = "colCmoCostPlugMatTot"
        Me.colCmoCostPlugMatTot.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCostPlugMatTot.Tag = "20"
        Me.colCmoCostPlugMatTot.Width = 150
        '
        'colCmoCostPlugSubUp
        '
        Me.colCmoCostPlugSubUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCostPlugSubUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCostPlugSubUp.Caption = "Plug Sub Unit"
        Me.colCmoCostPlugSubUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugSubUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugSubUp.FieldName = "CmoCostPlugSubUp"
        Me.colCmoCostPlugSubUp.MinWidth = 150
        Me.colCmoCostPlugSubUp.Name = "colCmoCostPlugSubUp"
        Me.colCmoCostPlugSubUp.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCostPlugSubUp.Tag = "10"
        Me.colCmoCostPlugSubUp.Width = 150
        '
        'colCmoCostPlugSubTot
        '
        Me.colCmoCostPlugSubTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCostPlugSubTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCostPlugSubTot.Caption = "Plug Sub Total"
        Me.colCmoCostPlugSubTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugSubTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugSubTot.FieldName = "CmoCostPlugSubTot"
        Me.colCmoCostPlugSubTot.MinWidth = 125
        Me.colCmoCostPlugSubTot.Name = "colCmoCostPlugSubTot"
        Me.colCmoCostPlugSubTot.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCostPlugSubTot.Tag = "20"
        Me.colCmoCostPlugSubTot.Width = 150
        '
        'colCmoCostPlugOthUp
        '
        Me.colCmoCostPlugOthUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCostPlugOthUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCostPlugOthUp.Caption = "Plug Other Unit"
        Me.colCmoCostPlugOthUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugOthUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugOthUp.FieldName = "CmoCostPlugOthUp"
        Me.colCmoCostPlugOthUp.MinWidth = 150
        Me.colCmoCostPlugOthUp.Name = "colCmoCostPlugOthUp"
        Me.colCmoCostPlugOthUp.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCostPlugOthUp.Tag = "10"
        Me.colCmoCostPlugOthUp.Width = 150
        '
        'colCmoCostPlugOthTot
        '
        Me.colCmoCostPlugOthTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCostPlugOthTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCostPlugOthTot.Caption = "Plug Other Total"
        Me.colCmoCostPlugOthTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostPlugOthTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostPlugOthTot.FieldName = "CmoCostPlugOthTot"
        Me.colCmoCostPlugOthTot.MinWidth = 125
        Me.colCmoCostPlugOthTot.Name = "colCmoCostPlugOthTot"
        Me.colCmoCostPlugOthTot.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCostPlugOthTot.Tag = "20"
        Me.colCmoCostPlugOthTot.Width = 150
        '
        'colCmoCostQuoteMatUp
        '
        Me.colCmoCostQuoteMatUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCostQuoteMatUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCostQuoteMatUp.Caption = "Quote Material Unit"
        Me.colCmoCostQuoteMatUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostQuoteMatUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostQuoteMatUp.FieldName = "CmoCostQuoteMatUp"
        Me.colCmoCostQuoteMatUp.Name = "colCmoCostQuoteMatUp"
        Me.colCmoCostQuoteMatUp.OptionsColumn.ReadOnly = True
        Me.colCmoCostQuoteMatUp.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colCmoCostQuoteMatTot
        '
        Me.colCmoCostQuoteMatTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCostQuoteMatTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCostQuoteMatTot.Caption = "Quote Material Total"
        Me.colCmoCostQuoteMatTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostQuoteMatTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostQuoteMatTot.FieldName = "CmoCostQuoteMatTot"
        Me.colCmoCostQuoteMatTot.MinWidth = 125
        Me.colCmoCostQuoteMatTot.Name = "colCmoCostQuoteMatTot"
        Me.colCmoCostQuoteMatTot.OptionsColumn.ReadOnly = True
        Me.colCmoCostQuoteMatTot.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colCmoCostQuoteSubUp
        '
        Me.colCmoCostQuoteSubUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCostQuoteSubUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCostQuoteSubUp.Caption = "Quote Sub Unit"
        Me.colCmoCostQuoteSubUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCostQuoteSubUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostQuoteSubUp.FieldName = "CmoCostQuoteSubUp"
        Me.colCmoCostQuoteSubUp.Name = "colCmoCostQuoteSubUp"
        Me.colCmoCostQuoteSubUp.OptionsColumn.ReadOnly = True
        Me.colCmoCostQuoteSubUp.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colCmoCostQuoteSubTot
        '
        Me.colCmoCostQuoteSubTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCostQuoteSubTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCostQuoteSubTot.Caption = "Quote Sub Total"
        Me.colCmoCostQuoteSubTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCostQuoteSubTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCostQuoteSubTot.FieldName = "CmoCostQuoteSubTot"
        Me.colCmoCostQuoteSubTot.MinWidth = 125
        Me.colCmoCostQuoteSubTot.Name = "colCmoCostQuoteSubTot"
        Me.colCmoCostQuoteSubTot.OptionsColumn.ReadOnly = True
        Me.colCmoCostQuoteSubTot.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colCmoCosMaId
        '
        Me.colCmoCosMaId.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaId.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosMaId.Caption = "Work Task Id"
        Me.colCmoCosMaId.FieldName = "CmoCosMaId"
        Me.colCmoCosMaId.MinWidth = 22
        Me.colCmoCosMaId.Name = "colCmoCosMaId"
        Me.colCmoCosMaId.OptionsColumn.AllowEdit = False
        Me.colCmoCosMaId.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCosMaId.Width = 87
        '
        'colCmoCosLibId
        '
        Me.colCmoCosLibId.AppearanceCell.Options.UseTextOptions = True
        Me.colCmoCosLibId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosLibId.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosLibId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosLibId.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosLibId.Caption = "Cost DB Id"
        Me.colCmoCosLibId.FieldName = "CmoCosLibId"
        Me.colCmoCosLibId.MinWidth = 22
        Me.colCmoCosLibId.Name = "colCmoCosLibId"
        Me.colCmoCosLibId.OptionsColumn.AllowEdit = False
        Me.colCmoCosLibId.Visible = True
        Me.colCmoCosLibId.VisibleIndex = 1
        Me.colCmoCosLibId.Width = 134
        '
        'colCmoCosMaDe
        '
        Me.colCmoCosMaDe.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaDe.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosMaDe.Caption = "Description"
        Me.colCmoCosMaDe.FieldName = "CmoCosMaDe"
        Me.colCmoCosMaDe.MinWidth = 22
        Me.colCmoCosMaDe.Name = "colCmoCosMaDe"
        Me.colCmoCosMaDe.Visible = True
        Me.colCmoCosMaDe.VisibleIndex = 2
        Me.colCmoCosMaDe.Width = 350
        '
        'colCmoCosMaQ1
        '
        Me.colCmoCosMaQ1.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaQ1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosMaQ1.Caption = "Qty"
        Me.colCmoCosMaQ1.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colCmoCosMaQ1.DisplayFormat.FormatString = "n4"
        Me.colCmoCosMaQ1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMaQ1.FieldName = "CmoCosMaQ1"
        Me.colCmoCosMaQ1.MinWidth = 22
        Me.colCmoCosMaQ1.Name = "colCmoCosMaQ1"
        Me.colCmoCosMaQ1.Visible = True
        Me.colCmoCosMaQ1.VisibleIndex = 3
        Me.colCmoCosMaQ1.Width = 145
        '
        'colCmoCosMaQ1Um
        '
        Me.colCmoCosMaQ1Um.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ1Um.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaQ1Um.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosMaQ1Um.Caption = "UM"
        Me.colCmoCosMaQ1Um.FieldName = "CmoCosMaQ1Um"
        Me.colCmoCosMaQ1Um.MinWidth = 22
        Me.colCmoCosMaQ1Um.Name = "colCmoCosMaQ1Um"
        Me.colCmoCosMaQ1Um.Visible = True
        Me.colCmoCosMaQ1Um.VisibleIndex = 4
        Me.colCmoCosMaQ1Um.Width = 80
        '
        'colCmoCosMaQ2
        '
        Me.colCmoCosMaQ2.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaQ2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosMaQ2.Caption = "Alt Qty"
        Me.colCmoCosMaQ2.DisplayFormat.FormatString = "n4"
        Me.colCmoCosMaQ2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMaQ2.FieldName = "CmoCosMaQ2"
        Me.colCmoCosMaQ2.MinWidth = 22
        Me.colCmoCosMaQ2.Name = "colCmoCosMaQ2"
        Me.colCmoCosMaQ2.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCosMaQ2.Width = 87
        '
        'colCmoCosMaQ2Um
        '
        Me.colCmoCosMaQ2Um.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ2Um.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaQ2Um.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosMaQ2Um.Caption = "Alt Qty UM"
        Me.colCmoCosMaQ2Um.FieldName = "CmoCosMaQ2Um"
        Me.colCmoCosMaQ2Um.MinWidth = 22
        Me.colCmoCosMaQ2Um.Name = "colCmoCosMaQ2Um"
        Me.colCmoCosMaQ2Um.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCosMaQ2Um.Width = 87
        '
        'colCmoCosMaQ3
        '
        Me.colCmoCosMaQ3.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaQ3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosMaQ3.Caption = "Secondary Qty"
        Me.colCmoCosMaQ3.DisplayFormat.FormatString = "n4"
        Me.colCmoCosMaQ3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMaQ3.FieldName = "CmoCosMaQ3"
        Me.colCmoCosMaQ3.MinWidth = 22
        Me.colCmoCosMaQ3.Name = "colCmoCosMaQ3"
        Me.colCmoCosMaQ3.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCosMaQ3.Width = 87
        '
        'colCmoCosMaQ3Um
        '
        Me.colCmoCosMaQ3Um.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaQ3Um.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaQ3Um.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosMaQ3Um.Caption = "Sec Qty UM"
        Me.colCmoCosMaQ3Um.FieldName = "CmoCosMaQ3Um"
        Me.colCmoCosMaQ3Um.MinWidth = 22
        Me.colCmoCosMaQ3Um.Name = "colCmoCosMaQ3Um"
        Me.colCmoCosMaQ3Um.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCosMaQ3Um.Width = 87
        '
        'colCmoCosQtyHr
        '
        Me.colCmoCosQtyHr.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQtyHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosQtyHr.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosQtyHr.Caption = "Units/Hour"
        Me.colCmoCosQtyHr.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colCmoCosQtyHr.DisplayFormat.FormatString = "n2"
        Me.colCmoCosQtyHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQtyHr.FieldName = "CmoCosQtyHr"
        Me.colCmoCosQtyHr.MinWidth = 22
        Me.colCmoCosQtyHr.Name = "colCmoCosQtyHr"
        Me.colCmoCosQtyHr.Tag = "Prirolio_CostHoursUpdate"
        Me.colCmoCosQtyHr.Visible = True
        Me.colCmoCosQtyHr.VisibleIndex = 9
        Me.colCmoCosQtyHr.Width = 87
        '
        'colCmoCosQtyDay
        '
        Me.colCmoCosQtyDay.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQtyDay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosQtyDay.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosQtyDay.Caption = "Units/Day"
        Me.colCmoCosQtyDay.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colCmoCosQtyDay.DisplayFormat.FormatString = "n2"
        Me.colCmoCosQtyDay.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQtyDay.FieldName = "CmoCosQtyDay"
        Me.colCmoCosQtyDay.MinWidth = 22
        Me.colCmoCosQtyDay.Name = "colCmoCosQtyDay"
        Me.colCmoCosQtyDay.Tag = "Prirolio_CostHoursUpdate"
        Me.colCmoCosQtyDay.Visible = True
        Me.colCmoCosQtyDay.VisibleIndex = 11
        Me.colCmoCosQtyDay.Width = 87
        '
        'colCmoCosQtyMH
        '
        Me.colCmoCosQtyMH.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQtyMH.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosQtyMH.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosQtyMH.Caption = "Units/Man-hours"
        Me.colCmoCosQtyMH.DisplayFormat.FormatString = "n4"
        Me.colCmoCosQtyMH.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQtyMH.FieldName = "CmoCosQtyMH"
        Me.colCmoCosQtyMH.MinWidth = 22
        Me.colCmoCosQtyMH.Name = "colCmoCosQtyMH"
        Me.colCmoCosQtyMH.Tag = "Prirolio_CostHoursUpdate"
        Me.colCmoCosQtyMH.Width = 87
        '
        'colCmoCosMHQty
        '
        Me.colCmoCosMHQty.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMHQty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMHQty.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosMHQty.Caption = "Man-hours/Unit"
        Me.colCmoCosMHQty.DisplayFormat.FormatString = "n4"
        Me.colCmoCosMHQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMHQty.FieldName = "CmoCosMHQty"
        Me.colCmoCosMHQty.MinWidth = 22
        Me.colCmoCosMHQty.Name = "colCmoCosMHQty"
        Me.colCmoCosMHQty.Tag = "Prirolio_CostHoursUpdate"
        Me.colCmoCosMHQty.Width = 87
        '
        'colCmoCosDay
        '
        Me.colCmoCosDay.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosDay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosDay.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosDay.Caption = "Days"
        Me.colCmoCosDay.ColumnEdit = Me.repNumeric2
        Me.colCmoCosDay.DisplayFormat.FormatString = "n2"
        Me.colCmoCosDay.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosDay.FieldName = "CmoCosDay"
        Me.colCmoCosDay.MinWidth = 22
        Me.colCmoCosDay.Name = "colCmoCosDay"
        Me.colCmoCosDay.Tag = "Prirolio_CostHoursUpdate"
        Me.colCmoCosDay.Visible = True
        Me.colCmoCosDay.VisibleIndex = 10
        Me.colCmoCosDay.Width = 87
        '
        'repNumeric2
        '
        Me.repNumeric2.AutoHeight = False
        Me.repNumeric2.DisplayFormat.FormatString = "n2"
        Me.repNumeric2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.repNumeric2.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.repNumeric2.MaskSettings.Set("mask", "n2")
        Me.repNumeric2.Name = "repNumeric2"
        '
        'colCmoCosMaHr
        '
        Me.colCmoCosMaHr.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosMaHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosMaHr.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosMaHr.Caption = "Hours"
        Me.colCmoCosMaHr.ColumnEdit = Me.repNumeric2
        Me.colCmoCosMaHr.DisplayFormat.FormatString = "n4"
        Me.colCmoCosMaHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosMaHr.FieldName = "CmoCosMaHr"
        Me.colCmoCosMaHr.MinWidth = 22
        Me.colCmoCosMaHr.Name = "colCmoCosMaHr"
        Me.colCmoCosMaHr.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoCosMaHr", "{0:n4}")})
        Me.colCmoCosMaHr.Tag = "Prirolio_CostHoursUpdate"
        Me.colCmoCosMaHr.Visible = True
        Me.colCmoCosMaHr.VisibleIndex = 8
        Me.colCmoCosMaHr.Width = 87
        '
        'colCmoCosResLabHr
        '
        Me.colCmoCosResLabHr.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResLabHr.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosResLabHr.Caption = "Man-hours"
        Me.colCmoCosResLabHr.DisplayFormat.FormatString = "n4"
        Me.colCmoCosResLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResLabHr.FieldName = "CmoCosResLabHr"
        Me.colCmoCosResLabHr.MinWidth = 22
        Me.colCmoCosResLabHr.Name = "colCmoCosResLabHr"
        Me.colCmoCosResLabHr.OptionsColumn.ReadOnly = True
        Me.colCmoCosResLabHr.Width = 87
        '
        'colCmoCosResUp
        '
        Me.colCmoCosResUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosResUp.Caption = "Resources Unit"
        Me.colCmoCosResUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResUp.FieldName = "CmoCosResUp"
        Me.colCmoCosResUp.MinWidth = 22
        Me.colCmoCosResUp.Name = "colCmoCosResUp"
        Me.colCmoCosResUp.OptionsColumn.AllowEdit = False
        Me.colCmoCosResUp.OptionsColumn.ReadOnly = True
        Me.colCmoCosResUp.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCosResUp.Width = 87
        '
        'colCmoCosPlugUp
        '
        Me.colCmoCosPlugUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosPlugUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosPlugUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosPlugUp.Caption = "Plug Unit"
        Me.colCmoCosPlugUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosPlugUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosPlugUp.FieldName = "CmoCosPlugUp"
        Me.colCmoCosPlugUp.MinWidth = 22
        Me.colCmoCosPlugUp.Name = "colCmoCosPlugUp"
        Me.colCmoCosPlugUp.OptionsColumn.AllowEdit = False
        Me.colCmoCosPlugUp.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCosPlugUp.Width = 150
        '
        'colCmoCosPlug
        '
        Me.colCmoCosPlug.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosPlug.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosPlug.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosPlug.Caption = "Plug Total"
        Me.colCmoCosPlug.DisplayFormat.FormatString = "c2"
        Me.colCmoCosPlug.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosPlug.FieldName = "CmoCosPlug"
        Me.colCmoCosPlug.MinWidth = 125
        Me.colCmoCosPlug.Name = "colCmoCosPlug"
        Me.colCmoCosPlug.OptionsColumn.AllowEdit = False
        Me.colCmoCosPlug.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCosPlug.Width = 150
        '
        'colCmoCosQuoteUp
        '
        Me.colCmoCosQuoteUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQuoteUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosQuoteUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosQuoteUp.Caption = "Quote Unit"
        Me.colCmoCosQuoteUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosQuoteUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQuoteUp.FieldName = "CmoCosQuoteUp"
        Me.colCmoCosQuoteUp.MinWidth = 22
        Me.colCmoCosQuoteUp.Name = "colCmoCosQuoteUp"
        Me.colCmoCosQuoteUp.OptionsColumn.AllowEdit = False
        Me.colCmoCosQuoteUp.OptionsColumn.ReadOnly = True
        Me.colCmoCosQuoteUp.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCosQuoteUp.Width = 87
        '
        'colCmoCosQuote
        '
        Me.colCmoCosQuote.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosQuote.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosQuote.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosQuote.Caption = "Quote Total"
        Me.colCmoCosQuote.DisplayFormat.FormatString = "c2"
        Me.colCmoCosQuote.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosQuote.FieldName = "CmoCosQuote"
        Me.colCmoCosQuote.MinWidth = 125
        Me.colCmoCosQuote.Name = "colCmoCosQuote"
        Me.colCmoCosQuote.OptionsColumn.AllowEdit = False
        Me.colCmoCosQuote.OptionsColumn.ReadOnly = True
        Me.colCmoCosQuote.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCosQuote.Width = 87
        '
        'colCmoCosSource
        '
        Me.colCmoCosSource.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosSource.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosSource.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosSource.Caption = "Cost Source"
        Me.colCmoCosSource.FieldName = "CmoCosSource"
        Me.colCmoCosSource.MinWidth = 22
        Me.colCmoCosSource.Name = "colCmoCosSource"
        Me.colCmoCosSource.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCosSource.Visible = True
        Me.colCmoCosSource.VisibleIndex = 5
        Me.colCmoCosSource.Width = 146
        '
        'colCmoCosUp
        '
        Me.colCmoCosUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosUp.Caption = "Unit"
        Me.colCmoCosUp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosUp.FieldName = "CmoCosUp"
        Me.colCmoCosUp.MinWidth = 22
        Me.colCmoCosUp.Name = "colCmoCosUp"
        Me.colCmoCosUp.OptionsColumn.AllowEdit = False
        Me.colCmoCosUp.Visible = True
        Me.colCmoCosUp.VisibleIndex = 6
        Me.colCmoCosUp.Width = 189
        '
        'colCmoCosTot
        '
        Me.colCmoCosTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosTot.Caption = "Total"
        Me.colCmoCosTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCosTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosTot.FieldName = "CmoCosTot"
        Me.colCmoCosTot.MinWidth = 125
        Me.colCmoCosTot.Name = "colCmoCosTot"
        Me.colCmoCosTot.OptionsColumn.AllowEdit = False
        Me.colCmoCosTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "CmoCosTot", "{0:c2}")})
        Me.colCmoCosTot.Visible = True
        Me.colCmoCosTot.VisibleIndex = 7
        Me.colCmoCosTot.Width = 199
        '
        'colCmoCosResTot
        '
        Me.colCmoCosResTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosResTot.Caption = "Resources Total"
        Me.colCmoCosResTot.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResTot.FieldName = "CmoCosResTot"
        Me.colCmoCosResTot.MinWidth = 125
        Me.colCmoCosResTot.Name = "colCmoCosResTot"
        Me.colCmoCosResTot.OptionsColumn.AllowEdit = False
        Me.colCmoCosResTot.OptionsColumn.ReadOnly = True
        Me.colCmoCosResTot.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCosResTot.Width = 87
        '
        'colCmoCosResLab
        '
        Me.colCmoCosResLab.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResLab.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosResLab.Caption = "Resource Labor Total"
        Me.colCmoCosResLab.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResLab.FieldName = "CmoCosResLab"
        Me.colCmoCosResLab.MinWidth = 125
        Me.colCmoCosResLab.Name = "colCmoCosResLab"
        Me.colCmoCosResLab.OptionsColumn.AllowEdit = False
        Me.colCmoCosResLab.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCosResLab.Width = 125
        '
        'colCmoCosLabCount
        '
        Me.colCmoCosLabCount.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosLabCount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosLabCount.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosLabCount.Caption = "Labor Count"
        Me.colCmoCosLabCount.DisplayFormat.FormatString = "n2"
        Me.colCmoCosLabCount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosLabCount.FieldName = "CmoCosLabCount"
        Me.colCmoCosLabCount.MinWidth = 22
        Me.colCmoCosLabCount.Name = "colCmoCosLabCount"
        Me.colCmoCosLabCount.OptionsColumn.AllowEdit = False
        Me.colCmoCosLabCount.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoCosLabCount.Width = 87
        '
        'colCmoCosResEqp
        '
        Me.colCmoCosResEqp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosResEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosResEqp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoCosResEqp.Caption = "Resource Equipment Total"
        Me.colCmoCosResEqp.DisplayFormat.FormatString = "c2"
        Me.colCmoCosResEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosResEqp.FieldName = "CmoCosResEqp"
    End Sub
End Class
