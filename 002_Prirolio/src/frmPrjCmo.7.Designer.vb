Partial Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrjCmo))
        Me.mnuLayoutPrjInfo.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrjInfoLayoutGlobal), New DevExpress.XtraBars.LinkPersistInfo(Me.btPrjInfoLayoutReset)})
        Me.mnuLayoutPrjInfo.Name = "mnuLayoutPrjInfo"
        Me.mnuLayoutPrjInfo.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.btnEditItem.Caption = "Edit Item"
        Me.btnEditItem.Id = 176
        Me.btnEditItem.ImageOptions.SvgImage = CType(resources.GetObject("btnEditItem.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEditItem.Name = "btnEditItem"
        Me.btnEditItem.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        Me.btnPayItemWizard.Caption = "Pay Item Wizard"
        Me.btnPayItemWizard.Id = 177
        Me.btnPayItemWizard.ImageOptions.SvgImage = CType(resources.GetObject("btnPayItemWizard.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPayItemWizard.Name = "btnPayItemWizard"
        Me.btnPayItemWizard.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        Me.btnBidResults.Caption = "Bid Results"
        Me.btnBidResults.Id = 180
        Me.btnBidResults.ImageOptions.SvgImage = CType(resources.GetObject("btnBidResults.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnBidResults.Name = "btnBidResults"
        Me.btnRefreshData.Caption = "Refresh Data"
        Me.btnRefreshData.Id = 181
        Me.btnRefreshData.ImageOptions.SvgImage = CType(resources.GetObject("btnRefreshData.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefreshData.Name = "btnRefreshData"
        Me.btnCostModelReport.Caption = "Cost Model"
        Me.btnCostModelReport.Id = 187
        Me.btnCostModelReport.ImageOptions.SvgImage = CType(resources.GetObject("btnCostModelReport.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCostModelReport.Name = "btnCostModelReport"
        Me.btnCostModelReport.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.btnUpdatePrjQty.Caption = "Update Prj Qty"
        Me.btnUpdatePrjQty.Id = 188
        Me.btnUpdatePrjQty.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdatePrjQty.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdatePrjQty.Name = "btnUpdatePrjQty"
        Me.btnAssignPayItemsToSoftCost.Caption = "Assign Pay Items"
        Me.btnAssignPayItemsToSoftCost.Id = 189
        Me.btnAssignPayItemsToSoftCost.ImageOptions.SvgImage = CType(resources.GetObject("btnAssignPayItemsToSoftCost.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAssignPayItemsToSoftCost.Name = "btnAssignPayItemsToSoftCost"
        Me.btnPasteImage.Caption = "Paste Image"
        Me.btnPasteImage.Id = 190
        Me.btnPasteImage.ImageOptions.SvgImage = CType(resources.GetObject("btnPasteImage.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPasteImage.Name = "btnPasteImage"
        Me.btnRemovePayItemLibAssignment.Caption = "Unassign Cost DB"
        Me.btnRemovePayItemLibAssignment.Id = 193
        Me.btnRemovePayItemLibAssignment.ImageOptions.SvgImage = CType(resources.GetObject("btnRemovePayItemLibAssignment.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRemovePayItemLibAssignment.Name = "btnRemovePayItemLibAssignment"
        Me.btnRemovePayItemLibAssignment.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem7.Id = 195
        Me.BarButtonItem7.Name = "BarButtonItem7"
        Me.btnEditPayItem.Caption = "Edit Pay Item"
        Me.btnEditPayItem.Id = 197
        Me.btnEditPayItem.ImageOptions.SvgImage = CType(resources.GetObject("btnEditPayItem.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEditPayItem.Name = "btnEditPayItem"
        Me.btnEditPayItem.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.btnEditCostItem.Caption = "Edit Task"
        Me.btnEditCostItem.Id = 198
        Me.btnEditCostItem.ImageOptions.SvgImage = CType(resources.GetObject("btnEditCostItem.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEditCostItem.Name = "btnEditCostItem"
        Me.btnEditCostItem.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.btnPayItemTakeoff.AllowAllUp = True
        Me.btnPayItemTakeoff.Caption = "Pay Item Takeoff"
        Me.btnPayItemTakeoff.GroupIndex = 5
        Me.btnPayItemTakeoff.Id = 199
        Me.btnPayItemTakeoff.ImageOptions.SvgImage = CType(resources.GetObject("btnPayItemTakeoff.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPayItemTakeoff.Name = "btnPayItemTakeoff"
        Me.btnPayItemTakeoff.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.btnCostItemTakeoff.AllowAllUp = True
        Me.btnCostItemTakeoff.Caption = "Work Task Takeoff"
        Me.btnCostItemTakeoff.GroupIndex = 5
        Me.btnCostItemTakeoff.Id = 200
        Me.btnCostItemTakeoff.ImageOptions.SvgImage = CType(resources.GetObject("btnCostItemTakeoff.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCostItemTakeoff.Name = "btnCostItemTakeoff"
        Me.btnCostItemTakeoff.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.btnPrjManagement.Caption = "Project Management"
        Me.btnPrjManagement.Id = 201
        Me.btnPrjManagement.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjManagement.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPrjManagement.Name = "btnPrjManagement"
        Me.btnCostTypes.AllowAllUp = True
        Me.btnCostTypes.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.btnCostTypes.Caption = "Cost Types"
        Me.btnCostTypes.Id = 203
        Me.btnCostTypes.ImageOptions.SvgImage = CType(resources.GetObject("btnCostTypes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCostTypes.Name = "btnCostTypes"
        Me.btnSaveAndClose.Caption = "Save and Close"
        Me.btnSaveAndClose.Id = 206
        Me.btnSaveAndClose.ImageOptions.SvgImage = CType(resources.GetObject("btnSaveAndClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSaveAndClose.MergeOrder = -1
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.btnOpenQuoteRequest.Caption = "Open Quote Request"
        Me.btnOpenQuoteRequest.Id = 208
        Me.btnOpenQuoteRequest.ImageOptions.SvgImage = CType(resources.GetObject("btnOpenQuoteRequest.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOpenQuoteRequest.Name = "btnOpenQuoteRequest"
        Me.btnOpenQuoteRequest.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        Me.btnPrjTasks.Caption = "Project Tasks"
        Me.btnPrjTasks.Id = 210
        Me.btnPrjTasks.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjTasks.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPrjTasks.Name = "btnPrjTasks"
        Me.btnCopyToExcel.Caption = "Copy To Excel"
        Me.btnCopyToExcel.Id = 211
        Me.btnCopyToExcel.ImageOptions.SvgImage = CType(resources.GetObject("btnCopyToExcel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCopyToExcel.Name = "btnCopyToExcel"
        Me.btnCopyToExcel.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.bsiResourcePricing.Caption = "Resource Pricing"
        Me.bsiResourcePricing.Id = 214
        Me.bsiResourcePricing.Name = "bsiResourcePricing"
        Me.bsiResourcePricing.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.btnEditProject.Caption = "Edit Project"
        Me.btnEditProject.Id = 216
        Me.btnEditProject.ImageOptions.SvgImage = CType(resources.GetObject("btnEditProject.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEditProject.Name = "btnEditProject"
        Me.btnProjectFuel.Caption = "Project Fuel"
        Me.btnProjectFuel.Id = 220
        Me.btnProjectFuel.ImageOptions.SvgImage = CType(resources.GetObject("btnProjectFuel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnProjectFuel.Name = "btnProjectFuel"
        Me.btnResourcePricing.Caption = "Resource Pricing"
        Me.btnResourcePricing.Id = 222
        Me.btnResourcePricing.ImageOptions.SvgImage = CType(resources.GetObject("btnResourcePricing.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnResourcePricing.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnAllResources), New DevExpress.XtraBars.LinkPersistInfo(Me.btnLaborPricing), New DevExpress.XtraBars.LinkPersistInfo(Me.btnMaterials), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEquipment), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSubcontractors), New DevExpress.XtraBars.LinkPersistInfo(Me.btnOther)})
        Me.btnResourcePricing.Name = "btnResourcePricing"
        Me.btnResourcePricing.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.btnAllResources.Caption = "All Resources"
        Me.btnAllResources.Id = 228
        Me.btnAllResources.ImageOptions.SvgImage = CType(resources.GetObject("btnAllResources.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAllResources.Name = "btnAllResources"
        Me.btnLaborPricing.Caption = "Labor"
        Me.btnLaborPricing.Id = 223
        Me.btnLaborPricing.ImageOptions.SvgImage = CType(resources.GetObject("btnLaborPricing.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnLaborPricing.Name = "btnLaborPricing"
        Me.btnMaterials.Caption = "Materials"
        Me.btnMaterials.Id = 224
        Me.btnMaterials.ImageOptions.SvgImage = CType(resources.GetObject("btnMaterials.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnMaterials.Name = "btnMaterials"
        Me.btnEquipment.Caption = "Equipment"
        Me.btnEquipment.Id = 227
        Me.btnEquipment.ImageOptions.SvgImage = CType(resources.GetObject("btnEquipment.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEquipment.Name = "btnEquipment"
        Me.btnEquipment.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        Me.btnSubcontractors.Caption = "Subcontractors"
        Me.btnSubcontractors.Id = 225
        Me.btnSubcontractors.ImageOptions.SvgImage = CType(resources.GetObject("btnSubcontractors.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSubcontractors.Name = "btnSubcontractors"
        Me.btnOther.Caption = "Other"
        Me.btnOther.Id = 226
        Me.btnOther.ImageOptions.SvgImage = CType(resources.GetObject("btnOther.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOther.Name = "btnOther"
        Me.RibbonMiniToolbar1.ItemLinks.Add(Me.btnPrjBillingApprove)
        Me.RibbonMiniToolbar1.ItemLinks.Add(Me.btnPrjRptAccountCodes)
        Me.RibbonMiniToolbar1.ParentControl = Me
        Me.rpgCostModel.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5, Me.pgrProject, Me.pgrProjectTools, Me.rgrCpyPaste, Me.rgrSetup, Me.rpgCostItemAdd, Me.pgrPrjResources, Me.pgrReports, Me.pgrDocuments})
        Me.rpgCostModel.MergeOrder = 0
        Me.rpgCostModel.Name = "rpgCostModel"
        Me.rpgCostModel.Text = "Home"
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnSaveAndClose)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnCalcProject)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnOpenProposals)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnCosCopy)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnCosPaste)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnRowDelete)
        Me.RibbonPageGroup5.MergeOrder = 0
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        Me.RibbonPageGroup5.Text = "Home"
        Me.pgrProject.ItemLinks.Add(Me.btnEditProject)
        Me.pgrProject.ItemLinks.Add(Me.btnProjectFuel)
        Me.pgrProject.ItemLinks.Add(Me.btnPrjTasks)
        Me.pgrProject.ItemLinks.Add(Me.btnPrjManagement)
        Me.pgrProject.ItemLinks.Add(Me.btnAccountCodes)
        Me.pgrProject.MergeOrder = 0
        Me.pgrProject.Name = "pgrProject"
        Me.pgrProject.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Collapsed
        Me.pgrProject.Text = "Project"
        Me.pgrProjectTools.ItemLinks.Add(Me.btnResourceAudit)
        Me.pgrProjectTools.ItemLinks.Add(Me.btnChangeCostSource)
        Me.pgrProjectTools.ItemLinks.Add(Me.btnPrjClean)
        Me.pgrProjectTools.ItemLinks.Add(Me.btnSyncPrjLibrary)
        Me.pgrProjectTools.ItemLinks.Add(Me.btnRefreshData)
        Me.pgrProjectTools.MergeOrder = 0
        Me.pgrProjectTools.Name = "pgrProjectTools"
        Me.pgrProjectTools.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Collapsed
        Me.pgrProjectTools.Text = "Project Tools"
        Me.rgrCpyPaste.ItemLinks.Add(Me.btnPayAccountCodes)
        Me.rgrCpyPaste.ItemLinks.Add(Me.btnPaySendToLibrary)
        Me.rgrCpyPaste.ItemLinks.Add(Me.btnRemovePayItemLibAssignment)
        Me.rgrCpyPaste.ItemLinks.Add(Me.btnCosSuppress)
        Me.rgrCpyPaste.ItemLinks.Add(Me.btnCosUnSupress)
        Me.rgrCpyPaste.ItemLinks.Add(Me.btnFindReplace)
        Me.rgrCpyPaste.ItemLinks.Add(Me.btnCopyToExcel)
        Me.rgrCpyPaste.MergeOrder = 0
        Me.rgrCpyPaste.Name = "rgrCpyPaste"
        Me.rgrCpyPaste.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Collapsed
        Me.rgrCpyPaste.Text = "Editing"
        Me.rgrSetup.ItemLinks.Add(Me.btnAddPayItem)
        Me.rgrSetup.ItemLinks.Add(Me.btnEditPayItem)
        Me.rgrSetup.ItemLinks.Add(Me.btnPayItemTakeoff)
        Me.rgrSetup.ItemLinks.Add(Me.btnMorePayItemTools)
        Me.rgrSetup.ItemLinks.Add(Me.btnPayItemImportTools)
        Me.rgrSetup.ItemLinks.Add(Me.btnPayItemLibrary)
        Me.rgrSetup.ItemLinks.Add(Me.beiCostSource)
        Me.rgrSetup.MergeOrder = 0
        Me.rgrSetup.Name = "rgrSetup"
        Me.rgrSetup.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        Me.rgrSetup.Tag = "0"
        Me.rgrSetup.Text = "Pay Items"
        Me.rpgCostItemAdd.ItemLinks.Add(Me.btnCmoAddCostItem)
        Me.rpgCostItemAdd.ItemLinks.Add(Me.btnEditCostItem)
        Me.rpgCostItemAdd.ItemLinks.Add(Me.btnCostItemTakeoff)
        Me.rpgCostItemAdd.ItemLinks.Add(Me.bsiCostItemTools)
        Me.rpgCostItemAdd.ItemLinks.Add(Me.menImport)
        Me.rpgCostItemAdd.ItemLinks.Add(Me.beiCostItemSource)
        Me.rpgCostItemAdd.MergeOrder = 0
        Me.rpgCostItemAdd.Name = "rpgCostItemAdd"
        Me.rpgCostItemAdd.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        Me.rpgCostItemAdd.Tag = "11"
        Me.rpgCostItemAdd.Text = "Work Task"
        Me.pgrPrjResources.ItemLinks.Add(Me.btnResAddResource)
        Me.pgrPrjResources.ItemLinks.Add(Me.btnResourcePricing)
        Me.pgrPrjResources.ItemLinks.Add(Me.bsiResourceTools)
        Me.pgrPrjResources.MergeOrder = 0
        Me.pgrPrjResources.Name = "pgrPrjResources"
        Me.pgrPrjResources.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        Me.pgrPrjResources.Tag = "11"
        Me.pgrPrjResources.Text = "Resources"
        Me.pgrReports.ItemLinks.Add(Me.btnPrjRptAccountCodes)
        Me.pgrReports.ItemLinks.Add(Me.bmnPayItemReports)
        Me.pgrReports.ItemLinks.Add(Me.bmnResourceUtiliation)
        Me.pgrReports.ItemLinks.Add(Me.btnCosCodeSummary)
        Me.pgrReports.ItemLinks.Add(Me.btnRptPrintGrid)
        Me.pgrReports.ItemLinks.Add(Me.btnRptPayItemCost)
        Me.pgrReports.ItemLinks.Add(Me.btnRptPrjMhBudgetPayItems)
        Me.pgrReports.ItemLinks.Add(Me.btnRptResUtilization)
        Me.pgrReports.ItemLinks.Add(Me.btnResourceAnalysis)
        Me.pgrReports.ItemLinks.Add(Me.btnCostModelReport)
        Me.pgrReports.ItemLinks.Add(Me.BarButtonGroup1)
        Me.pgrReports.MergeOrder = 0
        Me.pgrReports.Name = "pgrReports"
        Me.pgrReports.Tag = "11"
        Me.pgrReports.Text = "Reports"
        Me.pgrDocuments.ItemLinks.Add(Me.btnPasteImage)
        Me.pgrDocuments.ItemLinks.Add(Me.btnUploadAndAssignDoc)
        Me.pgrDocuments.ItemLinks.Add(Me.btnAssociatedDocuments)
        Me.pgrDocuments.ItemLinks.Add(Me.btnCameraImage)
        Me.pgrDocuments.MergeOrder = 0
        Me.pgrDocuments.Name = "pgrDocuments"
        Me.pgrDocuments.Text = "Documents"
        Me.pgrDocuments.Visible = False
        Me.rpgQuotes.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrRfq, Me.pgrQuotes, Me.pgrRfqResources})
        Me.rpgQuotes.MergeOrder = 1
        Me.rpgQuotes.Name = "rpgQuotes"
        Me.rpgQuotes.Tag = ""
        Me.rpgQuotes.Text = "Quotes"
        Me.pgrRfq.ItemLinks.Add(Me.btnOpenQuoteRequest)
        Me.pgrRfq.ItemLinks.Add(Me.btnNewResourceQuote)
        Me.pgrRfq.ItemLinks.Add(Me.btnNewPayCostQuote)
        Me.pgrRfq.ItemLinks.Add(Me.btnNewPayCostMatQuote)
        Me.pgrRfq.ItemLinks.Add(Me.btnRfqAddVendors)
        Me.pgrRfq.ItemLinks.Add(Me.btnRfqTdeSel)
        Me.pgrRfq.ItemLinks.Add(Me.btnQuoteSync)
        Me.pgrRfq.ItemLinks.Add(Me.btnRfqQtePreview)
        Me.pgrRfq.ItemLinks.Add(Me.btnRfqQteSend)
        Me.pgrRfq.ItemLinks.Add(Me.btnRfqSendAll)
        Me.pgrRfq.ItemLinks.Add(Me.btnRfqAttachments)
        Me.pgrRfq.ItemLinks.Add(Me.BarButtonItem1)
        Me.pgrRfq.ItemLinks.Add(Me.btnQuotesFolder)
        Me.pgrRfq.Name = "pgrRfq"
        Me.pgrRfq.Text = "RFQ"
        Me.pgrQuotes.ItemLinks.Add(Me.btnQteAward)
        Me.pgrQuotes.ItemLinks.Add(Me.btnUnAwardQuotes)
        Me.pgrQuotes.ItemLinks.Add(Me.btnUploadQuote)
        Me.pgrQuotes.ItemLinks.Add(Me.btnViewQuote)
        Me.pgrQuotes.ItemLinks.Add(Me.btnGroupByPhase)
        Me.pgrQuotes.ItemLinks.Add(Me.btnGroupByTrade)
        Me.pgrQuotes.ItemLinks.Add(Me.btnRfqQteEmailVendor)
        Me.pgrQuotes.ItemLinks.Add(Me.btnLibrayPricing)
        Me.pgrQuotes.ItemLinks.Add(Me.btnAddQuoteItems)
        Me.pgrQuotes.ItemLinks.Add(Me.btnQuoteDelete)
        Me.pgrQuotes.Name = "pgrQuotes"
        Me.pgrQuotes.Text = "Quotes"
        Me.pgrRfqResources.ItemLinks.Add(Me.btnRfqQteResUtilization)
        Me.pgrRfqResources.ItemLinks.Add(Me.btnRfqQteHistory)
        Me.pgrRfqResources.Name = "pgrRfqResources"
        Me.pgrRfqResources.Text = "Resources"
        Me.rpgPhases.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrPhases})
        Me.rpgPhases.MergeOrder = 2
        Me.rpgPhases.Name = "rpgPhases"
        Me.rpgPhases.Tag = ""
        Me.rpgPhases.Text = "Phases"
        Me.pgrPhases.ItemLinks.Add(Me.btnAssignPhases)
        Me.pgrPhases.ItemLinks.Add(Me.btnImportPhases)
        Me.pgrPhases.ItemLinks.Add(Me.btnSetPhase)
        Me.pgrPhases.ItemLinks.Add(Me.btnClearPhase)
        Me.pgrPhases.Name = "pgrPhases"
        Me.pgrPhases.Text = "Phases"
        Me.rpgPrjQuantity.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup6})
        Me.rpgPrjQuantity.MergeOrder = 3
        Me.rpgPrjQuantity.Name = "rpgPrjQuantity"
        Me.rpgPrjQuantity.Text = "Project Qty"
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnUpdatePrjQty)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Prj Qty"
        Me.rpgSoftCosts.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrSoftCosts})
        Me.rpgSoftCosts.MergeOrder = 5
        Me.rpgSoftCosts.Name = "rpgSoftCosts"
        Me.rpgSoftCosts.Text = "Soft Costs"
        Me.pgrSoftCosts.ItemLinks.Add(Me.btnImportSoftCost)
        Me.pgrSoftCosts.ItemLinks.Add(Me.btnCalcProjectAddCalcs)
        Me.pgrSoftCosts.ItemLinks.Add(Me.btnDeleteSoftCost)
        Me.pgrSoftCosts.ItemLinks.Add(Me.btnAssignPayItemsToSoftCost)
        Me.pgrSoftCosts.Name = "pgrSoftCosts"
        Me.pgrSoftCosts.Text = "Soft Costs"
        Me.rpgPrjInfo.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrLayouts})
        Me.rpgPrjInfo.Name = "rpgPrjInfo"
        Me.rpgPrjInfo.Tag = "0"
        Me.rpgPrjInfo.Text = "Appearance"
        Me.pgrLayouts.ItemLinks.Add(Me.mnuLayoutOptions)
        Me.pgrLayouts.ItemLinks.Add(Me.btnExportToExcel)
        Me.pgrLayouts.ItemLinks.Add(Me.btnBestFitcolumns)
        Me.pgrLayouts.Name = "pgrLayouts"
        Me.pgrLayouts.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        Me.pgrLayouts.Text = "Cost Model Layouts                                         "
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.NullText = "Select a Layout"
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        Me.rilCmoResource.AutoHeight = False
        Me.rilCmoResource.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.rilCmoResource.Name = "rilCmoResource"
        Me.rilCmoResource.PopupFormMinSize = New System.Drawing.Size(600, 0)
        Me.rilCmoResource.PopupFormSize = New System.Drawing.Size(600, 0)
        Me.rilCmoResource.PopupView = Me.RepositoryItemGridLookUpEdit1View
        Me.RepositoryItemGridLookUpEdit1View.ColumnPanelRowHeight = 0
        Me.RepositoryItemGridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit1View.FooterPanelHeight = 0
        Me.RepositoryItemGridLookUpEdit1View.GroupRowHeight = 0
        Me.RepositoryItemGridLookUpEdit1View.LevelIndent = 0
        Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        Me.RepositoryItemGridLookUpEdit1View.OptionsEditForm.PopupEditFormWidth = 799
        Me.RepositoryItemGridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.RepositoryItemGridLookUpEdit1View.PreviewIndent = 0
        Me.RepositoryItemGridLookUpEdit1View.RowHeight = 0
        Me.RepositoryItemGridLookUpEdit1View.ViewCaptionHeight = 0
        Me.repNumeric4.AutoHeight = False
        Me.repNumeric4.DisplayFormat.FormatString = "n4"
        Me.repNumeric4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.repNumeric4.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.repNumeric4.MaskSettings.Set("mask", "n4")
        Me.repNumeric4.Name = "repNumeric4"
        Me.luePayItemType.AutoHeight = False
        Me.luePayItemType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.luePayItemType.Name = "luePayItemType"
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = CType(1, Byte)
        Me.RepositoryItemCheckEdit1.ValueUnchecked = CType(0, Byte)
        Me.dgvPayItemTasks.ColumnPanelRowHeight = 0
        Me.dgvPayItemTasks.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoCosMaId_Iss, Me.colCmoPayMaId_Iss, Me.colCmoResMaId_Iss, Me.colCorMaId_Iss, Me.colIssMaCa, Me.colIssMaDaCom, Me.colIssMaDaDue, Me.colIssMaDe, Me.colIssMaDwgId, Me.colIssMaId, Me.colIssMaImage, Me.colIssMaNo, Me.colIssMaRef, Me.colIssMaRes, Me.colIssMaStId, Me.colIssMaTyId, Me.colmtg_agenda_Id_Iss, Me.colmtg_ma_Id_Iss, Me.colPrjMaId_Iss, Me.colPrjPhId_Iss, Me.colAlvariaCrBy_Iss, Me.colAlvariaCrByDa_Iss, Me.colAlvariaMoBy_Iss, Me.colAlvariaMoByDa_Iss, Me.colTdeMaId_Iss, Me.colasset_ma_Id_Iss, Me.colIssMaPriority})
        Me.dgvPayItemTasks.FooterPanelHeight = 0
        Me.dgvPayItemTasks.GridControl = Me.grcPrjCmo
        Me.dgvPayItemTasks.GroupRowHeight = 0
        Me.dgvPayItemTasks.LevelIndent = 0
        Me.dgvPayItemTasks.Name = "dgvPayItemTasks"
        Me.dgvPayItemTasks.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvPayItemTasks.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvPayItemTasks.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvPayItemTasks.OptionsBehavior.KeepFocusedRowOnUpdate = False
        Me.dgvPayItemTasks.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.dgvPayItemTasks.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvPayItemTasks.OptionsEditForm.PopupEditFormWidth = 799
        Me.dgvPayItemTasks.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvPayItemTasks.OptionsSelection.MultiSelect = True
        Me.dgvPayItemTasks.OptionsView.ColumnAutoWidth = False
        Me.dgvPayItemTasks.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvPayItemTasks.OptionsView.RowAutoHeight = True
        Me.dgvPayItemTasks.OptionsView.ShowAutoFilterRow = True
        Me.dgvPayItemTasks.OptionsView.ShowDetailButtons = False
        Me.dgvPayItemTasks.PreviewIndent = 0
        Me.dgvPayItemTasks.RowHeight = 0
        Me.dgvPayItemTasks.ViewCaption = "Tasks"
        Me.dgvPayItemTasks.ViewCaptionHeight = 0
        Me.colCmoCosMaId_Iss.Caption = "Work Task"
        Me.colCmoCosMaId_Iss.FieldName = "CmoCosMaId"
        Me.colCmoCosMaId_Iss.Name = "colCmoCosMaId_Iss"
        Me.colCmoCosMaId_Iss.OptionsColumn.AllowEdit = False
        Me.colCmoPayMaId_Iss.Caption = "Pay Item"
        Me.colCmoPayMaId_Iss.FieldName = "CmoPayMaId"
        Me.colCmoPayMaId_Iss.Name = "colCmoPayMaId_Iss"
        Me.colCmoPayMaId_Iss.OptionsColumn.AllowEdit = False
        Me.colCmoResMaId_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colCmoResMaId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colCmoResMaId_Iss.Caption = "Resource"
        Me.colCmoResMaId_Iss.FieldName = "CmoResMaId"
        Me.colCmoResMaId_Iss.Name = "colCmoResMaId_Iss"
        Me.colCmoResMaId_Iss.OptionsColumn.AllowEdit = False
        Me.colCorMaId_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colCorMaId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colCorMaId_Iss.Caption = "Work Order"
        Me.colCorMaId_Iss.FieldName = "CorMaId"
        Me.colCorMaId_Iss.Name = "colCorMaId_Iss"
        Me.colIssMaCa.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaCa.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaCa.Caption = "Category"
        Me.colIssMaCa.FieldName = "IssMaCa"
        Me.colIssMaCa.Name = "colIssMaCa"
        Me.colIssMaCa.Visible = True
        Me.colIssMaCa.VisibleIndex = 7
        Me.colIssMaCa.Width = 176
        Me.colIssMaDaCom.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaDaCom.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaDaCom.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaDaCom.AppearanceHeader.Options.UseTextOptions = True
        Me.colIssMaDaCom.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaDaCom.Caption = "Completed Date"
        Me.colIssMaDaCom.FieldName = "IssMaDaCom"
        Me.colIssMaDaCom.Name = "colIssMaDaCom"
        Me.colIssMaDaCom.Width = 104
        Me.colIssMaDaDue.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaDaDue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaDaDue.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaDaDue.AppearanceHeader.Options.UseTextOptions = True
        Me.colIssMaDaDue.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaDaDue.Caption = "Due Date"
        Me.colIssMaDaDue.FieldName = "IssMaDaDue"
        Me.colIssMaDaDue.Name = "colIssMaDaDue"
        Me.colIssMaDaDue.Visible = True
        Me.colIssMaDaDue.VisibleIndex = 5
        Me.colIssMaDaDue.Width = 110
        Me.colIssMaDe.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaDe.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaDe.Caption = "Description"
        Me.colIssMaDe.FieldName = "IssMaDe"
        Me.colIssMaDe.Name = "colIssMaDe"
        Me.colIssMaDe.Visible = True
        Me.colIssMaDe.VisibleIndex = 1
        Me.colIssMaDe.Width = 365
        Me.colIssMaDwgId.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaDwgId.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaDwgId.Caption = "Drawing"
        Me.colIssMaDwgId.FieldName = "IssMaDwgId"
        Me.colIssMaDwgId.Name = "colIssMaDwgId"
        Me.colIssMaId.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaId.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaId.Caption = "Issue Id"
        Me.colIssMaId.FieldName = "IssMaId"
        Me.colIssMaId.Name = "colIssMaId"
        Me.colIssMaId.OptionsColumn.AllowEdit = False
        Me.colIssMaId.Visible = True
        Me.colIssMaId.VisibleIndex = 0
        Me.colIssMaImage.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaImage.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaImage.Caption = "Image"
        Me.colIssMaImage.FieldName = "IssMaImage"
        Me.colIssMaImage.Name = "colIssMaImage"
        Me.colIssMaImage.Width = 115
        Me.colIssMaNo.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaNo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaNo.Caption = "Notes"
        Me.colIssMaNo.FieldName = "IssMaNo"
        Me.colIssMaNo.Name = "colIssMaNo"
        Me.colIssMaNo.Visible = True
        Me.colIssMaNo.VisibleIndex = 8
        Me.colIssMaNo.Width = 470
        Me.colIssMaRef.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaRef.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaRef.Caption = "Reference"
        Me.colIssMaRef.FieldName = "IssMaRef"
        Me.colIssMaRef.Name = "colIssMaRef"
        Me.colIssMaRes.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaRes.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaRes.Caption = "Responsible"
        Me.colIssMaRes.FieldName = "IssMaRes"
        Me.colIssMaRes.Name = "colIssMaRes"
        Me.colIssMaRes.Visible = True
        Me.colIssMaRes.VisibleIndex = 4
        Me.colIssMaRes.Width = 180
        Me.colIssMaStId.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaStId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colIssMaStId.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaStId.AppearanceHeader.Options.UseTextOptions = True
        Me.colIssMaStId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaStId.Caption = "Status"
        Me.colIssMaStId.FieldName = "IssMaStId"
        Me.colIssMaStId.Name = "colIssMaStId"
        Me.colIssMaStId.Visible = True
        Me.colIssMaStId.VisibleIndex = 2
        Me.colIssMaStId.Width = 136
        Me.colIssMaTyId.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaTyId.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaTyId.Caption = "Type"
        Me.colIssMaTyId.FieldName = "IssMaTyId"
        Me.colIssMaTyId.Name = "colIssMaTyId"
        Me.colIssMaTyId.Visible = True
        Me.colIssMaTyId.VisibleIndex = 6
        Me.colIssMaTyId.Width = 194
        Me.colmtg_agenda_Id_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colmtg_agenda_Id_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colmtg_agenda_Id_Iss.Caption = "Mtg Agenda"
        Me.colmtg_agenda_Id_Iss.FieldName = "mtg_agenda_Id"
        Me.colmtg_agenda_Id_Iss.Name = "colmtg_agenda_Id_Iss"
        Me.colmtg_agenda_Id_Iss.OptionsColumn.AllowEdit = False
        Me.colmtg_ma_Id_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colmtg_ma_Id_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colmtg_ma_Id_Iss.Caption = "Meeting"
        Me.colmtg_ma_Id_Iss.FieldName = "mtg_ma_Id"
        Me.colmtg_ma_Id_Iss.Name = "colmtg_ma_Id_Iss"
        Me.colmtg_ma_Id_Iss.OptionsColumn.AllowEdit = False
        Me.colPrjMaId_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colPrjMaId_Iss.Caption = "Project"
        Me.colPrjMaId_Iss.FieldName = "PrjMaId"
        Me.colPrjMaId_Iss.Name = "colPrjMaId_Iss"
        Me.colPrjPhId_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjPhId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colPrjPhId_Iss.Caption = "Phase"
        Me.colPrjPhId_Iss.FieldName = "PrjPhId"
        Me.colPrjPhId_Iss.Name = "colPrjPhId_Iss"
        Me.colAlvariaCrBy_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaCrBy_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colAlvariaCrBy_Iss.Caption = "Created By"
        Me.colAlvariaCrBy_Iss.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_Iss.Name = "colAlvariaCrBy_Iss"
        Me.colAlvariaCrBy_Iss.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrBy_Iss.Width = 176
        Me.colAlvariaCrByDa_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaCrByDa_Iss.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaCrByDa_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colAlvariaCrByDa_Iss.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaCrByDa_Iss.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaCrByDa_Iss.Caption = "Created"
        Me.colAlvariaCrByDa_Iss.DisplayFormat.FormatString = "g"
        Me.colAlvariaCrByDa_Iss.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaCrByDa_Iss.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_Iss.Name = "colAlvariaCrByDa_Iss"
        Me.colAlvariaCrByDa_Iss.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrByDa_Iss.Width = 112
        Me.colAlvariaMoBy_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaMoBy_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colAlvariaMoBy_Iss.Caption = "Modified By"
        Me.colAlvariaMoBy_Iss.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Iss.Name = "colAlvariaMoBy_Iss"
        Me.colAlvariaMoBy_Iss.OptionsColumn.AllowEdit = False
        Me.colAlvariaMoByDa_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaMoByDa_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colAlvariaMoByDa_Iss.Caption = "Modified"
        Me.colAlvariaMoByDa_Iss.DisplayFormat.FormatString = "g"
        Me.colAlvariaMoByDa_Iss.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaMoByDa_Iss.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_Iss.Name = "colAlvariaMoByDa_Iss"
        Me.colAlvariaMoByDa_Iss.OptionsColumn.AllowEdit = False
        Me.colTdeMaId_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colTdeMaId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colTdeMaId_Iss.Caption = "Trade"
        Me.colTdeMaId_Iss.FieldName = "TdeMaId"
        Me.colTdeMaId_Iss.Name = "colTdeMaId_Iss"
        Me.colasset_ma_Id_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colasset_ma_Id_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colasset_ma_Id_Iss.Caption = "Asset"
        Me.colasset_ma_Id_Iss.FieldName = "asset_ma_id"
        Me.colasset_ma_Id_Iss.Name = "colasset_ma_Id_Iss"
        Me.colasset_ma_Id_Iss.Width = 391
        Me.colIssMaPriority.Caption = "Priority"
        Me.colIssMaPriority.FieldName = "IssMaPriority"
        Me.colIssMaPriority.Name = "colIssMaPriority"
        Me.colIssMaPriority.Visible = True
        Me.colIssMaPriority.VisibleIndex = 3
        Me.colIssMaPriority.Width = 125
        Me.dgvCmoResMa.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.dgvCmoResMa.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvCmoResMa.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dgvCmoResMa.Appearance.Row.Options.UseFont = True
        Me.dgvCmoResMa.ColumnPanelRowHeight = 0
        Me.dgvCmoResMa.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRfqMaCnId_CmoRes, Me.colCmoResMaId, Me.colCmoResLiId, Me.colCmoCosMaId_Res, Me.colCmoResMaCosLib, Me.colPrjMaId_Res, Me.colCorMaId_Res, Me.colCmoPayId_Res, Me.colCmoPaySt_Res, Me.colCmoPayFactor, Me.colCmoResRate, Me.colCmoResManHr, Me.colCmoResQty, Me.colCmoResUm, Me.colCmoResQtyBilled, Me.colCmoResTotal, Me.colRfqMaId_Res, Me.colQteAward_Resource, Me.colCmoResMaCl, Me.colAlvariaCrBy_Res, Me.colAlvariaCrByDa_Res, Me.colAlvariaMoBy_Res, Me.colAlvariaMoByDa_Res, Me.colCmoResMaTy, Me.colCmoResMaNotes, Me.colCmoResLiEqpOwnCost, Me.colCmoResLiEqpFuelType, Me.colCmoResLiEqpFuelCons, Me.colCmoResLiEqpRepCost, Me.colCmoResLiEqpMaintCost, Me.colCmoResLiEqpWearCost, Me.colCmoCosAccId_Res, Me.colCmoResSequence, Me.colCmoResLiEqpFuelConsTotal, Me.colProductionBased, Me.colCmoResLiEqpFuelCost, Me.colCostAccount_Res, Me.colFuelRate})
        Me.dgvCmoResMa.CustomizationFormBounds = New System.Drawing.Rectangle(1165, -3, 259, 364)
        Me.dgvCmoResMa.DetailHeight = 1500
        Me.dgvCmoResMa.FooterPanelHeight = 0
        Me.dgvCmoResMa.GridControl = Me.grcPrjCmo
        Me.dgvCmoResMa.GroupRowHeight = 0
        Me.dgvCmoResMa.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoResTotal", Nothing, "(Total: {0:c})")})
        Me.dgvCmoResMa.LevelIndent = 0
        Me.dgvCmoResMa.Name = "dgvCmoResMa"
        Me.dgvCmoResMa.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvCmoResMa.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.dgvCmoResMa.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvCmoResMa.OptionsEditForm.PopupEditFormWidth = 117
        Me.dgvCmoResMa.OptionsLayout.StoreAllOptions = True
        Me.dgvCmoResMa.OptionsLayout.StoreAppearance = True
        Me.dgvCmoResMa.OptionsLayout.StoreFormatRules = True
        Me.dgvCmoResMa.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvCmoResMa.OptionsSelection.MultiSelect = True
        Me.dgvCmoResMa.OptionsView.ColumnAutoWidth = False
        Me.dgvCmoResMa.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvCmoResMa.OptionsView.RowAutoHeight = True
        Me.dgvCmoResMa.OptionsView.ShowDetailButtons = False
        Me.dgvCmoResMa.OptionsView.ShowGroupPanel = False
        Me.dgvCmoResMa.PreviewIndent = 0
        Me.dgvCmoResMa.RowHeight = 0
        Me.dgvCmoResMa.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.None
        Me.dgvCmoResMa.ViewCaption = "Resources"
        Me.dgvCmoResMa.ViewCaptionHeight = 0
        Me.colRfqMaCnId_CmoRes.AppearanceHeader.Options.UseTextOptions = True
    End Sub

End Class
