Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'colCmoPayCostPlugEqpUp
        '
        colCmoPayCostPlugEqpUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostPlugEqpUp.Caption = "Plug Equip Unit"
        colCmoPayCostPlugEqpUp.ColumnEdit = cedPlugTotal
        colCmoPayCostPlugEqpUp.DisplayFormat.FormatString = "c2"
        colCmoPayCostPlugEqpUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostPlugEqpUp.FieldName = "CmoPayCostPlugEqpUp"
        colCmoPayCostPlugEqpUp.MinWidth = 150
        colCmoPayCostPlugEqpUp.Name = "colCmoPayCostPlugEqpUp"
        colCmoPayCostPlugEqpUp.Tag = "10"
        colCmoPayCostPlugEqpUp.Width = 199
        '
        'colCmoPayCostPlugEqpTot
        '
        colCmoPayCostPlugEqpTot.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostPlugEqpTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostPlugEqpTot.Caption = "Plug Equip Total"
        colCmoPayCostPlugEqpTot.ColumnEdit = cedPlugTotal
        colCmoPayCostPlugEqpTot.DisplayFormat.FormatString = "c2"
        colCmoPayCostPlugEqpTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostPlugEqpTot.FieldName = "CmoPayCostPlugEqpTot"
        colCmoPayCostPlugEqpTot.MinWidth = 150
        colCmoPayCostPlugEqpTot.Name = "colCmoPayCostPlugEqpTot"
        colCmoPayCostPlugEqpTot.Tag = "20"
        colCmoPayCostPlugEqpTot.Width = 199
        '
        'colCmoPayCostPlugMatUp
        '
        colCmoPayCostPlugMatUp.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostPlugMatUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostPlugMatUp.Caption = "Plug Material Unit"
        colCmoPayCostPlugMatUp.ColumnEdit = cedPlugTotal
        colCmoPayCostPlugMatUp.DisplayFormat.FormatString = "c2"
        colCmoPayCostPlugMatUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostPlugMatUp.FieldName = "CmoPayCostPlugMatUp"
        colCmoPayCostPlugMatUp.MinWidth = 150
        colCmoPayCostPlugMatUp.Name = "colCmoPayCostPlugMatUp"
        colCmoPayCostPlugMatUp.Tag = "10"
        colCmoPayCostPlugMatUp.Width = 199
        '
        'colCmoPayCostPlugMatTot
        '
        colCmoPayCostPlugMatTot.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostPlugMatTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostPlugMatTot.Caption = "Plug Material Total"
        colCmoPayCostPlugMatTot.ColumnEdit = cedPlugTotal
        colCmoPayCostPlugMatTot.DisplayFormat.FormatString = "c2"
        colCmoPayCostPlugMatTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostPlugMatTot.FieldName = "CmoPayCostPlugMatTot"
        colCmoPayCostPlugMatTot.MinWidth = 150
        colCmoPayCostPlugMatTot.Name = "colCmoPayCostPlugMatTot"
        colCmoPayCostPlugMatTot.Tag = "20"
        colCmoPayCostPlugMatTot.Width = 199
        '
        'colCmoPayCostPlugSubUp
        '
        colCmoPayCostPlugSubUp.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostPlugSubUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostPlugSubUp.Caption = "Plug Sub Unit"
        colCmoPayCostPlugSubUp.ColumnEdit = cedPlugTotal
        colCmoPayCostPlugSubUp.DisplayFormat.FormatString = "c2"
        colCmoPayCostPlugSubUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostPlugSubUp.FieldName = "CmoPayCostPlugSubUp"
        colCmoPayCostPlugSubUp.MinWidth = 150
        colCmoPayCostPlugSubUp.Name = "colCmoPayCostPlugSubUp"
        colCmoPayCostPlugSubUp.Tag = "10"
        colCmoPayCostPlugSubUp.Width = 199
        '
        'colCmoPayCostPlugSubTot
        '
        colCmoPayCostPlugSubTot.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostPlugSubTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostPlugSubTot.Caption = "Plug Sub Total"
        colCmoPayCostPlugSubTot.ColumnEdit = cedPlugTotal
        colCmoPayCostPlugSubTot.DisplayFormat.FormatString = "c2"
        colCmoPayCostPlugSubTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostPlugSubTot.FieldName = "CmoPayCostPlugSubTot"
        colCmoPayCostPlugSubTot.MinWidth = 150
        colCmoPayCostPlugSubTot.Name = "colCmoPayCostPlugSubTot"
        colCmoPayCostPlugSubTot.Tag = "20"
        colCmoPayCostPlugSubTot.Width = 199
        '
        'colCmoPayCostPlugOthUp
        '
        colCmoPayCostPlugOthUp.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostPlugOthUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostPlugOthUp.Caption = "Plug Other Unit"
        colCmoPayCostPlugOthUp.ColumnEdit = cedPlugTotal
        colCmoPayCostPlugOthUp.DisplayFormat.FormatString = "c2"
        colCmoPayCostPlugOthUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostPlugOthUp.FieldName = "CmoPayCostPlugOthUp"
        colCmoPayCostPlugOthUp.MinWidth = 150
        colCmoPayCostPlugOthUp.Name = "colCmoPayCostPlugOthUp"
        colCmoPayCostPlugOthUp.Tag = "10"
        colCmoPayCostPlugOthUp.Width = 199
        '
        'colCmoPayCostPlugOthTot
        '
        colCmoPayCostPlugOthTot.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostPlugOthTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostPlugOthTot.Caption = "Plug Other Total"
        colCmoPayCostPlugOthTot.ColumnEdit = cedPlugTotal
        colCmoPayCostPlugOthTot.DisplayFormat.FormatString = "c2"
        colCmoPayCostPlugOthTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostPlugOthTot.FieldName = "CmoPayCostPlugOthTot"
        colCmoPayCostPlugOthTot.MinWidth = 150
        colCmoPayCostPlugOthTot.Name = "colCmoPayCostPlugOthTot"
        colCmoPayCostPlugOthTot.Tag = "20"
        colCmoPayCostPlugOthTot.Width = 199
        '
        'colCmoPayCostQuoteMatUp
        '
        colCmoPayCostQuoteMatUp.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostQuoteMatUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostQuoteMatUp.Caption = "Quote Material Unit"
        colCmoPayCostQuoteMatUp.DisplayFormat.FormatString = "c2"
        colCmoPayCostQuoteMatUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostQuoteMatUp.FieldName = "CmoPayCostQuoteMatUp"
        colCmoPayCostQuoteMatUp.Name = "colCmoPayCostQuoteMatUp"
        colCmoPayCostQuoteMatUp.OptionsColumn.ReadOnly = True
        colCmoPayCostQuoteMatUp.Width = 199
        '
        'colCmoPayCostQuoteMatTot
        '
        colCmoPayCostQuoteMatTot.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostQuoteMatTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostQuoteMatTot.Caption = "Quote Material Total"
        colCmoPayCostQuoteMatTot.DisplayFormat.FormatString = "c2"
        colCmoPayCostQuoteMatTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostQuoteMatTot.FieldName = "CmoPayCostQuoteMatTot"
        colCmoPayCostQuoteMatTot.Name = "colCmoPayCostQuoteMatTot"
        colCmoPayCostQuoteMatTot.OptionsColumn.ReadOnly = True
        colCmoPayCostQuoteMatTot.Width = 199
        '
        'colCmoPayCostQuoteSubUp
        '
        colCmoPayCostQuoteSubUp.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostQuoteSubUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostQuoteSubUp.Caption = "Quote Sub Unit"
        colCmoPayCostQuoteSubUp.ColumnEdit = cedPlugTotal
        colCmoPayCostQuoteSubUp.DisplayFormat.FormatString = "c2"
        colCmoPayCostQuoteSubUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostQuoteSubUp.FieldName = "CmoPayCostQuoteSubUp"
        colCmoPayCostQuoteSubUp.Name = "colCmoPayCostQuoteSubUp"
        colCmoPayCostQuoteSubUp.OptionsColumn.ReadOnly = True
        colCmoPayCostQuoteSubUp.Width = 199
        '
        'colCmoPayCostQuoteSubTot
        '
        colCmoPayCostQuoteSubTot.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostQuoteSubTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostQuoteSubTot.Caption = "Quote Sub Total"
        colCmoPayCostQuoteSubTot.ColumnEdit = cedPlugTotal
        colCmoPayCostQuoteSubTot.DisplayFormat.FormatString = "c2"
        colCmoPayCostQuoteSubTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostQuoteSubTot.FieldName = "CmoPayCostQuoteSubTot"
        colCmoPayCostQuoteSubTot.Name = "colCmoPayCostQuoteSubTot"
        colCmoPayCostQuoteSubTot.OptionsColumn.ReadOnly = True
        colCmoPayCostQuoteSubTot.Width = 199
        '
        'colCmoPayNo
        '
        colCmoPayNo.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayNo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayNo.Caption = "No."
        colCmoPayNo.FieldName = "CmoPayNo"
        colCmoPayNo.MinWidth = 22
        colCmoPayNo.Name = "colCmoPayNo"
        colCmoPayNo.Visible = True
        colCmoPayNo.VisibleIndex = 0
        colCmoPayNo.Width = 92
        '
        'colCmoPayId
        '
        colCmoPayId.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayId.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayId.Caption = "Pay Item Id"
        colCmoPayId.FieldName = "CmoPayId"
        colCmoPayId.MinWidth = 22
        colCmoPayId.Name = "colCmoPayId"
        colCmoPayId.OptionsColumn.AllowEdit = False
        colCmoPayId.Width = 146
        '
        'colCostDBCode
        '
        colCostDBCode.AppearanceHeader.Options.UseTextOptions = True
        colCostDBCode.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCostDBCode.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCostDBCode.Caption = "Cost DB Code"
        colCostDBCode.FieldName = "CmoPayLibId"
        colCostDBCode.MinWidth = 22
        colCostDBCode.Name = "colCostDBCode"
        colCostDBCode.Width = 125
        '
        'colCmoPayCl
        '
        colCmoPayCl.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCl.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCl.Caption = "Client No."
        colCmoPayCl.FieldName = "CmoPayCl"
        colCmoPayCl.MinWidth = 22
        colCmoPayCl.Name = "colCmoPayCl"
        colCmoPayCl.Tag = "Import"
        colCmoPayCl.Width = 153
        '
        'colCmoPayDe
        '
        colCmoPayDe.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayDe.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayDe.Caption = "Description"
        colCmoPayDe.ColumnEdit = RepositoryItemMemoEdit1
        colCmoPayDe.FieldName = "CmoPayDe"
        colCmoPayDe.MinWidth = 22
        colCmoPayDe.Name = "colCmoPayDe"
        colCmoPayDe.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        colCmoPayDe.OptionsColumn.FixedWidth = True
        colCmoPayDe.OptionsEditForm.ColumnSpan = 2
        colCmoPayDe.Tag = "Import"
        colCmoPayDe.Visible = True
        colCmoPayDe.VisibleIndex = 1
        colCmoPayDe.Width = 369
        '
        'RepositoryItemMemoEdit1
        '
        RepositoryItemMemoEdit1.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        RepositoryItemMemoEdit1.ValidateOnEnterKey = True
        '
        'colCmoPayQt
        '
        colCmoPayQt.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayQt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayQt.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayQt.Caption = "Qty"
        colCmoPayQt.ColumnEdit = cedPlugTotal
        colCmoPayQt.DisplayFormat.FormatString = "n2"
        colCmoPayQt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayQt.FieldName = "CmoPayQt"
        colCmoPayQt.MinWidth = 22
        colCmoPayQt.Name = "colCmoPayQt"
        colCmoPayQt.Tag = "Import"
        colCmoPayQt.Visible = True
        colCmoPayQt.VisibleIndex = 2
        colCmoPayQt.Width = 120
        '
        'colCmoPayTakTot
        '
        colCmoPayTakTot.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayTakTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayTakTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayTakTot.Caption = "Takeoff Qty"
        colCmoPayTakTot.FieldName = "CmoPayTakTot"
        colCmoPayTakTot.MinWidth = 22
        colCmoPayTakTot.Name = "colCmoPayTakTot"
        colCmoPayTakTot.Width = 87
        '
        'colCmoPayUm
        '
        colCmoPayUm.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayUm.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayUm.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayUm.Caption = "UM"
        colCmoPayUm.FieldName = "CmoPayUm"
        colCmoPayUm.MinWidth = 22
        colCmoPayUm.Name = "colCmoPayUm"
        colCmoPayUm.Tag = "Import"
        colCmoPayUm.Visible = True
        colCmoPayUm.VisibleIndex = 3
        colCmoPayUm.Width = 57
        '
        'colCmoPayUp
        '
        colCmoPayUp.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayUp.Caption = "Unit Price"
        colCmoPayUp.ColumnEdit = cedPlugTotal
        colCmoPayUp.DisplayFormat.FormatString = "c2"
        colCmoPayUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayUp.FieldName = "CmoPayUp"
        colCmoPayUp.MinWidth = 22
        colCmoPayUp.Name = "colCmoPayUp"
        colCmoPayUp.Tag = "Import"
        colCmoPayUp.Visible = True
        colCmoPayUp.VisibleIndex = 6
        colCmoPayUp.Width = 190
        '
        'colCmoPayTot
        '
        colCmoPayTot.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayTot.Caption = "Total Price"
        colCmoPayTot.ColumnEdit = cedPlugTotal
        colCmoPayTot.DisplayFormat.FormatString = "c2"
        colCmoPayTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayTot.FieldName = "CmoPayTot"
        colCmoPayTot.MinWidth = 22
        colCmoPayTot.Name = "colCmoPayTot"
        colCmoPayTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayTot", "{0:c2}")})
        colCmoPayTot.Visible = True
        colCmoPayTot.VisibleIndex = 7
        colCmoPayTot.Width = 188
        '
        'colCmoPayNotes
        '
        colCmoPayNotes.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayNotes.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayNotes.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayNotes.Caption = "Notes"
        colCmoPayNotes.ColumnEdit = memNotes
        colCmoPayNotes.FieldName = "CmoPayNotes"
        colCmoPayNotes.MinWidth = 22
        colCmoPayNotes.Name = "colCmoPayNotes"
        colCmoPayNotes.Tag = "Import"
        colCmoPayNotes.Width = 467
        '
        'memNotes
        '
        memNotes.Name = "memNotes"
        memNotes.NullValuePrompt = "Enter Notes..."
        '
        'colCmoPaySchStartDate
        '
        colCmoPaySchStartDate.AppearanceHeader.Options.UseTextOptions = True
        colCmoPaySchStartDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPaySchStartDate.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPaySchStartDate.Caption = "Sched Start"
        colCmoPaySchStartDate.DisplayFormat.FormatString = "d"
        colCmoPaySchStartDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        colCmoPaySchStartDate.FieldName = "CmoPaySchStartDate"
        colCmoPaySchStartDate.MinWidth = 22
        colCmoPaySchStartDate.Name = "colCmoPaySchStartDate"
        colCmoPaySchStartDate.Width = 87
        '
        'colCmoPaySchEndDate
        '
        colCmoPaySchEndDate.AppearanceHeader.Options.UseTextOptions = True
        colCmoPaySchEndDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPaySchEndDate.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPaySchEndDate.Caption = "Sched Finish"
        colCmoPaySchEndDate.DisplayFormat.FormatString = "d"
        colCmoPaySchEndDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        colCmoPaySchEndDate.FieldName = "CmoPaySchEndDate"
        colCmoPaySchEndDate.MinWidth = 22
        colCmoPaySchEndDate.Name = "colCmoPaySchEndDate"
        colCmoPaySchEndDate.Width = 87
        '
        'colCmoPayActStartDate
        '
        colCmoPayActStartDate.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayActStartDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayActStartDate.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayActStartDate.Caption = "Actual Start"
        colCmoPayActStartDate.FieldName = "CmoPayActStartDate"
        colCmoPayActStartDate.MinWidth = 22
        colCmoPayActStartDate.Name = "colCmoPayActStartDate"
        colCmoPayActStartDate.Width = 87
        '
        'colCmoPayActEndDate
        '
        colCmoPayActEndDate.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayActEndDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayActEndDate.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayActEndDate.Caption = "Actual Finish"
        colCmoPayActEndDate.FieldName = "CmoPayActEndDate"
        colCmoPayActEndDate.MinWidth = 22
        colCmoPayActEndDate.Name = "colCmoPayActEndDate"
        colCmoPayActEndDate.Width = 87
        '
        'colCmoPayPerComplete
        '
        colCmoPayPerComplete.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayPerComplete.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayPerComplete.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayPerComplete.Caption = "Percent Complete"
        colCmoPayPerComplete.FieldName = "CmoPayPerComplete"
        colCmoPayPerComplete.MinWidth = 22
        colCmoPayPerComplete.Name = "colCmoPayPerComplete"
        colCmoPayPerComplete.OptionsColumn.AllowEdit = False
        colCmoPayPerComplete.Width = 87
        '
        'colCmoPayCostUp
        '
        colCmoPayCostUp.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayCostUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostUp.Caption = "Unit Cost"
        colCmoPayCostUp.DisplayFormat.FormatString = "c2"
        colCmoPayCostUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostUp.FieldName = "CmoPayCostUp"
        colCmoPayCostUp.MinWidth = 22
        colCmoPayCostUp.Name = "colCmoPayCostUp"
        colCmoPayCostUp.OptionsColumn.AllowEdit = False
        colCmoPayCostUp.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        colCmoPayCostUp.Visible = True
        colCmoPayCostUp.VisibleIndex = 9
        colCmoPayCostUp.Width = 199
        '
        'colCmoPayCostTot
        '
        colCmoPayCostTot.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayCostTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostTot.Caption = "Total Cost"
        colCmoPayCostTot.DisplayFormat.FormatString = "c2"
        colCmoPayCostTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostTot.FieldName = "CmoPayCostTot"
        colCmoPayCostTot.MinWidth = 22
        colCmoPayCostTot.Name = "colCmoPayCostTot"
        colCmoPayCostTot.OptionsColumn.AllowEdit = False
        colCmoPayCostTot.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        colCmoPayCostTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CmoPayCostTot", "{0:c2}")})
        colCmoPayCostTot.Visible = True
        colCmoPayCostTot.VisibleIndex = 10
        colCmoPayCostTot.Width = 199
        '
        'colCmoPayDetailUp
        '
        colCmoPayDetailUp.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayDetailUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayDetailUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayDetailUp.Caption = "Detail Unit"
        colCmoPayDetailUp.DisplayFormat.FormatString = "c2"
        colCmoPayDetailUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayDetailUp.FieldName = "CmoPayDetailUp"
        colCmoPayDetailUp.MinWidth = 22
        colCmoPayDetailUp.Name = "colCmoPayDetailUp"
        colCmoPayDetailUp.OptionsColumn.AllowEdit = False
        colCmoPayDetailUp.Width = 87
        '
        'colCmoPayDetailTot
        '
        colCmoPayDetailTot.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayDetailTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayDetailTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayDetailTot.Caption = "Detail Total"
        colCmoPayDetailTot.DisplayFormat.FormatString = "c2"
        colCmoPayDetailTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayDetailTot.FieldName = "CmoPayDetailTot"
        colCmoPayDetailTot.MinWidth = 22
        colCmoPayDetailTot.Name = "colCmoPayDetailTot"
        colCmoPayDetailTot.OptionsColumn.AllowEdit = False
        colCmoPayDetailTot.Width = 87
        '
        'colCmoPayCostQuoteUp
        '
        colCmoPayCostQuoteUp.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostQuoteUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayCostQuoteUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostQuoteUp.Caption = "Quote Unit"
        colCmoPayCostQuoteUp.DisplayFormat.FormatString = "c2"
        colCmoPayCostQuoteUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostQuoteUp.FieldName = "CmoPayCostQuoteUp"
        colCmoPayCostQuoteUp.MinWidth = 22
        colCmoPayCostQuoteUp.Name = "colCmoPayCostQuoteUp"
        colCmoPayCostQuoteUp.OptionsColumn.ReadOnly = True
        colCmoPayCostQuoteUp.Width = 199
        '
        'colCmoPayCostQuote
        '
        colCmoPayCostQuote.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostQuote.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayCostQuote.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostQuote.Caption = "Quote Total"
        colCmoPayCostQuote.DisplayFormat.FormatString = "c2"
        colCmoPayCostQuote.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostQuote.FieldName = "CmoPayCostQuote"
        colCmoPayCostQuote.MinWidth = 22
        colCmoPayCostQuote.Name = "colCmoPayCostQuote"
        colCmoPayCostQuote.OptionsColumn.ReadOnly = True
        colCmoPayCostQuote.Width = 199
        '
        'colCmoPayCostSource
        '
        colCmoPayCostSource.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostSource.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayCostSource.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostSource.Caption = "Cost Source"
        colCmoPayCostSource.FieldName = "CmoPayCostSource"
        colCmoPayCostSource.MinWidth = 22
        colCmoPayCostSource.Name = "colCmoPayCostSource"
        colCmoPayCostSource.Visible = True
        colCmoPayCostSource.VisibleIndex = 4
        colCmoPayCostSource.Width = 132
        '
        'colCmoPayCostPlugUp
        '
        colCmoPayCostPlugUp.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostPlugUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayCostPlugUp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostPlugUp.Caption = "Plug Unit"
        colCmoPayCostPlugUp.DisplayFormat.FormatString = "c2"
        colCmoPayCostPlugUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostPlugUp.FieldName = "CmoPayCostPlugUp"
        colCmoPayCostPlugUp.MinWidth = 22
        colCmoPayCostPlugUp.Name = "colCmoPayCostPlugUp"
        colCmoPayCostPlugUp.OptionsColumn.AllowEdit = False
        colCmoPayCostPlugUp.Width = 199
        '
        'colCmoPayCostPlug
        '
        colCmoPayCostPlug.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostPlug.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayCostPlug.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostPlug.Caption = "Plug Total"
        colCmoPayCostPlug.DisplayFormat.FormatString = "c2"
        colCmoPayCostPlug.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostPlug.FieldName = "CmoPayCostPlug"
        colCmoPayCostPlug.MinWidth = 22
        colCmoPayCostPlug.Name = "colCmoPayCostPlug"
        colCmoPayCostPlug.OptionsColumn.AllowEdit = False
        colCmoPayCostPlug.Width = 199
        '
        'colCmoPayCostLab
        '
        colCmoPayCostLab.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayCostLab.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostLab.Caption = "Labor Total"
        colCmoPayCostLab.DisplayFormat.FormatString = "c2"
        colCmoPayCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostLab.FieldName = "CmoPayCostLab"
        colCmoPayCostLab.MinWidth = 22
        colCmoPayCostLab.Name = "colCmoPayCostLab"
        colCmoPayCostLab.OptionsColumn.AllowEdit = False
        colCmoPayCostLab.Width = 199
        '
        'colQtyManhours
        '
        colQtyManhours.Caption = "Qty/man-hours"
        colQtyManhours.DisplayFormat.FormatString = "n4"
        colQtyManhours.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colQtyManhours.FieldName = "QtyManhours"
        colQtyManhours.Name = "colQtyManhours"
        colQtyManhours.OptionsColumn.ReadOnly = True
        colQtyManhours.Width = 150
        '
        'colManhoursQty
        '
        colManhoursQty.Caption = "Man-hours/Qty"
        colManhoursQty.DisplayFormat.FormatString = "n4"
        colManhoursQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colManhoursQty.FieldName = "ManhoursQty"
        colManhoursQty.Name = "colManhoursQty"
        colManhoursQty.OptionsColumn.ReadOnly = True
        colManhoursQty.Width = 150
        '
        'colCmoPayCostLabHr
        '
        colCmoPayCostLabHr.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayCostLabHr.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostLabHr.Caption = "Man-hours"
        colCmoPayCostLabHr.DisplayFormat.FormatString = "n2"
        colCmoPayCostLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostLabHr.FieldName = "CmoPayCostLabHr"
        colCmoPayCostLabHr.MinWidth = 22
        colCmoPayCostLabHr.Name = "colCmoPayCostLabHr"
        colCmoPayCostLabHr.OptionsColumn.AllowEdit = False
        colCmoPayCostLabHr.Width = 199
        '
        'colCmoPayCostMat
        '
        colCmoPayCostMat.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayCostMat.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostMat.Caption = "Material Total"
        colCmoPayCostMat.DisplayFormat.FormatString = "c2"
        colCmoPayCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostMat.FieldName = "CmoPayCostMat"
        colCmoPayCostMat.MinWidth = 22
        colCmoPayCostMat.Name = "colCmoPayCostMat"
        colCmoPayCostMat.OptionsColumn.AllowEdit = False
        colCmoPayCostMat.Width = 199
        '
        'colCmoPayCostEqp
        '
        colCmoPayCostEqp.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayCostEqp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostEqp.Caption = "Eqp Total"
        colCmoPayCostEqp.DisplayFormat.FormatString = "c2"
        colCmoPayCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostEqp.FieldName = "CmoPayCostEqp"
        colCmoPayCostEqp.MinWidth = 22
        colCmoPayCostEqp.Name = "colCmoPayCostEqp"
        colCmoPayCostEqp.OptionsColumn.AllowEdit = False
        colCmoPayCostEqp.Width = 199
        '
        'colCmoPayCostEqpHr
        '
        colCmoPayCostEqpHr.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostEqpHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayCostEqpHr.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostEqpHr.Caption = "Eqp Hrs"
        colCmoPayCostEqpHr.DisplayFormat.FormatString = "n2"
        colCmoPayCostEqpHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostEqpHr.FieldName = "CmoPayCostEqpHr"
        colCmoPayCostEqpHr.MinWidth = 22
        colCmoPayCostEqpHr.Name = "colCmoPayCostEqpHr"
        colCmoPayCostEqpHr.OptionsColumn.AllowEdit = False
        colCmoPayCostEqpHr.Width = 199
        '
        'colCmoPayCostSub
        '
        colCmoPayCostSub.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayCostSub.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostSub.Caption = "Subcontract Total"
        colCmoPayCostSub.DisplayFormat.FormatString = "c2"
        colCmoPayCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostSub.FieldName = "CmoPayCostSub"
        colCmoPayCostSub.MinWidth = 22
        colCmoPayCostSub.Name = "colCmoPayCostSub"
        colCmoPayCostSub.OptionsColumn.AllowEdit = False
        colCmoPayCostSub.Width = 199
        '
        'colCmoPayCostOth
        '
        colCmoPayCostOth.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayCostOth.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostOth.Caption = "Other Total"
        colCmoPayCostOth.DisplayFormat.FormatString = "c2"
        colCmoPayCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostOth.FieldName = "CmoPayCostOth"
        colCmoPayCostOth.MinWidth = 22
        colCmoPayCostOth.Name = "colCmoPayCostOth"
        colCmoPayCostOth.OptionsColumn.AllowEdit = False
        colCmoPayCostOth.Width = 199
        '
        'colCmoRetPer
        '
        colCmoRetPer.AppearanceHeader.Options.UseTextOptions = True
        colCmoRetPer.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoRetPer.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoRetPer.Caption = "Retention Percent"
        colCmoRetPer.FieldName = "CmoRetPer"
        colCmoRetPer.MinWidth = 22
        colCmoRetPer.Name = "colCmoRetPer"
        colCmoRetPer.Width = 87
        '
        'colCmoRetTot
        '
        colCmoRetTot.AppearanceHeader.Options.UseTextOptions = True
        colCmoRetTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoRetTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoRetTot.Caption = "Retention Total"
        colCmoRetTot.DisplayFormat.FormatString = "c2"
        colCmoRetTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoRetTot.FieldName = "CmoRetTot"
        colCmoRetTot.MinWidth = 22
        colCmoRetTot.Name = "colCmoRetTot"
        colCmoRetTot.OptionsColumn.AllowEdit = False
        colCmoRetTot.Width = 87
        '
        'colCmoPayRvwStatus
        '
        colCmoPayRvwStatus.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayRvwStatus.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayRvwStatus.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayRvwStatus.Caption = "Review Status"
        colCmoPayRvwStatus.FieldName = "CmoPayRvwStatus"
        colCmoPayRvwStatus.MinWidth = 22
        colCmoPayRvwStatus.Name = "colCmoPayRvwStatus"
        colCmoPayRvwStatus.Width = 87
        '
        'colCmoPaySt
        '
        colCmoPaySt.AppearanceHeader.Options.UseTextOptions = True
        colCmoPaySt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPaySt.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPaySt.Caption = "Pay Item Status"
        colCmoPaySt.ColumnEdit = gluPayItemStatus
        colCmoPaySt.FieldName = "CmoPaySt"
        colCmoPaySt.MinWidth = 22
        colCmoPaySt.Name = "colCmoPaySt"
        colCmoPaySt.OptionsColumn.AllowEdit = False
        colCmoPaySt.Width = 87
        '
        'colCmoPaySu
        '
        colCmoPaySu.AppearanceHeader.Options.UseTextOptions = True
        colCmoPaySu.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPaySu.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPaySu.Caption = "Sub-Total (Grouping)"
        colCmoPaySu.FieldName = "CmoPaySu"
        colCmoPaySu.MinWidth = 22
        colCmoPaySu.Name = "colCmoPaySu"
        colCmoPaySu.Width = 87
        '
        'colCmoPaySuId
        '
        colCmoPaySuId.AppearanceHeader.Options.UseTextOptions = True
        colCmoPaySuId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPaySuId.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPaySuId.Caption = "Sub-Total Phase"
        colCmoPaySuId.FieldName = "CmoPaySuId"
        colCmoPaySuId.MinWidth = 22
        colCmoPaySuId.Name = "colCmoPaySuId"
        colCmoPaySuId.OptionsColumn.AllowEdit = False
        colCmoPaySuId.Width = 363
        '
        'colPrjMaId
        '
        colPrjMaId.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaId.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colPrjMaId.Caption = "Project"
        colPrjMaId.FieldName = "PrjMaId"
        colPrjMaId.MinWidth = 22
        colPrjMaId.Name = "colPrjMaId"
        colPrjMaId.OptionsColumn.AllowEdit = False
        colPrjMaId.Width = 87
        '
        'colCorMaId
        '
        colCorMaId.AppearanceHeader.Options.UseTextOptions = True
        colCorMaId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCorMaId.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCorMaId.Caption = "Change Order"
        colCorMaId.FieldName = "CorMaId"
        colCorMaId.MinWidth = 22
        colCorMaId.Name = "colCorMaId"
        colCorMaId.OptionsColumn.AllowEdit = False
        colCorMaId.Width = 87
        '
        'colAssetMaId
        '
        colAssetMaId.AppearanceHeader.Options.UseTextOptions = True
        colAssetMaId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colAssetMaId.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colAssetMaId.Caption = "Asset"
        colAssetMaId.FieldName = "AssetMaId"
        colAssetMaId.MinWidth = 22
        colAssetMaId.Name = "colAssetMaId"
        colAssetMaId.OptionsColumn.AllowEdit = False
        colAssetMaId.Width = 87
        '
        'colTdeId_Pay
        '
        colTdeId_Pay.AppearanceHeader.Options.UseTextOptions = True
        colTdeId_Pay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colTdeId_Pay.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colTdeId_Pay.Caption = "Trade"
        colTdeId_Pay.FieldName = "TdeId"
        colTdeId_Pay.MinWidth = 22
        colTdeId_Pay.Name = "colTdeId_Pay"
        colTdeId_Pay.OptionsColumn.AllowEdit = False
        colTdeId_Pay.Width = 87
        '
        'colRfqCnId_CmoPay
        '
        colRfqCnId_CmoPay.AppearanceHeader.Options.UseTextOptions = True
        colRfqCnId_CmoPay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colRfqCnId_CmoPay.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colRfqCnId_CmoPay.Caption = "Vendor"
        colRfqCnId_CmoPay.ColumnEdit = gluAddCoCnIdAddCoFnLn
        colRfqCnId_CmoPay.FieldName = "RfqCnId"
        colRfqCnId_CmoPay.MinWidth = 22
        colRfqCnId_CmoPay.Name = "colRfqCnId_CmoPay"
        colRfqCnId_CmoPay.Width = 87
        '
        'colAlvariaCrBy_PayItem
        '
        colAlvariaCrBy_PayItem.AppearanceHeader.Options.UseTextOptions = True
        colAlvariaCrBy_PayItem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colAlvariaCrBy_PayItem.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colAlvariaCrBy_PayItem.Caption = "Created By"
        colAlvariaCrBy_PayItem.FieldName = "AlvariaCrBy"
        colAlvariaCrBy_PayItem.MinWidth = 22
        colAlvariaCrBy_PayItem.Name = "colAlvariaCrBy_PayItem"
        colAlvariaCrBy_PayItem.OptionsColumn.AllowEdit = False
        colAlvariaCrBy_PayItem.OptionsColumn.ReadOnly = True
        colAlvariaCrBy_PayItem.Width = 87
        '
        'colAlvariaCrByDa_PayItem
        '
        colAlvariaCrByDa_PayItem.AppearanceHeader.Options.UseTextOptions = True
        colAlvariaCrByDa_PayItem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colAlvariaCrByDa_PayItem.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colAlvariaCrByDa_PayItem.Caption = "Created Date"
        colAlvariaCrByDa_PayItem.DisplayFormat.FormatString = "G"
        colAlvariaCrByDa_PayItem.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        colAlvariaCrByDa_PayItem.FieldName = "AlvariaCrByDa"
        colAlvariaCrByDa_PayItem.MinWidth = 22
        colAlvariaCrByDa_PayItem.Name = "colAlvariaCrByDa_PayItem"
        colAlvariaCrByDa_PayItem.OptionsColumn.AllowEdit = False
        colAlvariaCrByDa_PayItem.OptionsColumn.ReadOnly = True
        colAlvariaCrByDa_PayItem.Width = 87
        '
        'colAlvariaMoBy_PayItem
        '
        colAlvariaMoBy_PayItem.AppearanceHeader.Options.UseTextOptions = True
        colAlvariaMoBy_PayItem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colAlvariaMoBy_PayItem.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colAlvariaMoBy_PayItem.Caption = "Modified By"
        colAlvariaMoBy_PayItem.FieldName = "AlvariaMoBy"
        colAlvariaMoBy_PayItem.MinWidth = 22
        colAlvariaMoBy_PayItem.Name = "colAlvariaMoBy_PayItem"
        colAlvariaMoBy_PayItem.OptionsColumn.AllowEdit = False
        colAlvariaMoBy_PayItem.OptionsColumn.ReadOnly = True
        colAlvariaMoBy_PayItem.Width = 87
        '
        'colAlvariaMoByDa_PayItem
        '
        colAlvariaMoByDa_PayItem.AppearanceHeader.Options.UseTextOptions = True
        colAlvariaMoByDa_PayItem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colAlvariaMoByDa_PayItem.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colAlvariaMoByDa_PayItem.Caption = "Modified Date"
        colAlvariaMoByDa_PayItem.DisplayFormat.FormatString = "G"
        colAlvariaMoByDa_PayItem.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        colAlvariaMoByDa_PayItem.FieldName = "AlvariaMoByDa"
        colAlvariaMoByDa_PayItem.MinWidth = 22
        colAlvariaMoByDa_PayItem.Name = "colAlvariaMoByDa_PayItem"
        colAlvariaMoByDa_PayItem.OptionsColumn.AllowEdit = False
        colAlvariaMoByDa_PayItem.OptionsColumn.ReadOnly = True
        colAlvariaMoByDa_PayItem.Width = 87
        '
        'colCmoPayType
        '
        colCmoPayType.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayType.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayType.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayType.Caption = "Pay Type"
        colCmoPayType.FieldName = "CmoPayType"
        colCmoPayType.MinWidth = 22
        colCmoPayType.Name = "colCmoPayType"
        colCmoPayType.OptionsColumn.AllowEdit = False
        colCmoPayType.OptionsColumn.ReadOnly = True
        colCmoPayType.Width = 87
        '
        'colCmoPayCopyId
        '
        colCmoPayCopyId.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCopyId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayCopyId.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCopyId.Caption = "Copied From"
        colCmoPayCopyId.FieldName = "CmoPayCopyId"
        colCmoPayCopyId.MinWidth = 22
        colCmoPayCopyId.Name = "colCmoPayCopyId"
        colCmoPayCopyId.OptionsColumn.AllowEdit = False
        colCmoPayCopyId.Width = 87
        '
        'colCmoPayUnitBal
        '
        colCmoPayUnitBal.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayUnitBal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayUnitBal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayUnitBal.Caption = "Balanced Price"
        colCmoPayUnitBal.DisplayFormat.FormatString = "c2"
        colCmoPayUnitBal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayUnitBal.FieldName = "CmoPayUnitBal"
        colCmoPayUnitBal.MinWidth = 22
        colCmoPayUnitBal.Name = "colCmoPayUnitBal"
        colCmoPayUnitBal.OptionsColumn.AllowEdit = False
        colCmoPayUnitBal.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        colCmoPayUnitBal.Visible = True
        colCmoPayUnitBal.VisibleIndex = 5
        colCmoPayUnitBal.Width = 150
        '
        'colCmoPayCostMargin
        '
        colCmoPayCostMargin.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayCostMargin.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayCostMargin.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayCostMargin.Caption = "Margin"
        colCmoPayCostMargin.DisplayFormat.FormatString = "p2"
        colCmoPayCostMargin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayCostMargin.FieldName = "CmoPayCostMargin"
        colCmoPayCostMargin.MinWidth = 22
        colCmoPayCostMargin.Name = "colCmoPayCostMargin"
        colCmoPayCostMargin.OptionsColumn.AllowEdit = False
        colCmoPayCostMargin.Visible = True
        colCmoPayCostMargin.VisibleIndex = 8
        colCmoPayCostMargin.Width = 199
        '
        'colCmoPayQtyBilled
        '
        colCmoPayQtyBilled.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayQtyBilled.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayQtyBilled.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayQtyBilled.Caption = "Qty Billed"
        colCmoPayQtyBilled.FieldName = "CmoPayQtyBilled"
        colCmoPayQtyBilled.MinWidth = 22
        colCmoPayQtyBilled.Name = "colCmoPayQtyBilled"
        colCmoPayQtyBilled.OptionsColumn.AllowEdit = False
        colCmoPayQtyBilled.Width = 87
        '
        'colCmoPayQtyRem
        '
        colCmoPayQtyRem.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayQtyRem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayQtyRem.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayQtyRem.Caption = "Qty Remaining"
        colCmoPayQtyRem.FieldName = "CmoPayQtyRem"
        colCmoPayQtyRem.MinWidth = 22
        colCmoPayQtyRem.Name = "colCmoPayQtyRem"
        colCmoPayQtyRem.OptionsColumn.AllowEdit = False
        colCmoPayQtyRem.Width = 87
        '
        'colCmoPayPrevBilled
        '
        colCmoPayPrevBilled.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayPrevBilled.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayPrevBilled.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayPrevBilled.Caption = "Billing - Previous"
        colCmoPayPrevBilled.DisplayFormat.FormatString = "c2"
        colCmoPayPrevBilled.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayPrevBilled.FieldName = "CmoPayPrevBilled"
        colCmoPayPrevBilled.MinWidth = 22
        colCmoPayPrevBilled.Name = "colCmoPayPrevBilled"
        colCmoPayPrevBilled.OptionsColumn.AllowEdit = False
        colCmoPayPrevBilled.Width = 87
        '
        'colCmoPayTotBilled
        '
        colCmoPayTotBilled.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayTotBilled.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayTotBilled.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayTotBilled.Caption = "Billing - Total"
        colCmoPayTotBilled.DisplayFormat.FormatString = "c2"
        colCmoPayTotBilled.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayTotBilled.FieldName = "CmoPayTotBilled"
        colCmoPayTotBilled.MinWidth = 22
        colCmoPayTotBilled.Name = "colCmoPayTotBilled"
        colCmoPayTotBilled.OptionsColumn.AllowEdit = False
        colCmoPayTotBilled.Width = 87
        '
        'colCmoPayTotRem
        '
        colCmoPayTotRem.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayTotRem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayTotRem.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayTotRem.Caption = "Billing - Remaining"
        colCmoPayTotRem.DisplayFormat.FormatString = "c2"
        colCmoPayTotRem.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayTotRem.FieldName = "CmoPayTotRem"
        colCmoPayTotRem.MinWidth = 22
        colCmoPayTotRem.Name = "colCmoPayTotRem"
        colCmoPayTotRem.OptionsColumn.AllowEdit = False
        colCmoPayTotRem.Width = 87
        '
        'colCmoPayTotBilledStoredMat
        '
        colCmoPayTotBilledStoredMat.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayTotBilledStoredMat.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayTotBilledStoredMat.Caption = "Stored Materials"
        colCmoPayTotBilledStoredMat.DisplayFormat.FormatString = "c2"
        colCmoPayTotBilledStoredMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayTotBilledStoredMat.FieldName = "CmoPayTotBilledStoredMat"
        colCmoPayTotBilledStoredMat.Name = "colCmoPayTotBilledStoredMat"
        colCmoPayTotBilledStoredMat.OptionsColumn.AllowEdit = False
        '
        'colCmoPayRetTot
        '
        colCmoPayRetTot.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayRetTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayRetTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayRetTot.Caption = "Billing - Retention Total"
        colCmoPayRetTot.DisplayFormat.FormatString = "c2"
        colCmoPayRetTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayRetTot.FieldName = "CmoPayRetTot"
        colCmoPayRetTot.MinWidth = 22
        colCmoPayRetTot.Name = "colCmoPayRetTot"
        colCmoPayRetTot.OptionsColumn.AllowEdit = False
        colCmoPayRetTot.Width = 87
        '
        'colCmoPayUpLock
        '
        colCmoPayUpLock.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayUpLock.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoPayUpLock.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayUpLock.Caption = "Lock"
        colCmoPayUpLock.ColumnEdit = RepositoryItemCheckEdit4
        colCmoPayUpLock.FieldName = "CmoPayUpLock"
        colCmoPayUpLock.MinWidth = 22
        colCmoPayUpLock.Name = "colCmoPayUpLock"
        colCmoPayUpLock.OptionsColumn.AllowEdit = False
        colCmoPayUpLock.Width = 87
        '
        'colCmoCosAccId
        '
        colCmoCosAccId.AppearanceHeader.Options.UseTextOptions = True
        colCmoCosAccId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colCmoCosAccId.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoCosAccId.Caption = "Cost Account Id"
        colCmoCosAccId.FieldName = "CmoCosAccId"
        colCmoCosAccId.MinWidth = 22
        colCmoCosAccId.Name = "colCmoCosAccId"
        colCmoCosAccId.OptionsColumn.ReadOnly = True
        '
        'colCmoPayExcTot
        '
        colCmoPayExcTot.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayExcTot.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayExcTot.Caption = "Exclude from Total"
        colCmoPayExcTot.ColumnEdit = RepositoryItemCheckEdit4
        colCmoPayExcTot.FieldName = "CmoPayExcTot"
        colCmoPayExcTot.Name = "colCmoPayExcTot"
        '
        'colCmoPayRentWeekQty
        '
        colCmoPayRentWeekQty.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayRentWeekQty.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayRentWeekQty.Caption = "Weekly Rental Qty"
        colCmoPayRentWeekQty.DisplayFormat.FormatString = "n0"
        colCmoPayRentWeekQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayRentWeekQty.FieldName = "CmoPayRentWeekQty"
        colCmoPayRentWeekQty.Name = "colCmoPayRentWeekQty"
        '
        'colCmoPayRentWeekTotal
        '
        colCmoPayRentWeekTotal.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayRentWeekTotal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayRentWeekTotal.Caption = "Weekly Rent Total"
        colCmoPayRentWeekTotal.DisplayFormat.FormatString = "c2"
        colCmoPayRentWeekTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayRentWeekTotal.FieldName = "CmoPayRentWeekTotal"
        colCmoPayRentWeekTotal.Name = "colCmoPayRentWeekTotal"
        '
        'colCmoPayRentMonthQty
        '
        colCmoPayRentMonthQty.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayRentMonthQty.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayRentMonthQty.Caption = "Monthly Rental Qty"
        colCmoPayRentMonthQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayRentMonthQty.FieldName = "CmoPayRentMonthQty"
        colCmoPayRentMonthQty.Name = "colCmoPayRentMonthQty"
        '
        'colCmoPayRentMonthTotal
        '
        colCmoPayRentMonthTotal.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayRentMonthTotal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayRentMonthTotal.Caption = "Monthly Rental Total"
        colCmoPayRentMonthTotal.DisplayFormat.FormatString = "c2"
        colCmoPayRentMonthTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoPayRentMonthTotal.FieldName = "CmoPayRentMonthTotal"

    End Sub

End Class
