Partial Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmPrjCmo))
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.colCmoPayRentMonthTotal.Name = "colCmoPayRentMonthTotal"
        Me.colCmoPayFiscal.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayFiscal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPayFiscal.Caption = "Fiscal Year"
        Me.colCmoPayFiscal.FieldName = "CmoPayFiscal"
        Me.colCmoPayFiscal.Name = "colCmoPayFiscal"
        Me.colSoftCosts.AppearanceHeader.Options.UseTextOptions = True
        Me.colSoftCosts.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSoftCosts.Caption = "Allocated Soft Costs"
        Me.colSoftCosts.DisplayFormat.FormatString = "c2"
        Me.colSoftCosts.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSoftCosts.FieldName = "PayItemSoftCostAmount"
        Me.colSoftCosts.MinWidth = 125
        Me.colSoftCosts.Name = "colSoftCosts"
        Me.colSoftCosts.OptionsColumn.ReadOnly = True
        Me.colSoftCosts.Width = 199
        Me.colLeadEstimator.AppearanceHeader.Options.UseTextOptions = True
        Me.colLeadEstimator.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colLeadEstimator.Caption = "Lead Estimator"
        Me.colLeadEstimator.FieldName = "LeadEstimator"
        Me.colLeadEstimator.MinWidth = 125
        Me.colLeadEstimator.Name = "colLeadEstimator"
        Me.colCostDBId.AppearanceHeader.Options.UseTextOptions = True
        Me.colCostDBId.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCostDBId.Caption = "Cost DB Id"
        Me.colCostDBId.FieldName = "CmoPayLibId"
        Me.colCostDBId.Name = "colCostDBId"
        Me.colCostDBId.OptionsColumn.AllowEdit = False
        Me.colCostDBId.OptionsColumn.ReadOnly = True
        Me.colCostDBId.Width = 125
        Me.colPayItemPriceAvg.AppearanceHeader.Options.UseTextOptions = True
        Me.colPayItemPriceAvg.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPayItemPriceAvg.Caption = "Unit Price Avg"
        Me.colPayItemPriceAvg.DisplayFormat.FormatString = "c2"
        Me.colPayItemPriceAvg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPayItemPriceAvg.FieldName = "PayItemPriceAvg"
        Me.colPayItemPriceAvg.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colPayItemPriceAvg.Name = "colPayItemPriceAvg"
        Me.colPayItemPriceAvg.OptionsColumn.ReadOnly = True
        Me.colPayItemPriceAvg.Width = 125
        Me.colPayItemPriceMin.AppearanceHeader.Options.UseTextOptions = True
        Me.colPayItemPriceMin.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPayItemPriceMin.Caption = "Unit Price Min"
        Me.colPayItemPriceMin.DisplayFormat.FormatString = "c2"
        Me.colPayItemPriceMin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPayItemPriceMin.FieldName = "PayItemPriceMin"
        Me.colPayItemPriceMin.Name = "colPayItemPriceMin"
        Me.colPayItemPriceMin.OptionsColumn.ReadOnly = True
        Me.colPayItemPriceMin.Width = 125
        Me.colPayItemPriceMax.AppearanceHeader.Options.UseTextOptions = True
        Me.colPayItemPriceMax.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPayItemPriceMax.Caption = "Unit Price Max"
        Me.colPayItemPriceMax.DisplayFormat.FormatString = "c2"
        Me.colPayItemPriceMax.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPayItemPriceMax.FieldName = "PayItemPriceMax"
        Me.colPayItemPriceMax.Name = "colPayItemPriceMax"
        Me.colPayItemPriceMax.OptionsColumn.ReadOnly = True
        Me.colPayItemPriceMax.Width = 125
        Me.colPrjQuantity_Pay.Caption = "Prj Quantity"
        Me.colPrjQuantity_Pay.ColumnEdit = Me.gluPrjQuantity
        Me.colPrjQuantity_Pay.FieldName = "PrjQuantity"
        Me.colPrjQuantity_Pay.Name = "colPrjQuantity_Pay"
        Me.colPrjQuantity_Pay.Width = 125
        Me.colPayItemType.Caption = "Pay Item Type"
        Me.colPayItemType.FieldName = "PayItemType"
        Me.colPayItemType.Name = "colPayItemType"
        Me.colManhoursPlug.Caption = "Plug Man-hours"
        Me.colManhoursPlug.ColumnEdit = Me.cedPlugTotal
        Me.colManhoursPlug.DisplayFormat.FormatString = "n4"
        Me.colManhoursPlug.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colManhoursPlug.FieldName = "ManhoursPlug"
        Me.colManhoursPlug.Name = "colManhoursPlug"
        Me.colManhoursPlug.Width = 155
        Me.colManhoursQtyPlug.Caption = "Plug Man-hours/Qty"
        Me.colManhoursQtyPlug.ColumnEdit = Me.cedPlugTotal
        Me.colManhoursQtyPlug.DisplayFormat.FormatString = "n4"
        Me.colManhoursQtyPlug.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colManhoursQtyPlug.FieldName = "ManhoursQtyPlug"
        Me.colManhoursQtyPlug.Name = "colManhoursQtyPlug"
        Me.colManhoursQtyPlug.Width = 178
        Me.colQtyManhoursPlug.Caption = "Plug Qty/Man-hours"
        Me.colQtyManhoursPlug.ColumnEdit = Me.cedPlugTotal
        Me.colQtyManhoursPlug.DisplayFormat.FormatString = "n4"
        Me.colQtyManhoursPlug.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQtyManhoursPlug.FieldName = "QtyManhoursPlug"
        Me.colQtyManhoursPlug.Name = "colQtyManhoursPlug"
        Me.colQtyManhoursPlug.Width = 189
        Me.colUniFormat.Caption = "UniFormat Code"
        Me.colUniFormat.FieldName = "UniFormat"
        Me.colUniFormat.Name = "colUniFormat"
        Me.colUniFormat.Width = 250
        Me.colMasterFormat.Caption = "Master Format Code"
        Me.colMasterFormat.FieldName = "MasterFormat"
        Me.colMasterFormat.Name = "colMasterFormat"
        Me.colMasterFormat.Width = 250
        Me.colPlugLaborRate_Pay.Caption = "Plug Labor Rate"
        Me.colPlugLaborRate_Pay.ColumnEdit = Me.cedPlugTotal
        Me.colPlugLaborRate_Pay.DisplayFormat.FormatString = "c2"
        Me.colPlugLaborRate_Pay.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPlugLaborRate_Pay.FieldName = "PlugLaborRate"
        Me.colPlugLaborRate_Pay.Name = "colPlugLaborRate_Pay"
        Me.colPlugLaborRate_Pay.Width = 150
        Me.colPayItemScope.Caption = "Scope"
        Me.colPayItemScope.ColumnEdit = Me.memDropDown
        Me.colPayItemScope.FieldName = "PayItemScope"
        Me.colPayItemScope.Name = "colPayItemScope"
        Me.colCostAccount_Pay.Caption = "Cost Account"
        Me.colCostAccount_Pay.FieldName = "CostAccount"
        Me.colCostAccount_Pay.Name = "colCostAccount_Pay"
        Me.colCostAccount_Pay.OptionsColumn.ReadOnly = True
        Me.colCostAccount_Pay.Width = 199
        Me.colAllocatedOhCost.Caption = "Allocated Oh Cost"
        Me.colAllocatedOhCost.ColumnEdit = Me.txtCurrency
        Me.colAllocatedOhCost.FieldName = "AllocatedOhCost"
        Me.colAllocatedOhCost.Name = "colAllocatedOhCost"
        Me.colAllocatedOhCost.OptionsColumn.ReadOnly = True
        Me.colAllocatedOhCost.Width = 150
        Me.txtCurrency.AutoHeight = False
        Me.txtCurrency.DisplayFormat.FormatString = "c2"
        Me.txtCurrency.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCurrency.EditFormat.FormatString = "c2"
        Me.txtCurrency.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCurrency.Name = "txtCurrency"
        Me.colAllocatedTotalCost.Caption = "Allocated Total Cost"
        Me.colAllocatedTotalCost.ColumnEdit = Me.txtCurrency
        Me.colAllocatedTotalCost.FieldName = "AllocatedTotalCost"
        Me.colAllocatedTotalCost.Name = "colAllocatedTotalCost"
        Me.colAllocatedTotalCost.OptionsColumn.ReadOnly = True
        Me.colAllocatedTotalCost.Width = 150
        Me.colAllocatedUnitCost.Caption = "Allocated Unit Cost"
        Me.colAllocatedUnitCost.ColumnEdit = Me.txtCurrency
        Me.colAllocatedUnitCost.FieldName = "AllocatedUnitCost"
        Me.colAllocatedUnitCost.Name = "colAllocatedUnitCost"
        Me.colAllocatedUnitCost.OptionsColumn.ReadOnly = True
        Me.colAllocatedUnitCost.Width = 150
        Me.colMarkupUnitAmount.Caption = "Markup Unit Amount"
        Me.colMarkupUnitAmount.ColumnEdit = Me.txtCurrency
        Me.colMarkupUnitAmount.FieldName = "MarkupUnitAmount"
        Me.colMarkupUnitAmount.Name = "colMarkupUnitAmount"
        Me.colMarkupUnitAmount.Width = 150
        Me.colMarkupTotalAmount.Caption = "Markup Total Amount"
        Me.colMarkupTotalAmount.ColumnEdit = Me.txtCurrency
        Me.colMarkupTotalAmount.FieldName = "MarkupTotalAmount"
        Me.colMarkupTotalAmount.Name = "colMarkupTotalAmount"
        Me.colMarkupTotalAmount.OptionsColumn.ReadOnly = True
        Me.colMarkupTotalAmount.Width = 150
        Me.colRouteMiles.Caption = "Route Miles"
        Me.colRouteMiles.ColumnEdit = Me.repNumeric2
        Me.colRouteMiles.FieldName = "RouteMiles"
        Me.colRouteMiles.Name = "colRouteMiles"
        Me.colRouteMiles.Width = 100
        Me.colRouteDurationMinutes.Caption = "Route Duration"
        Me.colRouteDurationMinutes.ColumnEdit = Me.repNumeric2
        Me.colRouteDurationMinutes.DisplayFormat.FormatString = "{0:n2} min"
        Me.colRouteDurationMinutes.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRouteDurationMinutes.FieldName = "RouteDurationMinutes"
        Me.colRouteDurationMinutes.Name = "colRouteDurationMinutes"
        Me.colRouteDurationMinutes.Width = 100
        Me.colExpirationDate.AppearanceCell.Options.UseTextOptions = True
        Me.colExpirationDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpirationDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpirationDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpirationDate.Caption = "Expiration Date"
        Me.colExpirationDate.ColumnEdit = Me.dedDateOnly
        Me.colExpirationDate.FieldName = "ExpirationDate"
        Me.colExpirationDate.Name = "colExpirationDate"
        Me.dedDateOnly.AutoHeight = False
        Me.dedDateOnly.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dedDateOnly.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dedDateOnly.Name = "dedDateOnly"
        Me.colCmoPayCostLabUp.Caption = "Labor Unit"
        Me.colCmoPayCostLabUp.ColumnEdit = Me.txtCurrency
        Me.colCmoPayCostLabUp.FieldName = "CmoPayCostLabUp"
        Me.colCmoPayCostLabUp.Name = "colCmoPayCostLabUp"
        Me.colCmoPayCostLabUp.OptionsColumn.ReadOnly = True
        Me.colCmoPayCostEqpUp.Caption = "Equip Unit"
        Me.colCmoPayCostEqpUp.ColumnEdit = Me.txtCurrency
        Me.colCmoPayCostEqpUp.FieldName = "CmoPayCostEqpUp"
        Me.colCmoPayCostEqpUp.Name = "colCmoPayCostEqpUp"
        Me.colCmoPayCostEqpUp.OptionsColumn.ReadOnly = True
        Me.colCmoPayCostMatUp.Caption = "Material Unit"
        Me.colCmoPayCostMatUp.ColumnEdit = Me.txtCurrency
        Me.colCmoPayCostMatUp.FieldName = "CmoPayCostMatUp"
        Me.colCmoPayCostMatUp.Name = "colCmoPayCostMatUp"
        Me.colCmoPayCostMatUp.OptionsColumn.ReadOnly = True
        Me.colCmoPayCostSubUp.Caption = "Subcontract Unit"
        Me.colCmoPayCostSubUp.ColumnEdit = Me.txtCurrency
        Me.colCmoPayCostSubUp.FieldName = "CmoPayCostSubUp"
        Me.colCmoPayCostSubUp.Name = "colCmoPayCostSubUp"
        Me.colCmoPayCostSubUp.OptionsColumn.ReadOnly = True
        Me.colCmoPayCostOthUp.Caption = "Other Unit"
        Me.colCmoPayCostOthUp.ColumnEdit = Me.txtCurrency
        Me.colCmoPayCostOthUp.FieldName = "CmoPayCostOthUp"
        Me.colCmoPayCostOthUp.Name = "colCmoPayCostOthUp"
        Me.colCmoPayCostOthUp.OptionsColumn.ReadOnly = True
        Me.colInstallUnit.Caption = "Install Unit"
        Me.colInstallUnit.ColumnEdit = Me.txtCurrency
        Me.colInstallUnit.FieldName = "InstallUnit"
        Me.colInstallUnit.Name = "colInstallUnit"
        Me.colInstallUnit.OptionsColumn.ReadOnly = True
        Me.colLocationId.Caption = "Location"
        Me.colLocationId.FieldName = "LocationId"
        Me.colLocationId.Name = "colLocationId"
        Me.colLocationId.Width = 300
        Me.RibbonControl1.CaptionBarItemLinks.Add(Me.beiDevGridLayouts)
        Me.RibbonControl1.CaptionBarItemLinks.Add(Me.btnLayoutSave)
        Me.RibbonControl1.CaptionBarItemLinks.Add(Me.btnDevGridSaveNewLayout)
        Me.RibbonControl1.CaptionBarItemLinks.Add(Me.btnRefreshLayoutCmo)
        Me.RibbonControl1.CaptionBarItemLinks.Add(Me.btnLayoutDefault)
        Me.RibbonControl1.CaptionBarItemLinks.Add(Me.btnAutoFilterRow)
        Me.RibbonControl1.CaptionBarItemLinks.Add(Me.btnBestFitcolumns)
        Me.RibbonControl1.CaptionBarItemLinks.Add(Me.btnLayoutReset)
        Me.RibbonControl1.Categories.AddRange(New DevExpress.XtraBars.BarManagerCategory() {New DevExpress.XtraBars.BarManagerCategory("Project", New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")), New DevExpress.XtraBars.BarManagerCategory("Pay Items", New System.Guid("f2699794-0717-4ad7-9809-cc70e132fe4e")), New DevExpress.XtraBars.BarManagerCategory("Work Tasks", New System.Guid("01251a68-fac4-4cee-99a8-4e05eee5a67d")), New DevExpress.XtraBars.BarManagerCategory("Resources", New System.Guid("967c9bfb-74ec-495d-900e-254186d62ec1")), New DevExpress.XtraBars.BarManagerCategory("Layouts", New System.Guid("223814ce-22be-4182-8956-ca12a3dab964")), New DevExpress.XtraBars.BarManagerCategory("Reports", New System.Guid("8cde142b-c902-45e1-90d1-513de436f67e"))})
        Me.RibbonControl1.EmptyAreaImageOptions.ImagePadding = New System.Windows.Forms.Padding(29, 30, 29, 30)
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.beiDevGridLayouts, Me.btnLayoutSave, Me.btnDevGridSaveNewLayout, Me.btnRefreshLayoutCmo, Me.btnLayoutDefault, Me.btnAutoFilterRow, Me.btnBestFitcolumns, Me.btnLayoutReset, Me.RibbonControl1.ExpandCollapseItem, Me.btnPayAddOHItem, Me.btnPayItmHistory, Me.btnCopyFromHistory, Me.btnCmoAddCostItem, Me.btnLayoutLoad, Me.btnCosCopy, Me.btnCosPaste, Me.btnCosMove, Me.btnCosCodeSummary, Me.btnCosSuppress, Me.btnCosUnSupress, Me.btnAssignCostCodes, Me.btnPayImportPS, Me.btnAssignPhases, Me.btnPayAccountCodes, Me.btnPaySendToLibrary, Me.btnPayExportExcel, Me.btnPayLock, Me.btnPayItemBalance, Me.btnPaySyncLibrary, Me.btnRptPayCost, Me.btnPrjRptAccountCodes, Me.btnResAddResource, Me.btnRptResUtilization, Me.btnRptResQteHistory, Me.btnResSwap, Me.btnResSyncLibrary, Me.btnLayoutSaveNew, Me.btnLayoutColChooser, Me.btnCosImportPS, Me.btnQuotes, Me.btnCalcProject, Me.btnPrjClean, Me.btnRowDelete, Me.btnRptPrintGrid, Me.BarSubItem2, Me.btnRptPayItemCost, Me.btnPayItemRenumber, Me.btnPayItemLibrary, Me.btnPrjContactList, Me.btnPrjContactEmail, Me.btnAutoPricing, Me.btnCalculator, Me.btnQuoteSync, Me.btnQteAward, Me.btnRfqAddVendors, Me.btnRfqTdeSel, Me.btnRfqAttachments, Me.btnRfqSendAll, Me.BarButtonItem1, Me.btnRfqQteSend, Me.btnRfqQtePreview, Me.btnRfqQteEmailVendor, Me.btnRfqQteResUtilization, Me.btnRfqQteHistory, Me.BarButtonItem4, Me.btnPrjBillingApprove, Me.btnJbaShowBidResults, Me.btnJBAPlugAvg, Me.btnImportPhases, Me.btnPrjInfoLayoutGlobal, Me.btPrjInfoLayoutReset, Me.btnRptPrjMhBudgetPayItems, Me.btnRptResourceUtilization, Me.BarButtonGroup1, Me.btnResUtilizationCostItems, Me.bmnResourceUtiliation, Me.btnResUtilizationTrades, Me.btnPayItemResources, Me.bmnPayItemReports, Me.BarButtonItem6, Me.btnResourceAudit, Me.btnCollapseAll, Me.btnPayItemDashboard, Me.btnEmail, Me.btnFolders, Me.btnWorkOrders, Me.btnQuoteDelete, Me.btnLibrayPricing, Me.btnAccountCodes, Me.btnOpenProposals, Me.btnNewResourceQuote, Me.btnNewPayCostQuote, Me.btnNewPayCostMatQuote, Me.btnAddQuoteItems, Me.btnUploadQuote, Me.btnViewQuote, Me.btnUpdateCostItemQty, Me.btnPayItemResHours, Me.btnResourceAnalysis, Me.btnAssignTrades, Me.BarDockingMenuItem1, Me.BarSubItem1, Me.btnGroupByPhase, Me.btnGroupByTrade, Me.btnSyncTakeoffQty, Me.btnCopyFromLibrary, Me.btnSyncPrjLibrary, Me.btnFindReplace, Me.btnRefresh, Me.btnUnAwardQuotes, Me.BarButtonGroup2, Me.bgpLayoutOptions, Me.mnuLayoutOptions, Me.btnUploadAndAssignDoc, Me.btnAssociatedDocuments, Me.btnCameraImage, Me.btnQuotesFolder, Me.bsiCostAccounts, Me.btnHideAssignedCostAccounts, Me.btnMorePayItemTools, Me.btnCalcProjectAddCalcs, Me.btnAssignSoftCost, Me.beiCostSource, Me.btnSetPhase, Me.btnClearPhase, Me.mnuExcelImport, Me.bsiAssign, Me.btnDeleteSoftCost, Me.btnDetailZoom, Me.btnDetailExpand, Me.bsiCostItemTools, Me.btnPayItemImportTools, Me.bsiPayItemPricing, Me.bsiResourceTools, Me.btnEditEquipRate, Me.bsiSynResources, Me.btnSyncLabor, Me.btnSyncOpEqp, Me.btnSyncMaterials, Me.btnSyncSubs, Me.btnSyncMiscEquip, Me.btnSyncOther, Me.BarButtonItem5, Me.btnImportSoftCost, Me.btnAddPayItem, Me.btnPayItemTasks, Me.btnChangeQtyRatio, Me.btnImportCostItemsExcel, Me.btnImportCostItemsExcelWithCost, Me.menImport, Me.btnSyncCostItem, Me.btnLibTakeoffImport, Me.btnTakeoffInPs, Me.btnChangeCostSource, Me.btnExcelTakeoffTemplate, Me.beiCostItemSource, Me.btnCreatePayItemFromTrade, Me.btnExportToExcel, Me.btnCostItemFromTrade, Me.mnuLayoutPrjInfo, Me.btnCreateLibTakeoffTemplate, Me.btnImportLibTemplate, Me.btnEditItem, Me.btnPayItemWizard, Me.btnCreateTakeoffTemplate, Me.btnImportTakeoffTemplate, Me.btnBidResults, Me.btnRefreshData, Me.btnCostModelReport, Me.btnUpdatePrjQty, Me.btnAssignPayItemsToSoftCost, Me.btnPasteImage, Me.btnRemovePayItemLibAssignment, Me.BarButtonItem7, Me.btnEditPayItem, Me.btnEditCostItem, Me.btnPayItemTakeoff, Me.btnCostItemTakeoff, Me.btnPrjManagement, Me.btnCostTypes, Me.BarSubItem3, Me.BarSubItem4, Me.btnSaveAndClose, Me.btnPayItemHistory, Me.btnOpenQuoteRequest, Me.btnUpdateCostDBWorkTasks, Me.btnPrjTasks, Me.btnSyncPlanswiftQtys, Me.btnCopyToExcel, Me.bsiResourcePricing, Me.btnEditProject, Me.btnShowRoute, Me.btnCalcRoute, Me.btnProjectFuel, Me.btnResourcePricing, Me.btnLaborPricing, Me.btnMaterials, Me.btnSubcontractors, Me.btnOther, Me.btnEquipment, Me.btnAllResources})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.RibbonControl1.MaxItemId = 229
        Me.RibbonControl1.MdiMergeStyle = DevExpress.XtraBars.Ribbon.RibbonMdiMergeStyle.Always
        Me.RibbonControl1.MiniToolbars.Add(Me.RibbonMiniToolbar1)
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgCostModel, Me.rpgQuotes, Me.rpgPhases, Me.rpgPrjQuantity, Me.rpgSoftCosts, Me.rpgPrjInfo})
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.btnFolders)
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.btnWorkOrders)
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.btnEmail)
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.btnCollapseAll)
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemTextEdit1, Me.RepositoryItemGridLookUpEdit1, Me.RepositoryItemGridLookUpEdit2})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.Size = New System.Drawing.Size(1933, 168)
        '
        'beiDevGridLayouts
        '
        Me.beiDevGridLayouts.Caption = "Cost Model Layouts"
        Me.beiDevGridLayouts.CategoryGuid = New System.Guid("223814ce-22be-4182-8956-ca12a3dab964")
        Me.beiDevGridLayouts.Edit = Me.RepositoryItemLookUpEdit1
        Me.beiDevGridLayouts.EditWidth = 250
        Me.beiDevGridLayouts.Id = 2
        Me.beiDevGridLayouts.Name = "beiDevGridLayouts"
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        '
        'btnLayoutSave
        '
        Me.btnLayoutSave.Caption = "Save Layout"
        Me.btnLayoutSave.CategoryGuid = New System.Guid("223814ce-22be-4182-8956-ca12a3dab964")
        Me.btnLayoutSave.Id = 18
        Me.btnLayoutSave.ImageOptions.SvgImage = CType(resources.GetObject("btnLayoutSave.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnLayoutSave.Name = "btnLayoutSave"
        Me.btnLayoutSave.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnDevGridSaveNewLayout
        '
        Me.btnDevGridSaveNewLayout.Caption = "Save New Layout"
        Me.btnDevGridSaveNewLayout.CategoryGuid = New System.Guid("223814ce-22be-4182-8956-ca12a3dab964")
        Me.btnDevGridSaveNewLayout.Id = 3
        Me.btnDevGridSaveNewLayout.ImageOptions.SvgImage = CType(resources.GetObject("btnDevGridSaveNewLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDevGridSaveNewLayout.Name = "btnDevGridSaveNewLayout"
        Me.btnDevGridSaveNewLayout.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnRefreshLayoutCmo
        '
        Me.btnRefreshLayoutCmo.Caption = "Refresh"
        Me.btnRefreshLayoutCmo.Id = 74
        Me.btnRefreshLayoutCmo.ImageOptions.SvgImage = CType(resources.GetObject("btnRefreshLayoutCmo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefreshLayoutCmo.Name = "btnRefreshLayoutCmo"
        '
        'btnLayoutDefault
        '
        Me.btnLayoutDefault.Caption = "Set Default"
        Me.btnLayoutDefault.CategoryGuid = New System.Guid("223814ce-22be-4182-8956-ca12a3dab964")
        Me.btnLayoutDefault.Id = 63
        Me.btnLayoutDefault.ImageOptions.SvgImage = CType(resources.GetObject("btnLayoutDefault.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnLayoutDefault.Name = "btnLayoutDefault"
        Me.btnLayoutDefault.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnAutoFilterRow
        '
        Me.btnAutoFilterRow.Caption = "Auto Filter Row"
        Me.btnAutoFilterRow.Id = 186
        Me.btnAutoFilterRow.ImageOptions.SvgImage = CType(resources.GetObject("btnAutoFilterRow.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAutoFilterRow.Name = "btnAutoFilterRow"
        ToolTipItem2.Text = "Show/Hide Auto Filter Row"
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnAutoFilterRow.SuperTip = SuperToolTip2
        '
        'btnBestFitcolumns
        '
        Me.btnBestFitcolumns.Caption = "Best Fit Columns"
        Me.btnBestFitcolumns.Id = 218
        Me.btnBestFitcolumns.ImageOptions.SvgImage = CType(resources.GetObject("btnBestFitcolumns.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnBestFitcolumns.Name = "btnBestFitcolumns"
        ToolTipTitleItem1.Text = "Best Fit Columns"
        SuperToolTip3.Items.Add(ToolTipTitleItem1)
        Me.btnBestFitcolumns.SuperTip = SuperToolTip3
        '
        'btnLayoutReset
        '
        Me.btnLayoutReset.Caption = "Reset"
        Me.btnLayoutReset.CategoryGuid = New System.Guid("223814ce-22be-4182-8956-ca12a3dab964")
        Me.btnLayoutReset.Id = 62
        Me.btnLayoutReset.ImageOptions.SvgImage = CType(resources.GetObject("btnLayoutReset.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnLayoutReset.Name = "btnLayoutReset"
        Me.btnLayoutReset.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ToolTipTitleItem2.Text = "Reset Layouts"
        SuperToolTip4.Items.Add(ToolTipTitleItem2)
        Me.btnLayoutReset.SuperTip = SuperToolTip4
        '
        'btnPayAddOHItem
        '
        Me.btnPayAddOHItem.Caption = "Add OH Item"
        Me.btnPayAddOHItem.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnPayAddOHItem.Id = 7
        Me.btnPayAddOHItem.ImageOptions.Image = CType(resources.GetObject("btnPayAddOHItem.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPayAddOHItem.ImageOptions.LargeImage = CType(resources.GetObject("btnPayAddOHItem.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPayAddOHItem.Name = "btnPayAddOHItem"
        Me.btnPayAddOHItem.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnPayItmHistory
        '
        Me.btnPayItmHistory.Caption = "Pay Item History"
        Me.btnPayItmHistory.CategoryGuid = New System.Guid("f2699794-0717-4ad7-9809-cc70e132fe4e")
        Me.btnPayItmHistory.Id = 8
        Me.btnPayItmHistory.ImageOptions.Image = CType(resources.GetObject("btnPayItmHistory.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPayItmHistory.ImageOptions.LargeImage = CType(resources.GetObject("btnPayItmHistory.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPayItmHistory.Name = "btnPayItmHistory"
        '
        'btnCopyFromHistory
        '
        Me.btnCopyFromHistory.Caption = "Copy WBS"
        Me.btnCopyFromHistory.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnCopyFromHistory.Id = 11
        Me.btnCopyFromHistory.ImageOptions.SvgImage = CType(resources.GetObject("btnCopyFromHistory.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCopyFromHistory.Name = "btnCopyFromHistory"
        Me.btnCopyFromHistory.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnCmoAddCostItem
        '
        Me.btnCmoAddCostItem.Caption = "Add Task"
        Me.btnCmoAddCostItem.CategoryGuid = New System.Guid("f2699794-0717-4ad7-9809-cc70e132fe4e")
        Me.btnCmoAddCostItem.Id = 21
        Me.btnCmoAddCostItem.ImageOptions.ImageUri.Uri = "Add"
        Me.btnCmoAddCostItem.Name = "btnCmoAddCostItem"
        Me.btnCmoAddCostItem.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnLayoutLoad
        '
        Me.btnLayoutLoad.Caption = "Load Layout"
        Me.btnLayoutLoad.CategoryGuid = New System.Guid("223814ce-22be-4182-8956-ca12a3dab964")
        Me.btnLayoutLoad.Id = 24
        Me.btnLayoutLoad.ImageOptions.Image = CType(resources.GetObject("btnLayoutLoad.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLayoutLoad.ImageOptions.LargeImage = CType(resources.GetObject("btnLayoutLoad.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnLayoutLoad.Name = "btnLayoutLoad"
        Me.btnLayoutLoad.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnCosCopy
        '
        Me.btnCosCopy.Caption = "Copy"
        Me.btnCosCopy.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnCosCopy.Id = 28
        Me.btnCosCopy.ImageOptions.ImageUri.Uri = "Copy"
        Me.btnCosCopy.Name = "btnCosCopy"
        Me.btnCosCopy.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnCosPaste
        '
        Me.btnCosPaste.Caption = "Paste"
        Me.btnCosPaste.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnCosPaste.Id = 29
        Me.btnCosPaste.ImageOptions.ImageUri.Uri = "Paste"
        Me.btnCosPaste.Name = "btnCosPaste"
        Me.btnCosPaste.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnCosMove
        '
        Me.btnCosMove.Caption = "Move"
        Me.btnCosMove.CategoryGuid = New System.Guid("01251a68-fac4-4cee-99a8-4e05eee5a67d")
        Me.btnCosMove.Id = 30
        Me.btnCosMove.ImageOptions.ImageUri.Uri = "DoubleNext"
        Me.btnCosMove.Name = "btnCosMove"
        Me.btnCosMove.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnCosCodeSummary
        '
        Me.btnCosCodeSummary.Caption = "Cost Code Summary"
        Me.btnCosCodeSummary.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnCosCodeSummary.Enabled = False
        Me.btnCosCodeSummary.Id = 31
        Me.btnCosCodeSummary.ImageOptions.ImageUri.Uri = "Currency"
        Me.btnCosCodeSummary.Name = "btnCosCodeSummary"
        Me.btnCosCodeSummary.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.btnCosCodeSummary.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnCosSuppress
        '
        Me.btnCosSuppress.Caption = "Suppress"
        Me.btnCosSuppress.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnCosSuppress.Id = 33
        Me.btnCosSuppress.ImageOptions.ImageUri.Uri = "Cancel"
        Me.btnCosSuppress.ImageOptions.SvgImage = CType(resources.GetObject("btnCosSuppress.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCosSuppress.Name = "btnCosSuppress"
        Me.btnCosSuppress.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnCosUnSupress
        '
        Me.btnCosUnSupress.Caption = "Un-Suppress"
        Me.btnCosUnSupress.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnCosUnSupress.Id = 34
        Me.btnCosUnSupress.ImageOptions.ImageUri.Uri = "Apply"
        Me.btnCosUnSupress.ImageOptions.SvgImage = CType(resources.GetObject("btnCosUnSupress.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCosUnSupress.Name = "btnCosUnSupress"
        Me.btnCosUnSupress.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnAssignCostCodes
        '
        Me.btnAssignCostCodes.Caption = "Assign Cost Assembly"
        Me.btnAssignCostCodes.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnAssignCostCodes.Id = 36
        Me.btnAssignCostCodes.ImageOptions.ImageUri.Uri = "Currency;Office2013"
        Me.btnAssignCostCodes.ImageOptions.SvgImage = CType(resources.GetObject("btnAssignCostCodes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAssignCostCodes.Name = "btnAssignCostCodes"
        '
        'btnPayImportPS
        '
        Me.btnPayImportPS.Caption = "Import Planswift Pay Items"
        Me.btnPayImportPS.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnPayImportPS.Id = 38
        Me.btnPayImportPS.ImageOptions.SvgImage = CType(resources.GetObject("btnPayImportPS.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPayImportPS.Name = "btnPayImportPS"
        Me.btnPayImportPS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ToolTipTitleItem3.Text = "Import"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Import Pay Items from Planswift"
        SuperToolTip5.Items.Add(ToolTipTitleItem3)
        SuperToolTip5.Items.Add(ToolTipItem3)
        Me.btnPayImportPS.SuperTip = SuperToolTip5
        '
        'btnAssignPhases
        '
        Me.btnAssignPhases.Caption = "Assign Phase"
        Me.btnAssignPhases.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnAssignPhases.Id = 42
        Me.btnAssignPhases.ImageOptions.SvgImage = CType(resources.GetObject("btnAssignPhases.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAssignPhases.Name = "btnAssignPhases"
        '
        'btnPayAccountCodes
        '
        Me.btnPayAccountCodes.Caption = "Assign Cost Codes"
        Me.btnPayAccountCodes.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnPayAccountCodes.Id = 44
        Me.btnPayAccountCodes.ImageOptions.DisabledLargeImage = CType(resources.GetObject("btnPayAccountCodes.ImageOptions.DisabledLargeImage"), System.Drawing.Image)
        Me.btnPayAccountCodes.ImageOptions.SvgImage = CType(resources.GetObject("btnPayAccountCodes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPayAccountCodes.Name = "btnPayAccountCodes"
        Me.btnPayAccountCodes.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnPaySendToLibrary
        '
        Me.btnPaySendToLibrary.Caption = "Update Cost DB"
        Me.btnPaySendToLibrary.CategoryGuid = New System.Guid("f2699794-0717-4ad7-9809-cc70e132fe4e")
        Me.btnPaySendToLibrary.Id = 45
        Me.btnPaySendToLibrary.ImageOptions.SvgImage = CType(resources.GetObject("btnPaySendToLibrary.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPaySendToLibrary.Name = "btnPaySendToLibrary"
        Me.btnPaySendToLibrary.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ToolTipItem4.Text = "Creates or Updates Cost Database with selected item."
        SuperToolTip6.Items.Add(ToolTipItem4)
        Me.btnPaySendToLibrary.SuperTip = SuperToolTip6
        '
        'btnPayExportExcel
        '
        Me.btnPayExportExcel.Caption = "Export Pay Items to Excel"
        Me.btnPayExportExcel.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnPayExportExcel.Id = 46
        Me.btnPayExportExcel.ImageOptions.SvgImage = CType(resources.GetObject("btnPayExportExcel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPayExportExcel.Name = "btnPayExportExcel"
        Me.btnPayExportExcel.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnPayLock
        '
        Me.btnPayLock.Caption = "Lock/Unlock"
        Me.btnPayLock.CategoryGuid = New System.Guid("f2699794-0717-4ad7-9809-cc70e132fe4e")
        Me.btnPayLock.Id = 47
        Me.btnPayLock.ImageOptions.Image = CType(resources.GetObject("btnPayLock.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPayLock.ImageOptions.LargeImage = CType(resources.GetObject("btnPayLock.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPayLock.Name = "btnPayLock"
        Me.btnPayLock.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnPayItemBalance
        '
        Me.btnPayItemBalance.Caption = "Balance"
        Me.btnPayItemBalance.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnPayItemBalance.Id = 52
        Me.btnPayItemBalance.ImageOptions.Image = CType(resources.GetObject("btnPayItemBalance.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPayItemBalance.ImageOptions.LargeImage = CType(resources.GetObject("btnPayItemBalance.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPayItemBalance.Name = "btnPayItemBalance"
        Me.btnPayItemBalance.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnPaySyncLibrary
        '
        Me.btnPaySyncLibrary.Caption = "Sync w/ Library"
        Me.btnPaySyncLibrary.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnPaySyncLibrary.Id = 53
        Me.btnPaySyncLibrary.ImageOptions.SvgImage = CType(resources.GetObject("btnPaySyncLibrary.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPaySyncLibrary.Name = "btnPaySyncLibrary"
        Me.btnPaySyncLibrary.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnRptPayCost
        '
        Me.btnRptPayCost.Caption = "Cost Report"
        Me.btnRptPayCost.CategoryGuid = New System.Guid("8cde142b-c902-45e1-90d1-513de436f67e")
        Me.btnRptPayCost.Id = 54
        Me.btnRptPayCost.ImageOptions.Image = CType(resources.GetObject("btnRptPayCost.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRptPayCost.ImageOptions.LargeImage = CType(resources.GetObject("btnRptPayCost.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRptPayCost.Name = "btnRptPayCost"
        '
        'btnPrjRptAccountCodes
        '
        Me.btnPrjRptAccountCodes.Caption = "Account Codes Report"
        Me.btnPrjRptAccountCodes.CategoryGuid = New System.Guid("8cde142b-c902-45e1-90d1-513de436f67e")
        Me.btnPrjRptAccountCodes.Id = 55
        Me.btnPrjRptAccountCodes.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjRptAccountCodes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPrjRptAccountCodes.Name = "btnPrjRptAccountCodes"
        Me.btnPrjRptAccountCodes.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnResAddResource
        '
        Me.btnResAddResource.Caption = "Add Resources"
        Me.btnResAddResource.CategoryGuid = New System.Guid("01251a68-fac4-4cee-99a8-4e05eee5a67d")
        Me.btnResAddResource.Id = 56
        Me.btnResAddResource.ImageOptions.SvgImage = CType(resources.GetObject("btnResAddResource.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnResAddResource.Name = "btnResAddResource"
        Me.btnResAddResource.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnRptResUtilization
        '
        Me.btnRptResUtilization.Caption = "Utilization"
        Me.btnRptResUtilization.CategoryGuid = New System.Guid("8cde142b-c902-45e1-90d1-513de436f67e")
        Me.btnRptResUtilization.Id = 57
        Me.btnRptResUtilization.ImageOptions.SvgImage = CType(resources.GetObject("btnRptResUtilization.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRptResUtilization.Name = "btnRptResUtilization"
        Me.btnRptResUtilization.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.btnRptResUtilization.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnRptResQteHistory
        '
        Me.btnRptResQteHistory.Caption = "Quote History"
        Me.btnRptResQteHistory.CategoryGuid = New System.Guid("8cde142b-c902-45e1-90d1-513de436f67e")
        Me.btnRptResQteHistory.Id = 58
        Me.btnRptResQteHistory.ImageOptions.Image = CType(resources.GetObject("btnRptResQteHistory.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRptResQteHistory.ImageOptions.LargeImage = CType(resources.GetObject("btnRptResQteHistory.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRptResQteHistory.Name = "btnRptResQteHistory"
        '
        'btnResSwap
        '
        Me.btnResSwap.Caption = "Swap"
        Me.btnResSwap.CategoryGuid = New System.Guid("967c9bfb-74ec-495d-900e-254186d62ec1")
        Me.btnResSwap.Id = 59
        Me.btnResSwap.ImageOptions.SvgImage = CType(resources.GetObject("btnResSwap.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnResSwap.Name = "btnResSwap"
        Me.btnResSwap.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnResSyncLibrary
        '
        Me.btnResSyncLibrary.Caption = "Sync All Res w/Library"
        Me.btnResSyncLibrary.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnResSyncLibrary.Id = 60
        Me.btnResSyncLibrary.ImageOptions.SvgImage = CType(resources.GetObject("btnResSyncLibrary.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnResSyncLibrary.Name = "btnResSyncLibrary"
        Me.btnResSyncLibrary.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ToolTipTitleItem4.Text = "Sync Library"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Sync Resources with Library Rates"
        SuperToolTip7.Items.Add(ToolTipTitleItem4)
        SuperToolTip7.Items.Add(ToolTipItem5)
        Me.btnResSyncLibrary.SuperTip = SuperToolTip7
        '
        'btnLayoutSaveNew
        '
        Me.btnLayoutSaveNew.Caption = "New Layout"
        Me.btnLayoutSaveNew.CategoryGuid = New System.Guid("223814ce-22be-4182-8956-ca12a3dab964")
        Me.btnLayoutSaveNew.Id = 61
        Me.btnLayoutSaveNew.ImageOptions.Image = CType(resources.GetObject("btnLayoutSaveNew.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLayoutSaveNew.ImageOptions.LargeImage = CType(resources.GetObject("btnLayoutSaveNew.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnLayoutSaveNew.Name = "btnLayoutSaveNew"
        '
        'btnLayoutColChooser
        '
        Me.btnLayoutColChooser.Caption = "Columns"
        Me.btnLayoutColChooser.CategoryGuid = New System.Guid("223814ce-22be-4182-8956-ca12a3dab964")
        Me.btnLayoutColChooser.Id = 64
        Me.btnLayoutColChooser.ImageOptions.Image = CType(resources.GetObject("btnLayoutColChooser.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLayoutColChooser.ImageOptions.LargeImage = CType(resources.GetObject("btnLayoutColChooser.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnLayoutColChooser.Name = "btnLayoutColChooser"
        '
        'btnCosImportPS
        '
        Me.btnCosImportPS.Caption = "Import Planswift Tasks"
        Me.btnCosImportPS.CategoryGuid = New System.Guid("f2699794-0717-4ad7-9809-cc70e132fe4e")
        Me.btnCosImportPS.Id = 65
        Me.btnCosImportPS.ImageOptions.SvgImage = CType(resources.GetObject("btnCosImportPS.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCosImportPS.Name = "btnCosImportPS"
        '
        'btnQuotes
        '
        Me.btnQuotes.Caption = "Quotes"
        Me.btnQuotes.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnQuotes.Id = 3
        Me.btnQuotes.ImageOptions.Image = CType(resources.GetObject("btnQuotes.ImageOptions.Image"), System.Drawing.Image)
        Me.btnQuotes.ImageOptions.LargeImage = CType(resources.GetObject("btnQuotes.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnQuotes.Name = "btnQuotes"
        '
        'btnCalcProject
        '
        Me.btnCalcProject.Caption = "Calc Project"
        Me.btnCalcProject.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnCalcProject.Id = 4
        Me.btnCalcProject.ImageOptions.SvgImage = CType(resources.GetObject("btnCalcProject.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCalcProject.Name = "btnCalcProject"
        Me.btnCalcProject.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnPrjClean
        '
        Me.btnPrjClean.Caption = "Clean Project"
        Me.btnPrjClean.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnPrjClean.Id = 2
        Me.btnPrjClean.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjClean.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPrjClean.Name = "btnPrjClean"
        '
        'btnRowDelete
        '
        Me.btnRowDelete.Caption = "Delete"
        Me.btnRowDelete.CategoryGuid = New System.Guid("b0806ba9-3bdd-4de2-8260-99fc39c2e9e1")
        Me.btnRowDelete.Id = 8
        Me.btnRowDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnRowDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRowDelete.Name = "btnRowDelete"
        Me.btnRowDelete.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnRptPrintGrid
        '
        Me.btnRptPrintGrid.Caption = "Print Grid"
        Me.btnRptPrintGrid.CategoryGuid = New System.Guid("8cde142b-c902-45e1-90d1-513de436f67e")
        Me.btnRptPrintGrid.Id = 10
        Me.btnRptPrintGrid.ImageOptions.SvgImage = CType(resources.GetObject("btnRptPrintGrid.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRptPrintGrid.Name = "btnRptPrintGrid"
        Me.btnRptPrintGrid.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.btnRptPrintGrid.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Import"
        Me.BarSubItem2.Id = 5
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'btnRptPayItemCost
        '
        Me.btnRptPayItemCost.Caption = "Pay Item Cost"
        Me.btnRptPayItemCost.Id = 7
        Me.btnRptPayItemCost.ImageOptions.SvgImage = CType(resources.GetObject("btnRptPayItemCost.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRptPayItemCost.Name = "btnRptPayItemCost"
        Me.btnRptPayItemCost.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnPayItemRenumber
        '
        Me.btnPayItemRenumber.Caption = "Renumber Pay Items"
        Me.btnPayItemRenumber.Id = 8
        Me.btnPayItemRenumber.ImageOptions.SvgImage = CType(resources.GetObject("btnPayItemRenumber.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPayItemRenumber.Name = "btnPayItemRenumber"
        '
        'btnPayItemLibrary
        '
        Me.btnPayItemLibrary.Caption = "Pay Item Library"
        Me.btnPayItemLibrary.Id = 1
        Me.btnPayItemLibrary.ImageOptions.Image = CType(resources.GetObject("btnPayItemLibrary.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPayItemLibrary.ImageOptions.LargeImage = CType(resources.GetObject("btnPayItemLibrary.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPayItemLibrary.Name = "btnPayItemLibrary"
        '
        'btnPrjContactList
        '
        Me.btnPrjContactList.Caption = "Contact List"
        Me.btnPrjContactList.Id = 10
        Me.btnPrjContactList.ImageOptions.Image = CType(resources.GetObject("btnPrjContactList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrjContactList.ImageOptions.LargeImage = CType(resources.GetObject("btnPrjContactList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPrjContactList.Name = "btnPrjContactList"
        '
        'btnPrjContactEmail
        '
        Me.btnPrjContactEmail.Caption = "Email Contacts"
        Me.btnPrjContactEmail.Id = 11
        Me.btnPrjContactEmail.ImageOptions.Image = CType(resources.GetObject("btnPrjContactEmail.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrjContactEmail.ImageOptions.LargeImage = CType(resources.GetObject("btnPrjContactEmail.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPrjContactEmail.Name = "btnPrjContactEmail"
        '
        'btnAutoPricing
        '
        Me.btnAutoPricing.Caption = "Auto Price"
        Me.btnAutoPricing.Id = 14
        Me.btnAutoPricing.ImageOptions.Image = CType(resources.GetObject("btnAutoPricing.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAutoPricing.ImageOptions.LargeImage = CType(resources.GetObject("btnAutoPricing.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAutoPricing.Name = "btnAutoPricing"
        Me.btnAutoPricing.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnCalculator
        '
        Me.btnCalculator.Caption = "Calculator"
        Me.btnCalculator.Id = 17
        Me.btnCalculator.ImageOptions.Image = CType(resources.GetObject("btnCalculator.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCalculator.ImageOptions.LargeImage = CType(resources.GetObject("btnCalculator.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCalculator.Name = "btnCalculator"
        '
        'btnQuoteSync
        '
        Me.btnQuoteSync.Caption = "Quote Sync"
        Me.btnQuoteSync.Id = 18
        Me.btnQuoteSync.ImageOptions.SvgImage = CType(resources.GetObject("btnQuoteSync.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnQuoteSync.Name = "btnQuoteSync"
        '
        'btnQteAward
        '
        Me.btnQteAward.Caption = "Award"
        Me.btnQteAward.Id = 19
        Me.btnQteAward.ImageOptions.SvgImage = CType(resources.GetObject("btnQteAward.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnQteAward.Name = "btnQteAward"
        '
        'btnRfqAddVendors
        '
        Me.btnRfqAddVendors.Caption = "Add Vendors"
        Me.btnRfqAddVendors.Id = 20
        Me.btnRfqAddVendors.ImageOptions.SvgImage = CType(resources.GetObject("btnRfqAddVendors.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRfqAddVendors.Name = "btnRfqAddVendors"
        '
        'btnRfqTdeSel
        '
        Me.btnRfqTdeSel.Caption = "Select Trades"
        Me.btnRfqTdeSel.Id = 21
    End Sub

End Class
