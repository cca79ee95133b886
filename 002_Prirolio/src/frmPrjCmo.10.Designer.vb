Partial Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmPrjCmo))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        colPriceUnit.FieldName = "PriceUnit"
        colPriceUnit.Name = "colPriceUnit"
        colPriceUnit.Visible = True
        colPriceUnit.VisibleIndex = 6
        colPriceUnit.Width = 150
        RibbonPageGroup3.AllowTextClipping = False
        RibbonPageGroup3.ItemLinks.Add(beiDevGridLayouts)
        RibbonPageGroup3.ItemLinks.Add(btnDevGridSaveNewLayout)
        RibbonPageGroup3.ItemLinks.Add(btnLayoutSave)
        RibbonPageGroup3.ItemLinks.Add(btnLayoutReset)
        RibbonPageGroup3.ItemLinks.Add(btnLayoutDefault)
        RibbonPageGroup3.ItemsLayout = DevExpress.XtraBars.Ribbon.RibbonPageGroupItemsLayout.OneRow
        RibbonPageGroup3.Name = "RibbonPageGroup3"
        RibbonPageGroup3.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        RibbonPageGroup3.Text = "Layouts                                         "
        RibbonPage3.Name = "RibbonPage3"
        RibbonPage3.Text = "RibbonPage3"
        RibbonPage4.Name = "RibbonPage4"
        RibbonPage4.Text = "RibbonPage4"
        RibbonPage5.Name = "RibbonPage5"
        RibbonPage5.Text = "RibbonPage5"
        nfmCostModel.Controls.Add(npgSpreadsheet)
        nfmCostModel.Controls.Add(npgQuotes)
        nfmCostModel.Controls.Add(npgPhases)
        nfmCostModel.Controls.Add(npgSoftCosts)
        nfmCostModel.Controls.Add(npgPrjQuantity)
        nfmCostModel.Dock = DockStyle.Fill
        nfmCostModel.Location = New Point(0, 168)
        nfmCostModel.Margin = New Padding(4, 2, 4, 2)
        nfmCostModel.Name = "nfmCostModel"
        nfmCostModel.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {npgSpreadsheet, npgQuotes, npgPhases, npgSoftCosts, npgPrjQuantity})
        nfmCostModel.SelectedPage = npgSpreadsheet
        nfmCostModel.Size = New Size(1933, 750)
        nfmCostModel.TabIndex = 0
        nfmCostModel.Text = "NavigationFrame1"
        nfmCostModel.TransitionAnimationProperties.FrameInterval = 5000

        npgSpreadsheet.Caption = "npgSpreadsheet"
        npgSpreadsheet.Controls.Add(grcPrjCmo)
        npgSpreadsheet.Controls.Add(grcProject)
        npgSpreadsheet.Margin = New Padding(4, 2, 4, 2)
        npgSpreadsheet.Name = "npgSpreadsheet"
        npgSpreadsheet.Size = New Size(1933, 750)

        '
        'grcProject
        '
        grcProject.Dock = DockStyle.Top
        grcProject.EmbeddedNavigator.Margin = New Padding(4, 2, 4, 2)
        grcProject.Location = New Point(0, 0)
        grcProject.MainView = dgvProject
        grcProject.Margin = New Padding(4, 2, 4, 2)
        grcProject.MenuManager = RibbonControl1
        grcProject.Name = "grcProject"
        grcProject.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {RepositoryItemTextEdit2})
        grcProject.Size = New Size(1933, 92)
        grcProject.TabIndex = 4
        grcProject.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvProject})
        '
        'dgvProject
        '
        dgvProject.Appearance.HeaderPanel.Font = New Font("Tahoma", 10F, FontStyle.Bold)
        dgvProject.Appearance.HeaderPanel.Options.UseFont = True
        dgvProject.Appearance.Row.Font = New Font("Tahoma", 10F)
        dgvProject.Appearance.Row.Options.UseFont = True
        dgvProject.ColumnPanelRowHeight = 0
        dgvProject.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colPrjMaContPriceOriginal, colPrjMaDirCost, colPrjMaEstFee, colPrjMaEstMargin, colPrjMaOhCost, colPrjMaTargetMarkup, colPrjMaTargetFee, colPrjMaTargetPrice, colPrjMaTotCost, colPrjSoftCost})
        dgvProject.DetailHeight = 431
        dgvProject.FooterPanelHeight = 0
        dgvProject.GridControl = grcProject
        dgvProject.GroupRowHeight = 0
        dgvProject.LevelIndent = 0
        dgvProject.Name = "dgvProject"
        dgvProject.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
        dgvProject.OptionsBehavior.AutoExpandAllGroups = True
        dgvProject.OptionsBehavior.KeepGroupExpandedOnSorting = False
        dgvProject.OptionsBehavior.SummariesIgnoreNullValues = True
        dgvProject.OptionsCustomization.AllowColumnMoving = False
        dgvProject.OptionsCustomization.AllowColumnResizing = False
        dgvProject.OptionsCustomization.AllowFilter = False
        dgvProject.OptionsCustomization.AllowGroup = False
        dgvProject.OptionsCustomization.AllowQuickHideColumns = False
        dgvProject.OptionsCustomization.AllowSort = False
        dgvProject.OptionsEditForm.PopupEditFormWidth = 799
        dgvProject.OptionsMenu.EnableColumnMenu = False
        dgvProject.OptionsMenu.EnableGroupPanelMenu = False
        dgvProject.OptionsMenu.ShowAutoFilterRowItem = False
        dgvProject.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        dgvProject.OptionsSelection.MultiSelect = True
        dgvProject.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        dgvProject.OptionsView.RowAutoHeight = True
        dgvProject.OptionsView.ShowGroupPanel = False
        dgvProject.PreviewIndent = 0
        dgvProject.RowHeight = 0
        dgvProject.ViewCaptionHeight = 0
        '
        'colPrjMaContPriceOriginal
        '
        colPrjMaContPriceOriginal.AppearanceCell.Options.UseTextOptions = True
        colPrjMaContPriceOriginal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaContPriceOriginal.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaContPriceOriginal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaContPriceOriginal.Caption = "Total Price"
        colPrjMaContPriceOriginal.DisplayFormat.FormatString = "c2"
        colPrjMaContPriceOriginal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaContPriceOriginal.FieldName = "PrjMaContPriceOriginal"
        colPrjMaContPriceOriginal.MinWidth = 22
        colPrjMaContPriceOriginal.Name = "colPrjMaContPriceOriginal"
        colPrjMaContPriceOriginal.OptionsColumn.AllowEdit = False
        colPrjMaContPriceOriginal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PrjMaContPriceOriginal", "SUM={0:c2}")})
        colPrjMaContPriceOriginal.Tag = "11"
        colPrjMaContPriceOriginal.Visible = True
        colPrjMaContPriceOriginal.VisibleIndex = 0
        colPrjMaContPriceOriginal.Width = 199
        '
        'colPrjMaDirCost
        '
        colPrjMaDirCost.AppearanceCell.Options.UseTextOptions = True
        colPrjMaDirCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaDirCost.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaDirCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaDirCost.Caption = "Direct Cost"
        colPrjMaDirCost.DisplayFormat.FormatString = "c2"
        colPrjMaDirCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaDirCost.FieldName = "PrjMaDirCost"
        colPrjMaDirCost.MinWidth = 22
        colPrjMaDirCost.Name = "colPrjMaDirCost"
        colPrjMaDirCost.OptionsColumn.AllowEdit = False
        colPrjMaDirCost.Tag = "11"
        colPrjMaDirCost.Visible = True
        colPrjMaDirCost.VisibleIndex = 7
        colPrjMaDirCost.Width = 199
        '
        'colPrjMaEstFee
        '
        colPrjMaEstFee.AppearanceCell.Options.UseTextOptions = True
        colPrjMaEstFee.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaEstFee.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaEstFee.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaEstFee.Caption = "Estimated Fee"
        colPrjMaEstFee.DisplayFormat.FormatString = "c2"
        colPrjMaEstFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstFee.FieldName = "PrjMaEstFee"
        colPrjMaEstFee.MinWidth = 22
        colPrjMaEstFee.Name = "colPrjMaEstFee"
        colPrjMaEstFee.OptionsColumn.AllowEdit = False
        colPrjMaEstFee.Tag = "11"
        colPrjMaEstFee.Visible = True
        colPrjMaEstFee.VisibleIndex = 2
        colPrjMaEstFee.Width = 199
        '
        'colPrjMaEstMargin
        '
        colPrjMaEstMargin.AppearanceCell.Options.UseTextOptions = True
        colPrjMaEstMargin.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaEstMargin.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaEstMargin.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaEstMargin.Caption = "Estimated Margin"
        colPrjMaEstMargin.DisplayFormat.FormatString = "{0:p2} "
        colPrjMaEstMargin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstMargin.FieldName = "PrjMaEstMargin"
        colPrjMaEstMargin.MinWidth = 22
        colPrjMaEstMargin.Name = "colPrjMaEstMargin"
        colPrjMaEstMargin.OptionsColumn.AllowEdit = False
        colPrjMaEstMargin.Tag = "11"
        colPrjMaEstMargin.Visible = True
        colPrjMaEstMargin.VisibleIndex = 4
        colPrjMaEstMargin.Width = 199
        '
        'colPrjMaOhCost
        '
        colPrjMaOhCost.AppearanceCell.Options.UseTextOptions = True
        colPrjMaOhCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaOhCost.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaOhCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaOhCost.Caption = "OH Cost"
        colPrjMaOhCost.DisplayFormat.FormatString = "c2"
        colPrjMaOhCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaOhCost.FieldName = "PrjMaOhCost"
        colPrjMaOhCost.MinWidth = 22
        colPrjMaOhCost.Name = "colPrjMaOhCost"
        colPrjMaOhCost.OptionsColumn.AllowEdit = False
        colPrjMaOhCost.Tag = "11"
        colPrjMaOhCost.Visible = True
        colPrjMaOhCost.VisibleIndex = 8
        colPrjMaOhCost.Width = 199
        '
        'colPrjMaTargetMarkup
        '
        colPrjMaTargetMarkup.AppearanceCell.Font = New Font("Tahoma", 9.75F, FontStyle.Bold)
        colPrjMaTargetMarkup.AppearanceCell.Options.UseFont = True
        colPrjMaTargetMarkup.AppearanceCell.Options.UseTextOptions = True
        colPrjMaTargetMarkup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaTargetMarkup.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaTargetMarkup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaTargetMarkup.Caption = "Target Markup"
        colPrjMaTargetMarkup.ColumnEdit = RepositoryItemTextEdit2
        colPrjMaTargetMarkup.DisplayFormat.FormatString = "{0:p2} "
        colPrjMaTargetMarkup.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaTargetMarkup.FieldName = "PrjMaTarget"
        colPrjMaTargetMarkup.MinWidth = 22
        colPrjMaTargetMarkup.Name = "colPrjMaTargetMarkup"
        colPrjMaTargetMarkup.Tag = "11"
        colPrjMaTargetMarkup.Visible = True
        colPrjMaTargetMarkup.VisibleIndex = 5
        colPrjMaTargetMarkup.Width = 199
        '
        'RepositoryItemTextEdit2
        '
        RepositoryItemTextEdit2.AutoHeight = False
        RepositoryItemTextEdit2.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        RepositoryItemTextEdit2.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        RepositoryItemTextEdit2.MaskSettings.Set("mask", "p2")
        RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'colPrjMaTargetFee
        '
        colPrjMaTargetFee.AppearanceCell.Font = New Font("Tahoma", 9.75F, FontStyle.Bold)
        colPrjMaTargetFee.AppearanceCell.Options.UseFont = True
        colPrjMaTargetFee.AppearanceCell.Options.UseTextOptions = True
        colPrjMaTargetFee.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaTargetFee.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaTargetFee.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaTargetFee.Caption = "Target Fee"
        colPrjMaTargetFee.DisplayFormat.FormatString = "c2"
        colPrjMaTargetFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaTargetFee.FieldName = "PrjMaTargetFee"
        colPrjMaTargetFee.MinWidth = 22
        colPrjMaTargetFee.Name = "colPrjMaTargetFee"
        colPrjMaTargetFee.Tag = "11"
        colPrjMaTargetFee.Visible = True
        colPrjMaTargetFee.VisibleIndex = 3
        colPrjMaTargetFee.Width = 199
        '
        'colPrjMaTargetPrice
        '
        colPrjMaTargetPrice.AppearanceCell.Font = New Font("Tahoma", 9.75F, FontStyle.Bold)
        colPrjMaTargetPrice.AppearanceCell.Options.UseFont = True
        colPrjMaTargetPrice.AppearanceCell.Options.UseTextOptions = True
        colPrjMaTargetPrice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaTargetPrice.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaTargetPrice.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaTargetPrice.Caption = "Target Price"
        colPrjMaTargetPrice.DisplayFormat.FormatString = "c2"
        colPrjMaTargetPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaTargetPrice.FieldName = "PrjMaTargetPrice"
        colPrjMaTargetPrice.MinWidth = 22
        colPrjMaTargetPrice.Name = "colPrjMaTargetPrice"
        colPrjMaTargetPrice.Tag = "11"
        colPrjMaTargetPrice.Visible = True
        colPrjMaTargetPrice.VisibleIndex = 1
        colPrjMaTargetPrice.Width = 199
        '
        'colPrjMaTotCost
        '
        colPrjMaTotCost.AppearanceCell.Options.UseTextOptions = True
        colPrjMaTotCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaTotCost.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaTotCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjMaTotCost.Caption = "Estimated Total Cost"
        colPrjMaTotCost.DisplayFormat.FormatString = "c2"
        colPrjMaTotCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaTotCost.FieldName = "PrjMaTotCost"
        colPrjMaTotCost.MinWidth = 22
        colPrjMaTotCost.Name = "colPrjMaTotCost"
        colPrjMaTotCost.OptionsColumn.AllowEdit = False
        colPrjMaTotCost.Tag = "11"
        colPrjMaTotCost.Visible = True
        colPrjMaTotCost.VisibleIndex = 6
        colPrjMaTotCost.Width = 199
        '
        'colPrjSoftCost
        '
        colPrjSoftCost.AppearanceCell.Options.UseTextOptions = True
        colPrjSoftCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjSoftCost.AppearanceHeader.Options.UseTextOptions = True
        colPrjSoftCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPrjSoftCost.Caption = "Soft Cost"
        colPrjSoftCost.DisplayFormat.FormatString = "c2"
        colPrjSoftCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjSoftCost.FieldName = "PrjSoftCost"
        colPrjSoftCost.Name = "colPrjSoftCost"
        colPrjSoftCost.OptionsColumn.AllowEdit = False
        colPrjSoftCost.OptionsColumn.ReadOnly = True
        colPrjSoftCost.Tag = "11"
        colPrjSoftCost.Visible = True
        colPrjSoftCost.VisibleIndex = 9
        colPrjSoftCost.Width = 199
        '
        'npgQuotes
        '
        npgQuotes.Caption = "npgQuotes"
        npgQuotes.Controls.Add(TabPane1)
        npgQuotes.Margin = New Padding(4, 2, 4, 2)
        npgQuotes.Name = "npgQuotes"
        npgQuotes.Size = New Size(1933, 750)
        '
        'TabPane1
        '
        TabPane1.Controls.Add(tabLegacyQuotes)
        TabPane1.Controls.Add(tabQuoteRequests)
        TabPane1.Dock = DockStyle.Fill
        TabPane1.Location = New Point(0, 0)
        TabPane1.Margin = New Padding(4, 2, 4, 2)
        TabPane1.Name = "TabPane1"
        TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {tabLegacyQuotes, tabQuoteRequests})
        TabPane1.RegularSize = New Size(1933, 750)
        TabPane1.SelectedPage = tabLegacyQuotes
        TabPane1.Size = New Size(1933, 750)
        TabPane1.TabIndex = 1
        TabPane1.Text = "TabPane1"
        '
        'tabLegacyQuotes
        '
        tabLegacyQuotes.Caption = "Quotes"
        tabLegacyQuotes.Controls.Add(grcQuotes)
        tabLegacyQuotes.Margin = New Padding(4, 2, 4, 2)
        tabLegacyQuotes.Name = "tabLegacyQuotes"
        tabLegacyQuotes.Size = New Size(1933, 710)
        '
        'tabQuoteRequests
        '
        tabQuoteRequests.Caption = "Quote Requests"
        tabQuoteRequests.Controls.Add(grcQuoteRequests)
        tabQuoteRequests.Margin = New Padding(4, 2, 4, 2)
        tabQuoteRequests.Name = "tabQuoteRequests"
        tabQuoteRequests.PageVisible = False
        tabQuoteRequests.Size = New Size(1995, 709)
        '
        'grcQuoteRequests
        '
        grcQuoteRequests.Dock = DockStyle.Fill
        grcQuoteRequests.EmbeddedNavigator.Margin = New Padding(4, 2, 4, 2)
        grcQuoteRequests.Location = New Point(0, 0)
        grcQuoteRequests.MainView = dgvQuoteRequests
        grcQuoteRequests.Margin = New Padding(4, 2, 4, 2)
        grcQuoteRequests.MenuManager = RibbonControl1
        grcQuoteRequests.Name = "grcQuoteRequests"
        grcQuoteRequests.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {RepositoryItemMemoEdit2})
        grcQuoteRequests.Size = New Size(1995, 709)
        grcQuoteRequests.TabIndex = 7
        grcQuoteRequests.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvQuoteRequests})
        '
        'dgvQuoteRequests
        '
        dgvQuoteRequests.ColumnPanelRowHeight = 0
        dgvQuoteRequests.FooterPanelHeight = 0
        dgvQuoteRequests.GridControl = grcQuoteRequests
        dgvQuoteRequests.GroupRowHeight = 0
        dgvQuoteRequests.LevelIndent = 0
        dgvQuoteRequests.Name = "dgvQuoteRequests"
        dgvQuoteRequests.OptionsCustomization.AllowColumnMoving = False
        dgvQuoteRequests.OptionsCustomization.AllowColumnResizing = False
        dgvQuoteRequests.OptionsCustomization.AllowFilter = False
        dgvQuoteRequests.OptionsCustomization.AllowGroup = False
        dgvQuoteRequests.OptionsCustomization.AllowSort = False
        dgvQuoteRequests.OptionsDetail.EnableMasterViewMode = False
        dgvQuoteRequests.OptionsEditForm.PopupEditFormWidth = 799
        dgvQuoteRequests.OptionsView.ColumnAutoWidth = False
        dgvQuoteRequests.OptionsView.ShowGroupPanel = False
        dgvQuoteRequests.OptionsView.ShowViewCaption = True
        dgvQuoteRequests.PreviewIndent = 0
        dgvQuoteRequests.RowHeight = 0
        dgvQuoteRequests.ViewCaption = "Request for Quote"
        dgvQuoteRequests.ViewCaptionHeight = 0
        '
        'RepositoryItemMemoEdit2
        '
        RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'npgPhases
        '
        npgPhases.Caption = "npgPhases"
        npgPhases.Controls.Add(grcPrjPhases)
        npgPhases.Margin = New Padding(4, 2, 4, 2)
        npgPhases.Name = "npgPhases"
        npgPhases.Size = New Size(1933, 750)
        '
        'npgSoftCosts
        '
        npgSoftCosts.Caption = "npgSoftCosts"
        npgSoftCosts.Margin = New Padding(2)
        npgSoftCosts.Name = "npgSoftCosts"
        npgSoftCosts.Size = New Size(1933, 750)
        '
        'npgPrjQuantity
        '
        npgPrjQuantity.Caption = "npgPrjQuantity"
        npgPrjQuantity.Controls.Add(grcPrjQuantity)
        npgPrjQuantity.Margin = New Padding(4, 2, 4, 2)
        npgPrjQuantity.Name = "npgPrjQuantity"
        npgPrjQuantity.Size = New Size(1933, 750)
        '
        'grcPrjQuantity
        '
        grcPrjQuantity.DataMember = "Query"
        grcPrjQuantity.Dock = DockStyle.Fill
        grcPrjQuantity.EmbeddedNavigator.Margin = New Padding(4, 2, 4, 2)
        grcPrjQuantity.Location = New Point(0, 0)
        grcPrjQuantity.MainView = dgvPrjQuantity
        grcPrjQuantity.Margin = New Padding(4, 2, 4, 2)
        grcPrjQuantity.MenuManager = RibbonControl1
        grcPrjQuantity.Name = "grcPrjQuantity"
        grcPrjQuantity.Size = New Size(1933, 750)
        grcPrjQuantity.TabIndex = 3
        grcPrjQuantity.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvPrjQuantity})
        '
        'dgvPrjQuantity
        '
        dgvPrjQuantity.ColumnPanelRowHeight = 0
        dgvPrjQuantity.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colDescription, colQuantity, colUM, colNotes, colParentId, colParentFactor, colCreatedDate, colCreatedBy, colModifiedDate, colModifiedBy, colProjectId, colTotalCostUnit, colTotalPriceUnit})
        dgvPrjQuantity.FooterPanelHeight = 0
        dgvPrjQuantity.GridControl = grcPrjQuantity
        dgvPrjQuantity.GroupRowHeight = 0
        dgvPrjQuantity.LevelIndent = 0
        dgvPrjQuantity.Name = "dgvPrjQuantity"
        dgvPrjQuantity.OptionsEditForm.PopupEditFormWidth = 799
        dgvPrjQuantity.OptionsView.ColumnAutoWidth = False
        dgvPrjQuantity.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        dgvPrjQuantity.PreviewIndent = 0
        dgvPrjQuantity.RowHeight = 0
        dgvPrjQuantity.ViewCaptionHeight = 0
        '
        'colDescription
        '
        colDescription.FieldName = "Description"
        colDescription.Name = "colDescription"
        colDescription.Visible = True
        colDescription.VisibleIndex = 0
        colDescription.Width = 337
        '
        'colQuantity
        '
        colQuantity.Caption = "Quantity"
        colQuantity.DisplayFormat.FormatString = "n2"
        colQuantity.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colQuantity.FieldName = "Quantity"
        colQuantity.Name = "colQuantity"
        colQuantity.Visible = True
        colQuantity.VisibleIndex = 1
        colQuantity.Width = 143
        '
        'colUM
        '
        colUM.FieldName = "UM"
        colUM.Name = "colUM"
        colUM.Visible = True
        colUM.VisibleIndex = 2
        '
        'colNotes
        '
        colNotes.FieldName = "Notes"
        colNotes.Name = "colNotes"
        colNotes.Visible = True
        colNotes.VisibleIndex = 5
        colNotes.Width = 504
        '
        'colParentId
        '
        colParentId.FieldName = "ParentId"
        colParentId.Name = "colParentId"
        colParentId.Width = 220
        '
        'colParentFactor
        '
        colParentFactor.DisplayFormat.FormatString = "n4"
        colParentFactor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colParentFactor.FieldName = "ParentFactor"
        colParentFactor.Name = "colParentFactor"
        colParentFactor.Width = 185
        '
        'colCreatedDate
        '
        colCreatedDate.FieldName = "CreatedDate"
        colCreatedDate.Name = "colCreatedDate"
        '
        'colCreatedBy
        '
        colCreatedBy.FieldName = "CreatedBy"
        colCreatedBy.Name = "colCreatedBy"
        '
        'colModifiedDate
        '
        colModifiedDate.FieldName = "ModifiedDate"
        colModifiedDate.Name = "colModifiedDate"
        '
        'colModifiedBy
        '
        colModifiedBy.FieldName = "ModifiedBy"
        colModifiedBy.Name = "colModifiedBy"
        '
        'colProjectId
        '
        colProjectId.Caption = "ProjectId"
        colProjectId.FieldName = "ProjectId"
        colProjectId.Name = "colProjectId"
        colProjectId.OptionsColumn.ReadOnly = True
        '
        'colTotalCostUnit
        '
        colTotalCostUnit.Caption = "Total Cost Unit"
        colTotalCostUnit.DisplayFormat.FormatString = "c2"
        colTotalCostUnit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colTotalCostUnit.FieldName = "TotalCostUnit"
        colTotalCostUnit.Name = "colTotalCostUnit"
        colTotalCostUnit.Visible = True
        colTotalCostUnit.VisibleIndex = 3
        colTotalCostUnit.Width = 150
        '
        'colTotalPriceUnit
        '
        colTotalPriceUnit.Caption = "Total Price Unit"
        colTotalPriceUnit.DisplayFormat.FormatString = "c2"
        colTotalPriceUnit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colTotalPriceUnit.FieldName = "TotalPriceUnit"
        colTotalPriceUnit.Name = "colTotalPriceUnit"
        colTotalPriceUnit.Visible = True
        colTotalPriceUnit.VisibleIndex = 4
        colTotalPriceUnit.Width = 150
        '
        'rpgDocuments
        '
        rpgDocuments.Name = "rpgDocuments"
        rpgDocuments.Text = "Documents"
        '
        'RepositoryItemRibbonSearchEdit1
        '
        RepositoryItemRibbonSearchEdit1.AllowFocused = False
        RepositoryItemRibbonSearchEdit1.AutoHeight = False
        RepositoryItemRibbonSearchEdit1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        EditorButtonImageOptions1.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        EditorButtonImageOptions1.SvgImage = CType(resources.GetObject("EditorButtonImageOptions1.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        RepositoryItemRibbonSearchEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, True, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        RepositoryItemRibbonSearchEdit1.Name = "RepositoryItemRibbonSearchEdit1"
        RepositoryItemRibbonSearchEdit1.NullText = "Search"
        '
        'frmPrjCmo
        '
        Appearance.Options.UseFont = True
        AutoScaleDimensions = New SizeF(96F, 96F)
        AutoScaleMode = AutoScaleMode.Dpi
        ClientSize = New Size(1933, 918)
        Controls.Add(nfmCostModel)
        Controls.Add(RibbonControl1)
        Controls.Add(barDockControlLeft)
        Controls.Add(barDockControlRight)
        Controls.Add(barDockControlBottom)
        Controls.Add(barDockControlTop)
        Controls.Add(BarDockControl3)
        Controls.Add(BarDockControl4)
        Controls.Add(BarDockControl2)
        Controls.Add(BarDockControl1)
        IconOptions.Icon = CType(resources.GetObject("frmPrjCmo.IconOptions.Icon"), System.Drawing.Icon)
        IconOptions.Image = CType(resources.GetObject("frmPrjCmo.IconOptions.Image"), System.Drawing.Image)
        Margin = New Padding(4)
        Name = "frmPrjCmo"
        Ribbon = RibbonControl1
        Text = "frmPrjCmo"
        CType(dgvCmoCosMa, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemCalcEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(repNumeric2, ComponentModel.ISupportInitialize).EndInit()
        CType(memDropDown, ComponentModel.ISupportInitialize).EndInit()
        CType(gluPayItemStatus, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemGridLookUpEdit3View, ComponentModel.ISupportInitialize).EndInit()
        CType(gluAddCoCnIdAddCoFnLn, ComponentModel.ISupportInitialize).EndInit()
        CType(GridView1, ComponentModel.ISupportInitialize).EndInit()
        CType(gluPrjQuantity, ComponentModel.ISupportInitialize).EndInit()
        CType(GridView8, ComponentModel.ISupportInitialize).EndInit()
        CType(grcPrjCmo, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvCmoQteMaPay, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemCheckEdit4, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvCmoPayMa, ComponentModel.ISupportInitialize).EndInit()
        CType(cedPlugTotal, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemMemoEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(memNotes, ComponentModel.ISupportInitialize).EndInit()
        CType(txtCurrency, ComponentModel.ISupportInitialize).EndInit()
        CType(dedDateOnly.CalendarTimeProperties, ComponentModel.ISupportInitialize).EndInit()
        CType(dedDateOnly, ComponentModel.ISupportInitialize).EndInit()
        CType(RibbonControl1, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemLookUpEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemGridLookUpEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemGridLookUpEdit2, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemGridLookUpEdit2View, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemLookUpEdit2, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemLookUpEdit3, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemTextEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(rilCmoResource, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemGridLookUpEdit1View, ComponentModel.ISupportInitialize).EndInit()
        CType(repNumeric4, ComponentModel.ISupportInitialize).EndInit()
        CType(luePayItemType, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemCheckEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvPayItemTasks, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvCmoResMa, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvCmoQteMaCos, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvCostItemTakeoffItems, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvRfqMaCn, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemCheckEdit3, ComponentModel.ISupportInitialize).EndInit()
        CType(grcQuotes, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvRfqTdeSel, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvRfqMaAtt, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvRfqMa, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvQteMa, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvQteMaPay, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemComboBox1, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemComboBox2, ComponentModel.ISupportInitialize).EndInit()
        CType(popPayItems, ComponentModel.ISupportInitialize).EndInit()
        CType(popCostItems, ComponentModel.ISupportInitialize).EndInit()
        CType(popResources, ComponentModel.ISupportInitialize).EndInit()
        CType(DocumentGroup1, ComponentModel.ISupportInitialize).EndInit()
        CType(Document2, ComponentModel.ISupportInitialize).EndInit()
        CType(Document3, ComponentModel.ISupportInitialize).EndInit()
        CType(Document4, ComponentModel.ISupportInitialize).EndInit()
        CType(Document1, ComponentModel.ISupportInitialize).EndInit()
        CType(BarManager1, ComponentModel.ISupportInitialize).EndInit()
        CType(dmgCostModel, ComponentModel.ISupportInitialize).EndInit()
        dplCostCategories.ResumeLayout(False)
        DockPanel2_Container.ResumeLayout(False)
        CType(vgrCostCategories, ComponentModel.ISupportInitialize).EndInit()
        CType(chtCostType, ComponentModel.ISupportInitialize).EndInit()
        CType(BarManager2, ComponentModel.ISupportInitialize).EndInit()
        CType(grcPrjPhases, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvPrjPhases, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemCheckEdit2, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemCalcEdit2, ComponentModel.ISupportInitialize).EndInit()
        CType(nfmCostModel, ComponentModel.ISupportInitialize).EndInit()
        nfmCostModel.ResumeLayout(False)
        npgSpreadsheet.ResumeLayout(False)
        CType(grcProject, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvProject, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemTextEdit2, ComponentModel.ISupportInitialize).EndInit()
        npgQuotes.ResumeLayout(False)
        CType(TabPane1, ComponentModel.ISupportInitialize).EndInit()
        TabPane1.ResumeLayout(False)
        tabLegacyQuotes.ResumeLayout(False)
        tabQuoteRequests.ResumeLayout(False)
        CType(grcQuoteRequests, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvQuoteRequests, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemMemoEdit2, ComponentModel.ISupportInitialize).EndInit()
        npgPhases.ResumeLayout(False)
        npgPrjQuantity.ResumeLayout(False)
        CType(grcPrjQuantity, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvPrjQuantity, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemRibbonSearchEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(bsPayItems, ComponentModel.ISupportInitialize).EndInit()
        CType(bsCostItems, ComponentModel.ISupportInitialize).EndInit()
        CType(bsResources, ComponentModel.ISupportInitialize).EndInit()
        CType(bsPayItemQuotes, ComponentModel.ISupportInitialize).EndInit()
        CType(bsCostItemQuotes, ComponentModel.ISupportInitialize).EndInit()
        CType(bsPayItemDocuments, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()

    End Sub
End Class
