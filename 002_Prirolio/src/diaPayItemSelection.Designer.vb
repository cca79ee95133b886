<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class diaPayItemSelection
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaPayItemSelection))
        Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue4 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.colCmoPayUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.diaOK = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcPayItemSelection = New DevExpress.XtraGrid.GridControl()
        Me.dgvPayItemSelection = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmoPayNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayQt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayCostTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPaySuId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTdeId_Pay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqCnId_CmoPay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayType = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcPayItemSelection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPayItemSelection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colCmoPayUp
        '
        Me.colCmoPayUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPayUp.Caption = "Unit Price"
        Me.colCmoPayUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayUp.FieldName = "CmoPayUp"
        Me.colCmoPayUp.MinWidth = 23
        Me.colCmoPayUp.Name = "colCmoPayUp"
        Me.colCmoPayUp.Visible = True
        Me.colCmoPayUp.VisibleIndex = 5
        Me.colCmoPayUp.Width = 125
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.diaOK, Me.btnCancel})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 3
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(1257, 209)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'diaOK
        '
        Me.diaOK.Caption = "OK"
        Me.diaOK.Id = 1
        Me.diaOK.ImageOptions.SvgImage = CType(resources.GetObject("diaOK.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.diaOK.Name = "diaOK"
        '
        'btnCancel
        '
        Me.btnCancel.Caption = "Cancel"
        Me.btnCancel.Id = 2
        Me.btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancel.Name = "btnCancel"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Dialog"
        '
        'pgrDialog
        '
        Me.pgrDialog.ItemLinks.Add(Me.diaOK)
        Me.pgrDialog.ItemLinks.Add(Me.btnCancel)
        Me.pgrDialog.Name = "pgrDialog"
        Me.pgrDialog.Text = "Dialog"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 775)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1257, 39)
        '
        'grcPayItemSelection
        '
        Me.grcPayItemSelection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcPayItemSelection.Location = New System.Drawing.Point(0, 209)
        Me.grcPayItemSelection.MainView = Me.dgvPayItemSelection
        Me.grcPayItemSelection.MenuManager = Me.RibbonControl
        Me.grcPayItemSelection.Name = "grcPayItemSelection"
        Me.grcPayItemSelection.Size = New System.Drawing.Size(1257, 566)
        Me.grcPayItemSelection.TabIndex = 2
        Me.grcPayItemSelection.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPayItemSelection})
        '
        'dgvPayItemSelection
        '
        Me.dgvPayItemSelection.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.dgvPayItemSelection.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvPayItemSelection.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dgvPayItemSelection.Appearance.Row.Options.UseFont = True
        Me.dgvPayItemSelection.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoPayNo, Me.colCmoPayId, Me.colCmoPayDe, Me.colCmoPayQt, Me.colCmoPayUm, Me.colCmoPayUp, Me.colCmoPayTot, Me.colCmoPayNotes, Me.colCmoPayCostUp, Me.colCmoPayCostTot, Me.colCmoPaySuId, Me.colPrjMaId, Me.colTdeId_Pay, Me.colRfqCnId_CmoPay, Me.colCmoPayType})
        Me.dgvPayItemSelection.DetailHeight = 1500
        GridFormatRule4.Column = Me.colCmoPayUp
        GridFormatRule4.ColumnApplyTo = Me.colCmoPayUp
        GridFormatRule4.Name = "Format0"
        FormatConditionRuleValue4.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue4.Expression = "[CmoPayUp] <= 0"
        FormatConditionRuleValue4.PredefinedName = "Red Bold Text"
        GridFormatRule4.Rule = FormatConditionRuleValue4
        Me.dgvPayItemSelection.FormatRules.Add(GridFormatRule4)
        Me.dgvPayItemSelection.GridControl = Me.grcPayItemSelection
        Me.dgvPayItemSelection.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayTot", Me.colCmoPayTot, "{0:c2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayCostTot", Me.colCmoPayCostTot, "{0:c2}")})
        Me.dgvPayItemSelection.Name = "dgvPayItemSelection"
        Me.dgvPayItemSelection.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvPayItemSelection.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvPayItemSelection.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvPayItemSelection.OptionsBehavior.Editable = False
        Me.dgvPayItemSelection.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.dgvPayItemSelection.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvPayItemSelection.OptionsDetail.AutoZoomDetail = True
        Me.dgvPayItemSelection.OptionsDetail.ShowDetailTabs = False
        Me.dgvPayItemSelection.OptionsEditForm.EditFormColumnCount = 2
        Me.dgvPayItemSelection.OptionsEditForm.PopupEditFormWidth = 600
        Me.dgvPayItemSelection.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvPayItemSelection.OptionsMenu.ShowFooterItem = True
        Me.dgvPayItemSelection.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.dgvPayItemSelection.OptionsSelection.MultiSelect = True
        Me.dgvPayItemSelection.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.dgvPayItemSelection.OptionsView.ColumnAutoWidth = False
        Me.dgvPayItemSelection.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvPayItemSelection.OptionsView.RowAutoHeight = True
        Me.dgvPayItemSelection.OptionsView.ShowDetailButtons = False
        Me.dgvPayItemSelection.OptionsView.ShowFooter = True
        Me.dgvPayItemSelection.OptionsView.ShowGroupPanel = False
        Me.dgvPayItemSelection.OptionsView.ShowGroupPanelColumnsAsSingleRow = True
        Me.dgvPayItemSelection.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.None
        Me.dgvPayItemSelection.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoPayNo, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvPayItemSelection.ViewCaption = "Cost Model"
        '
        'colCmoPayNo
        '
        Me.colCmoPayNo.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayNo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPayNo.Caption = "Pay Item No."
        Me.colCmoPayNo.FieldName = "CmoPayNo"
        Me.colCmoPayNo.MinWidth = 23
        Me.colCmoPayNo.Name = "colCmoPayNo"
        Me.colCmoPayNo.Visible = True
        Me.colCmoPayNo.VisibleIndex = 1
        Me.colCmoPayNo.Width = 151
        '
        'colCmoPayId
        '
        Me.colCmoPayId.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayId.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPayId.Caption = "Pay Item Id"
        Me.colCmoPayId.FieldName = "CmoPayId"
        Me.colCmoPayId.MinWidth = 23
        Me.colCmoPayId.Name = "colCmoPayId"
        Me.colCmoPayId.OptionsColumn.AllowEdit = False
        Me.colCmoPayId.Width = 146
        '
        'colCmoPayDe
        '
        Me.colCmoPayDe.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayDe.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPayDe.Caption = "Description"
        Me.colCmoPayDe.FieldName = "CmoPayDe"
        Me.colCmoPayDe.MinWidth = 23
        Me.colCmoPayDe.Name = "colCmoPayDe"
        Me.colCmoPayDe.OptionsEditForm.ColumnSpan = 2
        Me.colCmoPayDe.Visible = True
        Me.colCmoPayDe.VisibleIndex = 2
        Me.colCmoPayDe.Width = 369
        '
        'colCmoPayQt
        '
        Me.colCmoPayQt.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayQt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayQt.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPayQt.Caption = "Qty"
        Me.colCmoPayQt.DisplayFormat.FormatString = "n2"
        Me.colCmoPayQt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayQt.FieldName = "CmoPayQt"
        Me.colCmoPayQt.MinWidth = 23
        Me.colCmoPayQt.Name = "colCmoPayQt"
        Me.colCmoPayQt.Visible = True
        Me.colCmoPayQt.VisibleIndex = 3
        Me.colCmoPayQt.Width = 120
        '
        'colCmoPayUm
        '
        Me.colCmoPayUm.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayUm.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayUm.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPayUm.Caption = "UM"
        Me.colCmoPayUm.FieldName = "CmoPayUm"
        Me.colCmoPayUm.MinWidth = 23
        Me.colCmoPayUm.Name = "colCmoPayUm"
        Me.colCmoPayUm.Visible = True
        Me.colCmoPayUm.VisibleIndex = 4
        Me.colCmoPayUm.Width = 58
        '
        'colCmoPayTot
        '
        Me.colCmoPayTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPayTot.Caption = "Total Price"
        Me.colCmoPayTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayTot.FieldName = "CmoPayTot"
        Me.colCmoPayTot.MinWidth = 23
        Me.colCmoPayTot.Name = "colCmoPayTot"
        Me.colCmoPayTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayTot", "{0:c2}")})
        Me.colCmoPayTot.Width = 134
        '
        'colCmoPayNotes
        '
        Me.colCmoPayNotes.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayNotes.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayNotes.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPayNotes.Caption = "Notes"
        Me.colCmoPayNotes.FieldName = "CmoPayNotes"
        Me.colCmoPayNotes.MinWidth = 23
        Me.colCmoPayNotes.Name = "colCmoPayNotes"
        Me.colCmoPayNotes.Width = 467
        '
        'colCmoPayCostUp
        '
        Me.colCmoPayCostUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayCostUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPayCostUp.Caption = "Unit Cost"
        Me.colCmoPayCostUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostUp.FieldName = "CmoPayCostUp"
        Me.colCmoPayCostUp.MinWidth = 23
        Me.colCmoPayCostUp.Name = "colCmoPayCostUp"
        Me.colCmoPayCostUp.OptionsColumn.AllowEdit = False
        Me.colCmoPayCostUp.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoPayCostUp.Width = 121
        '
        'colCmoPayCostTot
        '
        Me.colCmoPayCostTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayCostTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayCostTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPayCostTot.Caption = "Total Cost"
        Me.colCmoPayCostTot.DisplayFormat.FormatString = "c2"
        Me.colCmoPayCostTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayCostTot.FieldName = "CmoPayCostTot"
        Me.colCmoPayCostTot.MinWidth = 23
        Me.colCmoPayCostTot.Name = "colCmoPayCostTot"
        Me.colCmoPayCostTot.OptionsColumn.AllowEdit = False
        Me.colCmoPayCostTot.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCmoPayCostTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayCostTot", "{0:c2}")})
        Me.colCmoPayCostTot.Width = 143
        '
        'colCmoPaySuId
        '
        Me.colCmoPaySuId.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPaySuId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPaySuId.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPaySuId.Caption = "Sub-Total Phase"
        Me.colCmoPaySuId.FieldName = "CmoPaySuId"
        Me.colCmoPaySuId.MinWidth = 23
        Me.colCmoPaySuId.Name = "colCmoPaySuId"
        Me.colCmoPaySuId.OptionsColumn.AllowEdit = False
        Me.colCmoPaySuId.Visible = True
        Me.colCmoPaySuId.VisibleIndex = 6
        Me.colCmoPaySuId.Width = 363
        '
        'colPrjMaId
        '
        Me.colPrjMaId.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaId.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPrjMaId.Caption = "Project"
        Me.colPrjMaId.FieldName = "PrjMaId"
        Me.colPrjMaId.MinWidth = 23
        Me.colPrjMaId.Name = "colPrjMaId"
        Me.colPrjMaId.OptionsColumn.AllowEdit = False
        Me.colPrjMaId.Width = 87
        '
        'colTdeId_Pay
        '
        Me.colTdeId_Pay.AppearanceHeader.Options.UseTextOptions = True
        Me.colTdeId_Pay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTdeId_Pay.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colTdeId_Pay.Caption = "Trade"
        Me.colTdeId_Pay.FieldName = "TdeId"
        Me.colTdeId_Pay.MinWidth = 23
        Me.colTdeId_Pay.Name = "colTdeId_Pay"
        Me.colTdeId_Pay.OptionsColumn.AllowEdit = False
        Me.colTdeId_Pay.Visible = True
        Me.colTdeId_Pay.VisibleIndex = 7
        Me.colTdeId_Pay.Width = 87
        '
        'colRfqCnId_CmoPay
        '
        Me.colRfqCnId_CmoPay.AppearanceHeader.Options.UseTextOptions = True
        Me.colRfqCnId_CmoPay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRfqCnId_CmoPay.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colRfqCnId_CmoPay.Caption = "Vendor"
        Me.colRfqCnId_CmoPay.FieldName = "RfqCnId"
        Me.colRfqCnId_CmoPay.MinWidth = 23
        Me.colRfqCnId_CmoPay.Name = "colRfqCnId_CmoPay"
        Me.colRfqCnId_CmoPay.Width = 87
        '
        'colCmoPayType
        '
        Me.colCmoPayType.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayType.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayType.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCmoPayType.Caption = "Pay Type"
        Me.colCmoPayType.FieldName = "CmoPayType"
        Me.colCmoPayType.MinWidth = 23
        Me.colCmoPayType.Name = "colCmoPayType"
        Me.colCmoPayType.Width = 87
        '
        'diaPayItemSelection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1257, 814)
        Me.Controls.Add(Me.grcPayItemSelection)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Me.Name = "diaPayItemSelection"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Select Pay Items"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcPayItemSelection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPayItemSelection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcPayItemSelection As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPayItemSelection As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoPayNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayQt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPaySuId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTdeId_Pay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqCnId_CmoPay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents diaOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
End Class
