Partial Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrjCmo))
        Me.btnRfqTdeSel.ImageOptions.SvgImage = CType(resources.GetObject("btnRfqTdeSel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRfqTdeSel.Name = "btnRfqTdeSel"
        '
        'btnRfqAttachments
        '
        Me.btnRfqAttachments.Caption = "Add Attachment"
        Me.btnRfqAttachments.Id = 22
        Me.btnRfqAttachments.ImageOptions.SvgImage = CType(resources.GetObject("btnRfqAttachments.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRfqAttachments.Name = "btnRfqAttachments"
        '
        'btnRfqSendAll
        '
        Me.btnRfqSendAll.Caption = "Send All RFQ's"
        Me.btnRfqSendAll.Id = 23
        Me.btnRfqSendAll.ImageOptions.SvgImage = CType(resources.GetObject("btnRfqSendAll.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRfqSendAll.Name = "btnRfqSendAll"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Quote Analysis"
        Me.BarButtonItem1.Id = 24
        Me.BarButtonItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btnRfqQteSend
        '
        Me.btnRfqQteSend.Caption = "Send RFQ"
        Me.btnRfqQteSend.Id = 25
        Me.btnRfqQteSend.ImageOptions.SvgImage = CType(resources.GetObject("btnRfqQteSend.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRfqQteSend.Name = "btnRfqQteSend"
        '
        'btnRfqQtePreview
        '
        Me.btnRfqQtePreview.Caption = "Preview"
        Me.btnRfqQtePreview.Id = 26
        Me.btnRfqQtePreview.ImageOptions.SvgImage = CType(resources.GetObject("btnRfqQtePreview.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRfqQtePreview.Name = "btnRfqQtePreview"
        '
        'btnRfqQteEmailVendor
        '
        Me.btnRfqQteEmailVendor.Caption = "Email Vendor"
        Me.btnRfqQteEmailVendor.Id = 27
        Me.btnRfqQteEmailVendor.ImageOptions.SvgImage = CType(resources.GetObject("btnRfqQteEmailVendor.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRfqQteEmailVendor.Name = "btnRfqQteEmailVendor"
        '
        'btnRfqQteResUtilization
        '
        Me.btnRfqQteResUtilization.Caption = "Utilization"
        Me.btnRfqQteResUtilization.Id = 28
        Me.btnRfqQteResUtilization.ImageOptions.SvgImage = CType(resources.GetObject("btnRfqQteResUtilization.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRfqQteResUtilization.Name = "btnRfqQteResUtilization"
        '
        'btnRfqQteHistory
        '
        Me.btnRfqQteHistory.Caption = "Quote History"
        Me.btnRfqQteHistory.Id = 29
        Me.btnRfqQteHistory.ImageOptions.SvgImage = CType(resources.GetObject("btnRfqQteHistory.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRfqQteHistory.Name = "btnRfqQteHistory"
        Me.btnRfqQteHistory.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "New Prj Email"
        Me.BarButtonItem4.Id = 2
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'btnPrjBillingApprove
        '
        Me.btnPrjBillingApprove.Caption = "Approve"
        Me.btnPrjBillingApprove.Id = 14
        Me.btnPrjBillingApprove.ImageOptions.Image = CType(resources.GetObject("btnPrjBillingApprove.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrjBillingApprove.ImageOptions.LargeImage = CType(resources.GetObject("btnPrjBillingApprove.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPrjBillingApprove.Name = "btnPrjBillingApprove"
        '
        'btnJbaShowBidResults
        '
        Me.btnJbaShowBidResults.Caption = "Show Bid Results"
        Me.btnJbaShowBidResults.Id = 32
        Me.btnJbaShowBidResults.ImageOptions.Image = CType(resources.GetObject("btnJbaShowBidResults.ImageOptions.Image"), System.Drawing.Image)
        Me.btnJbaShowBidResults.ImageOptions.LargeImage = CType(resources.GetObject("btnJbaShowBidResults.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnJbaShowBidResults.Name = "btnJbaShowBidResults"
        '
        'btnJBAPlugAvg
        '
        Me.btnJBAPlugAvg.Caption = "Plug Avg Price"
        Me.btnJBAPlugAvg.Id = 33
        Me.btnJBAPlugAvg.ImageOptions.Image = CType(resources.GetObject("btnJBAPlugAvg.ImageOptions.Image"), System.Drawing.Image)
        Me.btnJBAPlugAvg.ImageOptions.LargeImage = CType(resources.GetObject("btnJBAPlugAvg.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnJBAPlugAvg.Name = "btnJBAPlugAvg"
        '
        'btnImportPhases
        '
        Me.btnImportPhases.Caption = "Import Phases"
        Me.btnImportPhases.Id = 39
        Me.btnImportPhases.ImageOptions.SvgImage = CType(resources.GetObject("btnImportPhases.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImportPhases.Name = "btnImportPhases"
        '
        'btnPrjInfoLayoutGlobal
        '
        Me.btnPrjInfoLayoutGlobal.Caption = "Make Global"
        Me.btnPrjInfoLayoutGlobal.Id = 44
        Me.btnPrjInfoLayoutGlobal.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjInfoLayoutGlobal.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPrjInfoLayoutGlobal.Name = "btnPrjInfoLayoutGlobal"
        Me.btnPrjInfoLayoutGlobal.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btPrjInfoLayoutReset
        '
        Me.btPrjInfoLayoutReset.Caption = "Reset"
        Me.btPrjInfoLayoutReset.Id = 45
        Me.btPrjInfoLayoutReset.ImageOptions.SvgImage = CType(resources.GetObject("btPrjInfoLayoutReset.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btPrjInfoLayoutReset.Name = "btPrjInfoLayoutReset"
        '
        'btnRptPrjMhBudgetPayItems
        '
        Me.btnRptPrjMhBudgetPayItems.Caption = "MH's by Pay Items"
        Me.btnRptPrjMhBudgetPayItems.Id = 52
        Me.btnRptPrjMhBudgetPayItems.ImageOptions.SvgImage = CType(resources.GetObject("btnRptPrjMhBudgetPayItems.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRptPrjMhBudgetPayItems.Name = "btnRptPrjMhBudgetPayItems"
        Me.btnRptPrjMhBudgetPayItems.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnRptResourceUtilization
        '
        Me.btnRptResourceUtilization.Caption = "Resource Utilization"
        Me.btnRptResourceUtilization.Id = 53
        Me.btnRptResourceUtilization.ImageOptions.Image = CType(resources.GetObject("btnRptResourceUtilization.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRptResourceUtilization.ImageOptions.LargeImage = CType(resources.GetObject("btnRptResourceUtilization.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRptResourceUtilization.Name = "btnRptResourceUtilization"
        Me.btnRptResourceUtilization.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonGroup1
        '
        Me.BarButtonGroup1.Caption = "BarButtonGroup1"
        Me.BarButtonGroup1.Id = 54
        Me.BarButtonGroup1.Name = "BarButtonGroup1"
        '
        'btnResUtilizationCostItems
        '
        Me.btnResUtilizationCostItems.Caption = "Resource Utilization with Work Tasks"
        Me.btnResUtilizationCostItems.Id = 55
        Me.btnResUtilizationCostItems.ImageOptions.Image = CType(resources.GetObject("btnResUtilizationCostItems.ImageOptions.Image"), System.Drawing.Image)
        Me.btnResUtilizationCostItems.ImageOptions.LargeImage = CType(resources.GetObject("btnResUtilizationCostItems.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnResUtilizationCostItems.Name = "btnResUtilizationCostItems"
        '
        'bmnResourceUtiliation
        '
        Me.bmnResourceUtiliation.Caption = "Resource Utilization Reports"
        Me.bmnResourceUtiliation.Id = 56
        Me.bmnResourceUtiliation.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnRptResourceUtilization), New DevExpress.XtraBars.LinkPersistInfo(Me.btnResUtilizationCostItems), New DevExpress.XtraBars.LinkPersistInfo(Me.btnResUtilizationTrades)})
        Me.bmnResourceUtiliation.Name = "bmnResourceUtiliation"
        '
        'btnResUtilizationTrades
        '
        Me.btnResUtilizationTrades.Caption = "Resource Utilization with Trades"
        Me.btnResUtilizationTrades.Id = 57
        Me.btnResUtilizationTrades.ImageOptions.Image = CType(resources.GetObject("btnResUtilizationTrades.ImageOptions.Image"), System.Drawing.Image)
        Me.btnResUtilizationTrades.ImageOptions.LargeImage = CType(resources.GetObject("btnResUtilizationTrades.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnResUtilizationTrades.Name = "btnResUtilizationTrades"
        '
        'btnPayItemResources
        '
        Me.btnPayItemResources.Caption = "Pay Item Resources"
        Me.btnPayItemResources.Id = 58
        Me.btnPayItemResources.ImageOptions.Image = CType(resources.GetObject("btnPayItemResources.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPayItemResources.ImageOptions.LargeImage = CType(resources.GetObject("btnPayItemResources.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPayItemResources.Name = "btnPayItemResources"
        Me.btnPayItemResources.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'bmnPayItemReports
        '
        Me.bmnPayItemReports.Caption = "Pay Item Reports"
        Me.bmnPayItemReports.Id = 59
        Me.bmnPayItemReports.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPayItemResources), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPayItemResHours)})
        Me.bmnPayItemReports.Name = "bmnPayItemReports"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Pay Items by Cost Type"
        Me.BarButtonItem6.Id = 60
        Me.BarButtonItem6.ImageOptions.Image = CType(resources.GetObject("BarButtonItem6.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem6.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        Me.BarButtonItem6.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnPayItemResHours
        '
        Me.btnPayItemResHours.Caption = "Pay Item Resource Hours"
        Me.btnPayItemResHours.Id = 85
        Me.btnPayItemResHours.ImageOptions.SvgImage = CType(resources.GetObject("btnPayItemResHours.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPayItemResHours.Name = "btnPayItemResHours"
        '
        'btnResourceAudit
        '
        Me.btnResourceAudit.Caption = "Resource Audit"
        Me.btnResourceAudit.Id = 61
        Me.btnResourceAudit.ImageOptions.SvgImage = CType(resources.GetObject("btnResourceAudit.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnResourceAudit.Name = "btnResourceAudit"
        '
        'btnCollapseAll
        '
        Me.btnCollapseAll.Caption = "Collapse All"
        Me.btnCollapseAll.Id = 62
        Me.btnCollapseAll.ImageOptions.SvgImage = CType(resources.GetObject("btnCollapseAll.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCollapseAll.Name = "btnCollapseAll"
        Me.btnCollapseAll.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnPayItemDashboard
        '
        Me.btnPayItemDashboard.Caption = "Pay Item Analysis"
        Me.btnPayItemDashboard.Id = 64
        Me.btnPayItemDashboard.ImageOptions.Image = CType(resources.GetObject("btnPayItemDashboard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPayItemDashboard.ImageOptions.LargeImage = CType(resources.GetObject("btnPayItemDashboard.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPayItemDashboard.Name = "btnPayItemDashboard"
        Me.btnPayItemDashboard.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnEmail
        '
        Me.btnEmail.Caption = "Email"
        Me.btnEmail.Id = 68
        Me.btnEmail.ImageOptions.SvgImage = CType(resources.GetObject("btnEmail.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'btnFolders
        '
        Me.btnFolders.Caption = "Project Folder"
        Me.btnFolders.Id = 69
        Me.btnFolders.ImageOptions.SvgImage = CType(resources.GetObject("btnFolders.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnFolders.Name = "btnFolders"
        Me.btnFolders.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'btnWorkOrders
        '
        Me.btnWorkOrders.Caption = "Work Orders"
        Me.btnWorkOrders.Id = 70
        Me.btnWorkOrders.ImageOptions.SvgImage = CType(resources.GetObject("btnWorkOrders.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnWorkOrders.Name = "btnWorkOrders"
        Me.btnWorkOrders.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'btnQuoteDelete
        '
        Me.btnQuoteDelete.Caption = "Delete"
        Me.btnQuoteDelete.Id = 71
        Me.btnQuoteDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnQuoteDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnQuoteDelete.Name = "btnQuoteDelete"
        '
        'btnLibrayPricing
        '
        Me.btnLibrayPricing.Caption = "Update Library"
        Me.btnLibrayPricing.Id = 73
        Me.btnLibrayPricing.ImageOptions.SvgImage = CType(resources.GetObject("btnLibrayPricing.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnLibrayPricing.Name = "btnLibrayPricing"
        '
        'btnAccountCodes
        '
        Me.btnAccountCodes.Caption = "Cost Codes"
        Me.btnAccountCodes.Id = 76
        Me.btnAccountCodes.ImageOptions.SvgImage = CType(resources.GetObject("btnAccountCodes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAccountCodes.Name = "btnAccountCodes"
        '
        'btnOpenProposals
        '
        Me.btnOpenProposals.Caption = "Proposals"
        Me.btnOpenProposals.Id = 77
        Me.btnOpenProposals.ImageOptions.SvgImage = CType(resources.GetObject("btnOpenProposals.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOpenProposals.Name = "btnOpenProposals"
        Me.btnOpenProposals.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnNewResourceQuote
        '
        Me.btnNewResourceQuote.Caption = "New Resource RFQ"
        Me.btnNewResourceQuote.Id = 78
        Me.btnNewResourceQuote.ImageOptions.SvgImage = CType(resources.GetObject("btnNewResourceQuote.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnNewResourceQuote.Name = "btnNewResourceQuote"
        Me.btnNewResourceQuote.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.btnNewResourceQuote.Tag = "3"
        '
        'btnNewPayCostQuote
        '
        Me.btnNewPayCostQuote.Caption = "New Task Subcontract RFQ"
        Me.btnNewPayCostQuote.Id = 79
        Me.btnNewPayCostQuote.ImageOptions.SvgImage = CType(resources.GetObject("btnNewPayCostQuote.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnNewPayCostQuote.Name = "btnNewPayCostQuote"
        Me.btnNewPayCostQuote.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.btnNewPayCostQuote.Tag = "2"
        '
        'btnNewPayCostMatQuote
        '
        Me.btnNewPayCostMatQuote.Caption = "New Task Material RFQ"
        Me.btnNewPayCostMatQuote.Id = 80
        Me.btnNewPayCostMatQuote.ImageOptions.SvgImage = CType(resources.GetObject("btnNewPayCostMatQuote.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnNewPayCostMatQuote.Name = "btnNewPayCostMatQuote"
        Me.btnNewPayCostMatQuote.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.btnNewPayCostMatQuote.Tag = "1"
        '
        'btnAddQuoteItems
        '
        Me.btnAddQuoteItems.Caption = "Add Quote Items"
        Me.btnAddQuoteItems.Id = 81
        Me.btnAddQuoteItems.ImageOptions.SvgImage = CType(resources.GetObject("btnAddQuoteItems.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddQuoteItems.Name = "btnAddQuoteItems"
        Me.btnAddQuoteItems.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnUploadQuote
        '
        Me.btnUploadQuote.Caption = "Upload Quote"
        Me.btnUploadQuote.Id = 82
        Me.btnUploadQuote.ImageOptions.SvgImage = CType(resources.GetObject("btnUploadQuote.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUploadQuote.Name = "btnUploadQuote"
        '
        'btnViewQuote
        '
        Me.btnViewQuote.Caption = "View Quote"
        Me.btnViewQuote.Id = 83
        Me.btnViewQuote.ImageOptions.SvgImage = CType(resources.GetObject("btnViewQuote.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnViewQuote.Name = "btnViewQuote"
        '
        'btnUpdateCostItemQty
        '
        Me.btnUpdateCostItemQty.Caption = "Change Qty-Unit Price"
        Me.btnUpdateCostItemQty.Id = 84
        Me.btnUpdateCostItemQty.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateCostItemQty.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateCostItemQty.Name = "btnUpdateCostItemQty"
        Me.btnUpdateCostItemQty.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnResourceAnalysis
        '
        Me.btnResourceAnalysis.Caption = "Resource Analysis"
        Me.btnResourceAnalysis.Id = 87
        Me.btnResourceAnalysis.ImageOptions.SvgImage = CType(resources.GetObject("btnResourceAnalysis.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnResourceAnalysis.Name = "btnResourceAnalysis"
        Me.btnResourceAnalysis.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnAssignTrades
        '
        Me.btnAssignTrades.Caption = "Assign Trade"
        Me.btnAssignTrades.Id = 88
        Me.btnAssignTrades.ImageOptions.SvgImage = CType(resources.GetObject("btnAssignTrades.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAssignTrades.Name = "btnAssignTrades"
        '
        'BarDockingMenuItem1
        '
        Me.BarDockingMenuItem1.Caption = "BarDockingMenuItem1"
        Me.BarDockingMenuItem1.Id = 89
        Me.BarDockingMenuItem1.Name = "BarDockingMenuItem1"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Assign"
        Me.BarSubItem1.Id = 90
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'btnGroupByPhase
        '
        Me.btnGroupByPhase.Caption = "Group By Phase"
        Me.btnGroupByPhase.Id = 91
        Me.btnGroupByPhase.ImageOptions.SvgImage = CType(resources.GetObject("btnGroupByPhase.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnGroupByPhase.Name = "btnGroupByPhase"
        '
        'btnGroupByTrade
        '
        Me.btnGroupByTrade.Caption = "Group By Trade"
        Me.btnGroupByTrade.Id = 93
        Me.btnGroupByTrade.ImageOptions.SvgImage = CType(resources.GetObject("btnGroupByTrade.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnGroupByTrade.Name = "btnGroupByTrade"
        '
        'btnSyncTakeoffQty
        '
        Me.btnSyncTakeoffQty.Caption = "Sync Takeoff Qty"
        Me.btnSyncTakeoffQty.Id = 94
        Me.btnSyncTakeoffQty.ImageOptions.SvgImage = CType(resources.GetObject("btnSyncTakeoffQty.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSyncTakeoffQty.Name = "btnSyncTakeoffQty"
        Me.btnSyncTakeoffQty.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnCopyFromLibrary
        '
        Me.btnCopyFromLibrary.Caption = "Copy From Library"
        Me.btnCopyFromLibrary.Id = 95
        Me.btnCopyFromLibrary.ImageOptions.SvgImage = CType(resources.GetObject("btnCopyFromLibrary.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCopyFromLibrary.Name = "btnCopyFromLibrary"
        Me.btnCopyFromLibrary.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.btnCopyFromLibrary.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnSyncPrjLibrary
        '
        Me.btnSyncPrjLibrary.Caption = "Sync Prj w/Library"
        Me.btnSyncPrjLibrary.Id = 96
        Me.btnSyncPrjLibrary.ImageOptions.SvgImage = CType(resources.GetObject("btnSyncPrjLibrary.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSyncPrjLibrary.Name = "btnSyncPrjLibrary"
        '
        'btnFindReplace
        '
        Me.btnFindReplace.Caption = "Find/Replace"
        Me.btnFindReplace.Id = 98
        Me.btnFindReplace.ImageOptions.SvgImage = CType(resources.GetObject("btnFindReplace.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnFindReplace.Name = "btnFindReplace"
        Me.btnFindReplace.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.Id = 100
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Name = "btnRefresh"
        '
        'btnUnAwardQuotes
        '
        Me.btnUnAwardQuotes.Caption = "Un-Award Quotes"
        Me.btnUnAwardQuotes.Id = 101
        Me.btnUnAwardQuotes.ImageOptions.SvgImage = CType(resources.GetObject("btnUnAwardQuotes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUnAwardQuotes.Name = "btnUnAwardQuotes"
        '
        'BarButtonGroup2
        '
        Me.BarButtonGroup2.Caption = "BarButtonGroup2"
        Me.BarButtonGroup2.Id = 103
        Me.BarButtonGroup2.Name = "BarButtonGroup2"
        '
        'bgpLayoutOptions
        '
        Me.bgpLayoutOptions.Caption = "Layout Options"
        Me.bgpLayoutOptions.Id = 104
        Me.bgpLayoutOptions.Name = "bgpLayoutOptions"
        '
        'mnuLayoutOptions
        '
        Me.mnuLayoutOptions.Caption = "Cost Model Layout Options"
        Me.mnuLayoutOptions.Id = 106
        Me.mnuLayoutOptions.ImageOptions.SvgImage = CType(resources.GetObject("mnuLayoutOptions.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.mnuLayoutOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnDetailZoom, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDetailExpand), New DevExpress.XtraBars.LinkPersistInfo(Me.btnLayoutReset)})
        Me.mnuLayoutOptions.Name = "mnuLayoutOptions"
        Me.mnuLayoutOptions.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnDetailZoom
        '
        Me.btnDetailZoom.Caption = "Detail Zoom"
        Me.btnDetailZoom.Id = 138
        Me.btnDetailZoom.Name = "btnDetailZoom"
        '
        'btnDetailExpand
        '
        Me.btnDetailExpand.Caption = "Detail Expand"
        Me.btnDetailExpand.Id = 139
        Me.btnDetailExpand.Name = "btnDetailExpand"
        '
        'btnUploadAndAssignDoc
        '
        Me.btnUploadAndAssignDoc.Caption = "Upload Document"
        Me.btnUploadAndAssignDoc.Id = 111
        Me.btnUploadAndAssignDoc.ImageOptions.SvgImage = CType(resources.GetObject("btnUploadAndAssignDoc.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUploadAndAssignDoc.Name = "btnUploadAndAssignDoc"
        Me.btnUploadAndAssignDoc.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnAssociatedDocuments
        '
        Me.btnAssociatedDocuments.Caption = "Documents"
        Me.btnAssociatedDocuments.Id = 112
        Me.btnAssociatedDocuments.ImageOptions.SvgImage = CType(resources.GetObject("btnAssociatedDocuments.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAssociatedDocuments.Name = "btnAssociatedDocuments"
        Me.btnAssociatedDocuments.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnCameraImage
        '
        Me.btnCameraImage.Caption = "Upload Camera Image"
        Me.btnCameraImage.Id = 113
        Me.btnCameraImage.ImageOptions.SvgImage = CType(resources.GetObject("btnCameraImage.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCameraImage.Name = "btnCameraImage"
        Me.btnCameraImage.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnQuotesFolder
        '
        Me.btnQuotesFolder.Caption = "Quote Folder"
        Me.btnQuotesFolder.Id = 114
        Me.btnQuotesFolder.ImageOptions.SvgImage = CType(resources.GetObject("btnQuotesFolder.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnQuotesFolder.Name = "btnQuotesFolder"
        '
        'bsiCostAccounts
        '
        Me.bsiCostAccounts.Caption = "Cost Accounts"
        Me.bsiCostAccounts.Id = 117
        Me.bsiCostAccounts.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnHideAssignedCostAccounts)})
        Me.bsiCostAccounts.Name = "bsiCostAccounts"
        Me.bsiCostAccounts.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnHideAssignedCostAccounts
        '
        Me.btnHideAssignedCostAccounts.Caption = "Hide Assigned Cost Accounts"
        Me.btnHideAssignedCostAccounts.Id = 118
        Me.btnHideAssignedCostAccounts.ImageOptions.SvgImage = CType(resources.GetObject("btnHideAssignedCostAccounts.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnHideAssignedCostAccounts.Name = "btnHideAssignedCostAccounts"
        '
        'btnMorePayItemTools
        '
        Me.btnMorePayItemTools.Caption = "Pay Item Tools"
        Me.btnMorePayItemTools.Id = 119
        Me.btnMorePayItemTools.ImageOptions.SvgImage = CType(resources.GetObject("btnMorePayItemTools.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnMorePayItemTools.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.bsiPayItemPricing), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPaySyncLibrary), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPayAddOHItem), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPayLock), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPayItemRenumber), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCollapseAll), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPayItemTasks), New DevExpress.XtraBars.LinkPersistInfo(Me.btnChangeQtyRatio), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCopyFromHistory), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPayItemHistory), New DevExpress.XtraBars.LinkPersistInfo(Me.btnShowRoute), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCalcRoute)})
        Me.btnMorePayItemTools.Name = "btnMorePayItemTools"
        Me.btnMorePayItemTools.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'bsiPayItemPricing
        '
        Me.bsiPayItemPricing.Caption = "Pricing"
        Me.bsiPayItemPricing.Id = 142
        Me.bsiPayItemPricing.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnAutoPricing), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPayItemBalance), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCalcProjectAddCalcs)})
        Me.bsiPayItemPricing.Name = "bsiPayItemPricing"
        '
        'btnCalcProjectAddCalcs
        '
        Me.btnCalcProjectAddCalcs.Caption = "Calc Soft Costs"
        Me.btnCalcProjectAddCalcs.Id = 122
        Me.btnCalcProjectAddCalcs.ImageOptions.SvgImage = CType(resources.GetObject("btnCalcProjectAddCalcs.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCalcProjectAddCalcs.Name = "btnCalcProjectAddCalcs"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "Assign"
        Me.BarSubItem3.Id = 204
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPayAccountCodes), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAssignSoftCost), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAssignPhases), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAssignTrades)})
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'btnAssignSoftCost
        '
        Me.btnAssignSoftCost.Caption = "Assign Soft Cost"
        Me.btnAssignSoftCost.Id = 123
        Me.btnAssignSoftCost.ImageOptions.SvgImage = CType(resources.GetObject("btnAssignSoftCost.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAssignSoftCost.Name = "btnAssignSoftCost"
        Me.btnAssignSoftCost.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnPayItemTasks
        '
        Me.btnPayItemTasks.Caption = "Pay Item Tasks"
        Me.btnPayItemTasks.Id = 158
        Me.btnPayItemTasks.ImageOptions.SvgImage = CType(resources.GetObject("btnPayItemTasks.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPayItemTasks.Name = "btnPayItemTasks"
        Me.btnPayItemTasks.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnChangeQtyRatio
        '
        Me.btnChangeQtyRatio.Caption = "Change Qty Ratio"
        Me.btnChangeQtyRatio.Id = 159
        Me.btnChangeQtyRatio.ImageOptions.SvgImage = CType(resources.GetObject("btnChangeQtyRatio.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnChangeQtyRatio.Name = "btnChangeQtyRatio"
        '
        'btnPayItemHistory
        '
        Me.btnPayItemHistory.Caption = "Pay Item History"
        Me.btnPayItemHistory.Id = 207
        Me.btnPayItemHistory.ImageOptions.SvgImage = CType(resources.GetObject("btnPayItemHistory.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPayItemHistory.Name = "btnPayItemHistory"
        '
        'btnShowRoute
        '
        Me.btnShowRoute.Caption = "Show Route"
        Me.btnShowRoute.Id = 217
        Me.btnShowRoute.ImageOptions.SvgImage = CType(resources.GetObject("btnShowRoute.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnShowRoute.Name = "btnShowRoute"
        '
        'btnCalcRoute
        '
        Me.btnCalcRoute.Caption = "Calc Route"
        Me.btnCalcRoute.Id = 219
        Me.btnCalcRoute.ImageOptions.SvgImage = CType(resources.GetObject("btnCalcRoute.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCalcRoute.Name = "btnCalcRoute"
        '
        'beiCostSource
        '
        Me.beiCostSource.Caption = "Cost Source"
        Me.beiCostSource.Edit = Me.RepositoryItemGridLookUpEdit1
        Me.beiCostSource.EditWidth = 85
        Me.beiCostSource.Id = 125
        Me.beiCostSource.Name = "beiCostSource"
        '
        'RepositoryItemGridLookUpEdit1
        '
        Me.RepositoryItemGridLookUpEdit1.Name = "RepositoryItemGridLookUpEdit1"
        '
        'btnSetPhase
        '
        Me.btnSetPhase.Caption = "Set Phase"
        Me.btnSetPhase.Id = 128
        Me.btnSetPhase.ImageOptions.SvgImage = CType(resources.GetObject("btnSetPhase.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSetPhase.Name = "btnSetPhase"
        '
        'btnClearPhase
        '
        Me.btnClearPhase.Caption = "Clear Phase"
        Me.btnClearPhase.Id = 129
        Me.btnClearPhase.ImageOptions.SvgImage = CType(resources.GetObject("btnClearPhase.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnClearPhase.Name = "btnClearPhase"
        '
        'mnuExcelImport
        '
        Me.mnuExcelImport.Caption = "Excel Import"
        Me.mnuExcelImport.Id = 130
        Me.mnuExcelImport.ImageOptions.SvgImage = CType(resources.GetObject("mnuExcelImport.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.mnuExcelImport.Name = "mnuExcelImport"
        '
        'bsiAssign
        '
        Me.bsiAssign.Caption = "Assign"
        Me.bsiAssign.Id = 132
        Me.bsiAssign.Name = "bsiAssign"
        '
        'btnDeleteSoftCost
        '
        Me.btnDeleteSoftCost.Caption = "Delete"
        Me.btnDeleteSoftCost.Id = 135
        Me.btnDeleteSoftCost.ImageOptions.SvgImage = CType(resources.GetObject("btnDeleteSoftCost.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDeleteSoftCost.Name = "btnDeleteSoftCost"
        '
        'bsiCostItemTools
        '
        Me.bsiCostItemTools.Caption = "Task Tools"
        Me.bsiCostItemTools.Id = 140
        Me.bsiCostItemTools.ImageOptions.SvgImage = CType(resources.GetObject("bsiCostItemTools.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.bsiCostItemTools.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUpdateCostItemQty), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTakeoffInPs), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSyncTakeoffQty), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCopyFromLibrary), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCosMove), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSyncCostItem), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUpdateCostDBWorkTasks)})
        Me.bsiCostItemTools.Name = "bsiCostItemTools"
        Me.bsiCostItemTools.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = "Assign"
        Me.BarSubItem4.Id = 205
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPayAccountCodes), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAssignCostCodes), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAssignTrades)})
        Me.BarSubItem4.Name = "BarSubItem4"
        '
        'btnTakeoffInPs
        '
        Me.btnTakeoffInPs.Caption = "Takeoff in Planswift"
        Me.btnTakeoffInPs.Id = 165
        Me.btnTakeoffInPs.ImageOptions.SvgImage = CType(resources.GetObject("btnTakeoffInPs.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnTakeoffInPs.Name = "btnTakeoffInPs"
        '
        'btnSyncCostItem
        '
        Me.btnSyncCostItem.Caption = "Copy WBS from Library"
        Me.btnSyncCostItem.Id = 163
        Me.btnSyncCostItem.ImageOptions.SvgImage = CType(resources.GetObject("btnSyncCostItem.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSyncCostItem.Name = "btnSyncCostItem"
        Me.btnSyncCostItem.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.btnSyncCostItem.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnUpdateCostDBWorkTasks
        '
        Me.btnUpdateCostDBWorkTasks.Caption = "Update Cost DB Work Tasks"
        Me.btnUpdateCostDBWorkTasks.Id = 209
        Me.btnUpdateCostDBWorkTasks.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateCostDBWorkTasks.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateCostDBWorkTasks.Name = "btnUpdateCostDBWorkTasks"
        '
        'btnPayItemImportTools
        '
        Me.btnPayItemImportTools.Caption = "Import Tools"
        Me.btnPayItemImportTools.Id = 141
        Me.btnPayItemImportTools.ImageOptions.SvgImage = CType(resources.GetObject("btnPayItemImportTools.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPayItemImportTools.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPayImportPS), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSyncPlanswiftQtys), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCreateTakeoffTemplate), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportTakeoffTemplate), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCreatePayItemFromTrade), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExcelTakeoffTemplate), New DevExpress.XtraBars.LinkPersistInfo(Me.btnLibTakeoffImport), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCreateLibTakeoffTemplate), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportLibTemplate)})
        Me.btnPayItemImportTools.Name = "btnPayItemImportTools"
        Me.btnPayItemImportTools.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnSyncPlanswiftQtys
        '
        Me.btnSyncPlanswiftQtys.Caption = "Sync Planswift Qty's"
        Me.btnSyncPlanswiftQtys.Id = 211
        Me.btnSyncPlanswiftQtys.ImageOptions.SvgImage = CType(resources.GetObject("btnSyncPlanswiftQtys.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSyncPlanswiftQtys.Name = "btnSyncPlanswiftQtys"
        '
        'btnCreateTakeoffTemplate
        '
        Me.btnCreateTakeoffTemplate.Caption = "Create Import Template"
        Me.btnCreateTakeoffTemplate.Id = 178
        Me.btnCreateTakeoffTemplate.ImageOptions.SvgImage = CType(resources.GetObject("btnCreateTakeoffTemplate.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCreateTakeoffTemplate.Name = "btnCreateTakeoffTemplate"
        '
        'btnImportTakeoffTemplate
        '
        Me.btnImportTakeoffTemplate.Caption = "Import From Template"
        Me.btnImportTakeoffTemplate.Id = 179
        Me.btnImportTakeoffTemplate.ImageOptions.SvgImage = CType(resources.GetObject("btnImportTakeoffTemplate.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImportTakeoffTemplate.Name = "btnImportTakeoffTemplate"
        '
        'btnCreatePayItemFromTrade
        '
        Me.btnCreatePayItemFromTrade.Caption = "Create From Trades"
        Me.btnCreatePayItemFromTrade.Id = 169
        Me.btnCreatePayItemFromTrade.ImageOptions.SvgImage = CType(resources.GetObject("btnCreatePayItemFromTrade.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCreatePayItemFromTrade.Name = "btnCreatePayItemFromTrade"
        '
        'btnExcelTakeoffTemplate
        '
        Me.btnExcelTakeoffTemplate.Caption = "Create Work Task Takeoff Template"
        Me.btnExcelTakeoffTemplate.Id = 167
        Me.btnExcelTakeoffTemplate.ImageOptions.SvgImage = CType(resources.GetObject("btnExcelTakeoffTemplate.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnExcelTakeoffTemplate.Name = "btnExcelTakeoffTemplate"
        '
        'btnLibTakeoffImport
        '
        Me.btnLibTakeoffImport.Caption = "Import Work Task Takeoff Template"
        Me.btnLibTakeoffImport.Id = 164
        Me.btnLibTakeoffImport.ImageOptions.SvgImage = CType(resources.GetObject("btnLibTakeoffImport.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnLibTakeoffImport.Name = "btnLibTakeoffImport"
        '
        'btnCreateLibTakeoffTemplate
        '
        Me.btnCreateLibTakeoffTemplate.Caption = "Create Lib Takeoff Template"
        Me.btnCreateLibTakeoffTemplate.Id = 174
        Me.btnCreateLibTakeoffTemplate.ImageOptions.SvgImage = CType(resources.GetObject("btnCreateLibTakeoffTemplate.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCreateLibTakeoffTemplate.Name = "btnCreateLibTakeoffTemplate"
        Me.btnCreateLibTakeoffTemplate.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnImportLibTemplate
        '
        Me.btnImportLibTemplate.Caption = "Import Library Template"
        Me.btnImportLibTemplate.Id = 175
        Me.btnImportLibTemplate.ImageOptions.SvgImage = CType(resources.GetObject("btnImportLibTemplate.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImportLibTemplate.Name = "btnImportLibTemplate"
        Me.btnImportLibTemplate.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'bsiResourceTools
        '
        Me.bsiResourceTools.Caption = "Resource Tools"
        Me.bsiResourceTools.Id = 144
        Me.bsiResourceTools.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.bsiSynResources), New DevExpress.XtraBars.LinkPersistInfo(Me.btnResSwap), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRptResUtilization), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRfqQteHistory)})
        Me.bsiResourceTools.Name = "bsiResourceTools"
        Me.bsiResourceTools.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'bsiSynResources
        '
        Me.bsiSynResources.Caption = "Sync Resources w/Library"
        Me.bsiSynResources.Id = 147
        Me.bsiSynResources.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnResSyncLibrary), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSyncLabor), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSyncOpEqp), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSyncMiscEquip), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSyncMaterials), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSyncSubs), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSyncOther)})
        Me.bsiSynResources.Name = "bsiSynResources"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Sync Selected Resource"
        Me.BarButtonItem5.Id = 154
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'btnSyncLabor
        '
        Me.btnSyncLabor.Caption = "Sync Labor"
        Me.btnSyncLabor.Id = 148
        Me.btnSyncLabor.Name = "btnSyncLabor"
        '
        'btnSyncOpEqp
        '
        Me.btnSyncOpEqp.Caption = "Sync Op Equip"
        Me.btnSyncOpEqp.Id = 149
        Me.btnSyncOpEqp.Name = "btnSyncOpEqp"
        '
        'btnSyncMiscEquip
        '
        Me.btnSyncMiscEquip.Caption = "Sync Misc Equip"
        Me.btnSyncMiscEquip.Id = 152
        Me.btnSyncMiscEquip.Name = "btnSyncMiscEquip"
        '
        'btnSyncMaterials
        '
        Me.btnSyncMaterials.Caption = "Sync Materials"
        Me.btnSyncMaterials.Id = 150
        Me.btnSyncMaterials.Name = "btnSyncMaterials"
        '
        'btnSyncSubs
        '
        Me.btnSyncSubs.Caption = "Sync Subs"
        Me.btnSyncSubs.Id = 151
        Me.btnSyncSubs.Name = "btnSyncSubs"
        '
        'btnSyncOther
        '
        Me.btnSyncOther.Caption = "Sync Other"
        Me.btnSyncOther.Id = 153
        Me.btnSyncOther.Name = "btnSyncOther"
        '
        'btnEditEquipRate
        '
        Me.btnEditEquipRate.Caption = "Edit Equip Rate"
        Me.btnEditEquipRate.Id = 146
        Me.btnEditEquipRate.ImageOptions.SvgImage = CType(resources.GetObject("btnEditEquipRate.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEditEquipRate.Name = "btnEditEquipRate"
        Me.btnEditEquipRate.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.btnEditEquipRate.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnImportSoftCost
        '
        Me.btnImportSoftCost.Caption = "Import Soft Cost"
        Me.btnImportSoftCost.Id = 155
        Me.btnImportSoftCost.ImageOptions.SvgImage = CType(resources.GetObject("btnImportSoftCost.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImportSoftCost.Name = "btnImportSoftCost"
        '
        'btnAddPayItem
        '
        Me.btnAddPayItem.Caption = "Add Pay Item"
        Me.btnAddPayItem.Id = 156
        Me.btnAddPayItem.ImageOptions.SvgImage = CType(resources.GetObject("btnAddPayItem.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddPayItem.Name = "btnAddPayItem"
        Me.btnAddPayItem.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnImportCostItemsExcel
        '
        Me.btnImportCostItemsExcel.Caption = "Import from Excel"
        Me.btnImportCostItemsExcel.Id = 160
        Me.btnImportCostItemsExcel.ImageOptions.SvgImage = CType(resources.GetObject("btnImportCostItemsExcel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImportCostItemsExcel.Name = "btnImportCostItemsExcel"
        '
        'btnImportCostItemsExcelWithCost
        '
        Me.btnImportCostItemsExcelWithCost.Caption = "Import from Excel with Costs"
        Me.btnImportCostItemsExcelWithCost.Id = 161
        Me.btnImportCostItemsExcelWithCost.ImageOptions.SvgImage = CType(resources.GetObject("btnImportCostItemsExcelWithCost.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImportCostItemsExcelWithCost.Name = "btnImportCostItemsExcelWithCost"
        '
        'menImport
        '
        Me.menImport.Caption = "Import Tools"
        Me.menImport.Id = 162
        Me.menImport.ImageOptions.SvgImage = CType(resources.GetObject("menImport.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.menImport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnCosImportPS), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportCostItemsExcel), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportCostItemsExcelWithCost), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCostItemFromTrade)})
        Me.menImport.Name = "menImport"
        Me.menImport.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnCostItemFromTrade
        '
        Me.btnCostItemFromTrade.Caption = "Create from Trades"
        Me.btnCostItemFromTrade.Id = 171
        Me.btnCostItemFromTrade.ImageOptions.SvgImage = CType(resources.GetObject("btnCostItemFromTrade.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCostItemFromTrade.Name = "btnCostItemFromTrade"
        '
        'btnChangeCostSource
        '
        Me.btnChangeCostSource.Caption = "Update Cost Source"
        Me.btnChangeCostSource.Id = 166
        Me.btnChangeCostSource.ImageOptions.SvgImage = CType(resources.GetObject("btnChangeCostSource.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnChangeCostSource.Name = "btnChangeCostSource"
        '
        'beiCostItemSource
        '
        Me.beiCostItemSource.Caption = "Cost Source"
        Me.beiCostItemSource.Edit = Me.RepositoryItemGridLookUpEdit2
        Me.beiCostItemSource.EditWidth = 85
        Me.beiCostItemSource.Id = 168
        Me.beiCostItemSource.Name = "beiCostItemSource"
        '
        'RepositoryItemGridLookUpEdit2
        '
        Me.RepositoryItemGridLookUpEdit2.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit2.Name = "RepositoryItemGridLookUpEdit2"
        Me.RepositoryItemGridLookUpEdit2.PopupView = Me.RepositoryItemGridLookUpEdit2View
        '
        'RepositoryItemGridLookUpEdit2View
        '
        Me.RepositoryItemGridLookUpEdit2View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit2View.Name = "RepositoryItemGridLookUpEdit2View"
        Me.RepositoryItemGridLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit2View.OptionsView.ShowGroupPanel = False
        '
        'btnExportToExcel
        '
        Me.btnExportToExcel.Caption = "Export to Excel"
        Me.btnExportToExcel.Id = 170
        Me.btnExportToExcel.ImageOptions.SvgImage = CType(resources.GetObject("btnExportToExcel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnExportToExcel.Name = "btnExportToExcel"
        '
        'mnuLayoutPrjInfo
        '
        Me.mnuLayoutPrjInfo.Caption = "Layout Options"
        Me.mnuLayoutPrjInfo.Id = 172
        Me.mnuLayoutPrjInfo.ImageOptions.SvgImage = CType(resources.GetObject("mnuLayoutPrjInfo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
    End Sub

End Class
