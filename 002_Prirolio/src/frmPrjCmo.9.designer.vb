Imports System.ComponentModel
Imports System.Diagnostics.CodeAnalysis
Imports DevExpress.Utils
Imports DevExpress.Utils.Svg
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking2010.Views.Tabbed
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraVerticalGrid.Rows
Partial Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(frmPrjCmo))
        Me.colQteMaId.Width = 234
        Me.colCmoResLiId_Qte.Caption = "Res Library Id"
        Me.colCmoResLiId_Qte.FieldName = "CmoResLiId"
        Me.colCmoResLiId_Qte.Name = "colCmoResLiId_Qte"
        Me.colCmoResLiId_Qte.OptionsColumn.AllowEdit = False
        Me.colCmoResLiId_Qte.Width = 175
        Me.colQteMaUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colQteMaUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQteMaUp.Caption = "Unit Price"
        Me.colQteMaUp.DisplayFormat.FormatString = "c2"
        Me.colQteMaUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaUp.FieldName = "QteMaUp"
        Me.colQteMaUp.Name = "colQteMaUp"
        Me.colQteMaUp.Visible = True
        Me.colQteMaUp.VisibleIndex = 4
        Me.colQteMaUp.Width = 99
        Me.colQteMaQty.AppearanceHeader.Options.UseTextOptions = True
        Me.colQteMaQty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQteMaQty.Caption = "Qty"
        Me.colQteMaQty.DisplayFormat.FormatString = "n2"
        Me.colQteMaQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaQty.FieldName = "QteMaQty"
        Me.colQteMaQty.Name = "colQteMaQty"
        Me.colQteMaQty.OptionsColumn.AllowEdit = False
        Me.colQteMaQty.Visible = True
        Me.colQteMaQty.VisibleIndex = 2
        Me.colQteMaQty.Width = 91
        Me.colQteMaTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colQteMaTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQteMaTot.Caption = "Total"
        Me.colQteMaTot.DisplayFormat.FormatString = "c2"
        Me.colQteMaTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaTot.FieldName = "QteMaTot"
        Me.colQteMaTot.Name = "colQteMaTot"
        Me.colQteMaTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "QteMaTot", "{0:c2}")})
        Me.colQteMaTot.Visible = True
        Me.colQteMaTot.VisibleIndex = 5
        Me.colQteMaTot.Width = 126
        Me.colQteNo.Caption = "Notes"
        Me.colQteNo.FieldName = "QteNo"
        Me.colQteNo.Name = "colQteNo"
        Me.colQteNo.Visible = True
        Me.colQteNo.VisibleIndex = 9
        Me.colQteNo.Width = 636
        Me.colQteAward_Qte.Caption = "Awarded"
        Me.colQteAward_Qte.FieldName = "QteAward"
        Me.colQteAward_Qte.Name = "colQteAward_Qte"
        Me.colQteAward_Qte.OptionsColumn.AllowEdit = False
        Me.colQteAward_Qte.Visible = True
        Me.colQteAward_Qte.VisibleIndex = 6
        Me.colCmoResLiCode.Caption = "Item Code"
        Me.colCmoResLiCode.FieldName = "CmoResLiCode"
        Me.colCmoResLiCode.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCmoResLiCode.Name = "colCmoResLiCode"
        Me.colCmoResLiCode.OptionsColumn.AllowEdit = False
        Me.colCmoResLiCode.Visible = True
        Me.colCmoResLiCode.VisibleIndex = 0
        Me.colCmoResLiCode.Width = 126
        Me.colCmoResLiDe.Caption = "Item Description"
        Me.colCmoResLiDe.FieldName = "CmoResLiDe"
        Me.colCmoResLiDe.Name = "colCmoResLiDe"
        Me.colCmoResLiDe.OptionsColumn.AllowEdit = False
        Me.colCmoResLiDe.Visible = True
        Me.colCmoResLiDe.VisibleIndex = 1
        Me.colCmoResLiDe.Width = 430
        Me.colCmoResLiUm.Caption = "UM"
        Me.colCmoResLiUm.FieldName = "CmoResLiUm"
        Me.colCmoResLiUm.Name = "colCmoResLiUm"
        Me.colCmoResLiUm.OptionsColumn.AllowEdit = False
        Me.colCmoResLiUm.Visible = True
        Me.colCmoResLiUm.VisibleIndex = 3
        Me.colCmoResLiUm.Width = 52
        Me.colPrjPhId_Qte.Caption = "Phase"
        Me.colPrjPhId_Qte.FieldName = "PrjPhId"
        Me.colPrjPhId_Qte.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colPrjPhId_Qte.Name = "colPrjPhId_Qte"
        Me.colPrjPhId_Qte.OptionsColumn.ReadOnly = True
        Me.colPrjPhId_Qte.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colPrjPhId_Qte.Visible = True
        Me.colPrjPhId_Qte.VisibleIndex = 7
        Me.colPrjPhId_Qte.Width = 283
        Me.colCorMaId_Qte.Caption = "Work Order"
        Me.colCorMaId_Qte.FieldName = "CorMaId"
        Me.colCorMaId_Qte.Name = "colCorMaId_Qte"
        Me.colCorMaId_Qte.Width = 126
        Me.colQteTdeId_Res.Caption = "Trade"
        Me.colQteTdeId_Res.FieldName = "QteTdeId"
        Me.colQteTdeId_Res.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colQteTdeId_Res.Name = "colQteTdeId_Res"
        Me.colQteTdeId_Res.OptionsColumn.ReadOnly = True
        Me.colQteTdeId_Res.Visible = True
        Me.colQteTdeId_Res.VisibleIndex = 8
        Me.colQteTdeId_Res.Width = 245
        '
        'dgvQteMaPay
        '
        Me.dgvQteMaPay.ColumnPanelRowHeight = 0
        Me.dgvQteMaPay.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoPayNo_QtePay, Me.colCmoPayLibId_Qte, Me.colCmoResLiCode_Pay, Me.colCmoResLiDe_Pay, Me.colQteMaQty_Pay, Me.colCmoResLiUm_Pay, Me.colQteMaUp_Pay, Me.colQteMaTot_Pay, Me.colQteMaAward, Me.colQteNo_Pay, Me.colQteTdeId_Pay, Me.colQteItemType})
        Me.dgvQteMaPay.DetailHeight = 1500
        Me.dgvQteMaPay.FooterPanelHeight = 0
        Me.dgvQteMaPay.GridControl = Me.grcQuotes
        Me.dgvQteMaPay.GroupRowHeight = 0
        Me.dgvQteMaPay.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "QteMaTot", Nothing, "{0:c2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.None, "PrjPhId", Nothing, "{0:c2}")})
        Me.dgvQteMaPay.LevelIndent = 0
        Me.dgvQteMaPay.Name = "dgvQteMaPay"
        Me.dgvQteMaPay.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvQteMaPay.OptionsEditForm.PopupEditFormWidth = 799
        Me.dgvQteMaPay.OptionsSelection.MultiSelect = True
        Me.dgvQteMaPay.OptionsView.ColumnAutoWidth = False
        Me.dgvQteMaPay.OptionsView.ShowDetailButtons = False
        Me.dgvQteMaPay.OptionsView.ShowGroupPanel = False
        Me.dgvQteMaPay.PreviewIndent = 0
        Me.dgvQteMaPay.RowHeight = 0
        Me.dgvQteMaPay.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoPayNo_QtePay, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvQteMaPay.ViewCaption = "Work Tasks"
        Me.dgvQteMaPay.ViewCaptionHeight = 0
        '
        'colCmoPayNo_QtePay
        '
        Me.colCmoPayNo_QtePay.Caption = "Pay Item No."
        Me.colCmoPayNo_QtePay.FieldName = "CmoPayNo"
        Me.colCmoPayNo_QtePay.Name = "colCmoPayNo_QtePay"
        Me.colCmoPayNo_QtePay.OptionsColumn.ReadOnly = True
        Me.colCmoPayNo_QtePay.Visible = True
        Me.colCmoPayNo_QtePay.VisibleIndex = 1
        Me.colCmoPayNo_QtePay.Width = 83
        '
        'colCmoPayLibId_Qte
        '
        Me.colCmoPayLibId_Qte.Caption = "Pay Item Library"
        Me.colCmoPayLibId_Qte.FieldName = "CmoPayLibId"
        Me.colCmoPayLibId_Qte.Name = "colCmoPayLibId_Qte"
        Me.colCmoPayLibId_Qte.OptionsColumn.ReadOnly = True
        Me.colCmoPayLibId_Qte.Visible = True
        Me.colCmoPayLibId_Qte.VisibleIndex = 2
        Me.colCmoPayLibId_Qte.Width = 143
        '
        'colCmoResLiCode_Pay
        '
        Me.colCmoResLiCode_Pay.Caption = "Item Code"
        Me.colCmoResLiCode_Pay.FieldName = "CmoResLICode"
        Me.colCmoResLiCode_Pay.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCmoResLiCode_Pay.Name = "colCmoResLiCode_Pay"
        Me.colCmoResLiCode_Pay.OptionsColumn.AllowEdit = False
        Me.colCmoResLiCode_Pay.Visible = True
        Me.colCmoResLiCode_Pay.VisibleIndex = 3
        Me.colCmoResLiCode_Pay.Width = 122
        '
        'colCmoResLiDe_Pay
        '
        Me.colCmoResLiDe_Pay.Caption = "Item Description"
        Me.colCmoResLiDe_Pay.FieldName = "CmoResLiDe"
        Me.colCmoResLiDe_Pay.Name = "colCmoResLiDe_Pay"
        Me.colCmoResLiDe_Pay.OptionsColumn.ReadOnly = True
        Me.colCmoResLiDe_Pay.Visible = True
        Me.colCmoResLiDe_Pay.VisibleIndex = 4
        Me.colCmoResLiDe_Pay.Width = 315
        '
        'colQteMaQty_Pay
        '
        Me.colQteMaQty_Pay.Caption = "Qty"
        Me.colQteMaQty_Pay.DisplayFormat.FormatString = "n2"
        Me.colQteMaQty_Pay.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaQty_Pay.FieldName = "QteMaQty"
        Me.colQteMaQty_Pay.Name = "colQteMaQty_Pay"
        Me.colQteMaQty_Pay.OptionsColumn.ReadOnly = True
        Me.colQteMaQty_Pay.Visible = True
        Me.colQteMaQty_Pay.VisibleIndex = 5
        Me.colQteMaQty_Pay.Width = 136
        '
        'colCmoResLiUm_Pay
        '
        Me.colCmoResLiUm_Pay.Caption = "UM"
        Me.colCmoResLiUm_Pay.FieldName = "CmoResLiUm"
        Me.colCmoResLiUm_Pay.Name = "colCmoResLiUm_Pay"
        Me.colCmoResLiUm_Pay.OptionsColumn.ReadOnly = True
        Me.colCmoResLiUm_Pay.Visible = True
        Me.colCmoResLiUm_Pay.VisibleIndex = 6
        Me.colCmoResLiUm_Pay.Width = 82
        '
        'colQteMaUp_Pay
        '
        Me.colQteMaUp_Pay.Caption = "Unit Price"
        Me.colQteMaUp_Pay.DisplayFormat.FormatString = "c2"
        Me.colQteMaUp_Pay.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaUp_Pay.FieldName = "QteMaUp"
        Me.colQteMaUp_Pay.Name = "colQteMaUp_Pay"
        Me.colQteMaUp_Pay.Visible = True
        Me.colQteMaUp_Pay.VisibleIndex = 7
        Me.colQteMaUp_Pay.Width = 119
        '
        'colQteMaTot_Pay
        '
        Me.colQteMaTot_Pay.Caption = "Total"
        Me.colQteMaTot_Pay.DisplayFormat.FormatString = "c2"
        Me.colQteMaTot_Pay.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQteMaTot_Pay.FieldName = "QteMaTot"
        Me.colQteMaTot_Pay.Name = "colQteMaTot_Pay"
        Me.colQteMaTot_Pay.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "QteMaTot", "{0:c2}")})
        Me.colQteMaTot_Pay.Visible = True
        Me.colQteMaTot_Pay.VisibleIndex = 8
        Me.colQteMaTot_Pay.Width = 146
        '
        'colQteMaAward
        '
        Me.colQteMaAward.Caption = "Awarded"
        Me.colQteMaAward.FieldName = "QteAward"
        Me.colQteMaAward.Name = "colQteMaAward"
        Me.colQteMaAward.OptionsColumn.ReadOnly = True
        Me.colQteMaAward.Visible = True
        Me.colQteMaAward.VisibleIndex = 9
        '
        'colQteNo_Pay
        '
        Me.colQteNo_Pay.Caption = "Notes"
        Me.colQteNo_Pay.FieldName = "QteNo"
        Me.colQteNo_Pay.Name = "colQteNo_Pay"
        Me.colQteNo_Pay.Visible = True
        Me.colQteNo_Pay.VisibleIndex = 11
        Me.colQteNo_Pay.Width = 507
        '
        'colQteTdeId_Pay
        '
        Me.colQteTdeId_Pay.Caption = "Trade"
        Me.colQteTdeId_Pay.FieldName = "QteTdeId"
        Me.colQteTdeId_Pay.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colQteTdeId_Pay.Name = "colQteTdeId_Pay"
        Me.colQteTdeId_Pay.OptionsColumn.ReadOnly = True
        Me.colQteTdeId_Pay.Visible = True
        Me.colQteTdeId_Pay.VisibleIndex = 10
        Me.colQteTdeId_Pay.Width = 231
        '
        'colQteItemType
        '
        Me.colQteItemType.Caption = "Item Type"
        Me.colQteItemType.FieldName = "QteItemType"
        Me.colQteItemType.Name = "colQteItemType"
        Me.colQteItemType.OptionsColumn.ReadOnly = True
        Me.colQteItemType.Visible = True
        Me.colQteItemType.VisibleIndex = 0
        Me.colQteItemType.Width = 113
        '
        'rpgRes
        '
        Me.rpgRes.ItemLinks.Add(Me.btnResAddResource)
        Me.rpgRes.ItemLinks.Add(Me.btnRowDelete)
        Me.rpgRes.ItemLinks.Add(Me.btnResSwap)
        Me.rpgRes.ItemLinks.Add(Me.btnResSyncLibrary)
        Me.rpgRes.ItemLinks.Add(Me.btnQuotes)
        Me.rpgRes.ItemLinks.Add(Me.btnRptResQteHistory)
        Me.rpgRes.ItemLinks.Add(Me.btnRptResUtilization)
        Me.rpgRes.Name = "rpgRes"
        Me.rpgRes.Text = "Resources"
        '
        'rpgRptProject
        '
        Me.rpgRptProject.ItemLinks.Add(Me.btnRptPayCost)
        Me.rpgRptProject.Name = "rpgRptProject"
        Me.rpgRptProject.Text = "Project Reports"
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        '
        'rpgViews
        '
        Me.rpgViews.Name = "rpgViews"
        Me.rpgViews.Text = "Views"
        '
        'rpgEdit
        '
        Me.rpgEdit.Name = "rpgEdit"
        Me.rpgEdit.Text = "Edit"
        '
        'rpgReports
        '
        Me.rpgReports.Name = "rpgReports"
        Me.rpgReports.Text = "Reports"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Add Work Task"
        Me.BarButtonItem2.Id = 21
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Add Work Task"
        Me.BarButtonItem3.Id = 21
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCosSuppress)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCosUnSupress)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Tools"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Reports"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.AllowTextClipping = False
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnLayoutLoad)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnLayoutLoad)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Layouts                                         "
        '
        'popPayItems
        '
        Me.popPayItems.ItemLinks.Add(Me.btnCosCopy)
        Me.popPayItems.ItemLinks.Add(Me.btnCosPaste)
        Me.popPayItems.ItemLinks.Add(Me.btnEditPayItem)
        Me.popPayItems.ItemLinks.Add(Me.btnCmoAddCostItem)
        Me.popPayItems.ItemLinks.Add(Me.btnAddPayItem)
        Me.popPayItems.ItemLinks.Add(Me.btnCopyFromHistory)
        Me.popPayItems.ItemLinks.Add(Me.btnPayLock)
        Me.popPayItems.ItemLinks.Add(Me.btnAssignPhases)
        Me.popPayItems.ItemLinks.Add(Me.btnAssignTrades)
        Me.popPayItems.ItemLinks.Add(Me.btnPayAccountCodes)
        Me.popPayItems.ItemLinks.Add(Me.btnPaySendToLibrary)
        Me.popPayItems.ItemLinks.Add(Me.btnRemovePayItemLibAssignment)
        Me.popPayItems.ItemLinks.Add(Me.btnRowDelete)
        Me.popPayItems.Name = "popPayItems"
        Me.popPayItems.Ribbon = Me.RibbonControl1
        '
        'popCostItems
        '
        Me.popCostItems.ItemLinks.Add(Me.btnCosCopy)
        Me.popCostItems.ItemLinks.Add(Me.btnCosPaste)
        Me.popCostItems.ItemLinks.Add(Me.btnEditCostItem)
        Me.popCostItems.ItemLinks.Add(Me.btnRowDelete)
        Me.popCostItems.ItemLinks.Add(Me.btnCosMove)
        Me.popCostItems.ItemLinks.Add(Me.btnCalculator)
        Me.popCostItems.ItemLinks.Add(Me.btnResAddResource)
        Me.popCostItems.ItemLinks.Add(Me.btnCmoAddCostItem)
        Me.popCostItems.ItemLinks.Add(Me.btnCosCodeSummary)
        Me.popCostItems.ItemLinks.Add(Me.btnPaySendToLibrary)
        Me.popCostItems.ItemLinks.Add(Me.btnRemovePayItemLibAssignment)
        Me.popCostItems.ItemLinks.Add(Me.btnCosSuppress)
        Me.popCostItems.ItemLinks.Add(Me.btnCosUnSupress)
        Me.popCostItems.ItemLinks.Add(Me.btnAssignTrades)
        Me.popCostItems.ItemLinks.Add(Me.btnAssignCostCodes)
        Me.popCostItems.ItemLinks.Add(Me.btnPayAccountCodes)
        Me.popCostItems.Name = "popCostItems"
        Me.popCostItems.Ribbon = Me.RibbonControl1
        '
        'popResources
        '
        Me.popResources.ItemLinks.Add(Me.btnCosCopy)
        Me.popResources.ItemLinks.Add(Me.btnCosPaste)
        Me.popResources.ItemLinks.Add(Me.btnRowDelete)
        Me.popResources.ItemLinks.Add(Me.btnCalculator)
        Me.popResources.ItemLinks.Add(Me.btnResAddResource)
        Me.popResources.ItemLinks.Add(Me.btnRptResUtilization)
        Me.popResources.ItemLinks.Add(Me.btnRptResQteHistory)
        Me.popResources.ItemLinks.Add(Me.btnResSwap)
        Me.popResources.ItemLinks.Add(Me.btnEditEquipRate)
        Me.popResources.ItemLinks.Add(Me.btnPayAccountCodes)
        Me.popResources.Name = "popResources"
        Me.popResources.Ribbon = Me.RibbonControl1
        '
        'DocumentGroup1
        '
        Me.DocumentGroup1.Items.AddRange(New DevExpress.XtraBars.Docking2010.Views.Tabbed.Document() {Me.Document2, Me.Document3, Me.Document4})
        '
        'Document2
        '
        Me.Document2.Caption = "document2"
        Me.Document2.ControlName = "document2"
        Me.Document2.ControlTypeName = Nothing
        '
        'Document3
        '
        Me.Document3.Caption = "document3"
        Me.Document3.ControlName = "document3"
        Me.Document3.ControlTypeName = Nothing
        '
        'Document4
        '
        Me.Document4.Caption = "document4"
        Me.Document4.ControlName = "document4"
        Me.Document4.ControlTypeName = Nothing
        Me.Document4.FloatLocation = New System.Drawing.Point(758, 265)
        Me.Document4.FloatSize = New System.Drawing.Size(1037, 301)
        '
        'Document1
        '
        Me.Document1.Caption = "document1"
        Me.Document1.ControlName = "document1"
        Me.Document1.ControlTypeName = Nothing
        Me.Document1.FloatLocation = New System.Drawing.Point(285, 265)
        Me.Document1.FloatSize = New System.Drawing.Size(1237, 301)
        '
        'GridColumn142
        '
        Me.GridColumn142.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn142.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn142.Caption = "Project No."
        Me.GridColumn142.FieldName = "PrjMaId"
        Me.GridColumn142.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn142.MinWidth = 23
        Me.GridColumn142.Name = "GridColumn142"
        Me.GridColumn142.OptionsColumn.AllowEdit = False
        Me.GridColumn142.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn142.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.GridColumn142.Visible = True
        Me.GridColumn142.VisibleIndex = 0
        Me.GridColumn142.Width = 103
        '
        'GridColumn153
        '
        Me.GridColumn153.Caption = "Created By"
        Me.GridColumn153.FieldName = "AlvariaCrBy"
        Me.GridColumn153.MinWidth = 23
        Me.GridColumn153.Name = "GridColumn153"
        Me.GridColumn153.Width = 87
        '
        'GridColumn154
        '
        Me.GridColumn154.Caption = "Created"
        Me.GridColumn154.FieldName = "AlvariaCrByDa"
        Me.GridColumn154.MinWidth = 23
        Me.GridColumn154.Name = "GridColumn154"
        Me.GridColumn154.Width = 87
        '
        'GridColumn155
        '
        Me.GridColumn155.Caption = "Modified By"
        Me.GridColumn155.FieldName = "AlvariaMoBy"
        Me.GridColumn155.MinWidth = 23
        Me.GridColumn155.Name = "GridColumn155"
        Me.GridColumn155.Width = 87
        '
        'GridColumn156
        '
        Me.GridColumn156.Caption = "Modified "
        Me.GridColumn156.FieldName = "AlvariaMoByDa"
        Me.GridColumn156.MinWidth = 23
        Me.GridColumn156.Name = "GridColumn156"
        Me.GridColumn156.Width = 87
        '
        'GridColumn157
        '
        Me.GridColumn157.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn157.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn157.Caption = "Project No."
        Me.GridColumn157.FieldName = "PrjMaId"
        Me.GridColumn157.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn157.MinWidth = 23
        Me.GridColumn157.Name = "GridColumn157"
        Me.GridColumn157.OptionsColumn.AllowEdit = False
        Me.GridColumn157.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn157.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.GridColumn157.Visible = True
        Me.GridColumn157.VisibleIndex = 0
        Me.GridColumn157.Width = 103
        '
        'GridColumn158
        '
        Me.GridColumn158.Caption = "Created By"
        Me.GridColumn158.FieldName = "AlvariaCrBy"
        Me.GridColumn158.MinWidth = 23
        Me.GridColumn158.Name = "GridColumn158"
        Me.GridColumn158.Width = 87
        '
        'GridColumn159
        '
        Me.GridColumn159.Caption = "Created"
        Me.GridColumn159.FieldName = "AlvariaCrByDa"
        Me.GridColumn159.MinWidth = 23
        Me.GridColumn159.Name = "GridColumn159"
        Me.GridColumn159.Width = 87
        '
        'GridColumn160
        '
        Me.GridColumn160.Caption = "Modified By"
        Me.GridColumn160.FieldName = "AlvariaMoBy"
        Me.GridColumn160.MinWidth = 23
        Me.GridColumn160.Name = "GridColumn160"
        Me.GridColumn160.Width = 87
        '
        'GridColumn161
        '
        Me.GridColumn161.Caption = "Modified "
        Me.GridColumn161.FieldName = "AlvariaMoByDa"
        Me.GridColumn161.MinWidth = 23
        Me.GridColumn161.Name = "GridColumn161"
        Me.GridColumn161.Width = 87
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnPrjFolders, Me.btnProposals})
        Me.BarManager1.MaxItemId = 3
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlTop.Size = New System.Drawing.Size(1933, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 918)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1933, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 918)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1933, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 918)
        '
        'btnPrjFolders
        '
        Me.btnPrjFolders.Caption = "Prj Folder"
        Me.btnPrjFolders.Id = 0
        Me.btnPrjFolders.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjFolders.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPrjFolders.Name = "btnPrjFolders"
        '
        'btnProposals
        '
        Me.btnProposals.Caption = "Proposals"
        Me.btnProposals.Id = 2
        Me.btnProposals.ImageOptions.SvgImage = CType(resources.GetObject("btnProposals.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnProposals.Name = "btnProposals"
        '
        'dmgCostModel
        '
        Me.dmgCostModel.AutoHideSpeed = 3
        Me.dmgCostModel.Form = Me
        Me.dmgCostModel.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.dplCostCategories})
        Me.dmgCostModel.MenuManager = Me.BarManager2
        Me.dmgCostModel.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl", "DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl", "DevExpress.XtraBars.ToolbarForm.ToolbarFormControl"})
        '
        'dplCostCategories
        '
        Me.dplCostCategories.Controls.Add(Me.DockPanel2_Container)
        Me.dplCostCategories.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.dplCostCategories.FloatSize = New System.Drawing.Size(200, 179)
        Me.dplCostCategories.ID = New System.Guid("f347f9a8-cca4-47d6-9512-077fdc5bd7b9")
        Me.dplCostCategories.Location = New System.Drawing.Point(28432, 10964)
        Me.dplCostCategories.Margin = New System.Windows.Forms.Padding(5, 48, 5, 48)
        Me.dplCostCategories.Name = "dplCostCategories"
        Me.dplCostCategories.Options.ShowAutoHideButton = False
        Me.dplCostCategories.Options.ShowCloseButton = False
        Me.dplCostCategories.OriginalSize = New System.Drawing.Size(489, 200)
        Me.dplCostCategories.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.dplCostCategories.SavedIndex = 0
        Me.dplCostCategories.Size = New System.Drawing.Size(9156, 45041)
        Me.dplCostCategories.Text = "Cost Categories"
        Me.dplCostCategories.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.vgrCostCategories)
        Me.DockPanel2_Container.Controls.Add(Me.chtCostType)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(2, 2)
        Me.DockPanel2_Container.Margin = New System.Windows.Forms.Padding(5, 48, 5, 48)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(65, 55)
        Me.DockPanel2_Container.TabIndex = 0
        '
        'vgrCostCategories
        '
        Me.vgrCostCategories.BandsInterval = 5
        Me.vgrCostCategories.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vgrCostCategories.Location = New System.Drawing.Point(0, 0)
        Me.vgrCostCategories.Margin = New System.Windows.Forms.Padding(5, 48, 5, 48)
        Me.vgrCostCategories.MenuManager = Me.RibbonControl1
        Me.vgrCostCategories.Name = "vgrCostCategories"
        Me.vgrCostCategories.OptionsView.FixedLineWidth = 5
        Me.vgrCostCategories.OptionsView.MinRowAutoHeight = 674
        Me.vgrCostCategories.RecordWidth = 2745
        Me.vgrCostCategories.RowHeaderWidth = 3092
        Me.vgrCostCategories.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowLaborCost, Me.rowLaborHours, Me.rowEquipCost, Me.rowMaterialCost, Me.rowSubCost, Me.rowOtherCost})
        Me.vgrCostCategories.Size = New System.Drawing.Size(65, 0)
        Me.vgrCostCategories.TabIndex = 0
        '
        'rowLaborCost
        '
        Me.rowLaborCost.Name = "rowLaborCost"
        Me.rowLaborCost.Properties.Caption = "Labor Cost"
        Me.rowLaborCost.Properties.DisplayFormat.FormatString = "c2"
        Me.rowLaborCost.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowLaborCost.Properties.FieldName = "PrjMaDirCostLab"
        '
        'rowLaborHours
        '
        Me.rowLaborHours.Name = "rowLaborHours"
        Me.rowLaborHours.Properties.Caption = "Labor Hours"
        Me.rowLaborHours.Properties.DisplayFormat.FormatString = "n2"
        Me.rowLaborHours.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowLaborHours.Properties.FieldName = "PrjMaDirCostLabHr"
        '
        'rowEquipCost
        '
        Me.rowEquipCost.Name = "rowEquipCost"
        Me.rowEquipCost.Properties.Caption = "Equipment Cost"
        Me.rowEquipCost.Properties.DisplayFormat.FormatString = "c2"
        Me.rowEquipCost.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowEquipCost.Properties.FieldName = "PrjMaDirCostEqp"
        '
        'rowMaterialCost
        '
        Me.rowMaterialCost.Name = "rowMaterialCost"
        Me.rowMaterialCost.Properties.Caption = "Material Cost"
        Me.rowMaterialCost.Properties.DisplayFormat.FormatString = "c2"
        Me.rowMaterialCost.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowMaterialCost.Properties.FieldName = "PrjMaDirCostMat"
        '
        'rowSubCost
        '
        Me.rowSubCost.Name = "rowSubCost"
        Me.rowSubCost.Properties.Caption = "Subcontractor Cost"
        Me.rowSubCost.Properties.DisplayFormat.FormatString = "c2"
        Me.rowSubCost.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowSubCost.Properties.FieldName = "PrjMaDirCostSub"
        '
        'rowOtherCost
        '
        Me.rowOtherCost.Name = "rowOtherCost"
        Me.rowOtherCost.Properties.Caption = "Other Cost"
        Me.rowOtherCost.Properties.DisplayFormat.FormatString = "c2"
        Me.rowOtherCost.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowOtherCost.Properties.FieldName = "PrjMaDirCostOth"
        '
        'chtCostType
        '
        Me.chtCostType.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.chtCostType.Location = New System.Drawing.Point(0, -20404)
        Me.chtCostType.Margin = New System.Windows.Forms.Padding(5, 48, 5, 48)
        Me.chtCostType.Name = "chtCostType"
        Me.chtCostType.Size = New System.Drawing.Size(65, 20459)
        Me.chtCostType.TabIndex = 1
        Me.chtCostType.Visible = False
        '
        'BarManager2
        '
        Me.BarManager2.DockControls.Add(Me.BarDockControl1)
        Me.BarManager2.DockControls.Add(Me.BarDockControl2)
        Me.BarManager2.DockControls.Add(Me.BarDockControl3)
        Me.BarManager2.DockControls.Add(Me.BarDockControl4)
        Me.BarManager2.DockManager = Me.dmgCostModel
        Me.BarManager2.Form = Me
        Me.BarManager2.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnBarImagePaste, Me.btnBarImageDelete, Me.btnBarShowImage, Me.btnUploadPayItemDoc, Me.btnUploadPayItemCameraImage})
        Me.BarManager2.MaxItemId = 5
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Manager = Me.BarManager2
        Me.BarDockControl1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BarDockControl1.Size = New System.Drawing.Size(1933, 0)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 918)
        Me.BarDockControl2.Manager = Me.BarManager2
        Me.BarDockControl2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BarDockControl2.Size = New System.Drawing.Size(1933, 0)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl3.Manager = Me.BarManager2
        Me.BarDockControl3.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 918)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(1933, 0)
        Me.BarDockControl4.Manager = Me.BarManager2
        Me.BarDockControl4.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 918)
        '
        'btnBarImagePaste
        '
        Me.btnBarImagePaste.Caption = "Paste"
        Me.btnBarImagePaste.Id = 0
        Me.btnBarImagePaste.ImageOptions.SvgImage = CType(resources.GetObject("btnBarImagePaste.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnBarImagePaste.ImageOptions.SvgImageSize = New System.Drawing.Size(32, 32)
        Me.btnBarImagePaste.Name = "btnBarImagePaste"
        Me.btnBarImagePaste.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnBarImageDelete
        '
        Me.btnBarImageDelete.Caption = "Delete"
        Me.btnBarImageDelete.Id = 1
        Me.btnBarImageDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnBarImageDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnBarImageDelete.ImageOptions.SvgImageSize = New System.Drawing.Size(32, 32)
        Me.btnBarImageDelete.Name = "btnBarImageDelete"
        '
        'btnBarShowImage
        '
        Me.btnBarShowImage.Caption = "Open Document"
        Me.btnBarShowImage.Id = 2
        Me.btnBarShowImage.ImageOptions.SvgImage = CType(resources.GetObject("btnBarShowImage.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnBarShowImage.ImageOptions.SvgImageSize = New System.Drawing.Size(32, 32)
        Me.btnBarShowImage.Name = "btnBarShowImage"
        '
        'btnUploadPayItemDoc
        '
        Me.btnUploadPayItemDoc.Caption = "Upload Document"
        Me.btnUploadPayItemDoc.Id = 3
        Me.btnUploadPayItemDoc.ImageOptions.SvgImage = CType(resources.GetObject("btnUploadPayItemDoc.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUploadPayItemDoc.ImageOptions.SvgImageSize = New System.Drawing.Size(32, 32)
        Me.btnUploadPayItemDoc.Name = "btnUploadPayItemDoc"
        '
        'btnUploadPayItemCameraImage
        '
        Me.btnUploadPayItemCameraImage.Caption = "Upload from Camera"
        Me.btnUploadPayItemCameraImage.Id = 4
        Me.btnUploadPayItemCameraImage.ImageOptions.SvgImage = CType(resources.GetObject("btnUploadPayItemCameraImage.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUploadPayItemCameraImage.ImageOptions.SvgImageSize = New System.Drawing.Size(32, 32)
        Me.btnUploadPayItemCameraImage.Name = "btnUploadPayItemCameraImage"
        '
        'panelContainer1
        '
        Me.panelContainer1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.panelContainer1.ID = New System.Guid("c9a1b8d5-444f-4f29-93ca-feaf9b640573")
        Me.panelContainer1.Location = New System.Drawing.Point(0, 0)
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.OriginalSize = New System.Drawing.Size(604, 200)
        Me.panelContainer1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.panelContainer1.SavedIndex = 0
        Me.panelContainer1.Size = New System.Drawing.Size(604, 762)
        Me.panelContainer1.Tabbed = True
        Me.panelContainer1.Text = "panelContainer1"
        '
        'grcPrjPhases
        '
        Me.grcPrjPhases.DataMember = "prjph"
        Me.grcPrjPhases.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcPrjPhases.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcPrjPhases.Location = New System.Drawing.Point(0, 0)
        Me.grcPrjPhases.MainView = Me.dgvPrjPhases
        Me.grcPrjPhases.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcPrjPhases.Name = "grcPrjPhases"
        Me.grcPrjPhases.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2, Me.RepositoryItemCalcEdit2})
        Me.grcPrjPhases.Size = New System.Drawing.Size(1933, 750)
        Me.grcPrjPhases.TabIndex = 2
        Me.grcPrjPhases.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPrjPhases})
        '
        'dgvPrjPhases
        '
        Me.dgvPrjPhases.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.dgvPrjPhases.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.dgvPrjPhases.ColumnPanelRowHeight = 0
        Me.dgvPrjPhases.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPrjPhId, Me.colPrjPhDe, Me.colPrjPhSort, Me.colPrjPhNo, Me.colPrjMaIdPrjPhase, Me.colPrjPhSubId, Me.colPrjPhBillingDetail, Me.colAlvariaCrByPrjPhase, Me.colAlvariaCrByDaPrjPhase, Me.colAlvariaMoByPrjPhase, Me.colAlvariaMoByDaPrjPhase, Me.colPrjPhGoogleLoc, Me.colPrjPhIncTot, Me.colPrjPhDefId, Me.colPrjPhQty, Me.colPrjPhCostLab, Me.colPrjPhCostLabHr, Me.colPrjPhCostMat, Me.colPrjPhCostEqp, Me.colPrjPhCostSub, Me.colPrjPhCostOth, Me.colPrjPhCostTotal, Me.colPrjPhPriceTotal, Me.colPrjPhQtyUm, Me.colCostUnit, Me.colPriceUnit})
        Me.dgvPrjPhases.FooterPanelHeight = 0
        Me.dgvPrjPhases.GridControl = Me.grcPrjPhases
        Me.dgvPrjPhases.GroupRowHeight = 0
        Me.dgvPrjPhases.LevelIndent = 0
        Me.dgvPrjPhases.Name = "dgvPrjPhases"
        Me.dgvPrjPhases.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvPrjPhases.OptionsEditForm.PopupEditFormWidth = 799
        Me.dgvPrjPhases.OptionsSelection.MultiSelect = True
        Me.dgvPrjPhases.OptionsView.ColumnAutoWidth = False
        Me.dgvPrjPhases.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvPrjPhases.OptionsView.ShowGroupPanel = False
        Me.dgvPrjPhases.OptionsView.ShowViewCaption = True
        Me.dgvPrjPhases.PreviewIndent = 0
        Me.dgvPrjPhases.RowHeight = 0
        Me.dgvPrjPhases.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPrjPhSort, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvPrjPhases.ViewCaption = "Phases"
        Me.dgvPrjPhases.ViewCaptionHeight = 30
        '
        'colPrjPhId
        '
        Me.colPrjPhId.Caption = "Phase Id"
        Me.colPrjPhId.FieldName = "PrjPhId"
        Me.colPrjPhId.Name = "colPrjPhId"
        '
        'colPrjPhDe
        '
        Me.colPrjPhDe.Caption = "Description"
        Me.colPrjPhDe.FieldName = "PrjPhDe"
        Me.colPrjPhDe.Name = "colPrjPhDe"
        Me.colPrjPhDe.Visible = True
        Me.colPrjPhDe.VisibleIndex = 0
        Me.colPrjPhDe.Width = 437
        '
        'colPrjPhSort
        '
        Me.colPrjPhSort.Caption = "Phase Sort Value"
        Me.colPrjPhSort.FieldName = "PrjPhSort"
        Me.colPrjPhSort.Name = "colPrjPhSort"
        Me.colPrjPhSort.Visible = True
        Me.colPrjPhSort.VisibleIndex = 1
        Me.colPrjPhSort.Width = 115
        '
        'colPrjPhNo
        '
        Me.colPrjPhNo.Caption = "Notes"
        Me.colPrjPhNo.FieldName = "PrjPhNo"
        Me.colPrjPhNo.Name = "colPrjPhNo"
        Me.colPrjPhNo.Visible = True
        Me.colPrjPhNo.VisibleIndex = 8
        Me.colPrjPhNo.Width = 465
        '
        'colPrjMaIdPrjPhase
        '
        Me.colPrjMaIdPrjPhase.Caption = "Project"
        Me.colPrjMaIdPrjPhase.FieldName = "PrjMaId"
        Me.colPrjMaIdPrjPhase.Name = "colPrjMaIdPrjPhase"
        '
        'colPrjPhSubId
        '
        Me.colPrjPhSubId.Caption = "Sub-Total ID"
        Me.colPrjPhSubId.FieldName = "PrjPhSubId"
        Me.colPrjPhSubId.Name = "colPrjPhSubId"
        '
        'colPrjPhBillingDetail
        '
        Me.colPrjPhBillingDetail.Caption = "Billing Detail"
        Me.colPrjPhBillingDetail.FieldName = "PrjPhBillingDetail"
        Me.colPrjPhBillingDetail.Name = "colPrjPhBillingDetail"
        '
        'colAlvariaCrByPrjPhase
        '
        Me.colAlvariaCrByPrjPhase.Caption = "Created By"
        Me.colAlvariaCrByPrjPhase.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrByPrjPhase.Name = "colAlvariaCrByPrjPhase"
        Me.colAlvariaCrByPrjPhase.OptionsColumn.ReadOnly = True
        '
        'colAlvariaCrByDaPrjPhase
        '
        Me.colAlvariaCrByDaPrjPhase.Caption = "Created"
        Me.colAlvariaCrByDaPrjPhase.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDaPrjPhase.Name = "colAlvariaCrByDaPrjPhase"
        Me.colAlvariaCrByDaPrjPhase.OptionsColumn.ReadOnly = True
        '
        'colAlvariaMoByPrjPhase
        '
        Me.colAlvariaMoByPrjPhase.Caption = "Modified By"
        Me.colAlvariaMoByPrjPhase.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoByPrjPhase.Name = "colAlvariaMoByPrjPhase"
        Me.colAlvariaMoByPrjPhase.OptionsColumn.ReadOnly = True
        '
        'colAlvariaMoByDaPrjPhase
        '
        Me.colAlvariaMoByDaPrjPhase.Caption = "Modified"
        Me.colAlvariaMoByDaPrjPhase.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDaPrjPhase.Name = "colAlvariaMoByDaPrjPhase"
        Me.colAlvariaMoByDaPrjPhase.OptionsColumn.ReadOnly = True
        '
        'colPrjPhGoogleLoc
        '
        Me.colPrjPhGoogleLoc.Caption = "Map Link"
        Me.colPrjPhGoogleLoc.FieldName = "PrjPhGoogleLoc"
        Me.colPrjPhGoogleLoc.Name = "colPrjPhGoogleLoc"
        '
        'colPrjPhIncTot
        '
        Me.colPrjPhIncTot.Caption = "Include in Total"
        Me.colPrjPhIncTot.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.colPrjPhIncTot.FieldName = "PrjPhIncTot"
        Me.colPrjPhIncTot.Name = "colPrjPhIncTot"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ValueChecked = 1
        Me.RepositoryItemCheckEdit2.ValueUnchecked = 0
        '
        'colPrjPhDefId
        '
        Me.colPrjPhDefId.Caption = "Default Phase"
        Me.colPrjPhDefId.FieldName = "PrjPhDefId"
        Me.colPrjPhDefId.Name = "colPrjPhDefId"
        '
        'colPrjPhQty
        '
        Me.colPrjPhQty.Caption = "Phase Qty"
        Me.colPrjPhQty.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colPrjPhQty.DisplayFormat.FormatString = "n2"
        Me.colPrjPhQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjPhQty.FieldName = "PrjPhQty"
        Me.colPrjPhQty.Name = "colPrjPhQty"
        Me.colPrjPhQty.Visible = True
        Me.colPrjPhQty.VisibleIndex = 2
        Me.colPrjPhQty.Width = 161
        '
        'RepositoryItemCalcEdit2
        '
        Me.RepositoryItemCalcEdit2.AutoHeight = False
        Me.RepositoryItemCalcEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit2.Name = "RepositoryItemCalcEdit2"
        '
        'colPrjPhCostLab
        '
        Me.colPrjPhCostLab.Caption = "Labor Cost"
        Me.colPrjPhCostLab.DisplayFormat.FormatString = "c2"
        Me.colPrjPhCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjPhCostLab.FieldName = "PrjPhCostLab"
        Me.colPrjPhCostLab.Name = "colPrjPhCostLab"
        Me.colPrjPhCostLab.Width = 115
        '
        'colPrjPhCostLabHr
        '
        Me.colPrjPhCostLabHr.Caption = "Labor Hours"
        Me.colPrjPhCostLabHr.FieldName = "PrjPhCostLabHr"
        Me.colPrjPhCostLabHr.Name = "colPrjPhCostLabHr"
        Me.colPrjPhCostLabHr.Width = 115
        '
        'colPrjPhCostMat
        '
        Me.colPrjPhCostMat.Caption = "Materials"
        Me.colPrjPhCostMat.DisplayFormat.FormatString = "c2"
        Me.colPrjPhCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjPhCostMat.FieldName = "PrjPhCostMat"
        Me.colPrjPhCostMat.Name = "colPrjPhCostMat"
        Me.colPrjPhCostMat.Width = 115
        '
        'colPrjPhCostEqp
        '
        Me.colPrjPhCostEqp.Caption = "Equipment"
        Me.colPrjPhCostEqp.DisplayFormat.FormatString = "c2"
        Me.colPrjPhCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjPhCostEqp.FieldName = "PrjPhCostEqp"
        Me.colPrjPhCostEqp.Name = "colPrjPhCostEqp"
        Me.colPrjPhCostEqp.Width = 115
        '
        'colPrjPhCostSub
        '
        Me.colPrjPhCostSub.Caption = "Subs"
        Me.colPrjPhCostSub.DisplayFormat.FormatString = "c2"
        Me.colPrjPhCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjPhCostSub.FieldName = "PrjPhCostSub"
        Me.colPrjPhCostSub.Name = "colPrjPhCostSub"
        Me.colPrjPhCostSub.Width = 115
        '
        'colPrjPhCostOth
        '
        Me.colPrjPhCostOth.Caption = "Other"
        Me.colPrjPhCostOth.DisplayFormat.FormatString = "c2"
        Me.colPrjPhCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjPhCostOth.FieldName = "PrjPhCostOth"
        Me.colPrjPhCostOth.Name = "colPrjPhCostOth"
        Me.colPrjPhCostOth.Width = 115
        '
        'colPrjPhCostTotal
        '
        Me.colPrjPhCostTotal.Caption = "Total Cost"
        Me.colPrjPhCostTotal.DisplayFormat.FormatString = "c2"
        Me.colPrjPhCostTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjPhCostTotal.FieldName = "PrjPhCostTotal"
        Me.colPrjPhCostTotal.Name = "colPrjPhCostTotal"
        Me.colPrjPhCostTotal.Visible = True
        Me.colPrjPhCostTotal.VisibleIndex = 5
        Me.colPrjPhCostTotal.Width = 155
        '
        'colPrjPhPriceTotal
        '
        Me.colPrjPhPriceTotal.Caption = "Price Total"
        Me.colPrjPhPriceTotal.DisplayFormat.FormatString = "c2"
        Me.colPrjPhPriceTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrjPhPriceTotal.FieldName = "PrjPhPriceTotal"
        Me.colPrjPhPriceTotal.Name = "colPrjPhPriceTotal"
        Me.colPrjPhPriceTotal.Visible = True
        Me.colPrjPhPriceTotal.VisibleIndex = 7
        Me.colPrjPhPriceTotal.Width = 174
        '
        'colPrjPhQtyUm
        '
        Me.colPrjPhQtyUm.Caption = "UM"
        Me.colPrjPhQtyUm.FieldName = "PrjPhQtyUm"
        Me.colPrjPhQtyUm.Name = "colPrjPhQtyUm"
        Me.colPrjPhQtyUm.Visible = True
        Me.colPrjPhQtyUm.VisibleIndex = 3
        '
        'colCostUnit
        '
        Me.colCostUnit.Caption = "Cost Unit"
        Me.colCostUnit.DisplayFormat.FormatString = "c2"
        Me.colCostUnit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCostUnit.FieldName = "CostUnit"
        Me.colCostUnit.Name = "colCostUnit"
        Me.colCostUnit.Visible = True
        Me.colCostUnit.VisibleIndex = 4
        Me.colCostUnit.Width = 150
        '
        'colPriceUnit
        '
        Me.colPriceUnit.Caption = "Price Unit"
        Me.colPriceUnit.DisplayFormat.FormatString = "c2"
        Me.colPriceUnit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    End Sub

End Class
